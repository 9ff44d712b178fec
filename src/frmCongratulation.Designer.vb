Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCongratulation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents lblMouitido As System.Windows.Forms.Label
    Friend WithEvents lblKuriataimu As System.Windows.Forms.Label
    Friend WithEvents lblClearTime As System.Windows.Forms.Label
    Friend WithEvents btnHighScore As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCongratulation))
        Me.btnYes = New System.Windows.Forms.Button
        Me.lblMouitido = New System.Windows.Forms.Label
        Me.lblKuriataimu = New System.Windows.Forms.Label
        Me.lblClearTime = New System.Windows.Forms.Label
        Me.btnNo = New System.Windows.Forms.Button
        Me.btnHighScore = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnYes
        '
        Me.btnYes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnYes.Location = New System.Drawing.Point(8, 72)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(64, 24)
        Me.btnYes.TabIndex = 1
        Me.btnYes.Text = "はい(&Y)"
        Me.ToolTip.SetToolTip(Me.btnYes, "新しくゲームを始めます。")
        '
        'lblMouitido
        '
        Me.lblMouitido.Location = New System.Drawing.Point(48, 48)
        Me.lblMouitido.Name = "lblMouitido"
        Me.lblMouitido.Size = New System.Drawing.Size(168, 16)
        Me.lblMouitido.TabIndex = 0
        Me.lblMouitido.Text = "もう一度ゲームを開始しますか？"
        '
        'lblKuriataimu
        '
        Me.lblKuriataimu.Location = New System.Drawing.Point(16, 24)
        Me.lblKuriataimu.Name = "lblKuriataimu"
        Me.lblKuriataimu.Size = New System.Drawing.Size(64, 16)
        Me.lblKuriataimu.TabIndex = 0
        Me.lblKuriataimu.Text = "クリアタイム："
        '
        'lblClearTime
        '
        Me.lblClearTime.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblClearTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblClearTime.Location = New System.Drawing.Point(88, 8)
        Me.lblClearTime.Name = "lblClearTime"
        Me.lblClearTime.Size = New System.Drawing.Size(152, 32)
        Me.lblClearTime.TabIndex = 0
        Me.lblClearTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNo
        '
        Me.btnNo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNo.Location = New System.Drawing.Point(80, 72)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(72, 24)
        Me.btnNo.TabIndex = 2
        Me.btnNo.Text = "いいえ(&N)"
        Me.ToolTip.SetToolTip(Me.btnNo, "新しくゲームを始めずに、キューブを自由に動かすことができます。")
        '
        'btnHighScore
        '
        Me.btnHighScore.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnHighScore.Location = New System.Drawing.Point(160, 72)
        Me.btnHighScore.Name = "btnHighScore"
        Me.btnHighScore.Size = New System.Drawing.Size(88, 24)
        Me.btnHighScore.TabIndex = 3
        Me.btnHighScore.Text = "ハイスコア(&H)"
        Me.ToolTip.SetToolTip(Me.btnHighScore, "ハイスコアを表示します。記録を更新した場合は赤で表示します。")
        '
        'frmCongratulation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(258, 104)
        Me.Controls.Add(Me.btnHighScore)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.lblClearTime)
        Me.Controls.Add(Me.lblKuriataimu)
        Me.Controls.Add(Me.lblMouitido)
        Me.Controls.Add(Me.btnYes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCongratulation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "おめでとうございます！"
        Me.ResumeLayout(False)

    End Sub

End Class
