Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.mniGame = New System.Windows.Forms.MenuItem
        Me.mniNewGame = New System.Windows.Forms.MenuItem
        Me.mniGameQuit = New System.Windows.Forms.MenuItem
        Me.mniPartition1 = New System.Windows.Forms.MenuItem
        Me.mniCubeView = New System.Windows.Forms.MenuItem
        Me.mniViewClose = New System.Windows.Forms.MenuItem
        Me.mniPartition2 = New System.Windows.Forms.MenuItem
        Me.mniHighScore = New System.Windows.Forms.MenuItem
        Me.mniPartition3 = New System.Windows.Forms.MenuItem
        Me.mniEnd = New System.Windows.Forms.MenuItem
        Me.mniConfig = New System.Windows.Forms.MenuItem
        Me.mniColorChange = New System.Windows.Forms.MenuItem
        Me.mniDifficulty = New System.Windows.Forms.MenuItem
        Me.mniSize3 = New System.Windows.Forms.MenuItem
        Me.mniSize2 = New System.Windows.Forms.MenuItem
        Me.mniHelp = New System.Windows.Forms.MenuItem
        Me.mniHowTo = New System.Windows.Forms.MenuItem
        Me.mniPartition4 = New System.Windows.Forms.MenuItem
        Me.mniVersionInfo = New System.Windows.Forms.MenuItem
        Me.btnCubeView = New System.Windows.Forms.Button
        Me.btnViewClose = New System.Windows.Forms.Button
        Me.lblUnderRightUnder3 = New System.Windows.Forms.Label
        Me.lblUnderCenterUnder3 = New System.Windows.Forms.Label
        Me.lblUnderLeftUnder3 = New System.Windows.Forms.Label
        Me.lblCenterRightUnder3 = New System.Windows.Forms.Label
        Me.lblCenterCenterUnder3 = New System.Windows.Forms.Label
        Me.lblCenterLeftUnder3 = New System.Windows.Forms.Label
        Me.lblTopRightUnder3 = New System.Windows.Forms.Label
        Me.lblTopCenterUnder3 = New System.Windows.Forms.Label
        Me.lblTopLeftUnder3 = New System.Windows.Forms.Label
        Me.lblUnderRightTop3 = New System.Windows.Forms.Label
        Me.lblUnderCenterTop3 = New System.Windows.Forms.Label
        Me.lblUnderLeftTop3 = New System.Windows.Forms.Label
        Me.lblCenterRightTop3 = New System.Windows.Forms.Label
        Me.lblCenterCenterTop3 = New System.Windows.Forms.Label
        Me.lblCenterLeftTop3 = New System.Windows.Forms.Label
        Me.lblTopRightTop3 = New System.Windows.Forms.Label
        Me.lblTopCenterTop3 = New System.Windows.Forms.Label
        Me.lblTopLeftTop3 = New System.Windows.Forms.Label
        Me.lblUnderRightRight3 = New System.Windows.Forms.Label
        Me.lblUnderCenterRight3 = New System.Windows.Forms.Label
        Me.lblUnderLeftRight3 = New System.Windows.Forms.Label
        Me.lblCenterRightRight3 = New System.Windows.Forms.Label
        Me.lblCenterCenterRight3 = New System.Windows.Forms.Label
        Me.lblCenterLeftRight3 = New System.Windows.Forms.Label
        Me.lblTopRightRight3 = New System.Windows.Forms.Label
        Me.lblTopCenterRight3 = New System.Windows.Forms.Label
        Me.lblTopLeftRight3 = New System.Windows.Forms.Label
        Me.lblUnderRightLeft3 = New System.Windows.Forms.Label
        Me.lblUnderCenterLeft3 = New System.Windows.Forms.Label
        Me.lblUnderLeftLeft3 = New System.Windows.Forms.Label
        Me.lblCenterRightLeft3 = New System.Windows.Forms.Label
        Me.lblCenterCenterLeft3 = New System.Windows.Forms.Label
        Me.lblCenterLeftLeft3 = New System.Windows.Forms.Label
        Me.lblTopRightLeft3 = New System.Windows.Forms.Label
        Me.lblTopCenterLeft3 = New System.Windows.Forms.Label
        Me.lblTopLeftLeft3 = New System.Windows.Forms.Label
        Me.lblSitakara = New System.Windows.Forms.Label
        Me.lblUekara = New System.Windows.Forms.Label
        Me.lblMigikara = New System.Windows.Forms.Label
        Me.lblHidarikara = New System.Windows.Forms.Label
        Me.lblShoumenkara = New System.Windows.Forms.Label
        Me.lblUnderRightFront3 = New System.Windows.Forms.Label
        Me.lblUnderCenterFront3 = New System.Windows.Forms.Label
        Me.lblUnderLeftFront3 = New System.Windows.Forms.Label
        Me.lblCenterRightFront3 = New System.Windows.Forms.Label
        Me.lblCenterCenterFront3 = New System.Windows.Forms.Label
        Me.lblCenterLeftFront3 = New System.Windows.Forms.Label
        Me.lblTopRightFront3 = New System.Windows.Forms.Label
        Me.lblTopCenterFront3 = New System.Windows.Forms.Label
        Me.lblTopLeftFront3 = New System.Windows.Forms.Label
        Me.lblUnderRightBack3 = New System.Windows.Forms.Label
        Me.lblUnderCenterBack3 = New System.Windows.Forms.Label
        Me.lblUnderLeftBack3 = New System.Windows.Forms.Label
        Me.lblCenterRightBack3 = New System.Windows.Forms.Label
        Me.lblCenterCenterBack3 = New System.Windows.Forms.Label
        Me.lblCenterLeftBack3 = New System.Windows.Forms.Label
        Me.lblTopRightBack3 = New System.Windows.Forms.Label
        Me.lblTopCenterBack3 = New System.Windows.Forms.Label
        Me.lblTopLeftBack3 = New System.Windows.Forms.Label
        Me.lblUsirokara = New System.Windows.Forms.Label
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.btnDownRight2 = New System.Windows.Forms.Button
        Me.btnDownLeft2 = New System.Windows.Forms.Button
        Me.btnRightUnder2 = New System.Windows.Forms.Button
        Me.btnRightTop2 = New System.Windows.Forms.Button
        Me.btnUpRight2 = New System.Windows.Forms.Button
        Me.btnUpLeft2 = New System.Windows.Forms.Button
        Me.btnLeftUnder2 = New System.Windows.Forms.Button
        Me.btnLeftTop2 = New System.Windows.Forms.Button
        Me.btnRightCube2 = New System.Windows.Forms.Button
        Me.btnDownCube2 = New System.Windows.Forms.Button
        Me.btnUpCube2 = New System.Windows.Forms.Button
        Me.btnLeftCube2 = New System.Windows.Forms.Button
        Me.lblUnderRightMain2 = New System.Windows.Forms.Label
        Me.lblUnderLeftMain2 = New System.Windows.Forms.Label
        Me.lblTopRightMain2 = New System.Windows.Forms.Label
        Me.lblTopLeftMain2 = New System.Windows.Forms.Label
        Me.lblUnderRightLeft2 = New System.Windows.Forms.Label
        Me.lblUnderLeftLeft2 = New System.Windows.Forms.Label
        Me.lblTopRightLeft2 = New System.Windows.Forms.Label
        Me.lblTopLeftLeft2 = New System.Windows.Forms.Label
        Me.lblUnderRightFront2 = New System.Windows.Forms.Label
        Me.lblUnderLeftFront2 = New System.Windows.Forms.Label
        Me.lblTopRightFront2 = New System.Windows.Forms.Label
        Me.lblTopLeftFront2 = New System.Windows.Forms.Label
        Me.lblUnderRightRight2 = New System.Windows.Forms.Label
        Me.lblUnderLeftRight2 = New System.Windows.Forms.Label
        Me.lblTopRightRight2 = New System.Windows.Forms.Label
        Me.lblTopLeftRight2 = New System.Windows.Forms.Label
        Me.lblUnderRightBack2 = New System.Windows.Forms.Label
        Me.lblUnderLeftBack2 = New System.Windows.Forms.Label
        Me.lblTopRightBack2 = New System.Windows.Forms.Label
        Me.lblTopLeftBack2 = New System.Windows.Forms.Label
        Me.lblUnderRightUnder2 = New System.Windows.Forms.Label
        Me.lblUnderLeftUnder2 = New System.Windows.Forms.Label
        Me.lblTopRightUnder2 = New System.Windows.Forms.Label
        Me.lblTopLeftUnder2 = New System.Windows.Forms.Label
        Me.lblUnderRightTop2 = New System.Windows.Forms.Label
        Me.lblUnderLeftTop2 = New System.Windows.Forms.Label
        Me.lblTopRightTop2 = New System.Windows.Forms.Label
        Me.lblTopLeftTop2 = New System.Windows.Forms.Label
        Me.btnDownRight3 = New System.Windows.Forms.Button
        Me.btnDownCenter3 = New System.Windows.Forms.Button
        Me.btnDownLeft3 = New System.Windows.Forms.Button
        Me.btnRightUnder3 = New System.Windows.Forms.Button
        Me.btnRightCenter3 = New System.Windows.Forms.Button
        Me.btnRightTop3 = New System.Windows.Forms.Button
        Me.btnUpRight3 = New System.Windows.Forms.Button
        Me.btnUpCenter3 = New System.Windows.Forms.Button
        Me.btnUpLeft3 = New System.Windows.Forms.Button
        Me.btnLeftUnder3 = New System.Windows.Forms.Button
        Me.btnLeftCenter3 = New System.Windows.Forms.Button
        Me.btnLeftTop3 = New System.Windows.Forms.Button
        Me.btnRightCube3 = New System.Windows.Forms.Button
        Me.btnDownCube3 = New System.Windows.Forms.Button
        Me.btnUpCube3 = New System.Windows.Forms.Button
        Me.btnLeftCube3 = New System.Windows.Forms.Button
        Me.lblUnderRightMain3 = New System.Windows.Forms.Label
        Me.lblUnderCenterMain3 = New System.Windows.Forms.Label
        Me.lblUnderLeftMain3 = New System.Windows.Forms.Label
        Me.lblCenterRightMain3 = New System.Windows.Forms.Label
        Me.lblCenterCenterMain3 = New System.Windows.Forms.Label
        Me.lblCenterLeftMain3 = New System.Windows.Forms.Label
        Me.lblTopRightMain3 = New System.Windows.Forms.Label
        Me.lblTopCenterMain3 = New System.Windows.Forms.Label
        Me.lblTopLeftMain3 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniGame, Me.mniConfig, Me.mniHelp})
        '
        'mniGame
        '
        Me.mniGame.Index = 0
        Me.mniGame.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniNewGame, Me.mniGameQuit, Me.mniPartition1, Me.mniCubeView, Me.mniViewClose, Me.mniPartition2, Me.mniHighScore, Me.mniPartition3, Me.mniEnd})
        Me.mniGame.Text = "ゲーム(&G)"
        '
        'mniNewGame
        '
        Me.mniNewGame.Index = 0
        Me.mniNewGame.Shortcut = System.Windows.Forms.Shortcut.F2
        Me.mniNewGame.Text = "新規ゲーム(&N)"
        '
        'mniGameQuit
        '
        Me.mniGameQuit.Enabled = False
        Me.mniGameQuit.Index = 1
        Me.mniGameQuit.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.mniGameQuit.Text = "ゲームの中止(&Q)"
        '
        'mniPartition1
        '
        Me.mniPartition1.Index = 2
        Me.mniPartition1.Text = "-"
        '
        'mniCubeView
        '
        Me.mniCubeView.Enabled = False
        Me.mniCubeView.Index = 3
        Me.mniCubeView.Shortcut = System.Windows.Forms.Shortcut.F3
        Me.mniCubeView.Text = "キューブビューを表示(&V)"
        '
        'mniViewClose
        '
        Me.mniViewClose.Enabled = False
        Me.mniViewClose.Index = 4
        Me.mniViewClose.Shortcut = System.Windows.Forms.Shortcut.F4
        Me.mniViewClose.Text = "キューブビューを閉じる(&C)"
        '
        'mniPartition2
        '
        Me.mniPartition2.Index = 5
        Me.mniPartition2.Text = "-"
        '
        'mniHighScore
        '
        Me.mniHighScore.Index = 6
        Me.mniHighScore.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.mniHighScore.Text = "ハイスコア表示(&H)"
        '
        'mniPartition3
        '
        Me.mniPartition3.Index = 7
        Me.mniPartition3.Text = "-"
        '
        'mniEnd
        '
        Me.mniEnd.Index = 8
        Me.mniEnd.Shortcut = System.Windows.Forms.Shortcut.AltF4
        Me.mniEnd.Text = "終了(&X)"
        '
        'mniConfig
        '
        Me.mniConfig.Index = 1
        Me.mniConfig.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniColorChange, Me.mniDifficulty})
        Me.mniConfig.Text = "設定(&S)"
        '
        'mniColorChange
        '
        Me.mniColorChange.Index = 0
        Me.mniColorChange.Text = "色の変更(&C)"
        '
        'mniDifficulty
        '
        Me.mniDifficulty.Index = 1
        Me.mniDifficulty.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniSize3, Me.mniSize2})
        Me.mniDifficulty.Text = "難易度(&D)"
        '
        'mniSize3
        '
        Me.mniSize3.Checked = True
        Me.mniSize3.Index = 0
        Me.mniSize3.RadioCheck = True
        Me.mniSize3.Text = "標準(3×3×3)"
        '
        'mniSize2
        '
        Me.mniSize2.Index = 1
        Me.mniSize2.RadioCheck = True
        Me.mniSize2.Text = "簡単(2×2×2)"
        '
        'mniHelp
        '
        Me.mniHelp.Index = 2
        Me.mniHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mniHowTo, Me.mniPartition4, Me.mniVersionInfo})
        Me.mniHelp.Text = "ヘルプ(&H)"
        '
        'mniHowTo
        '
        Me.mniHowTo.Index = 0
        Me.mniHowTo.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mniHowTo.Text = "遊び方(&P) "
        '
        'mniPartition4
        '
        Me.mniPartition4.Index = 1
        Me.mniPartition4.Text = "-"
        '
        'mniVersionInfo
        '
        Me.mniVersionInfo.Index = 2
        Me.mniVersionInfo.Text = "バージョン情報(&A)"
        '
        'btnCubeView
        '
        Me.btnCubeView.Enabled = False
        Me.btnCubeView.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCubeView.Location = New System.Drawing.Point(200, 344)
        Me.btnCubeView.Name = "btnCubeView"
        Me.btnCubeView.Size = New System.Drawing.Size(136, 32)
        Me.btnCubeView.TabIndex = 0
        Me.btnCubeView.TabStop = False
        Me.btnCubeView.Text = "キューブビューを表示>>"
        Me.ToolTip.SetToolTip(Me.btnCubeView, "６方向からの視点でキューブを見ることができます。")
        '
        'btnViewClose
        '
        Me.btnViewClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnViewClose.Enabled = False
        Me.btnViewClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewClose.Location = New System.Drawing.Point(680, 344)
        Me.btnViewClose.Name = "btnViewClose"
        Me.btnViewClose.Size = New System.Drawing.Size(136, 32)
        Me.btnViewClose.TabIndex = 0
        Me.btnViewClose.TabStop = False
        Me.btnViewClose.Text = "<<キューブビューを閉じる"
        Me.ToolTip.SetToolTip(Me.btnViewClose, "キューブビューを閉じます。")
        '
        'lblUnderRightUnder3
        '
        Me.lblUnderRightUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightUnder3.Location = New System.Drawing.Point(616, 296)
        Me.lblUnderRightUnder3.Name = "lblUnderRightUnder3"
        Me.lblUnderRightUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightUnder3.TabIndex = 0
        '
        'lblUnderCenterUnder3
        '
        Me.lblUnderCenterUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterUnder3.Location = New System.Drawing.Point(568, 296)
        Me.lblUnderCenterUnder3.Name = "lblUnderCenterUnder3"
        Me.lblUnderCenterUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterUnder3.TabIndex = 0
        '
        'lblUnderLeftUnder3
        '
        Me.lblUnderLeftUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftUnder3.Location = New System.Drawing.Point(520, 296)
        Me.lblUnderLeftUnder3.Name = "lblUnderLeftUnder3"
        Me.lblUnderLeftUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftUnder3.TabIndex = 0
        '
        'lblCenterRightUnder3
        '
        Me.lblCenterRightUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightUnder3.Location = New System.Drawing.Point(616, 248)
        Me.lblCenterRightUnder3.Name = "lblCenterRightUnder3"
        Me.lblCenterRightUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightUnder3.TabIndex = 0
        '
        'lblCenterCenterUnder3
        '
        Me.lblCenterCenterUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterUnder3.Location = New System.Drawing.Point(568, 248)
        Me.lblCenterCenterUnder3.Name = "lblCenterCenterUnder3"
        Me.lblCenterCenterUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterUnder3.TabIndex = 0
        '
        'lblCenterLeftUnder3
        '
        Me.lblCenterLeftUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftUnder3.Location = New System.Drawing.Point(520, 248)
        Me.lblCenterLeftUnder3.Name = "lblCenterLeftUnder3"
        Me.lblCenterLeftUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftUnder3.TabIndex = 0
        '
        'lblTopRightUnder3
        '
        Me.lblTopRightUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightUnder3.Location = New System.Drawing.Point(616, 200)
        Me.lblTopRightUnder3.Name = "lblTopRightUnder3"
        Me.lblTopRightUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightUnder3.TabIndex = 0
        '
        'lblTopCenterUnder3
        '
        Me.lblTopCenterUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterUnder3.Location = New System.Drawing.Point(568, 200)
        Me.lblTopCenterUnder3.Name = "lblTopCenterUnder3"
        Me.lblTopCenterUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterUnder3.TabIndex = 0
        '
        'lblTopLeftUnder3
        '
        Me.lblTopLeftUnder3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftUnder3.Location = New System.Drawing.Point(520, 200)
        Me.lblTopLeftUnder3.Name = "lblTopLeftUnder3"
        Me.lblTopLeftUnder3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftUnder3.TabIndex = 0
        '
        'lblUnderRightTop3
        '
        Me.lblUnderRightTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightTop3.Location = New System.Drawing.Point(456, 296)
        Me.lblUnderRightTop3.Name = "lblUnderRightTop3"
        Me.lblUnderRightTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightTop3.TabIndex = 0
        '
        'lblUnderCenterTop3
        '
        Me.lblUnderCenterTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterTop3.Location = New System.Drawing.Point(408, 296)
        Me.lblUnderCenterTop3.Name = "lblUnderCenterTop3"
        Me.lblUnderCenterTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterTop3.TabIndex = 0
        '
        'lblUnderLeftTop3
        '
        Me.lblUnderLeftTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftTop3.Location = New System.Drawing.Point(360, 296)
        Me.lblUnderLeftTop3.Name = "lblUnderLeftTop3"
        Me.lblUnderLeftTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftTop3.TabIndex = 0
        '
        'lblCenterRightTop3
        '
        Me.lblCenterRightTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightTop3.Location = New System.Drawing.Point(456, 248)
        Me.lblCenterRightTop3.Name = "lblCenterRightTop3"
        Me.lblCenterRightTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightTop3.TabIndex = 0
        '
        'lblCenterCenterTop3
        '
        Me.lblCenterCenterTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterTop3.Location = New System.Drawing.Point(408, 248)
        Me.lblCenterCenterTop3.Name = "lblCenterCenterTop3"
        Me.lblCenterCenterTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterTop3.TabIndex = 0
        '
        'lblCenterLeftTop3
        '
        Me.lblCenterLeftTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftTop3.Location = New System.Drawing.Point(360, 248)
        Me.lblCenterLeftTop3.Name = "lblCenterLeftTop3"
        Me.lblCenterLeftTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftTop3.TabIndex = 0
        '
        'lblTopRightTop3
        '
        Me.lblTopRightTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightTop3.Location = New System.Drawing.Point(456, 200)
        Me.lblTopRightTop3.Name = "lblTopRightTop3"
        Me.lblTopRightTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightTop3.TabIndex = 0
        '
        'lblTopCenterTop3
        '
        Me.lblTopCenterTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterTop3.Location = New System.Drawing.Point(408, 200)
        Me.lblTopCenterTop3.Name = "lblTopCenterTop3"
        Me.lblTopCenterTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterTop3.TabIndex = 0
        '
        'lblTopLeftTop3
        '
        Me.lblTopLeftTop3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftTop3.Location = New System.Drawing.Point(360, 200)
        Me.lblTopLeftTop3.Name = "lblTopLeftTop3"
        Me.lblTopLeftTop3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftTop3.TabIndex = 0
        '
        'lblUnderRightRight3
        '
        Me.lblUnderRightRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightRight3.Location = New System.Drawing.Point(776, 120)
        Me.lblUnderRightRight3.Name = "lblUnderRightRight3"
        Me.lblUnderRightRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightRight3.TabIndex = 0
        '
        'lblUnderCenterRight3
        '
        Me.lblUnderCenterRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterRight3.Location = New System.Drawing.Point(728, 120)
        Me.lblUnderCenterRight3.Name = "lblUnderCenterRight3"
        Me.lblUnderCenterRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterRight3.TabIndex = 0
        '
        'lblUnderLeftRight3
        '
        Me.lblUnderLeftRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftRight3.Location = New System.Drawing.Point(680, 120)
        Me.lblUnderLeftRight3.Name = "lblUnderLeftRight3"
        Me.lblUnderLeftRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftRight3.TabIndex = 0
        '
        'lblCenterRightRight3
        '
        Me.lblCenterRightRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightRight3.Location = New System.Drawing.Point(776, 72)
        Me.lblCenterRightRight3.Name = "lblCenterRightRight3"
        Me.lblCenterRightRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightRight3.TabIndex = 0
        '
        'lblCenterCenterRight3
        '
        Me.lblCenterCenterRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterRight3.Location = New System.Drawing.Point(728, 72)
        Me.lblCenterCenterRight3.Name = "lblCenterCenterRight3"
        Me.lblCenterCenterRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterRight3.TabIndex = 0
        '
        'lblCenterLeftRight3
        '
        Me.lblCenterLeftRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftRight3.Location = New System.Drawing.Point(680, 72)
        Me.lblCenterLeftRight3.Name = "lblCenterLeftRight3"
        Me.lblCenterLeftRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftRight3.TabIndex = 0
        '
        'lblTopRightRight3
        '
        Me.lblTopRightRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightRight3.Location = New System.Drawing.Point(776, 24)
        Me.lblTopRightRight3.Name = "lblTopRightRight3"
        Me.lblTopRightRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightRight3.TabIndex = 0
        '
        'lblTopCenterRight3
        '
        Me.lblTopCenterRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterRight3.Location = New System.Drawing.Point(728, 24)
        Me.lblTopCenterRight3.Name = "lblTopCenterRight3"
        Me.lblTopCenterRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterRight3.TabIndex = 0
        '
        'lblTopLeftRight3
        '
        Me.lblTopLeftRight3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftRight3.Location = New System.Drawing.Point(680, 24)
        Me.lblTopLeftRight3.Name = "lblTopLeftRight3"
        Me.lblTopLeftRight3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftRight3.TabIndex = 0
        '
        'lblUnderRightLeft3
        '
        Me.lblUnderRightLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightLeft3.Location = New System.Drawing.Point(456, 120)
        Me.lblUnderRightLeft3.Name = "lblUnderRightLeft3"
        Me.lblUnderRightLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightLeft3.TabIndex = 0
        '
        'lblUnderCenterLeft3
        '
        Me.lblUnderCenterLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterLeft3.Location = New System.Drawing.Point(408, 120)
        Me.lblUnderCenterLeft3.Name = "lblUnderCenterLeft3"
        Me.lblUnderCenterLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterLeft3.TabIndex = 0
        '
        'lblUnderLeftLeft3
        '
        Me.lblUnderLeftLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftLeft3.Location = New System.Drawing.Point(360, 120)
        Me.lblUnderLeftLeft3.Name = "lblUnderLeftLeft3"
        Me.lblUnderLeftLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftLeft3.TabIndex = 0
        '
        'lblCenterRightLeft3
        '
        Me.lblCenterRightLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightLeft3.Location = New System.Drawing.Point(456, 72)
        Me.lblCenterRightLeft3.Name = "lblCenterRightLeft3"
        Me.lblCenterRightLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightLeft3.TabIndex = 0
        '
        'lblCenterCenterLeft3
        '
        Me.lblCenterCenterLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterLeft3.Location = New System.Drawing.Point(408, 72)
        Me.lblCenterCenterLeft3.Name = "lblCenterCenterLeft3"
        Me.lblCenterCenterLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterLeft3.TabIndex = 0
        '
        'lblCenterLeftLeft3
        '
        Me.lblCenterLeftLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftLeft3.Location = New System.Drawing.Point(360, 72)
        Me.lblCenterLeftLeft3.Name = "lblCenterLeftLeft3"
        Me.lblCenterLeftLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftLeft3.TabIndex = 0
        '
        'lblTopRightLeft3
        '
        Me.lblTopRightLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightLeft3.Location = New System.Drawing.Point(456, 24)
        Me.lblTopRightLeft3.Name = "lblTopRightLeft3"
        Me.lblTopRightLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightLeft3.TabIndex = 0
        '
        'lblTopCenterLeft3
        '
        Me.lblTopCenterLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterLeft3.Location = New System.Drawing.Point(408, 24)
        Me.lblTopCenterLeft3.Name = "lblTopCenterLeft3"
        Me.lblTopCenterLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterLeft3.TabIndex = 0
        '
        'lblTopLeftLeft3
        '
        Me.lblTopLeftLeft3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftLeft3.Location = New System.Drawing.Point(360, 24)
        Me.lblTopLeftLeft3.Name = "lblTopLeftLeft3"
        Me.lblTopLeftLeft3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftLeft3.TabIndex = 0
        '
        'lblSitakara
        '
        Me.lblSitakara.Location = New System.Drawing.Point(520, 176)
        Me.lblSitakara.Name = "lblSitakara"
        Me.lblSitakara.Size = New System.Drawing.Size(136, 24)
        Me.lblSitakara.TabIndex = 0
        Me.lblSitakara.Text = "下から"
        Me.lblSitakara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUekara
        '
        Me.lblUekara.Location = New System.Drawing.Point(360, 176)
        Me.lblUekara.Name = "lblUekara"
        Me.lblUekara.Size = New System.Drawing.Size(136, 24)
        Me.lblUekara.TabIndex = 0
        Me.lblUekara.Text = "上から"
        Me.lblUekara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMigikara
        '
        Me.lblMigikara.Location = New System.Drawing.Point(680, 0)
        Me.lblMigikara.Name = "lblMigikara"
        Me.lblMigikara.Size = New System.Drawing.Size(136, 24)
        Me.lblMigikara.TabIndex = 0
        Me.lblMigikara.Text = "右から"
        Me.lblMigikara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHidarikara
        '
        Me.lblHidarikara.Location = New System.Drawing.Point(360, 0)
        Me.lblHidarikara.Name = "lblHidarikara"
        Me.lblHidarikara.Size = New System.Drawing.Size(136, 24)
        Me.lblHidarikara.TabIndex = 0
        Me.lblHidarikara.Text = "左から"
        Me.lblHidarikara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShoumenkara
        '
        Me.lblShoumenkara.Location = New System.Drawing.Point(520, 0)
        Me.lblShoumenkara.Name = "lblShoumenkara"
        Me.lblShoumenkara.Size = New System.Drawing.Size(136, 24)
        Me.lblShoumenkara.TabIndex = 0
        Me.lblShoumenkara.Text = "正面から"
        Me.lblShoumenkara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUnderRightFront3
        '
        Me.lblUnderRightFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightFront3.Location = New System.Drawing.Point(616, 120)
        Me.lblUnderRightFront3.Name = "lblUnderRightFront3"
        Me.lblUnderRightFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightFront3.TabIndex = 0
        '
        'lblUnderCenterFront3
        '
        Me.lblUnderCenterFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterFront3.Location = New System.Drawing.Point(568, 120)
        Me.lblUnderCenterFront3.Name = "lblUnderCenterFront3"
        Me.lblUnderCenterFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterFront3.TabIndex = 0
        '
        'lblUnderLeftFront3
        '
        Me.lblUnderLeftFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftFront3.Location = New System.Drawing.Point(520, 120)
        Me.lblUnderLeftFront3.Name = "lblUnderLeftFront3"
        Me.lblUnderLeftFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftFront3.TabIndex = 0
        '
        'lblCenterRightFront3
        '
        Me.lblCenterRightFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightFront3.Location = New System.Drawing.Point(616, 72)
        Me.lblCenterRightFront3.Name = "lblCenterRightFront3"
        Me.lblCenterRightFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightFront3.TabIndex = 0
        '
        'lblCenterCenterFront3
        '
        Me.lblCenterCenterFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterFront3.Location = New System.Drawing.Point(568, 72)
        Me.lblCenterCenterFront3.Name = "lblCenterCenterFront3"
        Me.lblCenterCenterFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterFront3.TabIndex = 0
        '
        'lblCenterLeftFront3
        '
        Me.lblCenterLeftFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftFront3.Location = New System.Drawing.Point(520, 72)
        Me.lblCenterLeftFront3.Name = "lblCenterLeftFront3"
        Me.lblCenterLeftFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftFront3.TabIndex = 0
        '
        'lblTopRightFront3
        '
        Me.lblTopRightFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightFront3.Location = New System.Drawing.Point(616, 24)
        Me.lblTopRightFront3.Name = "lblTopRightFront3"
        Me.lblTopRightFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightFront3.TabIndex = 0
        '
        'lblTopCenterFront3
        '
        Me.lblTopCenterFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterFront3.Location = New System.Drawing.Point(568, 24)
        Me.lblTopCenterFront3.Name = "lblTopCenterFront3"
        Me.lblTopCenterFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterFront3.TabIndex = 0
        '
        'lblTopLeftFront3
        '
        Me.lblTopLeftFront3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftFront3.Location = New System.Drawing.Point(520, 24)
        Me.lblTopLeftFront3.Name = "lblTopLeftFront3"
        Me.lblTopLeftFront3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftFront3.TabIndex = 0
        '
        'lblUnderRightBack3
        '
        Me.lblUnderRightBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightBack3.Location = New System.Drawing.Point(776, 296)
        Me.lblUnderRightBack3.Name = "lblUnderRightBack3"
        Me.lblUnderRightBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightBack3.TabIndex = 0
        '
        'lblUnderCenterBack3
        '
        Me.lblUnderCenterBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterBack3.Location = New System.Drawing.Point(728, 296)
        Me.lblUnderCenterBack3.Name = "lblUnderCenterBack3"
        Me.lblUnderCenterBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterBack3.TabIndex = 0
        '
        'lblUnderLeftBack3
        '
        Me.lblUnderLeftBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftBack3.Location = New System.Drawing.Point(680, 296)
        Me.lblUnderLeftBack3.Name = "lblUnderLeftBack3"
        Me.lblUnderLeftBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftBack3.TabIndex = 0
        '
        'lblCenterRightBack3
        '
        Me.lblCenterRightBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightBack3.Location = New System.Drawing.Point(776, 248)
        Me.lblCenterRightBack3.Name = "lblCenterRightBack3"
        Me.lblCenterRightBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightBack3.TabIndex = 0
        '
        'lblCenterCenterBack3
        '
        Me.lblCenterCenterBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterBack3.Location = New System.Drawing.Point(728, 248)
        Me.lblCenterCenterBack3.Name = "lblCenterCenterBack3"
        Me.lblCenterCenterBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterBack3.TabIndex = 0
        '
        'lblCenterLeftBack3
        '
        Me.lblCenterLeftBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftBack3.Location = New System.Drawing.Point(680, 248)
        Me.lblCenterLeftBack3.Name = "lblCenterLeftBack3"
        Me.lblCenterLeftBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftBack3.TabIndex = 0
        '
        'lblTopRightBack3
        '
        Me.lblTopRightBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightBack3.Location = New System.Drawing.Point(776, 200)
        Me.lblTopRightBack3.Name = "lblTopRightBack3"
        Me.lblTopRightBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightBack3.TabIndex = 0
        '
        'lblTopCenterBack3
        '
        Me.lblTopCenterBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterBack3.Location = New System.Drawing.Point(728, 200)
        Me.lblTopCenterBack3.Name = "lblTopCenterBack3"
        Me.lblTopCenterBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterBack3.TabIndex = 0
        '
        'lblTopLeftBack3
        '
        Me.lblTopLeftBack3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftBack3.Location = New System.Drawing.Point(680, 200)
        Me.lblTopLeftBack3.Name = "lblTopLeftBack3"
        Me.lblTopLeftBack3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftBack3.TabIndex = 0
        '
        'lblUsirokara
        '
        Me.lblUsirokara.Location = New System.Drawing.Point(680, 176)
        Me.lblUsirokara.Name = "lblUsirokara"
        Me.lblUsirokara.Size = New System.Drawing.Size(136, 24)
        Me.lblUsirokara.TabIndex = 0
        Me.lblUsirokara.Text = "後ろから"
        Me.lblUsirokara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'btnDownRight2
        '
        Me.btnDownRight2.Enabled = False
        Me.btnDownRight2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownRight2.Image = CType(resources.GetObject("btnDownRight2.Image"), System.Drawing.Image)
        Me.btnDownRight2.Location = New System.Drawing.Point(176, 248)
        Me.btnDownRight2.Name = "btnDownRight2"
        Me.btnDownRight2.Size = New System.Drawing.Size(64, 40)
        Me.btnDownRight2.TabIndex = 9
        Me.btnDownRight2.Tag = "1"
        '
        'btnDownLeft2
        '
        Me.btnDownLeft2.Enabled = False
        Me.btnDownLeft2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownLeft2.Image = CType(resources.GetObject("btnDownLeft2.Image"), System.Drawing.Image)
        Me.btnDownLeft2.Location = New System.Drawing.Point(104, 248)
        Me.btnDownLeft2.Name = "btnDownLeft2"
        Me.btnDownLeft2.Size = New System.Drawing.Size(64, 40)
        Me.btnDownLeft2.TabIndex = 10
        Me.btnDownLeft2.Tag = "0"
        '
        'btnRightUnder2
        '
        Me.btnRightUnder2.Enabled = False
        Me.btnRightUnder2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightUnder2.Image = CType(resources.GetObject("btnRightUnder2.Image"), System.Drawing.Image)
        Me.btnRightUnder2.Location = New System.Drawing.Point(248, 176)
        Me.btnRightUnder2.Name = "btnRightUnder2"
        Me.btnRightUnder2.Size = New System.Drawing.Size(40, 64)
        Me.btnRightUnder2.TabIndex = 8
        Me.btnRightUnder2.Tag = "1"
        '
        'btnRightTop2
        '
        Me.btnRightTop2.Enabled = False
        Me.btnRightTop2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightTop2.Image = CType(resources.GetObject("btnRightTop2.Image"), System.Drawing.Image)
        Me.btnRightTop2.Location = New System.Drawing.Point(248, 104)
        Me.btnRightTop2.Name = "btnRightTop2"
        Me.btnRightTop2.Size = New System.Drawing.Size(40, 64)
        Me.btnRightTop2.TabIndex = 7
        Me.btnRightTop2.Tag = "0"
        '
        'btnUpRight2
        '
        Me.btnUpRight2.Enabled = False
        Me.btnUpRight2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpRight2.Image = CType(resources.GetObject("btnUpRight2.Image"), System.Drawing.Image)
        Me.btnUpRight2.Location = New System.Drawing.Point(176, 56)
        Me.btnUpRight2.Name = "btnUpRight2"
        Me.btnUpRight2.Size = New System.Drawing.Size(64, 40)
        Me.btnUpRight2.TabIndex = 6
        Me.btnUpRight2.Tag = "1"
        '
        'btnUpLeft2
        '
        Me.btnUpLeft2.Enabled = False
        Me.btnUpLeft2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpLeft2.Image = CType(resources.GetObject("btnUpLeft2.Image"), System.Drawing.Image)
        Me.btnUpLeft2.Location = New System.Drawing.Point(104, 56)
        Me.btnUpLeft2.Name = "btnUpLeft2"
        Me.btnUpLeft2.Size = New System.Drawing.Size(64, 40)
        Me.btnUpLeft2.TabIndex = 5
        Me.btnUpLeft2.Tag = "0"
        '
        'btnLeftUnder2
        '
        Me.btnLeftUnder2.Enabled = False
        Me.btnLeftUnder2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftUnder2.Image = CType(resources.GetObject("btnLeftUnder2.Image"), System.Drawing.Image)
        Me.btnLeftUnder2.Location = New System.Drawing.Point(56, 176)
        Me.btnLeftUnder2.Name = "btnLeftUnder2"
        Me.btnLeftUnder2.Size = New System.Drawing.Size(40, 64)
        Me.btnLeftUnder2.TabIndex = 11
        Me.btnLeftUnder2.Tag = "1"
        '
        'btnLeftTop2
        '
        Me.btnLeftTop2.Enabled = False
        Me.btnLeftTop2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftTop2.Image = CType(resources.GetObject("btnLeftTop2.Image"), System.Drawing.Image)
        Me.btnLeftTop2.Location = New System.Drawing.Point(56, 104)
        Me.btnLeftTop2.Name = "btnLeftTop2"
        Me.btnLeftTop2.Size = New System.Drawing.Size(40, 64)
        Me.btnLeftTop2.TabIndex = 12
        Me.btnLeftTop2.Tag = "0"
        '
        'btnRightCube2
        '
        Me.btnRightCube2.Enabled = False
        Me.btnRightCube2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightCube2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRightCube2.Image = CType(resources.GetObject("btnRightCube2.Image"), System.Drawing.Image)
        Me.btnRightCube2.Location = New System.Drawing.Point(296, 48)
        Me.btnRightCube2.Name = "btnRightCube2"
        Me.btnRightCube2.Size = New System.Drawing.Size(40, 248)
        Me.btnRightCube2.TabIndex = 2
        '
        'btnDownCube2
        '
        Me.btnDownCube2.Enabled = False
        Me.btnDownCube2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownCube2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDownCube2.Image = CType(resources.GetObject("btnDownCube2.Image"), System.Drawing.Image)
        Me.btnDownCube2.Location = New System.Drawing.Point(48, 296)
        Me.btnDownCube2.Name = "btnDownCube2"
        Me.btnDownCube2.Size = New System.Drawing.Size(248, 40)
        Me.btnDownCube2.TabIndex = 3
        '
        'btnUpCube2
        '
        Me.btnUpCube2.Enabled = False
        Me.btnUpCube2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpCube2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpCube2.Image = CType(resources.GetObject("btnUpCube2.Image"), System.Drawing.Image)
        Me.btnUpCube2.Location = New System.Drawing.Point(48, 8)
        Me.btnUpCube2.Name = "btnUpCube2"
        Me.btnUpCube2.Size = New System.Drawing.Size(248, 40)
        Me.btnUpCube2.TabIndex = 1
        '
        'btnLeftCube2
        '
        Me.btnLeftCube2.Enabled = False
        Me.btnLeftCube2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftCube2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLeftCube2.Image = CType(resources.GetObject("btnLeftCube2.Image"), System.Drawing.Image)
        Me.btnLeftCube2.Location = New System.Drawing.Point(8, 48)
        Me.btnLeftCube2.Name = "btnLeftCube2"
        Me.btnLeftCube2.Size = New System.Drawing.Size(40, 248)
        Me.btnLeftCube2.TabIndex = 4
        '
        'lblUnderRightMain2
        '
        Me.lblUnderRightMain2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightMain2.Location = New System.Drawing.Point(176, 176)
        Me.lblUnderRightMain2.Name = "lblUnderRightMain2"
        Me.lblUnderRightMain2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightMain2.TabIndex = 0
        '
        'lblUnderLeftMain2
        '
        Me.lblUnderLeftMain2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftMain2.Location = New System.Drawing.Point(104, 176)
        Me.lblUnderLeftMain2.Name = "lblUnderLeftMain2"
        Me.lblUnderLeftMain2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftMain2.TabIndex = 0
        '
        'lblTopRightMain2
        '
        Me.lblTopRightMain2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightMain2.Location = New System.Drawing.Point(176, 104)
        Me.lblTopRightMain2.Name = "lblTopRightMain2"
        Me.lblTopRightMain2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightMain2.TabIndex = 0
        '
        'lblTopLeftMain2
        '
        Me.lblTopLeftMain2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftMain2.Location = New System.Drawing.Point(104, 104)
        Me.lblTopLeftMain2.Name = "lblTopLeftMain2"
        Me.lblTopLeftMain2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftMain2.TabIndex = 0
        '
        'lblUnderRightLeft2
        '
        Me.lblUnderRightLeft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightLeft2.Location = New System.Drawing.Point(432, 96)
        Me.lblUnderRightLeft2.Name = "lblUnderRightLeft2"
        Me.lblUnderRightLeft2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightLeft2.TabIndex = 0
        '
        'lblUnderLeftLeft2
        '
        Me.lblUnderLeftLeft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftLeft2.Location = New System.Drawing.Point(360, 96)
        Me.lblUnderLeftLeft2.Name = "lblUnderLeftLeft2"
        Me.lblUnderLeftLeft2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftLeft2.TabIndex = 0
        '
        'lblTopRightLeft2
        '
        Me.lblTopRightLeft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightLeft2.Location = New System.Drawing.Point(432, 24)
        Me.lblTopRightLeft2.Name = "lblTopRightLeft2"
        Me.lblTopRightLeft2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightLeft2.TabIndex = 0
        '
        'lblTopLeftLeft2
        '
        Me.lblTopLeftLeft2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftLeft2.Location = New System.Drawing.Point(360, 24)
        Me.lblTopLeftLeft2.Name = "lblTopLeftLeft2"
        Me.lblTopLeftLeft2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftLeft2.TabIndex = 0
        '
        'lblUnderRightFront2
        '
        Me.lblUnderRightFront2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightFront2.Location = New System.Drawing.Point(592, 96)
        Me.lblUnderRightFront2.Name = "lblUnderRightFront2"
        Me.lblUnderRightFront2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightFront2.TabIndex = 0
        '
        'lblUnderLeftFront2
        '
        Me.lblUnderLeftFront2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftFront2.Location = New System.Drawing.Point(520, 96)
        Me.lblUnderLeftFront2.Name = "lblUnderLeftFront2"
        Me.lblUnderLeftFront2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftFront2.TabIndex = 0
        '
        'lblTopRightFront2
        '
        Me.lblTopRightFront2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightFront2.Location = New System.Drawing.Point(592, 24)
        Me.lblTopRightFront2.Name = "lblTopRightFront2"
        Me.lblTopRightFront2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightFront2.TabIndex = 0
        '
        'lblTopLeftFront2
        '
        Me.lblTopLeftFront2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftFront2.Location = New System.Drawing.Point(520, 24)
        Me.lblTopLeftFront2.Name = "lblTopLeftFront2"
        Me.lblTopLeftFront2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftFront2.TabIndex = 0
        '
        'lblUnderRightRight2
        '
        Me.lblUnderRightRight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightRight2.Location = New System.Drawing.Point(752, 96)
        Me.lblUnderRightRight2.Name = "lblUnderRightRight2"
        Me.lblUnderRightRight2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightRight2.TabIndex = 0
        '
        'lblUnderLeftRight2
        '
        Me.lblUnderLeftRight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftRight2.Location = New System.Drawing.Point(680, 96)
        Me.lblUnderLeftRight2.Name = "lblUnderLeftRight2"
        Me.lblUnderLeftRight2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftRight2.TabIndex = 0
        '
        'lblTopRightRight2
        '
        Me.lblTopRightRight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightRight2.Location = New System.Drawing.Point(752, 24)
        Me.lblTopRightRight2.Name = "lblTopRightRight2"
        Me.lblTopRightRight2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightRight2.TabIndex = 0
        '
        'lblTopLeftRight2
        '
        Me.lblTopLeftRight2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftRight2.Location = New System.Drawing.Point(680, 24)
        Me.lblTopLeftRight2.Name = "lblTopLeftRight2"
        Me.lblTopLeftRight2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftRight2.TabIndex = 0
        '
        'lblUnderRightBack2
        '
        Me.lblUnderRightBack2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightBack2.Location = New System.Drawing.Point(752, 272)
        Me.lblUnderRightBack2.Name = "lblUnderRightBack2"
        Me.lblUnderRightBack2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightBack2.TabIndex = 0
        '
        'lblUnderLeftBack2
        '
        Me.lblUnderLeftBack2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftBack2.Location = New System.Drawing.Point(680, 272)
        Me.lblUnderLeftBack2.Name = "lblUnderLeftBack2"
        Me.lblUnderLeftBack2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftBack2.TabIndex = 0
        '
        'lblTopRightBack2
        '
        Me.lblTopRightBack2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightBack2.Location = New System.Drawing.Point(752, 200)
        Me.lblTopRightBack2.Name = "lblTopRightBack2"
        Me.lblTopRightBack2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightBack2.TabIndex = 0
        '
        'lblTopLeftBack2
        '
        Me.lblTopLeftBack2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftBack2.Location = New System.Drawing.Point(680, 200)
        Me.lblTopLeftBack2.Name = "lblTopLeftBack2"
        Me.lblTopLeftBack2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftBack2.TabIndex = 0
        '
        'lblUnderRightUnder2
        '
        Me.lblUnderRightUnder2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightUnder2.Location = New System.Drawing.Point(592, 272)
        Me.lblUnderRightUnder2.Name = "lblUnderRightUnder2"
        Me.lblUnderRightUnder2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightUnder2.TabIndex = 0
        '
        'lblUnderLeftUnder2
        '
        Me.lblUnderLeftUnder2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftUnder2.Location = New System.Drawing.Point(520, 272)
        Me.lblUnderLeftUnder2.Name = "lblUnderLeftUnder2"
        Me.lblUnderLeftUnder2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftUnder2.TabIndex = 0
        '
        'lblTopRightUnder2
        '
        Me.lblTopRightUnder2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightUnder2.Location = New System.Drawing.Point(592, 200)
        Me.lblTopRightUnder2.Name = "lblTopRightUnder2"
        Me.lblTopRightUnder2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightUnder2.TabIndex = 0
        '
        'lblTopLeftUnder2
        '
        Me.lblTopLeftUnder2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftUnder2.Location = New System.Drawing.Point(520, 200)
        Me.lblTopLeftUnder2.Name = "lblTopLeftUnder2"
        Me.lblTopLeftUnder2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftUnder2.TabIndex = 0
        '
        'lblUnderRightTop2
        '
        Me.lblUnderRightTop2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightTop2.Location = New System.Drawing.Point(432, 272)
        Me.lblUnderRightTop2.Name = "lblUnderRightTop2"
        Me.lblUnderRightTop2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderRightTop2.TabIndex = 0
        '
        'lblUnderLeftTop2
        '
        Me.lblUnderLeftTop2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftTop2.Location = New System.Drawing.Point(360, 272)
        Me.lblUnderLeftTop2.Name = "lblUnderLeftTop2"
        Me.lblUnderLeftTop2.Size = New System.Drawing.Size(64, 64)
        Me.lblUnderLeftTop2.TabIndex = 0
        '
        'lblTopRightTop2
        '
        Me.lblTopRightTop2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightTop2.Location = New System.Drawing.Point(432, 200)
        Me.lblTopRightTop2.Name = "lblTopRightTop2"
        Me.lblTopRightTop2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopRightTop2.TabIndex = 0
        '
        'lblTopLeftTop2
        '
        Me.lblTopLeftTop2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftTop2.Location = New System.Drawing.Point(360, 200)
        Me.lblTopLeftTop2.Name = "lblTopLeftTop2"
        Me.lblTopLeftTop2.Size = New System.Drawing.Size(64, 64)
        Me.lblTopLeftTop2.TabIndex = 0
        '
        'btnDownRight3
        '
        Me.btnDownRight3.Enabled = False
        Me.btnDownRight3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownRight3.Image = CType(resources.GetObject("btnDownRight3.Image"), System.Drawing.Image)
        Me.btnDownRight3.Location = New System.Drawing.Point(200, 248)
        Me.btnDownRight3.Name = "btnDownRight3"
        Me.btnDownRight3.Size = New System.Drawing.Size(40, 40)
        Me.btnDownRight3.TabIndex = 11
        Me.btnDownRight3.Tag = "2"
        '
        'btnDownCenter3
        '
        Me.btnDownCenter3.Enabled = False
        Me.btnDownCenter3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownCenter3.Image = CType(resources.GetObject("btnDownCenter3.Image"), System.Drawing.Image)
        Me.btnDownCenter3.Location = New System.Drawing.Point(152, 248)
        Me.btnDownCenter3.Name = "btnDownCenter3"
        Me.btnDownCenter3.Size = New System.Drawing.Size(40, 40)
        Me.btnDownCenter3.TabIndex = 12
        Me.btnDownCenter3.Tag = "1"
        '
        'btnDownLeft3
        '
        Me.btnDownLeft3.Enabled = False
        Me.btnDownLeft3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownLeft3.Image = CType(resources.GetObject("btnDownLeft3.Image"), System.Drawing.Image)
        Me.btnDownLeft3.Location = New System.Drawing.Point(104, 248)
        Me.btnDownLeft3.Name = "btnDownLeft3"
        Me.btnDownLeft3.Size = New System.Drawing.Size(40, 40)
        Me.btnDownLeft3.TabIndex = 13
        Me.btnDownLeft3.Tag = "0"
        '
        'btnRightUnder3
        '
        Me.btnRightUnder3.Enabled = False
        Me.btnRightUnder3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightUnder3.Image = CType(resources.GetObject("btnRightUnder3.Image"), System.Drawing.Image)
        Me.btnRightUnder3.Location = New System.Drawing.Point(248, 200)
        Me.btnRightUnder3.Name = "btnRightUnder3"
        Me.btnRightUnder3.Size = New System.Drawing.Size(40, 40)
        Me.btnRightUnder3.TabIndex = 10
        Me.btnRightUnder3.Tag = "2"
        '
        'btnRightCenter3
        '
        Me.btnRightCenter3.Enabled = False
        Me.btnRightCenter3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightCenter3.Image = CType(resources.GetObject("btnRightCenter3.Image"), System.Drawing.Image)
        Me.btnRightCenter3.Location = New System.Drawing.Point(248, 152)
        Me.btnRightCenter3.Name = "btnRightCenter3"
        Me.btnRightCenter3.Size = New System.Drawing.Size(40, 40)
        Me.btnRightCenter3.TabIndex = 9
        Me.btnRightCenter3.Tag = "1"
        '
        'btnRightTop3
        '
        Me.btnRightTop3.Enabled = False
        Me.btnRightTop3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightTop3.Image = CType(resources.GetObject("btnRightTop3.Image"), System.Drawing.Image)
        Me.btnRightTop3.Location = New System.Drawing.Point(248, 104)
        Me.btnRightTop3.Name = "btnRightTop3"
        Me.btnRightTop3.Size = New System.Drawing.Size(40, 40)
        Me.btnRightTop3.TabIndex = 8
        Me.btnRightTop3.Tag = "0"
        '
        'btnUpRight3
        '
        Me.btnUpRight3.Enabled = False
        Me.btnUpRight3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpRight3.Image = CType(resources.GetObject("btnUpRight3.Image"), System.Drawing.Image)
        Me.btnUpRight3.Location = New System.Drawing.Point(200, 56)
        Me.btnUpRight3.Name = "btnUpRight3"
        Me.btnUpRight3.Size = New System.Drawing.Size(40, 40)
        Me.btnUpRight3.TabIndex = 7
        Me.btnUpRight3.Tag = "2"
        '
        'btnUpCenter3
        '
        Me.btnUpCenter3.Enabled = False
        Me.btnUpCenter3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpCenter3.Image = CType(resources.GetObject("btnUpCenter3.Image"), System.Drawing.Image)
        Me.btnUpCenter3.Location = New System.Drawing.Point(152, 56)
        Me.btnUpCenter3.Name = "btnUpCenter3"
        Me.btnUpCenter3.Size = New System.Drawing.Size(40, 40)
        Me.btnUpCenter3.TabIndex = 6
        Me.btnUpCenter3.Tag = "1"
        '
        'btnUpLeft3
        '
        Me.btnUpLeft3.Enabled = False
        Me.btnUpLeft3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpLeft3.Image = CType(resources.GetObject("btnUpLeft3.Image"), System.Drawing.Image)
        Me.btnUpLeft3.Location = New System.Drawing.Point(104, 56)
        Me.btnUpLeft3.Name = "btnUpLeft3"
        Me.btnUpLeft3.Size = New System.Drawing.Size(40, 40)
        Me.btnUpLeft3.TabIndex = 5
        Me.btnUpLeft3.Tag = "0"
        '
        'btnLeftUnder3
        '
        Me.btnLeftUnder3.Enabled = False
        Me.btnLeftUnder3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftUnder3.Image = CType(resources.GetObject("btnLeftUnder3.Image"), System.Drawing.Image)
        Me.btnLeftUnder3.Location = New System.Drawing.Point(56, 200)
        Me.btnLeftUnder3.Name = "btnLeftUnder3"
        Me.btnLeftUnder3.Size = New System.Drawing.Size(40, 40)
        Me.btnLeftUnder3.TabIndex = 14
        Me.btnLeftUnder3.Tag = "2"
        '
        'btnLeftCenter3
        '
        Me.btnLeftCenter3.Enabled = False
        Me.btnLeftCenter3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftCenter3.Image = CType(resources.GetObject("btnLeftCenter3.Image"), System.Drawing.Image)
        Me.btnLeftCenter3.Location = New System.Drawing.Point(56, 152)
        Me.btnLeftCenter3.Name = "btnLeftCenter3"
        Me.btnLeftCenter3.Size = New System.Drawing.Size(40, 40)
        Me.btnLeftCenter3.TabIndex = 15
        Me.btnLeftCenter3.Tag = "1"
        '
        'btnLeftTop3
        '
        Me.btnLeftTop3.Enabled = False
        Me.btnLeftTop3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftTop3.Image = CType(resources.GetObject("btnLeftTop3.Image"), System.Drawing.Image)
        Me.btnLeftTop3.Location = New System.Drawing.Point(56, 104)
        Me.btnLeftTop3.Name = "btnLeftTop3"
        Me.btnLeftTop3.Size = New System.Drawing.Size(40, 40)
        Me.btnLeftTop3.TabIndex = 16
        Me.btnLeftTop3.Tag = "0"
        '
        'btnRightCube3
        '
        Me.btnRightCube3.Enabled = False
        Me.btnRightCube3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRightCube3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRightCube3.Image = CType(resources.GetObject("btnRightCube3.Image"), System.Drawing.Image)
        Me.btnRightCube3.Location = New System.Drawing.Point(296, 48)
        Me.btnRightCube3.Name = "btnRightCube3"
        Me.btnRightCube3.Size = New System.Drawing.Size(40, 248)
        Me.btnRightCube3.TabIndex = 2
        '
        'btnDownCube3
        '
        Me.btnDownCube3.Enabled = False
        Me.btnDownCube3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownCube3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDownCube3.Image = CType(resources.GetObject("btnDownCube3.Image"), System.Drawing.Image)
        Me.btnDownCube3.Location = New System.Drawing.Point(48, 296)
        Me.btnDownCube3.Name = "btnDownCube3"
        Me.btnDownCube3.Size = New System.Drawing.Size(248, 40)
        Me.btnDownCube3.TabIndex = 3
        '
        'btnUpCube3
        '
        Me.btnUpCube3.Enabled = False
        Me.btnUpCube3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpCube3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpCube3.Image = CType(resources.GetObject("btnUpCube3.Image"), System.Drawing.Image)
        Me.btnUpCube3.Location = New System.Drawing.Point(48, 8)
        Me.btnUpCube3.Name = "btnUpCube3"
        Me.btnUpCube3.Size = New System.Drawing.Size(248, 40)
        Me.btnUpCube3.TabIndex = 1
        '
        'btnLeftCube3
        '
        Me.btnLeftCube3.Enabled = False
        Me.btnLeftCube3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeftCube3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnLeftCube3.Image = CType(resources.GetObject("btnLeftCube3.Image"), System.Drawing.Image)
        Me.btnLeftCube3.Location = New System.Drawing.Point(8, 48)
        Me.btnLeftCube3.Name = "btnLeftCube3"
        Me.btnLeftCube3.Size = New System.Drawing.Size(40, 248)
        Me.btnLeftCube3.TabIndex = 4
        '
        'lblUnderRightMain3
        '
        Me.lblUnderRightMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderRightMain3.Location = New System.Drawing.Point(200, 200)
        Me.lblUnderRightMain3.Name = "lblUnderRightMain3"
        Me.lblUnderRightMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderRightMain3.TabIndex = 0
        '
        'lblUnderCenterMain3
        '
        Me.lblUnderCenterMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderCenterMain3.Location = New System.Drawing.Point(152, 200)
        Me.lblUnderCenterMain3.Name = "lblUnderCenterMain3"
        Me.lblUnderCenterMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderCenterMain3.TabIndex = 0
        '
        'lblUnderLeftMain3
        '
        Me.lblUnderLeftMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUnderLeftMain3.Location = New System.Drawing.Point(104, 200)
        Me.lblUnderLeftMain3.Name = "lblUnderLeftMain3"
        Me.lblUnderLeftMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblUnderLeftMain3.TabIndex = 0
        '
        'lblCenterRightMain3
        '
        Me.lblCenterRightMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterRightMain3.Location = New System.Drawing.Point(200, 152)
        Me.lblCenterRightMain3.Name = "lblCenterRightMain3"
        Me.lblCenterRightMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterRightMain3.TabIndex = 0
        '
        'lblCenterCenterMain3
        '
        Me.lblCenterCenterMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterCenterMain3.Location = New System.Drawing.Point(152, 152)
        Me.lblCenterCenterMain3.Name = "lblCenterCenterMain3"
        Me.lblCenterCenterMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterCenterMain3.TabIndex = 0
        '
        'lblCenterLeftMain3
        '
        Me.lblCenterLeftMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCenterLeftMain3.Location = New System.Drawing.Point(104, 152)
        Me.lblCenterLeftMain3.Name = "lblCenterLeftMain3"
        Me.lblCenterLeftMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblCenterLeftMain3.TabIndex = 0
        '
        'lblTopRightMain3
        '
        Me.lblTopRightMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopRightMain3.Location = New System.Drawing.Point(200, 104)
        Me.lblTopRightMain3.Name = "lblTopRightMain3"
        Me.lblTopRightMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopRightMain3.TabIndex = 0
        '
        'lblTopCenterMain3
        '
        Me.lblTopCenterMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopCenterMain3.Location = New System.Drawing.Point(152, 104)
        Me.lblTopCenterMain3.Name = "lblTopCenterMain3"
        Me.lblTopCenterMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopCenterMain3.TabIndex = 0
        '
        'lblTopLeftMain3
        '
        Me.lblTopLeftMain3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTopLeftMain3.Location = New System.Drawing.Point(104, 104)
        Me.lblTopLeftMain3.Name = "lblTopLeftMain3"
        Me.lblTopLeftMain3.Size = New System.Drawing.Size(40, 40)
        Me.lblTopLeftMain3.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnViewClose
        Me.ClientSize = New System.Drawing.Size(826, 379)
        Me.Controls.Add(Me.btnDownRight3)
        Me.Controls.Add(Me.btnDownCenter3)
        Me.Controls.Add(Me.btnDownLeft3)
        Me.Controls.Add(Me.btnRightUnder3)
        Me.Controls.Add(Me.btnRightCenter3)
        Me.Controls.Add(Me.btnRightTop3)
        Me.Controls.Add(Me.btnUpRight3)
        Me.Controls.Add(Me.btnUpCenter3)
        Me.Controls.Add(Me.btnUpLeft3)
        Me.Controls.Add(Me.btnLeftUnder3)
        Me.Controls.Add(Me.btnLeftCenter3)
        Me.Controls.Add(Me.btnLeftTop3)
        Me.Controls.Add(Me.btnRightCube3)
        Me.Controls.Add(Me.btnDownCube3)
        Me.Controls.Add(Me.btnUpCube3)
        Me.Controls.Add(Me.btnLeftCube3)
        Me.Controls.Add(Me.lblUnderRightMain3)
        Me.Controls.Add(Me.lblUnderCenterMain3)
        Me.Controls.Add(Me.lblUnderLeftMain3)
        Me.Controls.Add(Me.lblCenterRightMain3)
        Me.Controls.Add(Me.lblCenterCenterMain3)
        Me.Controls.Add(Me.lblCenterLeftMain3)
        Me.Controls.Add(Me.lblTopRightMain3)
        Me.Controls.Add(Me.lblTopCenterMain3)
        Me.Controls.Add(Me.lblTopLeftMain3)
        Me.Controls.Add(Me.lblUnderRightBack2)
        Me.Controls.Add(Me.lblUnderLeftBack2)
        Me.Controls.Add(Me.lblTopRightBack2)
        Me.Controls.Add(Me.lblTopLeftBack2)
        Me.Controls.Add(Me.lblUnderRightUnder2)
        Me.Controls.Add(Me.lblUnderLeftUnder2)
        Me.Controls.Add(Me.lblTopRightUnder2)
        Me.Controls.Add(Me.lblTopLeftUnder2)
        Me.Controls.Add(Me.lblUnderRightTop2)
        Me.Controls.Add(Me.lblUnderLeftTop2)
        Me.Controls.Add(Me.lblTopRightTop2)
        Me.Controls.Add(Me.lblTopLeftTop2)
        Me.Controls.Add(Me.lblUnderRightRight2)
        Me.Controls.Add(Me.lblUnderLeftRight2)
        Me.Controls.Add(Me.lblTopRightRight2)
        Me.Controls.Add(Me.lblTopLeftRight2)
        Me.Controls.Add(Me.lblUnderRightFront2)
        Me.Controls.Add(Me.lblUnderLeftFront2)
        Me.Controls.Add(Me.lblTopRightFront2)
        Me.Controls.Add(Me.lblTopLeftFront2)
        Me.Controls.Add(Me.lblUnderRightLeft2)
        Me.Controls.Add(Me.lblUnderLeftLeft2)
        Me.Controls.Add(Me.lblTopRightLeft2)
        Me.Controls.Add(Me.lblTopLeftLeft2)
        Me.Controls.Add(Me.btnDownRight2)
        Me.Controls.Add(Me.btnDownLeft2)
        Me.Controls.Add(Me.btnRightUnder2)
        Me.Controls.Add(Me.btnRightTop2)
        Me.Controls.Add(Me.btnUpRight2)
        Me.Controls.Add(Me.btnUpLeft2)
        Me.Controls.Add(Me.btnLeftUnder2)
        Me.Controls.Add(Me.btnLeftTop2)
        Me.Controls.Add(Me.btnRightCube2)
        Me.Controls.Add(Me.btnDownCube2)
        Me.Controls.Add(Me.btnUpCube2)
        Me.Controls.Add(Me.btnLeftCube2)
        Me.Controls.Add(Me.lblUnderRightMain2)
        Me.Controls.Add(Me.lblUnderLeftMain2)
        Me.Controls.Add(Me.lblTopRightMain2)
        Me.Controls.Add(Me.lblTopLeftMain2)
        Me.Controls.Add(Me.lblUnderRightBack3)
        Me.Controls.Add(Me.lblUnderCenterBack3)
        Me.Controls.Add(Me.lblUnderLeftBack3)
        Me.Controls.Add(Me.lblCenterRightBack3)
        Me.Controls.Add(Me.lblCenterCenterBack3)
        Me.Controls.Add(Me.lblCenterLeftBack3)
        Me.Controls.Add(Me.lblTopRightBack3)
        Me.Controls.Add(Me.lblTopCenterBack3)
        Me.Controls.Add(Me.lblTopLeftBack3)
        Me.Controls.Add(Me.lblUsirokara)
        Me.Controls.Add(Me.lblShoumenkara)
        Me.Controls.Add(Me.lblUnderRightFront3)
        Me.Controls.Add(Me.lblUnderCenterFront3)
        Me.Controls.Add(Me.lblUnderLeftFront3)
        Me.Controls.Add(Me.lblCenterRightFront3)
        Me.Controls.Add(Me.lblCenterCenterFront3)
        Me.Controls.Add(Me.lblCenterLeftFront3)
        Me.Controls.Add(Me.lblTopRightFront3)
        Me.Controls.Add(Me.lblTopCenterFront3)
        Me.Controls.Add(Me.lblTopLeftFront3)
        Me.Controls.Add(Me.btnViewClose)
        Me.Controls.Add(Me.lblUnderRightUnder3)
        Me.Controls.Add(Me.lblUnderCenterUnder3)
        Me.Controls.Add(Me.lblUnderLeftUnder3)
        Me.Controls.Add(Me.lblCenterRightUnder3)
        Me.Controls.Add(Me.lblCenterCenterUnder3)
        Me.Controls.Add(Me.lblCenterLeftUnder3)
        Me.Controls.Add(Me.lblTopRightUnder3)
        Me.Controls.Add(Me.lblTopCenterUnder3)
        Me.Controls.Add(Me.lblTopLeftUnder3)
        Me.Controls.Add(Me.lblUnderRightTop3)
        Me.Controls.Add(Me.lblUnderCenterTop3)
        Me.Controls.Add(Me.lblUnderLeftTop3)
        Me.Controls.Add(Me.lblCenterRightTop3)
        Me.Controls.Add(Me.lblCenterCenterTop3)
        Me.Controls.Add(Me.lblCenterLeftTop3)
        Me.Controls.Add(Me.lblTopRightTop3)
        Me.Controls.Add(Me.lblTopCenterTop3)
        Me.Controls.Add(Me.lblTopLeftTop3)
        Me.Controls.Add(Me.lblUnderRightRight3)
        Me.Controls.Add(Me.lblUnderCenterRight3)
        Me.Controls.Add(Me.lblUnderLeftRight3)
        Me.Controls.Add(Me.lblCenterRightRight3)
        Me.Controls.Add(Me.lblCenterCenterRight3)
        Me.Controls.Add(Me.lblCenterLeftRight3)
        Me.Controls.Add(Me.lblTopRightRight3)
        Me.Controls.Add(Me.lblTopCenterRight3)
        Me.Controls.Add(Me.lblTopLeftRight3)
        Me.Controls.Add(Me.lblUnderRightLeft3)
        Me.Controls.Add(Me.lblUnderCenterLeft3)
        Me.Controls.Add(Me.lblUnderLeftLeft3)
        Me.Controls.Add(Me.lblCenterRightLeft3)
        Me.Controls.Add(Me.lblCenterCenterLeft3)
        Me.Controls.Add(Me.lblCenterLeftLeft3)
        Me.Controls.Add(Me.lblTopRightLeft3)
        Me.Controls.Add(Me.lblTopCenterLeft3)
        Me.Controls.Add(Me.lblTopLeftLeft3)
        Me.Controls.Add(Me.lblSitakara)
        Me.Controls.Add(Me.lblUekara)
        Me.Controls.Add(Me.lblMigikara)
        Me.Controls.Add(Me.lblHidarikara)
        Me.Controls.Add(Me.btnCubeView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "2DRubik'sCube"
        Me.ResumeLayout(False)

    End Sub

End Class
