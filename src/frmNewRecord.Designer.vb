<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewRecord
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblNamae As System.Windows.Forms.Label
    Friend WithEvents lblKiroku As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnEntry As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNewRecord))
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblNamae = New System.Windows.Forms.Label
        Me.lblKiroku = New System.Windows.Forms.Label
        Me.btnEntry = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(56, 40)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(136, 19)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = ""
        Me.ToolTip.SetToolTip(Me.txtName, "お名前を入力してください。全角10文字（半角20文字）まで入力できます。")
        '
        'lblNamae
        '
        Me.lblNamae.Location = New System.Drawing.Point(8, 40)
        Me.lblNamae.Name = "lblNamae"
        Me.lblNamae.Size = New System.Drawing.Size(48, 16)
        Me.lblNamae.TabIndex = 0
        Me.lblNamae.Text = "お名前："
        '
        'lblKiroku
        '
        Me.lblKiroku.ForeColor = System.Drawing.Color.Red
        Me.lblKiroku.Location = New System.Drawing.Point(48, 16)
        Me.lblKiroku.Name = "lblKiroku"
        Me.lblKiroku.Size = New System.Drawing.Size(112, 16)
        Me.lblKiroku.TabIndex = 0
        Me.lblKiroku.Text = "記録を更新しました！"
        '
        'btnEntry
        '
        Me.btnEntry.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEntry.Location = New System.Drawing.Point(56, 72)
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.Size = New System.Drawing.Size(88, 24)
        Me.btnEntry.TabIndex = 2
        Me.btnEntry.Text = "登録(&E)"
        Me.ToolTip.SetToolTip(Me.btnEntry, "お名前をハイスコア登録します。")
        '
        'frmNewRecord
        '
        Me.AcceptButton = Me.btnEntry
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(202, 104)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEntry)
        Me.Controls.Add(Me.lblKiroku)
        Me.Controls.Add(Me.lblNamae)
        Me.Controls.Add(Me.txtName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewRecord"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ハイスコア登録"
        Me.ResumeLayout(False)

    End Sub

End Class
