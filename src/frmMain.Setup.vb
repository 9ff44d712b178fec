' Sets up the main form's play area. Two routines show or hide the controls for the 3x3 board and
' the 2x2 board, and one enables or disables the 2x2 rotation buttons. AllFormat puts the form
' back in its idle state between games. SetColor loads the six face colours from cubecolor.ini
' into shared globals. FormatColorFile writes the default colours to that file, and SetColor calls
' it when the file can't be read or holds a repeated colour. Both routines rely on one layout: six
' ARGB integers, one per line, in the order white, orange, red, yellow, green, blue.
Option Strict On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " ３段目用コントロールの表示を設定 "

    ''' ----------------------------------------------------------------
    ''' <summary>３段目用コントロールの表示を設定</summary>
    ''' <param name="blnVisible">表示の設定</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub SetSize3ControlsVisible(ByVal blnVisible As Boolean)
        ' Puts the whole 3x3 set in one state: sixteen buttons (four whole-cube buttons plus
        ' twelve edge buttons, three per side) and seven groups of nine labels. The groups are
        ' Main, Front, Left, Right, Top, Under and Back, and each label name gives its row (Top,
        ' Center, Under) and column (Left, Center, Right). A control added to the 3x3 layout must
        ' be added here too, or it keeps whatever state the designer gave it.
        btnUpCube3.Visible = blnVisible                 ' ボタン表示設定
        btnRightCube3.Visible = blnVisible              ' ボタン表示設定
        btnDownCube3.Visible = blnVisible               ' ボタン表示設定
        btnLeftCube3.Visible = blnVisible               ' ボタン表示設定
        btnUpLeft3.Visible = blnVisible                 ' ボタン表示設定
        btnUpCenter3.Visible = blnVisible               ' ボタン表示設定
        btnUpRight3.Visible = blnVisible                ' ボタン表示設定
        btnRightTop3.Visible = blnVisible               ' ボタン表示設定
        btnRightCenter3.Visible = blnVisible            ' ボタン表示設定
        btnRightUnder3.Visible = blnVisible             ' ボタン表示設定
        btnDownRight3.Visible = blnVisible              ' ボタン表示設定
        btnDownCenter3.Visible = blnVisible             ' ボタン表示設定
        btnDownLeft3.Visible = blnVisible               ' ボタン表示設定
        btnLeftUnder3.Visible = blnVisible              ' ボタン表示設定
        btnLeftCenter3.Visible = blnVisible             ' ボタン表示設定
        btnLeftTop3.Visible = blnVisible                ' ボタン表示設定
        ' The Main group is also the one whose background AllFormat resets; the other six groups
        ' are only shown or hidden here.
        lblTopLeftMain3.Visible = blnVisible            ' ラベル表示設定
        lblTopCenterMain3.Visible = blnVisible          ' ラベル表示設定
        lblTopRightMain3.Visible = blnVisible           ' ラベル表示設定
        lblCenterLeftMain3.Visible = blnVisible         ' ラベル表示設定
        lblCenterCenterMain3.Visible = blnVisible       ' ラベル表示設定
        lblCenterRightMain3.Visible = blnVisible        ' ラベル表示設定
        lblUnderLeftMain3.Visible = blnVisible          ' ラベル表示設定
        lblUnderCenterMain3.Visible = blnVisible        ' ラベル表示設定
        lblUnderRightMain3.Visible = blnVisible         ' ラベル表示設定
        lblTopLeftFront3.Visible = blnVisible           ' ラベル表示設定
        lblTopCenterFront3.Visible = blnVisible         ' ラベル表示設定
        lblTopRightFront3.Visible = blnVisible          ' ラベル表示設定
        lblCenterLeftFront3.Visible = blnVisible        ' ラベル表示設定
        lblCenterCenterFront3.Visible = blnVisible      ' ラベル表示設定
        lblCenterRightFront3.Visible = blnVisible       ' ラベル表示設定
        lblUnderLeftFront3.Visible = blnVisible         ' ラベル表示設定
        lblUnderCenterFront3.Visible = blnVisible       ' ラベル表示設定
        lblUnderRightFront3.Visible = blnVisible        ' ラベル表示設定
        lblTopLeftLeft3.Visible = blnVisible            ' ラベル表示設定
        lblTopCenterLeft3.Visible = blnVisible          ' ラベル表示設定
        lblTopRightLeft3.Visible = blnVisible           ' ラベル表示設定
        lblCenterLeftLeft3.Visible = blnVisible         ' ラベル表示設定
        lblCenterCenterLeft3.Visible = blnVisible       ' ラベル表示設定
        lblCenterRightLeft3.Visible = blnVisible        ' ラベル表示設定
        lblUnderLeftLeft3.Visible = blnVisible          ' ラベル表示設定
        lblUnderCenterLeft3.Visible = blnVisible        ' ラベル表示設定
        lblUnderRightLeft3.Visible = blnVisible         ' ラベル表示設定
        lblTopLeftRight3.Visible = blnVisible           ' ラベル表示設定
        lblTopCenterRight3.Visible = blnVisible         ' ラベル表示設定
        lblTopRightRight3.Visible = blnVisible          ' ラベル表示設定
        lblCenterLeftRight3.Visible = blnVisible        ' ラベル表示設定
        lblCenterCenterRight3.Visible = blnVisible      ' ラベル表示設定
        lblCenterRightRight3.Visible = blnVisible       ' ラベル表示設定
        lblUnderLeftRight3.Visible = blnVisible         ' ラベル表示設定
        lblUnderCenterRight3.Visible = blnVisible       ' ラベル表示設定
        lblUnderRightRight3.Visible = blnVisible        ' ラベル表示設定
        lblTopLeftTop3.Visible = blnVisible             ' ラベル表示設定
        lblTopCenterTop3.Visible = blnVisible           ' ラベル表示設定
        lblTopRightTop3.Visible = blnVisible            ' ラベル表示設定
        lblCenterLeftTop3.Visible = blnVisible          ' ラベル表示設定
        lblCenterCenterTop3.Visible = blnVisible        ' ラベル表示設定
        lblCenterRightTop3.Visible = blnVisible         ' ラベル表示設定
        lblUnderLeftTop3.Visible = blnVisible           ' ラベル表示設定
        lblUnderCenterTop3.Visible = blnVisible         ' ラベル表示設定
        lblUnderRightTop3.Visible = blnVisible          ' ラベル表示設定
        lblTopLeftUnder3.Visible = blnVisible           ' ラベル表示設定
        lblTopCenterUnder3.Visible = blnVisible         ' ラベル表示設定
        lblTopRightUnder3.Visible = blnVisible          ' ラベル表示設定
        lblCenterLeftUnder3.Visible = blnVisible        ' ラベル表示設定
        lblCenterCenterUnder3.Visible = blnVisible      ' ラベル表示設定
        lblCenterRightUnder3.Visible = blnVisible       ' ラベル表示設定
        lblUnderLeftUnder3.Visible = blnVisible         ' ラベル表示設定
        lblUnderCenterUnder3.Visible = blnVisible       ' ラベル表示設定
        lblUnderRightUnder3.Visible = blnVisible        ' ラベル表示設定
        lblTopLeftBack3.Visible = blnVisible            ' ラベル表示設定
        lblTopCenterBack3.Visible = blnVisible          ' ラベル表示設定
        lblTopRightBack3.Visible = blnVisible           ' ラベル表示設定
        lblCenterLeftBack3.Visible = blnVisible         ' ラベル表示設定
        lblCenterCenterBack3.Visible = blnVisible       ' ラベル表示設定
        lblCenterRightBack3.Visible = blnVisible        ' ラベル表示設定
        lblUnderLeftBack3.Visible = blnVisible          ' ラベル表示設定
        lblUnderCenterBack3.Visible = blnVisible        ' ラベル表示設定
        lblUnderRightBack3.Visible = blnVisible         ' ラベル表示設定
    End Sub

#End Region

#Region " ２段目用ボタンの有効・無効を設定 "

    ''' ----------------------------------------------------------------
    ''' <summary>２段目用ボタンの有効・無効を設定</summary>
    ''' <param name="blnEnabled">有効・無効</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub SetSize2ButtonsEnabled(ByVal blnEnabled As Boolean)
        ' Acts on the same twelve buttons that SetSize2ControlsVisible shows: four whole-cube
        ' buttons and eight edge buttons, two per side, with no Center buttons because a 2x2 face
        ' has no middle row or column. Labels are not touched, so this blocks input without hiding
        ' the board.
        btnUpCube2.Enabled = blnEnabled     ' ボタン有効・無効設定
        btnRightCube2.Enabled = blnEnabled  ' ボタン有効・無効設定
        btnDownCube2.Enabled = blnEnabled   ' ボタン有効・無効設定
        btnLeftCube2.Enabled = blnEnabled   ' ボタン有効・無効設定
        btnUpLeft2.Enabled = blnEnabled     ' ボタン有効・無効設定
        btnUpRight2.Enabled = blnEnabled    ' ボタン有効・無効設定
        btnRightTop2.Enabled = blnEnabled   ' ボタン有効・無効設定
        btnRightUnder2.Enabled = blnEnabled ' ボタン有効・無効設定
        btnDownRight2.Enabled = blnEnabled  ' ボタン有効・無効設定
        btnDownLeft2.Enabled = blnEnabled   ' ボタン有効・無効設定
        btnLeftUnder2.Enabled = blnEnabled  ' ボタン有効・無効設定
        btnLeftTop2.Enabled = blnEnabled    ' ボタン有効・無効設定
    End Sub

