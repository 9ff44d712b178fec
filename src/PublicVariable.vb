''' <summary>
''' Shared globals: six colours that FormatCube paints onto every block when a cube is reset, plus
''' one Boolean and three Integers.
''' </summary>
Module PublicVariable
    Public gcolWhite As System.Drawing.Color
    Public gcolOrange As System.Drawing.Color
    Public gcolRed As System.Drawing.Color
    Public gcolYellow As System.Drawing.Color
    Public gcolGreen As System.Drawing.Color
    Public gcolBlue As System.Drawing.Color
    Public gblnContinue As Boolean
    Public gintClearTime As Integer
    Public gintRank As Integer
    Public gintDifficulty As Integer
End Module
