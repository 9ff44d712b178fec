<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHighScore
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblNamae As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblName10 As System.Windows.Forms.Label
    Friend WithEvents lblName9 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lblSukoa As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblScore7 As System.Windows.Forms.Label
    Friend WithEvents lblScore8 As System.Windows.Forms.Label
    Friend WithEvents lblScore9 As System.Windows.Forms.Label
    Friend WithEvents lblScore10 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rdoNormal As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEasy As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents gbxDifficulty As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHighScore))
        Me.btnReset = New System.Windows.Forms.Button
        Me.lblNamae = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lblName3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lblName5 = New System.Windows.Forms.Label
        Me.lblName10 = New System.Windows.Forms.Label
        Me.lblName9 = New System.Windows.Forms.Label
        Me.lblName8 = New System.Windows.Forms.Label
        Me.lblName7 = New System.Windows.Forms.Label
        Me.lblName6 = New System.Windows.Forms.Label
        Me.lblName4 = New System.Windows.Forms.Label
        Me.lblName2 = New System.Windows.Forms.Label
        Me.lblName1 = New System.Windows.Forms.Label
        Me.lblSukoa = New System.Windows.Forms.Label
        Me.lblScore1 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.lblScore3 = New System.Windows.Forms.Label
        Me.lblScore4 = New System.Windows.Forms.Label
        Me.lblScore5 = New System.Windows.Forms.Label
        Me.lblScore6 = New System.Windows.Forms.Label
        Me.lblScore7 = New System.Windows.Forms.Label
        Me.lblScore8 = New System.Windows.Forms.Label
        Me.lblScore9 = New System.Windows.Forms.Label
        Me.lblScore10 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.rdoNormal = New System.Windows.Forms.RadioButton
        Me.rdoEasy = New System.Windows.Forms.RadioButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbxDifficulty = New System.Windows.Forms.GroupBox
        Me.gbxDifficulty.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReset
        '
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReset.Location = New System.Drawing.Point(128, 240)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(88, 24)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "リセット(&R)"
        Me.ToolTip.SetToolTip(Me.btnReset, "ハイスコアを全てリセットします。")
        '
        'lblNamae
        '
        Me.lblNamae.Location = New System.Drawing.Point(24, 8)
        Me.lblNamae.Name = "lblNamae"
        Me.lblNamae.Size = New System.Drawing.Size(136, 16)
        Me.lblNamae.TabIndex = 0
        Me.lblNamae.Text = "名前"
        Me.lblNamae.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(0, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(24, 16)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "1:"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(0, 40)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(24, 16)
        Me.lbl2.TabIndex = 0
        Me.lbl2.Text = "2:"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName3
        '
        Me.lblName3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName3.Location = New System.Drawing.Point(24, 56)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(136, 16)
        Me.lblName3.TabIndex = 0
        Me.lblName3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(0, 72)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(24, 16)
        Me.lbl4.TabIndex = 0
        Me.lbl4.Text = "4:"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(0, 56)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(24, 16)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Text = "3:"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(0, 88)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(24, 16)
        Me.lbl5.TabIndex = 0
        Me.lbl5.Text = "5:"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7
        '
        Me.lbl7.Location = New System.Drawing.Point(0, 120)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(24, 16)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Text = "7:"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl6
        '
        Me.lbl6.Location = New System.Drawing.Point(0, 104)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(24, 16)
        Me.lbl6.TabIndex = 0
        Me.lbl6.Text = "6:"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10
        '
        Me.lbl10.Location = New System.Drawing.Point(0, 168)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(24, 16)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Text = "10:"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9
        '
        Me.lbl9.Location = New System.Drawing.Point(0, 152)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(24, 16)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Text = "9:"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl8
        '
        Me.lbl8.Location = New System.Drawing.Point(0, 136)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(24, 16)
        Me.lbl8.TabIndex = 0
        Me.lbl8.Text = "8:"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName5
        '
        Me.lblName5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName5.Location = New System.Drawing.Point(24, 88)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(136, 16)
        Me.lblName5.TabIndex = 0
        Me.lblName5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName10
        '
        Me.lblName10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName10.Location = New System.Drawing.Point(24, 168)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(136, 16)
        Me.lblName10.TabIndex = 0
        Me.lblName10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName9
        '
        Me.lblName9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName9.Location = New System.Drawing.Point(24, 152)
        Me.lblName9.Name = "lblName9"
        Me.lblName9.Size = New System.Drawing.Size(136, 16)
        Me.lblName9.TabIndex = 0
        Me.lblName9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName8
        '
        Me.lblName8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName8.Location = New System.Drawing.Point(24, 136)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(136, 16)
        Me.lblName8.TabIndex = 0
        Me.lblName8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName7
        '
        Me.lblName7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName7.Location = New System.Drawing.Point(24, 120)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(136, 16)
        Me.lblName7.TabIndex = 0
        Me.lblName7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName6
        '
        Me.lblName6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName6.Location = New System.Drawing.Point(24, 104)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(136, 16)
        Me.lblName6.TabIndex = 0
        Me.lblName6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName4
        '
        Me.lblName4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName4.Location = New System.Drawing.Point(24, 72)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(136, 16)
        Me.lblName4.TabIndex = 0
        Me.lblName4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName2
        '
        Me.lblName2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName2.Location = New System.Drawing.Point(24, 40)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(136, 16)
        Me.lblName2.TabIndex = 0
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName1
        '
        Me.lblName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName1.Location = New System.Drawing.Point(24, 24)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(136, 16)
        Me.lblName1.TabIndex = 0
        Me.lblName1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSukoa
        '
        Me.lblSukoa.Location = New System.Drawing.Point(160, 8)
        Me.lblSukoa.Name = "lblSukoa"
        Me.lblSukoa.Size = New System.Drawing.Size(80, 16)
        Me.lblSukoa.TabIndex = 0
        Me.lblSukoa.Text = "スコア"
        Me.lblSukoa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore1
        '
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1.Location = New System.Drawing.Point(160, 24)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(80, 16)
        Me.lblScore1.TabIndex = 0
        Me.lblScore1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore2
        '
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2.Location = New System.Drawing.Point(160, 40)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(80, 16)
        Me.lblScore2.TabIndex = 0
        Me.lblScore2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore3
        '
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3.Location = New System.Drawing.Point(160, 56)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(80, 16)
        Me.lblScore3.TabIndex = 0
        Me.lblScore3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore4
        '
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore4.Location = New System.Drawing.Point(160, 72)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(80, 16)
        Me.lblScore4.TabIndex = 0
        Me.lblScore4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore5
        '
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore5.Location = New System.Drawing.Point(160, 88)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(80, 16)
        Me.lblScore5.TabIndex = 0
        Me.lblScore5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore6
        '
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore6.Location = New System.Drawing.Point(160, 104)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(80, 16)
        Me.lblScore6.TabIndex = 0
        Me.lblScore6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore7
        '
        Me.lblScore7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore7.Location = New System.Drawing.Point(160, 120)
        Me.lblScore7.Name = "lblScore7"
        Me.lblScore7.Size = New System.Drawing.Size(80, 16)
        Me.lblScore7.TabIndex = 0
        Me.lblScore7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore8
        '
        Me.lblScore8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore8.Location = New System.Drawing.Point(160, 136)
        Me.lblScore8.Name = "lblScore8"
        Me.lblScore8.Size = New System.Drawing.Size(80, 16)
        Me.lblScore8.TabIndex = 0
        Me.lblScore8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore9
        '
        Me.lblScore9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore9.Location = New System.Drawing.Point(160, 152)
        Me.lblScore9.Name = "lblScore9"
        Me.lblScore9.Size = New System.Drawing.Size(80, 16)
        Me.lblScore9.TabIndex = 0
        Me.lblScore9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScore10
        '
        Me.lblScore10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore10.Location = New System.Drawing.Point(160, 168)
        Me.lblScore10.Name = "lblScore10"
        Me.lblScore10.Size = New System.Drawing.Size(80, 16)
        Me.lblScore10.TabIndex = 0
        Me.lblScore10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Location = New System.Drawing.Point(32, 240)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.btnOK, "ウィンドウを閉じます。")
        '
        'rdoNormal
        '
        Me.rdoNormal.Location = New System.Drawing.Point(32, 16)
        Me.rdoNormal.Name = "rdoNormal"
        Me.rdoNormal.Size = New System.Drawing.Size(72, 16)
        Me.rdoNormal.TabIndex = 3
        Me.rdoNormal.Tag = ""
        Me.rdoNormal.Text = "標準(&S)"
        Me.ToolTip.SetToolTip(Me.rdoNormal, "難易度が標準の記録を表示します。")
        '
        'rdoEasy
        '
        Me.rdoEasy.Location = New System.Drawing.Point(120, 16)
        Me.rdoEasy.Name = "rdoEasy"
        Me.rdoEasy.Size = New System.Drawing.Size(72, 16)
        Me.rdoEasy.TabIndex = 4
        Me.rdoEasy.Tag = ""
        Me.rdoEasy.Text = "簡単(&E)"
        Me.ToolTip.SetToolTip(Me.rdoEasy, "難易度が簡単の記録を表示します。")
        '
        'gbxDifficulty
        '
        Me.gbxDifficulty.Controls.Add(Me.rdoEasy)
        Me.gbxDifficulty.Controls.Add(Me.rdoNormal)
        Me.gbxDifficulty.Location = New System.Drawing.Point(24, 192)
        Me.gbxDifficulty.Name = "gbxDifficulty"
        Me.gbxDifficulty.Size = New System.Drawing.Size(200, 40)
        Me.gbxDifficulty.TabIndex = 6
        Me.gbxDifficulty.TabStop = False
        Me.gbxDifficulty.Text = "難易度"
        '
        'frmHighScore
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(250, 272)
        Me.Controls.Add(Me.gbxDifficulty)
        Me.Controls.Add(Me.lblScore6)
        Me.Controls.Add(Me.lblScore7)
        Me.Controls.Add(Me.lblScore8)
        Me.Controls.Add(Me.lblScore9)
        Me.Controls.Add(Me.lblScore10)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lblNamae)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.lblName10)
        Me.Controls.Add(Me.lblName9)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.lblSukoa)
        Me.Controls.Add(Me.lblScore1)
        Me.Controls.Add(Me.lblScore2)
        Me.Controls.Add(Me.lblScore3)
        Me.Controls.Add(Me.lblScore4)
        Me.Controls.Add(Me.lblScore5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHighScore"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ハイスコア"
        Me.gbxDifficulty.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
