''' <summary>
''' One test for each job of ../shared/jobs.md, run through the game's own windows as a player
''' runs it.
''' </summary>
Public Class JobTests
    Inherits GameFolder

    <Fact>
    Public Sub Job01_MainOpensThe3x3BoardWithTheStoredColours()
        ' White's slot gets purple and orange's gets Color.Orange instead of DarkOrange, so the
        ' asserts show that the main form loaded the file and did not use the defaults.
        IO.File.WriteAllLines("cubecolor.ini", {Color.Purple, Color.Orange, Color.Red, Color.Yellow, Color.Green, Color.Blue}.Select(Function(c) CStr(c.ToArgb())))
        Dim board3 As Boolean, board2 As Boolean
        ' Main shows the board first, and the handler records which board is visible and then
        ' closes it. Closing raises a confirmation box, which the second handler answers Yes.
        Answer(AddressOf frmMain.Main,
               Sub(d)
                   Dim f As frmMain = CType(d, frmMain)
                   ' The 3x3 board counts only if its controls are visible and its rightmost
                   ' whole-cube button lies within the client width.
                   board3 = f.btnUpCube3.Visible AndAlso f.btnLeftTop3.Visible AndAlso f.lblUnderRightMain3.Visible AndAlso f.btnRightCube3.Right <= f.ClientSize.Width
                   board2 = f.btnUpCube2.Visible OrElse f.lblTopLeftMain2.Visible
                   Later(d, AddressOf f.Close)
               End Sub,
               Press(Captions, "Yes"))
        Assert.True(board3)
        Assert.False(board2)
        Assert.Equal(Color.Purple.ToArgb(), gcolWhite.ToArgb())
        Assert.Equal(Color.Orange.ToArgb(), gcolOrange.ToArgb())
        Assert.Equal({"2DRubik'sCube"}, Captions)
    End Sub

    <Fact>
    Public Sub Job02_NewGameScramblesCountsTimeAndAsksBeforeRestarting()
        Dim f As frmMain = Open(Of frmMain)()
        f.mniNewGame.PerformClick()
        ' The title carries the elapsed time after full-width spaces, at 00分00秒 right after a new
        ' game.
        Assert.Equal("2DRubik'sCube　　経過時間-00分00秒", f.Text)
        Assert.True(f.btnUpLeft3.Enabled)
        Assert.False(f.mniColorChange.Enabled)
        ' The six 3x3 faces give 54 values. After scrambling, each colour must still appear
        ' exactly nine times.
        Dim stickers = {"Front", "Back", "Left", "Right", "Top", "Under"}.SelectMany(Function(side) Face(f, side, 3).Cast(Of Integer)())
        For Each colour In {gcolWhite, gcolOrange, gcolRed, gcolYellow, gcolGreen, gcolBlue}
            Assert.Equal(9, stickers.Count(Function(argb) argb = colour.ToArgb()))
        Next
        ' The first nine values are one face. Fewer than nine matching its first sticker means
        ' that face is mixed.
        Assert.NotEqual(9, stickers.Take(9).Count(Function(argb) argb = stickers(0)))
        Dim started As Date = Now
        ' Pumps messages for up to five seconds so the form's timer can tick, until gintClearTime
        ' reaches one second.
        Do While gintClearTime < 1 AndAlso (Now - started).TotalSeconds < 5
            Application.DoEvents()
        Loop
        Assert.Equal("2DRubik'sCube　　経過時間-00分01秒", f.Text)
        ' During a game, New Game asks first. No leaves the clock running, and Yes restarts it
        ' from zero with the timer enabled.
        Answer(AddressOf f.mniNewGame.PerformClick, Press(Captions, "No"))
        Assert.True(gintClearTime >= 1)
        Answer(AddressOf f.mniNewGame.PerformClick, Press(Captions, "Yes"))
        Assert.Equal(0, gintClearTime)
        Assert.Equal("2DRubik'sCube　　経過時間-00分00秒", f.Text)
        Assert.True(f.Timer.Enabled)
        Assert.Equal({"2DRubik'sCube", "2DRubik'sCube"}, Captions)
    End Sub

    ''' <summary>
    ''' Up brings the under face's column onto the board, down the top face's, right the left
    ''' face's row and left the right face's; a button's Tag picks the line, a whole-cube button
    ''' moves them all. The cube view's front face follows the board.
    ''' </summary>
    <Theory, InlineData(3), InlineData(2)>
    Public Sub Job03_TurnButtonsTurnTheirLineAndTheViewsFollow(ByVal size As Integer)
        Dim f As frmMain = Open(Of frmMain)()
        If size = 2 Then f.mniSize2.PerformClick()
        f.mniNewGame.PerformClick()
        ' Maps each direction to the face whose line replaces the board's line.
        Dim source As New Dictionary(Of String, String) From {{"Up", "Under"}, {"Down", "Top"}, {"Right", "Left"}, {"Left", "Right"}}
        Dim pressed As Integer = 0
        For Each direction As String In source.Keys
            For Each b As Button In f.Controls.OfType(Of Button)().Where(Function(x) x.Name.StartsWith("btn" & direction) AndAlso x.Name.EndsWith(CStr(size))).ToList()
                ' Snapshots the board and the source face before the click, so each cell can be
                ' checked against one or the other.
                Dim before = Face(f, "Main", size), moving = Face(f, source(direction), size)
                b.PerformClick()
                Dim after = Face(f, "Main", size)
                For r As Integer = 0 To size - 1
                    For c As Integer = 0 To size - 1
                        ' Up and down move a column c, left and right a row r. A button without a
                        ' Tag is a whole-cube button and moves every line.
                        Dim line As Integer = If(direction = "Up" OrElse direction = "Down", c, r)
                        Dim moved As Boolean = b.Tag Is Nothing OrElse CInt(b.Tag) = line
                        Assert.Equal(If(moved, moving(r, c), before(r, c)), after(r, c))
                    Next
                Next
                ' The cube view's front face must equal the board after every click.
                Assert.Equal(after, Face(f, "Front", size))
                pressed += 1
            Next
        Next
        ' Each direction has one button per line plus one whole-cube button: 4 * 4 = 16 clicks on
        ' the 3x3 board and 12 on the 2x2.
        Assert.Equal(4 * (size + 1), pressed)
    End Sub

    <Fact>
    Public Sub Job04_CubeViewWidensTheFormToAllSixFacesAndNarrowsIt()
        Dim f As frmMain = Open(Of frmMain)()
        ' Wide means the back face's last label fits. Narrow means the board's right edge fits
        ' while the left face starts beyond the client width.
        Dim wide As Func(Of Boolean) = Function() f.lblUnderRightBack3.Right <= f.ClientSize.Width
        Dim narrow As Func(Of Boolean) = Function() f.btnRightCube3.Right <= f.ClientSize.Width AndAlso f.lblTopLeftLeft3.Left >= f.ClientSize.Width
        Assert.True(narrow())
        f.mniNewGame.PerformClick()
        f.btnCubeView.PerformClick()
        Assert.True(wide())
        Assert.False(f.btnCubeView.Enabled)
        f.btnViewClose.PerformClick()
        Assert.True(narrow())
        f.mniCubeView.PerformClick()
        Assert.True(wide())
        f.mniViewClose.PerformClick()
        Assert.True(narrow())
        Assert.True(f.btnCubeView.Enabled)
    End Sub

    <Fact>
    Public Sub Job05_SolvingStopsTheClockAndEntersTheTimeInTheTable()
        ' Tripled normal times run 30 to 300, so 75 ranks third, after 30 and 60, and the last
        ' record, N9 300, drops out.
        WriteTable(Tens.Select(Function(t) t * 3).ToArray(), Fives)
        Dim f As frmMain = Open(Of frmMain)()
        f.mniNewGame.PerformClick()
        Dim cube As Object = CubeOf(f, "Cube3")
        cube.FormatCube()
        For i As Integer = 1 To 3
            cube.SpinVerticalUp(0)
        Next
        gintClearTime = 75
        Dim clearTime As String = Nothing
        Dim red As New List(Of String)
        Dim congratulation As frmCongratulation = Nothing
        ' Windows are answered in order: the name entry, which opens while the congratulation
        ' loads, then the congratulation, then the table opened from it.
        Answer(AddressOf f.btnUpLeft3.PerformClick,
               EnterName("テスト"),
               Sub(d)
                   congratulation = CType(d, frmCongratulation)
                   clearTime = congratulation.lblClearTime.Text
                   Later(d, AddressOf congratulation.btnHighScore.PerformClick)
               End Sub,
               Sub(d)
                   Dim table As frmHighScore = CType(d, frmHighScore)
                   ' Collects the labels painted red, which should mark the new record's row.
                   red.AddRange(table.Controls.OfType(Of Label)().Where(Function(l) l.ForeColor.ToArgb() = Color.Red.ToArgb()).Select(Function(l) l.Name))
                   Later(d, AddressOf table.btnOK.PerformClick)
                   ' Queues No on the congratulation behind the table's OK, so both modal loops
                   ' unwind.
                   Later(congratulation, AddressOf congratulation.btnNo.PerformClick)
               End Sub)
        Assert.Equal("01分15秒", clearTime)
        ' Rank index 2 is shown as the table's third row.
        Assert.Equal({"lblName3", "lblScore3"}, red.OrderBy(Function(n) n))
        Assert.Equal({"N0 30", "N1 60", "テスト 75", "N2 90"}, ReadScores().Take(4))
        Assert.Equal("N8 270", ReadScores()(9))
        Assert.False(f.Timer.Enabled)
        Assert.True(f.btnUpLeft3.Enabled)
        ' No message box appears anywhere along this path.
        Assert.Empty(Captions)
    End Sub

    <Fact>
    Public Sub Job06_QuitGameAsksThenStopsTheClockAndClearsTheBoard()
        Dim f As frmMain = Open(Of frmMain)()
        f.mniNewGame.PerformClick()
        Answer(AddressOf f.mniGameQuit.PerformClick, Press(Captions, "No"))
        Assert.True(f.Timer.Enabled)
        Answer(AddressOf f.mniGameQuit.PerformClick, Press(Captions, "Yes"))
        Assert.False(f.Timer.Enabled)
        ' Quitting returns the board labels to the system control colour and disables the turn
        ' buttons.
        Assert.Equal(SystemColors.Control, f.lblCenterCenterMain3.BackColor)
        Assert.False(f.btnUpLeft3.Enabled)
        Assert.Equal("2DRubik'sCube", f.Text)
        Assert.Equal({"2DRubik'sCube", "2DRubik'sCube"}, Captions)
    End Sub

    <Fact>
    Public Sub Job07_HighScoreTableShowsBothBlocksAndResetsAfterAsking()
        WriteTable(Tens, Fives)
        Dim f As frmMain = Open(Of frmMain)()
        Dim shown As New List(Of String)
        Answer(AddressOf f.mniHighScore.PerformClick,
               Sub(d)
                   Dim table As frmHighScore = CType(d, frmHighScore)
                   ' Later runs the sequence on the table's own loop after the handler returns.
                   ' The Yes box raised by btnReset is then answered by the next handler while the
                   ' click waits.
                   Later(d, Sub()
                                shown.Add(table.lblName2.Text.TrimEnd() & " " & table.lblScore2.Text)
                                table.rdoEasy.Checked = True
                                shown.Add(table.lblName2.Text.TrimEnd() & " " & table.lblScore2.Text)
                                table.btnReset.PerformClick()
                                shown.Add(table.lblName2.Text.TrimEnd() & " " & table.lblScore2.Text)
                                table.btnOK.PerformClick()
                            End Sub)
               End Sub,
               Press(Captions, "Yes"))
        ' The table opens on the normal block, where row 2 shows N1's 20 seconds. The easy block
        ' shows E1, and after reset every row holds the 3600-second placeholder, shown as 60分00秒.
        Assert.Equal({"N1 00分20秒", "E1 00分10秒", "Player 60分00秒"}, shown)
        Assert.Equal(Enumerable.Repeat("Player 3600", 20), ReadScores())
        Assert.Equal({"2DRubik'sCube"}, Captions)
    End Sub

    <Fact>
    Public Sub Job08_ColourChangeStoresTheColourThatTheNextGamePaints()
        Dim f As frmMain = Open(Of frmMain)()
        Answer(AddressOf f.mniColorChange.PerformClick,
               Sub(d)
                   Dim colours As frmColorChange = CType(d, frmColorChange)
                   ' The colour dialog is preset to purple, so the change button for white is
                   ' expected to take purple. A message box answered OK follows the form's OK.
                   colours.ColorDialog.Color = Color.Purple
                   Later(d, Sub()
                                colours.btnChangeWhite.PerformClick()
                                colours.btnOK.PerformClick()
                            End Sub)
               End Sub,
               Press(Captions, "OK"))
        Assert.Equal(Color.Purple.ToArgb(), gcolWhite.ToArgb())
        ' The choice reaches both the global and the first line of cubecolor.ini, and the next
        ' game paints nine purple stickers and no white ones.
        Assert.Equal(CStr(Color.Purple.ToArgb()), IO.File.ReadAllLines("cubecolor.ini")(0))
        f.mniNewGame.PerformClick()
        Dim stickers = {"Front", "Back", "Left", "Right", "Top", "Under"}.SelectMany(Function(side) Face(f, side, 3).Cast(Of Integer)())
        Assert.Equal(9, stickers.Count(Function(argb) argb = Color.Purple.ToArgb()))
        Assert.Equal(0, stickers.Count(Function(argb) argb = Color.White.ToArgb()))
    End Sub

    <Fact>
    Public Sub Job09_EasyDifficultyPlaysTheTwoByTwoAndScoresIntoItsOwnBlock()
        WriteTable(Tens, Fives)
        Dim f As frmMain = Open(Of frmMain)()
        ' The 2x2 board replaces the 3x3 one, and its records go to the second block of
        ' highscore.dat, entries 10 to 19.
        f.mniSize2.PerformClick()
        Assert.True(f.lblTopLeftMain2.Visible AndAlso f.btnUpCube2.Visible)
        Assert.False(f.lblTopLeftMain3.Visible OrElse f.btnUpCube3.Visible)
        f.mniNewGame.PerformClick()
        Dim cube As Object = CubeOf(f, "Cube2")
        cube.FormatCube()
        cube.SpinHorizonRight(1)
        gintClearTime = 12
        Answer(AddressOf f.btnLeftUnder2.PerformClick,
               EnterName("Easy"),
               Sub(d) Later(d, AddressOf CType(d, frmCongratulation).btnYes.PerformClick))
        Assert.Equal({"E0 5", "E1 10", "Easy 12", "E2 15"}, ReadScores().Skip(10).Take(4))
        Assert.Equal(Tens.Select(Function(t, i) "N" & i & " " & t), ReadScores().Take(10))
        Assert.True(f.Timer.Enabled)
        Assert.Equal(0, gintClearTime)
        Assert.True(f.btnUpLeft2.Enabled)
    End Sub

    <Fact>
    Public Sub Job10_HowToPlayRunsTheHelpViewerOrShowsAnError()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Dim viewer As String = IO.Path.Combine(Folder, "hh.exe")
        Dim f As frmMain = Open(Of frmMain)()
        Try
            ' With PATH set to the empty test folder, the help viewer cannot be found, and an
            ' error box appears.
            Environment.SetEnvironmentVariable("PATH", Folder)
            Answer(AddressOf f.mniHowTo.PerformClick, Press(Captions, "OK"))
            Assert.Equal({"エラー"}, Captions)
            ' A viewer that only notes what it was asked to show.
            IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & viewer & ".args""" & vbLf)
            Process.Start("/bin/chmod", "+x " & viewer).WaitForExit()
            Answer(AddressOf f.mniHowTo.PerformClick)
        Finally
            ' Restored in Finally so later tests see the real PATH even if an assert fails.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
        Dim started As Date = Now
        ' The viewer runs as its own process, so its file may appear late; the wait stops after
        ' five seconds.
        Do Until IO.File.Exists(viewer & ".args") OrElse (Now - started).TotalSeconds > 5
            Threading.Thread.Sleep(50)
        Loop
        Assert.Equal("2DRubik.chm", IO.File.ReadAllText(viewer & ".args").Trim())
        ' Only the first attempt showed a box.
        Assert.Single(Captions)
    End Sub

    <Fact>
    Public Sub Job11_VersionInfoShowsThePictureAndCloses()
        Dim f As frmMain = Open(Of frmMain)()
        Dim picture As Image = Nothing
        Answer(AddressOf f.mniVersionInfo.PerformClick,
               Sub(d)
                   Dim info As frmVersionInfo = CType(d, frmVersionInfo)
                   picture = info.picInfo.Image
                   Later(d, AddressOf info.btnClose.PerformClick)
               End Sub)
        Assert.NotNull(picture)
    End Sub

    <Fact>
    Public Sub Job12_ExitAsksFirstAndNoKeepsTheWindowOpen()
        Dim f As frmMain = Open(Of frmMain)()
        ' Both the menu exit and a direct Close ask first. No keeps the window, and Yes closes it.
        Answer(AddressOf f.mniEnd.PerformClick, Press(Captions, "No"))
        Assert.True(f.Visible)
        Answer(AddressOf f.Close, Press(Captions, "Yes"))
        Assert.False(f.Visible)
        Assert.Equal({"2DRubik'sCube", "2DRubik'sCube"}, Captions)
    End Sub
End Class
