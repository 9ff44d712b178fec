''' <summary>
''' SearchRank, the insertion of a record into its block of highscore.dat, the 20-byte name rule
''' and the recreation of a missing or short table.
''' </summary>
Public Class HighScoreRuleTests
    Inherits GameFolder

    ''' <summary>Shows frmCongratulation for the time, entering the name when frmNewRecord opens.</summary>
    Private Sub Clear(ByVal time As Integer, ByVal name As String)
        gintClearTime = time
        Dim congratulate As Action(Of Form) = Sub(d) Later(d, AddressOf CType(d, frmCongratulation).btnNo.PerformClick)
        Dim handlers() As Action(Of Form) = If(name Is Nothing, {congratulate}, {EnterName(name), congratulate})
        Answer(Sub() Call New frmCongratulation().ShowDialog(), handlers)
    End Sub

    ''' <summary>
    ''' A time ranks below every shorter time of its own block and above an equal one; the rest
    ''' of the block moves down one place and its last record drops out. A name in half-width
    ''' kana, one byte each in the file, still leaves the records behind it in place.
    ''' </summary>
    <Theory>
    <InlineData(3, 30, 2, "New")>
    <InlineData(2, 1, 0, "New")>
    <InlineData(3, 30, 2, "ﾃｽﾄ")>
    Public Sub ATopTenTimeIsInsertedInRankOrderIntoItsOwnBlock(ByVal difficulty As Integer, ByVal time As Integer, ByVal rank As Integer, ByVal name As String)
        WriteTable(Tens, Fives)
        Dim expected As List(Of String) = ReadScores()
        Dim first As Integer = If(difficulty = 3, 0, 10)
        expected.Insert(first + rank, name & " " & time)
        expected.RemoveAt(first + 10)
        gintDifficulty = difficulty
        Clear(time, name)
        Assert.Equal(expected, ReadScores())
    End Sub

    <Fact>
    Public Sub ATimeOutsideTheTopTenOpensNoEntry()
        WriteTable(Tens, Fives)
        Dim before As List(Of String) = ReadScores()
        gintDifficulty = 2
        Clear(51, Nothing)
        Assert.Equal(before, ReadScores())
    End Sub

    <Fact>
    Public Sub AMissingTableIsRecreatedWithTheTimeOnTop()
        gintDifficulty = 3
        Clear(100, "First")
        Assert.Equal({"First 100"}.Concat(Enumerable.Repeat("Player 3600", 19)), ReadScores())
    End Sub

    ''' <summary>
    ''' Wide characters count two bytes: more than 20 is refused with an error box, 20 is stored
    ''' padded to exactly 20 bytes, so the records behind it keep their places.
    ''' </summary>
    <Fact>
    Public Sub ANameOverTwentyBytesIsRefused()
        WriteTable(Tens, Fives)
        Dim before As List(Of String) = ReadScores()
        gintDifficulty = 3
        gintClearTime = 15
        gintRank = 1
        Dim record As frmNewRecord = Open(Of frmNewRecord)()
        record.txtName.Text = "あいうえおかきくけこa"
        Answer(AddressOf record.btnEntry.PerformClick, Press(Captions, "OK"))
        Assert.True(record.Visible)
        Assert.Equal(before, ReadScores())
        Assert.Equal({"入力エラー"}, Captions)
        record.txtName.Text = "あいうえおかきくけこ"
        record.btnEntry.PerformClick()
        Assert.False(record.Visible)
        Assert.Equal({"N0 10", "あいうえおかきくけこ 15", "N1 20", "N2 30"}, ReadScores().Take(4))
        Assert.Equal("E9 50", ReadScores()(19))
    End Sub

    <Theory, InlineData(0), InlineData(250)>
    Public Sub AMissingOrShortTableIsRecreatedWhenShown(ByVal length As Integer)
        If length > 0 Then
            WriteTable(Tens, Fives)
            Using file As IO.FileStream = IO.File.Open("highscore.dat", IO.FileMode.Open)
                file.SetLength(length)
            End Using
        End If
        Dim table As frmHighScore = Open(Of frmHighScore)()
        Assert.Equal("Player", table.lblName1.Text.TrimEnd())
        Assert.Equal("60分00秒", table.lblScore10.Text)
        Assert.Equal(Enumerable.Repeat("Player 3600", 20), ReadScores())
    End Sub
End Class