#End Region

#Region " ２段目用ボタンの表示を設定 "

    ''' ----------------------------------------------------------------
    ''' <summary>２段目用ボタンの表示を設定</summary>
    ''' <param name="blnVisible">表示・非表示</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub SetSize2ControlsVisible(ByVal blnVisible As Boolean)
        ' Mirrors the 3x3 routine for the 2x2 board: the twelve buttons, then seven groups of four
        ' corner labels, twenty-eight in all. Visible and Enabled are separate properties, so
        ' showing these buttons does not make them usable; SetSize2ButtonsEnabled does that.
        btnUpCube2.Visible = blnVisible          ' ボタン表示設定
        btnRightCube2.Visible = blnVisible       ' ボタン表示設定
        btnDownCube2.Visible = blnVisible        ' ボタン表示設定
        btnLeftCube2.Visible = blnVisible        ' ボタン表示設定
        btnUpLeft2.Visible = blnVisible          ' ボタン表示設定
        btnUpRight2.Visible = blnVisible         ' ボタン表示設定
        btnRightTop2.Visible = blnVisible        ' ボタン表示設定
        btnRightUnder2.Visible = blnVisible      ' ボタン表示設定
        btnDownRight2.Visible = blnVisible       ' ボタン表示設定
        btnDownLeft2.Visible = blnVisible        ' ボタン表示設定
        btnLeftUnder2.Visible = blnVisible       ' ボタン表示設定
        btnLeftTop2.Visible = blnVisible         ' ボタン表示設定
        ' At this size each group has only its four corners, so there are no Center labels.
        lblTopLeftMain2.Visible = blnVisible     ' ラベル表示設定
        lblTopRightMain2.Visible = blnVisible    ' ラベル表示設定
        lblUnderLeftMain2.Visible = blnVisible   ' ラベル表示設定
        lblUnderRightMain2.Visible = blnVisible  ' ラベル表示設定
        lblTopLeftFront2.Visible = blnVisible    ' ラベル表示設定
        lblTopRightFront2.Visible = blnVisible   ' ラベル表示設定
        lblUnderLeftFront2.Visible = blnVisible  ' ラベル表示設定
        lblUnderRightFront2.Visible = blnVisible ' ラベル表示設定
        lblTopLeftLeft2.Visible = blnVisible     ' ラベル表示設定
        lblTopRightLeft2.Visible = blnVisible    ' ラベル表示設定
        lblUnderLeftLeft2.Visible = blnVisible   ' ラベル表示設定
        lblUnderRightLeft2.Visible = blnVisible  ' ラベル表示設定
        lblTopLeftRight2.Visible = blnVisible    ' ラベル表示設定
        lblTopRightRight2.Visible = blnVisible   ' ラベル表示設定
        lblUnderLeftRight2.Visible = blnVisible  ' ラベル表示設定
        lblUnderRightRight2.Visible = blnVisible ' ラベル表示設定
        lblTopLeftTop2.Visible = blnVisible      ' ラベル表示設定
        lblTopRightTop2.Visible = blnVisible     ' ラベル表示設定
        lblUnderLeftTop2.Visible = blnVisible    ' ラベル表示設定
        lblUnderRightTop2.Visible = blnVisible   ' ラベル表示設定
        lblTopLeftUnder2.Visible = blnVisible    ' ラベル表示設定
        lblTopRightUnder2.Visible = blnVisible   ' ラベル表示設定
        lblUnderLeftUnder2.Visible = blnVisible  ' ラベル表示設定
        lblUnderRightUnder2.Visible = blnVisible ' ラベル表示設定
        lblTopLeftBack2.Visible = blnVisible     ' ラベル表示設定
        lblTopRightBack2.Visible = blnVisible    ' ラベル表示設定
        lblUnderLeftBack2.Visible = blnVisible   ' ラベル表示設定
        lblUnderRightBack2.Visible = blnVisible  ' ラベル表示設定
    End Sub

#End Region

#Region " 全般初期化処理 "

    ''' ----------------------------------------------------------------
    ''' <summary>全般初期化処理</summary>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub AllFormat()
        lblTopLeftMain3.Focus()                         ' フォーカスを移動
        lblTopLeftMain2.Focus()                         ' フォーカスを移動
        ' Both sizes are disabled whichever board is visible, so the idle form takes no rotation
        ' input until a game turns the buttons back on.
        SetSize3ButtonsEnabled(False)                   ' ボタン無効化
        SetSize2ButtonsEnabled(False)                   ' ボタン無効化
        ' Only the Main labels get their background reset, nine for the 3x3 board and four for the
        ' 2x2 board. Labels in the other six groups keep their current colours.
        lblTopLeftMain3.BackColor = SystemColors.Control
        lblTopCenterMain3.BackColor = SystemColors.Control
        lblTopRightMain3.BackColor = SystemColors.Control
        lblCenterLeftMain3.BackColor = SystemColors.Control
        lblCenterCenterMain3.BackColor = SystemColors.Control
        lblCenterRightMain3.BackColor = SystemColors.Control
        lblUnderLeftMain3.BackColor = SystemColors.Control
        lblUnderCenterMain3.BackColor = SystemColors.Control
        lblUnderRightMain3.BackColor = SystemColors.Control
        lblTopLeftMain2.BackColor = SystemColors.Control
        lblTopRightMain2.BackColor = SystemColors.Control
        lblUnderLeftMain2.BackColor = SystemColors.Control
        lblUnderRightMain2.BackColor = SystemColors.Control
        ' Idle menu state: starting a game, changing colours and choosing a board size stay
        ' available. Quitting a game and the cube view open/close controls are switched off.
        mniNewGame.Enabled = True                       ' メニュー使用可能に
        mniGameQuit.Enabled = False                     ' メニュー使用不可に
        mniCubeView.Enabled = False                     ' メニュー使用不可に
        mniViewClose.Enabled = False                    ' メニュー使用不可に
        mniColorChange.Enabled = True                   ' メニュー使用可能に
        mniSize3.Enabled = True                         ' メニュー使用可能に
        mniSize2.Enabled = True                         ' メニュー使用可能に
        btnCubeView.Enabled = False                     ' ボタン使用不可に
        btnViewClose.Enabled = False                    ' ボタン使用不可に
        Me.Text = "2DRubik'sCube"                       ' Formのタイトル設定
        ' Places the form's right edge 16 pixels past btnCubeView's right edge; Form.Width
        ' includes the window border.
        Me.Width = btnCubeView.Right + 16               ' Formの幅を設定
        mblnPlayingGame = False                         ' 遊んでいるフラグをリセット
        gblnContinue = True                             ' 遊び続けるフラグをリセット
        gintClearTime = 0                               ' クリアタイムをリセット
        ' 10 lies beyond the slots frmNewRecord shifts through. Its loops run from 8 down to
        ' gintRank, or from 18 down to gintRank + 10, so with this value neither runs and a new
        ' record stays in slot 9 or 19.
        gintRank = 10                                   ' ランクをリセット
    End Sub

#End Region

#Region " 色変更処理 "

    ''' ----------------------------------------------------------------
    ''' <summary>色変更処理</summary>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub SetColor()
        ' Taken before Try so the Catch block can close the same file number whichever step
        ' failed.
        Dim intfile As Integer = FreeFile()                             ' ファイル番号取得
        Dim cols(5) As Integer                                          ' 色を格納する配列
        Dim x As Integer                                                ' カウンタ
        Dim y As Integer                                                ' カウンタ
        Dim blnUnique As Boolean = True                                 ' 色重複なしフラグ
        Try
            ' Input mode reads back what FormatColorFile writes with WriteLine: one integer per
            ' line, in the order the colours are assigned below. A missing file, fewer than six
            ' values or an unreadable value raises an exception and goes to the Catch block.
            FileOpen(intfile, "cubecolor.ini", OpenMode.Input)          ' ファイルを開く
            For x = 0 To 5                                              ' ファイルから読み込み
                Input(intfile, cols(x))
            Next
            FileClose(intfile)                                          ' ファイルを閉じる
            ' Compares each pair once, with x from 0 to 4 and y above x, fifteen comparisons in
            ' all; any match clears blnUnique. Example: if the second and fifth values are equal,
            ' the test at x = 1, y = 4 fails and the defaults are used.
            For x = 0 To 4                                              ' 色の重複を調べる
                For y = x + 1 To 5
                    If cols(x) = cols(y) Then blnUnique = False
                Next
            Next
            If blnUnique = True Then                                    ' 色のとりうる状態なら順次色設定
                ' Color.FromArgb with a single Integer unpacks alpha, red, green and blue from the
                ' value ToArgb produced, so saved colours round-trip with their alpha.
                gcolWhite = Color.FromArgb(cols(0))
                gcolOrange = Color.FromArgb(cols(1))
                gcolRed = Color.FromArgb(cols(2))
                gcolYellow = Color.FromArgb(cols(3))
                gcolGreen = Color.FromArgb(cols(4))
                gcolBlue = Color.FromArgb(cols(5))
            Else                                                        ' 色の状態がとりえなければ色変更ファイルを作り直す
                ' The file is rewritten first, so the next SetColor finds six distinct values.
                ' This call is still inside Try, so an exception from it goes to the Catch block,
                ' which calls FormatColorFile again.
                FormatColorFile()
                gcolWhite = Color.White
                gcolOrange = Color.DarkOrange
                gcolRed = Color.Red
                gcolYellow = Color.Yellow
                gcolGreen = Color.Green
                gcolBlue = Color.Blue
            End If
        Catch ex As Exception                                           ' 色変更ファイルがなければ作り直す
            ' Reached both when the file cannot be opened and when reading stops partway. The
            ' fallback colours equal those FormatColorFile writes, so the file and the globals
            ' agree afterwards. FormatColorFile is not wrapped here, so an error while rewriting
            ' leaves this method as an exception.
            FileClose(intfile)                                          ' ファイルを閉じる
            FormatColorFile()
            gcolWhite = Color.White
            gcolOrange = Color.DarkOrange
            gcolRed = Color.Red
            gcolYellow = Color.Yellow
            gcolGreen = Color.Green
            gcolBlue = Color.Blue
        End Try
    End Sub

#End Region

#Region " 色変更ファイル作成処理 "

    ''' ----------------------------------------------------------------
    ''' <summary>色変更ファイル作成処理</summary>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub FormatColorFile()
        Dim intfile As Integer = FreeFile()                             ' ファイル番号取得
        ' Output mode creates cubecolor.ini or truncates an existing one, so after a successful
        ' run it holds exactly these six values.
        FileOpen(intfile, "cubecolor.ini", OpenMode.Output)             ' ファイルを開く
        ' ToArgb packs each colour into one Integer. The order must match the order SetColor
        ' assigns them: white, orange, red, yellow, green, blue.
        WriteLine(intfile, Color.White.ToArgb)                          ' ファイルへ書き込み
        WriteLine(intfile, Color.DarkOrange.ToArgb)                     ' ファイルへ書き込み
        WriteLine(intfile, Color.Red.ToArgb)                            ' ファイルへ書き込み
        WriteLine(intfile, Color.Yellow.ToArgb)                         ' ファイルへ書き込み
        WriteLine(intfile, Color.Green.ToArgb)                          ' ファイルへ書き込み
        WriteLine(intfile, Color.Blue.ToArgb)                           ' ファイルへ書き込み
        FileClose(intfile)                                              ' ファイルを閉じる
    End Sub

#End Region

End Class
