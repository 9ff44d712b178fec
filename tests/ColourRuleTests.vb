''' <summary>The fallbacks of SetColor and the duplicate check of the colour dialog.</summary>
Public Class ColourRuleTests
    Inherits GameFolder

    Private Shared ReadOnly Defaults() As String =
        {Color.White, Color.DarkOrange, Color.Red, Color.Yellow, Color.Green, Color.Blue}.Select(Function(c) CStr(c.ToArgb())).ToArray()

    ''' <summary>A missing, short, non-numeric or duplicated file gives the defaults and is rewritten.</summary>
    <Theory>
    <InlineData(Nothing)>
    <InlineData("-1|-2|-3")>
    <InlineData("-1|-2|-3|red|-5|-6")>
    <InlineData("-1|-2|-3|-4|-5|-1")>
    Public Sub ABadColourFileFallsBackToTheDefaults(ByVal lines As String)
        If lines IsNot Nothing Then IO.File.WriteAllLines("cubecolor.ini", lines.Split("|"c))
        gcolWhite = Color.Black
        Open(Of frmMain)()
        Assert.Equal(Color.White.ToArgb(), gcolWhite.ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), gcolBlue.ToArgb())
        Assert.Equal(Defaults, IO.File.ReadAllLines("cubecolor.ini"))
    End Sub

    ''' <summary>
    ''' OK refuses two labels of one colour value, a named and an unnamed colour alike, and keeps
    ''' the form open; 初期設定に戻す restores the defaults; キャンセル stores nothing.
    ''' </summary>
    <Fact>
    Public Sub DuplicateColoursAreRefusedAndCancelStoresNothing()
        gcolRed = Color.Red
        Dim colours As frmColorChange = Open(Of frmColorChange)()
        colours.lblRed.BackColor = Color.FromArgb(colours.lblWhite.BackColor.ToArgb())
        Answer(AddressOf colours.btnOK.PerformClick, Press(Captions, "OK"))
        Assert.Equal({"設定エラー"}, Captions)
        Assert.True(colours.Visible)
        Assert.Equal(Color.Red.ToArgb(), gcolRed.ToArgb())
        Assert.False(IO.File.Exists("cubecolor.ini"))
        colours.btnDefault.PerformClick()
        Assert.Equal(Color.Red.ToArgb(), colours.lblRed.BackColor.ToArgb())
        Assert.Equal(Color.DarkOrange.ToArgb(), colours.lblOrange.BackColor.ToArgb())
        colours.lblRed.BackColor = Color.Pink
        colours.btnCancel.PerformClick()
        Assert.False(colours.Visible)
        Assert.Equal(Color.Red.ToArgb(), gcolRed.ToArgb())
        Assert.False(IO.File.Exists("cubecolor.ini"))
    End Sub
End Class
