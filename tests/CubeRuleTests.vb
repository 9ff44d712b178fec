''' <summary>The turn model and the solved check of both cubes.</summary>
Public Class CubeRuleTests

    ''' <summary>
    ''' Resets the six global colours before each test, since scrambling paints with them and the
    ''' solved check compares against them, and other tests change them (the colour-file test sets
    ''' white to black).
    ''' </summary>
    Public Sub New()
        gcolWhite = Color.White
        gcolOrange = Color.DarkOrange
        gcolRed = Color.Red
        gcolYellow = Color.Yellow
        gcolGreen = Color.Green
        gcolBlue = Color.Blue
    End Sub

    ''' <summary>
    ''' Any size other than 3 gives the 2x2 cube; returning Object lets both cube classes be driven
    ''' through the same late-bound member names.
    ''' </summary>
    Private Shared Function NewCube(ByVal size As Integer) As Object
        If size = 3 Then Return New RubiksCube.RubiksCube3
        Return New RubiksCube.RubiksCube2
    End Function

    ''' <summary>The 6 x size x size stickers on the surface, face by face.</summary>
    Private Shared Function Surface(ByVal cube As Object, ByVal size As Integer) As List(Of Integer)
        ' For size 3, n is 2 and nine (a, b) pairs each add six stickers, 54 in all. Each pair
        ' adds one sticker from every face, so the order interleaves the faces, but it is fixed,
        ' and two lists compare position by position.
        Dim stickers As New List(Of Integer)
        Dim n As Integer = size - 1
        For a As Integer = 0 To n
            For b As Integer = 0 To n
                ' Front and back stickers sit at the first index 0 and n, top and under at the
                ' second, left and right at the third.
                stickers.Add(cube.Cube(0, a, b).FieldFront.ToArgb())
                stickers.Add(cube.Cube(n, a, b).FieldBack.ToArgb())
                stickers.Add(cube.Cube(a, 0, b).FieldTop.ToArgb())
                stickers.Add(cube.Cube(a, n, b).FieldUnder.ToArgb())
                stickers.Add(cube.Cube(a, b, 0).FieldLeft.ToArgb())
                stickers.Add(cube.Cube(a, b, n).FieldRight.ToArgb())
            Next
        Next
        Return stickers
    End Function

    <Theory, InlineData(3), InlineData(2)>
    Public Sub EachTurnUnsolvesTheCubeAndFourOfThemSolveIt(ByVal size As Integer)
        Dim cube As Object = NewCube(size)
        Dim solved As List(Of Integer) = Surface(cube, size)
        For line As Integer = 0 To size - 1
            For Each turn As Action(Of Integer) In {New Action(Of Integer)(Sub(i) cube.SpinVerticalUp(i)), New Action(Of Integer)(Sub(i) cube.SpinHorizonRight(i))}
                turn(line)
                Assert.False(cube.IsCubeComp())
                turn(line)
                turn(line)
                Assert.False(cube.IsCubeComp())
                turn(line)
                Assert.True(cube.IsCubeComp())
                ' Comparing the whole surface also catches a cycle that passes the solved check
                ' with stickers left in the wrong places.
                Assert.Equal(solved, Surface(cube, size))
            Next
        Next
    End Sub

    <Theory, InlineData(3), InlineData(2)>
    Public Sub TurningTheWholeCubeKeepsItSolved(ByVal size As Integer)
        Dim cube As Object = NewCube(size)
        For line As Integer = 0 To size - 1
            cube.SpinVerticalUp(line)
        Next
        Assert.True(cube.IsCubeComp())
        For line As Integer = 0 To size - 1
            cube.SpinHorizonRight(line)
        Next
        Assert.True(cube.IsCubeComp())
        Assert.Equal(gcolYellow.ToArgb(), cube.Cube(0, 0, 0).FieldLeft.ToArgb())
    End Sub

    <Theory, InlineData(3), InlineData(2)>
    Public Sub ScrambleKeepsOneFaceOfEachColourAndLeavesItUnsolved(ByVal size As Integer)
        Dim cube As Object = NewCube(size)
        ' SelectCube scrambles. Each colour must still cover size*size stickers, for example nine
        ' of 54 on the 3x3. FormatCube must restore a solved cube.
        cube.SelectCube()
        Dim stickers As List(Of Integer) = Surface(cube, size)
        For Each colour In {gcolWhite, gcolOrange, gcolRed, gcolYellow, gcolGreen, gcolBlue}
            Assert.Equal(size * size, stickers.Where(Function(argb) argb = colour.ToArgb()).Count())
        Next
        Assert.False(cube.IsCubeComp())
        cube.FormatCube()
        Assert.True(cube.IsCubeComp())
    End Sub

    ''' <summary>One sticker of another colour on the front, top, left or right face unsolves it.</summary>
    <Theory, InlineData(3), InlineData(2)>
    Public Sub OneStrayStickerOnAnyCheckedFaceIsNotSolved(ByVal size As Integer)
        ' Each action paints one sticker black, on the front, top, left or right face. A fresh
        ' cube per action keeps exactly one stray at a time.
        Dim n As Integer = size - 1
        Dim strays() As Action(Of RubiksCube.Block(,,)) = {
            Sub(c) c(0, n, n).FieldFront = Color.Black,
            Sub(c) c(n, 0, n).FieldTop = Color.Black,
            Sub(c) c(n, n, 0).FieldLeft = Color.Black,
            Sub(c) c(n, n, n).FieldRight = Color.Black}
        For Each stray In strays
            Dim cube As Object = NewCube(size)
            stray(cube.Cube)
            Assert.False(cube.IsCubeComp())
        Next
    End Sub
End Class
