Partial Public Class frmColorChange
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents lblRed As System.Windows.Forms.Label
    Friend WithEvents lblWhite As System.Windows.Forms.Label
    Friend WithEvents lblOrange As System.Windows.Forms.Label
    Friend WithEvents lblYellow As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnChangeWhite As System.Windows.Forms.Button
    Friend WithEvents lblBlue As System.Windows.Forms.Label
    Friend WithEvents btnChangeYellow As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnChangeOrange As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnChangeGreen As System.Windows.Forms.Button
    Friend WithEvents btnChangeBlue As System.Windows.Forms.Button
    Friend WithEvents btnChangeRed As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更することができます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmColorChange))
        Me.lblRed = New System.Windows.Forms.Label()
        Me.lblWhite = New System.Windows.Forms.Label()
        Me.lblOrange = New System.Windows.Forms.Label()
        Me.lblYellow = New System.Windows.Forms.Label()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.lblBlue = New System.Windows.Forms.Label()
        Me.btnDefault = New System.Windows.Forms.Button()
        Me.btnChangeWhite = New System.Windows.Forms.Button()
        Me.btnChangeOrange = New System.Windows.Forms.Button()
        Me.btnChangeRed = New System.Windows.Forms.Button()
        Me.btnChangeYellow = New System.Windows.Forms.Button()
        Me.btnChangeGreen = New System.Windows.Forms.Button()
        Me.btnChangeBlue = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblRed
        '
        Me.lblRed.BackColor = System.Drawing.SystemColors.Control
        Me.lblRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRed.Location = New System.Drawing.Point(8, 104)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(40, 40)
        Me.lblRed.TabIndex = 0
        '
        'lblWhite
        '
        Me.lblWhite.BackColor = System.Drawing.SystemColors.Control
        Me.lblWhite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWhite.Location = New System.Drawing.Point(8, 8)
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Size = New System.Drawing.Size(40, 40)
        Me.lblWhite.TabIndex = 0
        '
        'lblOrange
        '
        Me.lblOrange.BackColor = System.Drawing.SystemColors.Control
        Me.lblOrange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOrange.Location = New System.Drawing.Point(8, 56)
        Me.lblOrange.Name = "lblOrange"
        Me.lblOrange.Size = New System.Drawing.Size(40, 40)
        Me.lblOrange.TabIndex = 0
        '
        'lblYellow
        '
        Me.lblYellow.BackColor = System.Drawing.SystemColors.Control
        Me.lblYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblYellow.Location = New System.Drawing.Point(176, 8)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.Size = New System.Drawing.Size(40, 40)
        Me.lblYellow.TabIndex = 0
        '
        'lblGreen
        '
        Me.lblGreen.BackColor = System.Drawing.SystemColors.Control
        Me.lblGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGreen.Location = New System.Drawing.Point(176, 56)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(40, 40)
        Me.lblGreen.TabIndex = 0
        '
        'lblBlue
        '
        Me.lblBlue.BackColor = System.Drawing.SystemColors.Control
        Me.lblBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlue.Location = New System.Drawing.Point(176, 104)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(40, 40)
        Me.lblBlue.TabIndex = 0
        '
        'btnDefault
        '
        Me.btnDefault.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDefault.Location = New System.Drawing.Point(8, 152)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(136, 32)
        Me.btnDefault.TabIndex = 3
        Me.btnDefault.Text = "初期設定に戻す(&D)"
        Me.ToolTip.SetToolTip(Me.btnDefault, "初期状態（白、橙、赤、黄、緑、青）に戻します。")
        '
        'btnChangeWhite
        '
        Me.btnChangeWhite.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeWhite.Location = New System.Drawing.Point(56, 16)
        Me.btnChangeWhite.Name = "btnChangeWhite"
        Me.btnChangeWhite.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeWhite.TabIndex = 4
        Me.btnChangeWhite.Tag = "0"
        Me.btnChangeWhite.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeWhite, "色を変更します。")
        '
        'btnChangeOrange
        '
        Me.btnChangeOrange.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeOrange.Location = New System.Drawing.Point(56, 64)
        Me.btnChangeOrange.Name = "btnChangeOrange"
        Me.btnChangeOrange.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeOrange.TabIndex = 5
        Me.btnChangeOrange.Tag = "1"
        Me.btnChangeOrange.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeOrange, "色を変更します。")
        '
        'btnChangeRed
        '
        Me.btnChangeRed.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeRed.Location = New System.Drawing.Point(56, 112)
        Me.btnChangeRed.Name = "btnChangeRed"
        Me.btnChangeRed.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeRed.TabIndex = 6
        Me.btnChangeRed.Tag = "2"
        Me.btnChangeRed.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeRed, "色を変更します。")
        '
        'btnChangeYellow
        '
        Me.btnChangeYellow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeYellow.Location = New System.Drawing.Point(224, 16)
        Me.btnChangeYellow.Name = "btnChangeYellow"
        Me.btnChangeYellow.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeYellow.TabIndex = 7
        Me.btnChangeYellow.Tag = "3"
        Me.btnChangeYellow.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeYellow, "色を変更します。")
        '
        'btnChangeGreen
        '
        Me.btnChangeGreen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeGreen.Location = New System.Drawing.Point(224, 64)
        Me.btnChangeGreen.Name = "btnChangeGreen"
        Me.btnChangeGreen.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeGreen.TabIndex = 8
        Me.btnChangeGreen.Tag = "4"
        Me.btnChangeGreen.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeGreen, "色を変更します。")
        '
        'btnChangeBlue
        '
        Me.btnChangeBlue.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnChangeBlue.Location = New System.Drawing.Point(224, 112)
        Me.btnChangeBlue.Name = "btnChangeBlue"
        Me.btnChangeBlue.Size = New System.Drawing.Size(112, 32)
        Me.btnChangeBlue.TabIndex = 9
        Me.btnChangeBlue.Tag = "5"
        Me.btnChangeBlue.Text = "変更"
        Me.ToolTip.SetToolTip(Me.btnChangeBlue, "色を変更します。")
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Location = New System.Drawing.Point(152, 152)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.btnOK, "現在の設定を保存します。")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Location = New System.Drawing.Point(248, 152)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル(&C)"
        Me.ToolTip.SetToolTip(Me.btnCancel, "設定を保存せずウィンドウを閉じます。")
        '
        'frmColorChange
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(346, 192)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnChangeBlue)
        Me.Controls.Add(Me.btnChangeGreen)
        Me.Controls.Add(Me.btnChangeYellow)
        Me.Controls.Add(Me.btnChangeRed)
        Me.Controls.Add(Me.btnChangeOrange)
        Me.Controls.Add(Me.btnChangeWhite)
        Me.Controls.Add(Me.btnDefault)
        Me.Controls.Add(Me.lblBlue)
        Me.Controls.Add(Me.lblGreen)
        Me.Controls.Add(Me.lblYellow)
        Me.Controls.Add(Me.lblOrange)
        Me.Controls.Add(Me.lblWhite)
        Me.Controls.Add(Me.lblRed)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmColorChange"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "色の設定"
        Me.ResumeLayout(False)

    End Sub

End Class
