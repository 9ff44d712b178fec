' Runs the main window of a sliding-colour cube puzzle, in a 3x3 or a 2x2 size chosen by
' gintDifficulty. Menu items and buttons start, stop and restart games. Each move calls a spin
' method on Cube3 or Cube2, redraws every face through the DspCubeAll methods, and then checks
' whether the cube is solved. A solve stops Timer, shows frmCongratulation and, while gblnContinue
' is set, resets and starts a fresh game. The form-level flag mblnPlayingGame and the shared
' values gintDifficulty, gintClearTime and gblnContinue carry the game state between these
' handlers.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens, and the order matters: the colours are loaded before
    ''' AllFormat uses them. The 3x3 size is made the default only after the reset has run.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'レジストリーから設定色を取得し、ボタンに適用する
        SetColor()
        'レジストリーから設定色をもとに、前回正解した経緯を取得し、表示する
        AllFormat()
        '難易度は初期状態3x3にして、2x2のボタン群を不可視にする
        gintDifficulty = 3
        SetSize2ControlsVisible(False)
    End Sub

    ''' <summary>
    ''' Every way of closing the form passes through this confirmation, including mniEnd_Click's
    ''' Close call. Answering No keeps the form and any game in progress open.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim intRes As Integer
        ' MessageBox.Show returns a DialogResult, which is stored in an Integer and compared to
        ' DialogResult.No by its numeric value.
        intRes = MessageBox.Show("終了しますか？", "2DRubik'sCube", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If intRes = DialogResult.No Then
            'Noが押されたときは、イベントをキャンセルする
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Starting a game locks the colour and size menus, so a running game keeps the colours and
    ''' size it began with. Quitting is allowed from here on.
    ''' </summary>
    Private Sub mniNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniNewGame.Click
        mniGameQuit.Enabled = True
        'ゲーム中に変更させないようにする
        mniColorChange.Enabled = False
        mniSize3.Enabled = False
        mniSize2.Enabled = False

        ' With no game running, this branch sets up and shuffles the cube for the chosen size. If
        ' a game is already running, it first asks before discarding that game.
        If Not mblnPlayingGame Then
            ' The title shows the zero time straight away, because Timer_Tick only rewrites it on
            ' the first tick.
            Text = "2DRubik'sCube　　経過時間-00分00秒"
            mblnPlayingGame = True
            btnCubeView.Enabled = True
            mniCubeView.Enabled = True
            ' gintDifficulty is only ever set to 3 or 2 in this form. Any other value would skip
            ' the cube setup but still start Timer.
            If gintDifficulty = 3 Then
                SetSize3ButtonsEnabled(True)
                ' The cube is formatted and shuffled before DspCubeAll3 copies its colours into
                ' the labels, so the first drawing already shows the shuffled state.
                Cube3.FormatCube()
                Cube3.SelectCube()
                DspCubeAll3()
            ElseIf gintDifficulty = 2 Then
                SetSize2ButtonsEnabled(True)
                Cube2.FormatCube()
                Cube2.SelectCube()
                DspCubeAll2()
            End If
            ' Timer adds to gintClearTime without resetting it here, so the count starts from
            ' whatever value the earlier reset left.
            Timer.Start()
        Else
            Dim intRes As Integer
            intRes = MessageBox.Show("新しいゲームを始めますか？", "2DRubik'sCube", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intRes = DialogResult.Yes Then
                ' After resetting, the handler calls itself to start the new game. That second
                ' call takes the setup branch only if mblnPlayingGame is False by then; otherwise
                ' it asks the question again.
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Quits the current game without starting another one.
    ''' </summary>
    Private Sub mniGameQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniGameQuit.Click
        Dim intRes As Integer
        intRes = MessageBox.Show("ゲームを中止しますか？", "2DRubik'sCube", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If intRes = DialogResult.Yes Then
            ' The timer is stopped before the reset, so no tick can rewrite the title with the old
            ' count after it.
            Timer.Stop()
            AllFormat()
        End If
    End Sub

    Private Sub mniCubeView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniCubeView.Click
        ' Widening the form uncovers the all-faces view, up to btnViewClose (832 unscaled).
        ' mniViewClose_Click narrows it to btnCubeView (352) again. Both follow the form's scaling.
        Width = btnViewClose.Right + 16
        ' The menu item and the button for each view state are switched as a pair, so only the
        ' action that fits the current width can be chosen.
        mniViewClose.Enabled = True
        btnViewClose.Enabled = True
        mniCubeView.Enabled = False
        btnCubeView.Enabled = False
    End Sub

    Private Sub mniViewClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniViewClose.Click
        ' This reverses mniCubeView_Click, narrowing the form and swapping which pair of controls
        ' is enabled.
        Width = btnCubeView.Right + 16
        mniViewClose.Enabled = False
        btnViewClose.Enabled = False
        mniCubeView.Enabled = True
        btnCubeView.Enabled = True
    End Sub

    Private Sub mniHighScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniHighScore.Click
        ' ShowDialog is modal, so the main form and its timer handler wait until the high-score
        ' window closes.
        Dim objfrmHighScore As New frmHighScore
        objfrmHighScore.ShowDialog()
    End Sub

    Private Sub mniEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniEnd.Click
        ' Close raises the Closing event, so frmMain_Closing still asks for confirmation here.
        Close()
    End Sub

    Private Sub mniColorChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniColorChange.Click
        Dim objfrmColorChange As New frmColorChange
        ' Colours can only be changed from this dialog while no game is running, because
        ' mniNewGame_Click disables this menu item.
        objfrmColorChange.ShowDialog()
    End Sub

    ''' <summary>
    ''' Selecting a size only updates the flag, the menu checks and which set of controls is
    ''' visible. The cube itself is built at the next new game.
    ''' </summary>
    Private Sub mniSize3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniSize3.Click
        gintDifficulty = 3
        mniSize3.Checked = True
        mniSize2.Checked = False
        ' The other size's controls are hidden before this size's controls are shown, so the two
        ' sets are never visible at the same time.
        SetSize2ControlsVisible(False)
        SetSize3ControlsVisible(True)
    End Sub

    Private Sub mniSize2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniSize2.Click
        gintDifficulty = 2
        mniSize2.Checked = True
        mniSize3.Checked = False
        SetSize3ControlsVisible(False)
        SetSize2ControlsVisible(True)
    End Sub

    Private Sub mniHowTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniHowTo.Click
        Try
            ' The Catch only sees errors raised while launching hh.exe itself. The help file name
            ' is passed to hh.exe as an argument.
            Shell("hh.exe 2DRubik.chm", AppWinStyle.NormalFocus)
        Catch
            MessageBox.Show("ヘルプが開けません。" & vbCrLf _
                            & "2DRubik.chmがないか、""MicrosoftR HTML Help Executable""" & vbCrLf _
                            & "がインストールされていない可能性があります。", "エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mniVersionInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniVersionInfo.Click
        Dim objfrmVersionInfo As New frmVersionInfo
        objfrmVersionInfo.ShowDialog()
    End Sub

    Private Sub btnCubeView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCubeView.Click
        ' Each of these two buttons forwards to its matching menu handler, so the width change and
        ' the enable swaps live in one place.
        mniCubeView_Click(mniCubeView, e)
    End Sub

    Private Sub btnViewClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewClose.Click
        mniViewClose_Click(mniViewClose, e)
    End Sub

    ''' <summary>
    ''' Fires once per tick and rebuilds the title as minutes and seconds, each padded to two
    ''' digits.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim intMin As Integer
        Dim intSec As Integer

        '経過時間をカウントする
        If gintClearTime < 3599 Then
            ' For example, when gintClearTime goes from 124 to 125, intMin = 125 \ 60 = 2 and
            ' intSec = 125 - 120 = 5. The title then ends in 02分05秒.
            gintClearTime += 1
            intMin = gintClearTime \ 60
            intSec = gintClearTime - (intMin * 60)
            Text = "2DRubik'sCube　　経過時間-"
            If intMin < 10 Then
                Text &= "0"
            End If
            Text &= intMin & "分"
            If intSec < 10 Then
                Text &= "0"
            End If
            Text &= intSec & "秒"
        Else
            ' At 3599 seconds the count stops increasing and the title stays at 59:59, while the
            ' timer itself keeps running.
            Text = "2DRubik'sCube　　経過時間-59分59秒"
        End If
    End Sub

    ''' <summary>
    ''' Turning the whole cube spins every column. Whole-cube turns never check for a solved cube;
    ''' only the single-row and single-column handlers do.
    ''' </summary>
    Private Sub btnUpCube3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpCube3.Click
        'CubeオブジェクトのスピンVertialUpメソッドに、パラメータとしてY座標を渡す
        Cube3.SpinVerticalUp(0)
        Cube3.SpinVerticalUp(1)
        Cube3.SpinVerticalUp(2)
        DspCubeAll3()
    End Sub

    Private Sub btnRightCube3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightCube3.Click
        'CubeオブジェクトのSpinHorizonRightメソッドに、パラメータとしてY座標を渡す
        Cube3.SpinHorizonRight(0)
        Cube3.SpinHorizonRight(1)
        Cube3.SpinHorizonRight(2)
        DspCubeAll3()
    End Sub

    ''' <summary>
    ''' A downward turn is made from three upward spins of each column, so Cube3 only needs
    ''' SpinVerticalUp.
    ''' </summary>
    Private Sub btnDownCube3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownCube3.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            'CubeオブジェクトのスピンVertialUpメソッドに、パラメータとしてY座標を渡す
            Cube3.SpinVerticalUp(0)
            Cube3.SpinVerticalUp(1)
            Cube3.SpinVerticalUp(2)
        Next
        DspCubeAll3()
    End Sub

    ''' <summary>
    ''' A leftward whole-cube turn likewise repeats SpinHorizonRight three times on each row.
    ''' </summary>
    Private Sub btnLeftCube3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftCube3.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            Cube3.SpinHorizonRight(0)
            Cube3.SpinHorizonRight(1)
            Cube3.SpinHorizonRight(2)
        Next
        DspCubeAll3()
    End Sub

    ''' <summary>
    ''' Serves all three up buttons. The clicked button's Tag is passed as the column index, so each
    ''' button's Tag must hold the index of the column it moves.
    ''' </summary>
    Private Sub btnUpColumn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpRight3.Click, btnUpCenter3.Click, btnUpLeft3.Click
        '列のスピンメソッドを実行
        Cube3.SpinVerticalUp(sender.Tag)
        ' The redraw comes before the solved check, so the completed cube is already on screen
        ' behind the congratulation dialog.
        DspCubeAll3()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube3.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            ' ShowDialog blocks until the dialog closes. gblnContinue is then read again, so any
            ' change made while the dialog was open decides whether a new game follows.
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                ' This takes the same path as confirming a new game in mniNewGame_Click: reset
                ' first, then re-enter the handler to set up a new game.
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The row counterpart of btnUpColumn3_Click, with Tag giving the row index and the same solved
    ''' check after the move.
    ''' </summary>
    Private Sub btnRightRow3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightUnder3.Click, btnRightCenter3.Click, btnRightTop3.Click
        '行のスピンメソッドを実行
        Cube3.SpinHorizonRight(sender.Tag)
        DspCubeAll3()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube3.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single column moves down through three SpinVerticalUp calls on the Tag's column. The
    ''' solved check runs once, after all three spins.
    ''' </summary>
    Private Sub btnDownColumn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownRight3.Click, btnDownCenter3.Click, btnDownLeft3.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            '列のスピンメソッドを実行
            Cube3.SpinVerticalUp(sender.Tag)
        Next
        DspCubeAll3()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube3.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single row moves left through three SpinHorizonRight calls. As in the down handler, the
    ''' solved check runs only after the full turn.
    ''' </summary>
    Private Sub btnLeftRow3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftUnder3.Click, btnLeftCenter3.Click, btnLeftTop3.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            '行のスピンメソッドを実行
            Cube3.SpinHorizonRight(sender.Tag)
        Next
        DspCubeAll3()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube3.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like btnUpCube3_Click, with two columns for the 2x2 cube.
    ''' </summary>
    Private Sub btnUpCube2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpCube2.Click
        'CubeオブジェクトのスピンVertialUpメソッドに、パラメータとしてY座標を渡す
        Cube2.SpinVerticalUp(0)
        Cube2.SpinVerticalUp(1)
        DspCubeAll2()
    End Sub

    Private Sub btnRightCube2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightCube2.Click
        'CubeオブジェクトのSpinHorizonRightメソッドに、パラメータとしてY座標を渡す
        Cube2.SpinHorizonRight(0)
        Cube2.SpinHorizonRight(1)
        DspCubeAll2()
    End Sub

    Private Sub btnDownCube2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownCube2.Click
        Dim intCnt As Integer
        ' The 2x2 down turn also uses three upward spins per column, the same count as on the 3x3
        ' cube.
        For intCnt = 0 To 2
            'CubeオブジェクトのスピンVertialUpメソッドに、パラメータとしてY座標を渡す
            Cube2.SpinVerticalUp(0)
            Cube2.SpinVerticalUp(1)
        Next
        DspCubeAll2()
    End Sub

    ''' <summary>
    ''' A leftward 2x2 turn is three rightward spins of both rows.
    ''' </summary>
    Private Sub btnLeftCube2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftCube2.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            Cube2.SpinHorizonRight(0)
            Cube2.SpinHorizonRight(1)
        Next
        DspCubeAll2()
    End Sub

    ''' <summary>
    ''' Works like btnUpColumn3_Click for the 2x2 cube, with Tag giving the column index.
    ''' </summary>
    Private Sub btnUpColumn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpRight2.Click, btnUpLeft2.Click
        '列のスピンメソッドを実行
        Cube2.SpinVerticalUp(sender.Tag)
        DspCubeAll2()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube2.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The 2x2 row move, using Tag as the row index and the same solved check.
    ''' </summary>
    Private Sub btnRightRow2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRightUnder2.Click, btnRightTop2.Click
        '行のスピンメソッドを実行
        Cube2.SpinHorizonRight(sender.Tag)
        DspCubeAll2()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube2.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A 2x2 column moves down through three upward spins of the Tag's column.
    ''' </summary>
    Private Sub btnDownColumn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownRight2.Click, btnDownLeft2.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            '列のスピンメソッドを実行
            Cube2.SpinVerticalUp(sender.Tag)
        Next
        DspCubeAll2()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube2.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A 2x2 row moves left through three rightward spins of the Tag's row.
    ''' </summary>
    Private Sub btnLeftRow2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeftUnder2.Click, btnLeftTop2.Click
        Dim intCnt As Integer
        For intCnt = 0 To 2
            '行のスピンメソッドを実行
            Cube2.SpinHorizonRight(sender.Tag)
        Next
        DspCubeAll2()
        'IsCubeCompがTrueであれば(キューブが揃っているなら)、
        If Cube2.IsCubeComp And gblnContinue Then
            'タイマーと経過時間をカウントを止め、正解画面を表示し、
            Timer.Stop()
            Dim objfrmCongratulation As New frmCongratulation
            objfrmCongratulation.ShowDialog()
            '更にゲームを継続なら、
            If gblnContinue Then
                '全ての色を初期化し、新しいゲームを開始する
                AllFormat()
                mniNewGame_Click(mniNewGame, e)
            End If
        End If
    End Sub

#Region "メイン画面ディスプレイメゾット"
#Region "正面"
    '----------------------------
    '各面の色を表示するサブルーチン
    '----------------------------
    Private Sub DspCubeMain3()
        ' Cube3.Cube is indexed as (depth, row, column). Depth 0 is the front layer, row 0 is the
        ' top and column 0 is the left, so the front face reads depth 0 in plain row and column
        ' order.
        lblTopLeftMain3.BackColor = Cube3.Cube(0, 0, 0).FieldFront
        lblTopCenterMain3.BackColor = Cube3.Cube(0, 0, 1).FieldFront
        lblTopRightMain3.BackColor = Cube3.Cube(0, 0, 2).FieldFront
        lblCenterLeftMain3.BackColor = Cube3.Cube(0, 1, 0).FieldFront
        lblCenterCenterMain3.BackColor = Cube3.Cube(0, 1, 1).FieldFront
        lblCenterRightMain3.BackColor = Cube3.Cube(0, 1, 2).FieldFront
        lblUnderLeftMain3.BackColor = Cube3.Cube(0, 2, 0).FieldFront
        lblUnderCenterMain3.BackColor = Cube3.Cube(0, 2, 1).FieldFront
        lblUnderRightMain3.BackColor = Cube3.Cube(0, 2, 2).FieldFront
    End Sub

    ''' <summary>
    ''' Draws the same front colours as DspCubeMain3, but into the front labels of the all-faces
    ''' view.
    ''' </summary>
    Private Sub DspCubeFront3()
        lblTopLeftFront3.BackColor = Cube3.Cube(0, 0, 0).FieldFront
        lblTopCenterFront3.BackColor = Cube3.Cube(0, 0, 1).FieldFront
        lblTopRightFront3.BackColor = Cube3.Cube(0, 0, 2).FieldFront
        lblCenterLeftFront3.BackColor = Cube3.Cube(0, 1, 0).FieldFront
        lblCenterCenterFront3.BackColor = Cube3.Cube(0, 1, 1).FieldFront
        lblCenterRightFront3.BackColor = Cube3.Cube(0, 1, 2).FieldFront
        lblUnderLeftFront3.BackColor = Cube3.Cube(0, 2, 0).FieldFront
        lblUnderCenterFront3.BackColor = Cube3.Cube(0, 2, 1).FieldFront
        lblUnderRightFront3.BackColor = Cube3.Cube(0, 2, 2).FieldFront
    End Sub

    ''' <summary>
    ''' Seen from the left, the back layer sits at the left edge. Depth therefore runs 2, 1, 0
    ''' across, with column fixed at 0, so lblTopLeftLeft3 shows Cube(2, 0, 0).
    ''' </summary>
    Private Sub DspCubeLeft3()
        lblTopLeftLeft3.BackColor = Cube3.Cube(2, 0, 0).FieldLeft
        lblTopCenterLeft3.BackColor = Cube3.Cube(1, 0, 0).FieldLeft
        lblTopRightLeft3.BackColor = Cube3.Cube(0, 0, 0).FieldLeft
        lblCenterLeftLeft3.BackColor = Cube3.Cube(2, 1, 0).FieldLeft
        lblCenterCenterLeft3.BackColor = Cube3.Cube(1, 1, 0).FieldLeft
        lblCenterRightLeft3.BackColor = Cube3.Cube(0, 1, 0).FieldLeft
        lblUnderLeftLeft3.BackColor = Cube3.Cube(2, 2, 0).FieldLeft
        lblUnderCenterLeft3.BackColor = Cube3.Cube(1, 2, 0).FieldLeft
        lblUnderRightLeft3.BackColor = Cube3.Cube(0, 2, 0).FieldLeft
    End Sub

    ''' <summary>
    ''' Seen from the right, the front layer sits at the left edge. Depth therefore runs 0 to 2
    ''' across, with column fixed at 2.
    ''' </summary>
    Private Sub DspCubeRight3()
        lblTopLeftRight3.BackColor = Cube3.Cube(0, 0, 2).FieldRight
        lblTopCenterRight3.BackColor = Cube3.Cube(1, 0, 2).FieldRight
        lblTopRightRight3.BackColor = Cube3.Cube(2, 0, 2).FieldRight
        lblCenterLeftRight3.BackColor = Cube3.Cube(0, 1, 2).FieldRight
        lblCenterCenterRight3.BackColor = Cube3.Cube(1, 1, 2).FieldRight
        lblCenterRightRight3.BackColor = Cube3.Cube(2, 1, 2).FieldRight
        lblUnderLeftRight3.BackColor = Cube3.Cube(0, 2, 2).FieldRight
        lblUnderCenterRight3.BackColor = Cube3.Cube(1, 2, 2).FieldRight
        lblUnderRightRight3.BackColor = Cube3.Cube(2, 2, 2).FieldRight
    End Sub

    ''' <summary>
    ''' The top face has its far edge at the top. Its first label row reads depth 2 and its last
    ''' reads depth 0, with row fixed at 0.
    ''' </summary>
    Private Sub DspCubeTop3()
        lblTopLeftTop3.BackColor = Cube3.Cube(2, 0, 0).FieldTop
        lblTopCenterTop3.BackColor = Cube3.Cube(2, 0, 1).FieldTop
        lblTopRightTop3.BackColor = Cube3.Cube(2, 0, 2).FieldTop
        lblCenterLeftTop3.BackColor = Cube3.Cube(1, 0, 0).FieldTop
        lblCenterCenterTop3.BackColor = Cube3.Cube(1, 0, 1).FieldTop
        lblCenterRightTop3.BackColor = Cube3.Cube(1, 0, 2).FieldTop
        lblUnderLeftTop3.BackColor = Cube3.Cube(0, 0, 0).FieldTop
        lblUnderCenterTop3.BackColor = Cube3.Cube(0, 0, 1).FieldTop
        lblUnderRightTop3.BackColor = Cube3.Cube(0, 0, 2).FieldTop
    End Sub

    ''' <summary>
    ''' The bottom face is laid out the other way round: its top label row reads depth 0 and its
    ''' bottom row depth 2, with row fixed at 2.
    ''' </summary>
    Private Sub DspCubeUnder3()
        lblTopLeftUnder3.BackColor = Cube3.Cube(0, 2, 0).FieldUnder
        lblTopCenterUnder3.BackColor = Cube3.Cube(0, 2, 1).FieldUnder
        lblTopRightUnder3.BackColor = Cube3.Cube(0, 2, 2).FieldUnder
        lblCenterLeftUnder3.BackColor = Cube3.Cube(1, 2, 0).FieldUnder
        lblCenterCenterUnder3.BackColor = Cube3.Cube(1, 2, 1).FieldUnder
        lblCenterRightUnder3.BackColor = Cube3.Cube(1, 2, 2).FieldUnder
        lblUnderLeftUnder3.BackColor = Cube3.Cube(2, 2, 0).FieldUnder
        lblUnderCenterUnder3.BackColor = Cube3.Cube(2, 2, 1).FieldUnder
        lblUnderRightUnder3.BackColor = Cube3.Cube(2, 2, 2).FieldUnder
    End Sub

    ''' <summary>
    ''' Seen from behind, left and right swap. Column runs 2, 1, 0 across the back layer, so
    ''' lblTopLeftBack3 shows Cube(2, 0, 2).
    ''' </summary>
    Private Sub DspCubeBack3()
        lblTopLeftBack3.BackColor = Cube3.Cube(2, 0, 2).FieldBack
        lblTopCenterBack3.BackColor = Cube3.Cube(2, 0, 1).FieldBack
        lblTopRightBack3.BackColor = Cube3.Cube(2, 0, 0).FieldBack
        lblCenterLeftBack3.BackColor = Cube3.Cube(2, 1, 2).FieldBack
        lblCenterCenterBack3.BackColor = Cube3.Cube(2, 1, 1).FieldBack
        lblCenterRightBack3.BackColor = Cube3.Cube(2, 1, 0).FieldBack
        lblUnderLeftBack3.BackColor = Cube3.Cube(2, 2, 2).FieldBack
        lblUnderCenterBack3.BackColor = Cube3.Cube(2, 2, 1).FieldBack
        lblUnderRightBack3.BackColor = Cube3.Cube(2, 2, 0).FieldBack
    End Sub

    ''' <summary>
    ''' Redraws all seven label sets, including the main view and the six faces of the all-faces
    ''' view. Every move handler calls this, so each face is refreshed after every spin.
    ''' </summary>
    Private Sub DspCubeAll3()
        DspCubeMain3()
        DspCubeFront3()
        DspCubeLeft3()
        DspCubeRight3()
        DspCubeTop3()
        DspCubeUnder3()
        DspCubeBack3()
    End Sub

    ''' <summary>
    ''' The same (depth, row, column) indexing as the 3x3 cube, with 1 as the far index in every
    ''' direction.
    ''' </summary>
    Private Sub DspCubeMain2()
        lblTopLeftMain2.BackColor = Cube2.Cube(0, 0, 0).FieldFront
        lblTopRightMain2.BackColor = Cube2.Cube(0, 0, 1).FieldFront
        lblUnderLeftMain2.BackColor = Cube2.Cube(0, 1, 0).FieldFront
        lblUnderRightMain2.BackColor = Cube2.Cube(0, 1, 1).FieldFront
    End Sub

    Private Sub DspCubeFront2()
        lblTopLeftFront2.BackColor = Cube2.Cube(0, 0, 0).FieldFront
        lblTopRightFront2.BackColor = Cube2.Cube(0, 0, 1).FieldFront
        lblUnderLeftFront2.BackColor = Cube2.Cube(0, 1, 0).FieldFront
        lblUnderRightFront2.BackColor = Cube2.Cube(0, 1, 1).FieldFront
    End Sub

    ''' <summary>
    ''' The left face reads depth 1 then 0 across, with column fixed at 0, matching DspCubeLeft3.
    ''' </summary>
    Private Sub DspCubeLeft2()
        lblTopLeftLeft2.BackColor = Cube2.Cube(1, 0, 0).FieldLeft
        lblTopRightLeft2.BackColor = Cube2.Cube(0, 0, 0).FieldLeft
        lblUnderLeftLeft2.BackColor = Cube2.Cube(1, 1, 0).FieldLeft
        lblUnderRightLeft2.BackColor = Cube2.Cube(0, 1, 0).FieldLeft
    End Sub

    Private Sub DspCubeRight2()
        lblTopLeftRight2.BackColor = Cube2.Cube(0, 0, 1).FieldRight
        lblTopRightRight2.BackColor = Cube2.Cube(1, 0, 1).FieldRight
        lblUnderLeftRight2.BackColor = Cube2.Cube(0, 1, 1).FieldRight
        lblUnderRightRight2.BackColor = Cube2.Cube(1, 1, 1).FieldRight
    End Sub

    ''' <summary>
    ''' The top face puts depth 1 in its upper label row and depth 0 in its lower row.
    ''' </summary>
    Private Sub DspCubeTop2()
        lblTopLeftTop2.BackColor = Cube2.Cube(1, 0, 0).FieldTop
        lblTopRightTop2.BackColor = Cube2.Cube(1, 0, 1).FieldTop
        lblUnderLeftTop2.BackColor = Cube2.Cube(0, 0, 0).FieldTop
        lblUnderRightTop2.BackColor = Cube2.Cube(0, 0, 1).FieldTop
    End Sub

    Private Sub DspCubeUnder2()
        lblTopLeftUnder2.BackColor = Cube2.Cube(0, 1, 0).FieldUnder
        lblTopRightUnder2.BackColor = Cube2.Cube(0, 1, 1).FieldUnder
        lblUnderLeftUnder2.BackColor = Cube2.Cube(1, 1, 0).FieldUnder
        lblUnderRightUnder2.BackColor = Cube2.Cube(1, 1, 1).FieldUnder
    End Sub

    ''' <summary>
    ''' The back face reads column 1 then 0 across, at depth 1, mirroring the front.
    ''' </summary>
    Private Sub DspCubeBack2()
        lblTopLeftBack2.BackColor = Cube2.Cube(1, 0, 1).FieldBack
        lblTopRightBack2.BackColor = Cube2.Cube(1, 0, 0).FieldBack
        lblUnderLeftBack2.BackColor = Cube2.Cube(1, 1, 1).FieldBack
        lblUnderRightBack2.BackColor = Cube2.Cube(1, 1, 0).FieldBack
    End Sub

    ''' <summary>
    ''' Every 2x2 move handler calls this to refresh the main view and all six faces.
    ''' </summary>
    Private Sub DspCubeAll2()
        DspCubeMain2()
        DspCubeFront2()
        DspCubeLeft2()
        DspCubeRight2()
        DspCubeTop2()
        DspCubeUnder2()
        DspCubeBack2()
    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Switches all sixteen 3x3 move buttons at once: the four whole-cube turns and the three row
    ''' or column buttons on each of the four sides.
    ''' </summary>
    Private Sub SetSize3ButtonsEnabled(ByVal blnEnabled As Boolean)
        btnUpCube3.Enabled = blnEnabled
        btnRightCube3.Enabled = blnEnabled
        btnDownCube3.Enabled = blnEnabled
        btnLeftCube3.Enabled = blnEnabled
        btnUpLeft3.Enabled = blnEnabled
        btnUpCenter3.Enabled = blnEnabled
        btnUpRight3.Enabled = blnEnabled
        btnRightTop3.Enabled = blnEnabled
        btnRightCenter3.Enabled = blnEnabled
        btnRightUnder3.Enabled = blnEnabled
        btnDownRight3.Enabled = blnEnabled
        btnDownCenter3.Enabled = blnEnabled
        btnDownLeft3.Enabled = blnEnabled
        btnLeftUnder3.Enabled = blnEnabled
        btnLeftCenter3.Enabled = blnEnabled
        btnLeftTop3.Enabled = blnEnabled
    End Sub

End Class
