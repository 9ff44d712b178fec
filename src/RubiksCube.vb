''' <summary>
''' Models 3×3×3 and 2×2×2 cubes as arrays of Block values, each holding six face colours whether or
''' not that face is on the outside. FormatCube paints every block from the shared colour globals,
''' so those must be set before a cube is built. SelectCube scrambles with random column-up and
''' row-right turns, each done as a set of four-way colour swaps. IsCubeComp reports whether the
''' front, top, left and right faces are each one colour. Both classes follow the same pattern,
''' differing only in index range.
''' </summary>
Module RubiksCube

    ''' <summary>
    ''' One piece of the cube with a colour for each side, inward sides included; a turn moves
    ''' colours between pieces rather than moving pieces.
    ''' </summary>
    Public Structure Block
        '   進行方向に対し面が決まっている
        Public FieldTop As System.Drawing.Color

        Public FieldUnder As System.Drawing.Color
        Public FieldLeft As System.Drawing.Color
        Public FieldRight As System.Drawing.Color
        Public FieldFront As System.Drawing.Color
        Public FieldBack As System.Drawing.Color
    End Structure
    Public Class RubiksCube3
        ''' <summary>
        ''' Index order as IsCubeComp reads it: first index runs front (0) to back (2), second top
        ''' (0) to bottom (2), third left (0) to right (2); no turn ever touches Cube(1,1,1).
        ''' </summary>
        Public Cube(2, 2, 2) As Block   '3×3×3のブロックの位置パラメータ()3チャンネルで表す

        Sub New()
            MyBase.New()
            ' A new cube starts solved with whatever the colour globals hold now; Color is a
            ' structure, so later changes to the globals reach this cube only when FormatCube runs
            ' again.
            Call FormatCube()
        End Sub

        ''' <summary>
        ''' Turns one column upward: front goes to top, top to back, back to under, under to front.
        ''' column must be 0 to 2 or the array access throws.
        ''' </summary>
        Public Sub SpinVerticalUp(ByVal column As Integer)
            ' Each group of four lines is a 4-way cycle: the first target is saved in col, each
            ' next line fills the slot the line before just read, and col closes the loop, so
            ' reordering lines loses a colour. Four calls with one column restore the start; three
            ' act as one turn the other way.
            Dim col As System.Drawing.Color
            ' Corner stickers of the ring: e.g. the bottom front sticker Cube(0,2,column) moves to
            ' the top at the front edge Cube(0,0,column).
            col = Cube(0, 0, column).FieldTop
            Cube(0, 0, column).FieldTop = Cube(0, 2, column).FieldFront
            Cube(0, 2, column).FieldFront = Cube(2, 2, column).FieldUnder
            Cube(2, 2, column).FieldUnder = Cube(2, 0, column).FieldBack
            Cube(2, 0, column).FieldBack = col

            col = Cube(1, 0, column).FieldTop
            Cube(1, 0, column).FieldTop = Cube(0, 1, column).FieldFront
            Cube(0, 1, column).FieldFront = Cube(1, 2, column).FieldUnder
            Cube(1, 2, column).FieldUnder = Cube(2, 1, column).FieldBack
            Cube(2, 1, column).FieldBack = col

            ' With the edge cycle above, the two corner cycles cover all twelve ring stickers of
            ' the slice.
            col = Cube(2, 0, column).FieldTop
            Cube(2, 0, column).FieldTop = Cube(0, 0, column).FieldFront
            Cube(0, 0, column).FieldFront = Cube(0, 2, column).FieldUnder
            Cube(0, 2, column).FieldUnder = Cube(2, 2, column).FieldBack
            Cube(2, 2, column).FieldBack = col

            ' The slice's own face turns in its plane, for FieldLeft and FieldRight whatever the
            ' column; only column 0 changes the visible left face and only column 2 the right,
            ' while column 1 shuffles inward colours IsCubeComp never reads.
            col = Cube(0, 0, column).FieldLeft
            Cube(0, 0, column).FieldLeft = Cube(0, 2, column).FieldLeft
            Cube(0, 2, column).FieldLeft = Cube(2, 2, column).FieldLeft
            Cube(2, 2, column).FieldLeft = Cube(2, 0, column).FieldLeft
            Cube(2, 0, column).FieldLeft = col

            col = Cube(0, 1, column).FieldLeft
            Cube(0, 1, column).FieldLeft = Cube(1, 2, column).FieldLeft
            Cube(1, 2, column).FieldLeft = Cube(2, 1, column).FieldLeft
            Cube(2, 1, column).FieldLeft = Cube(1, 0, column).FieldLeft
            Cube(1, 0, column).FieldLeft = col

            col = Cube(0, 0, column).FieldRight
            Cube(0, 0, column).FieldRight = Cube(0, 2, column).FieldRight
            Cube(0, 2, column).FieldRight = Cube(2, 2, column).FieldRight
            Cube(2, 2, column).FieldRight = Cube(2, 0, column).FieldRight
            Cube(2, 0, column).FieldRight = col

            col = Cube(0, 1, column).FieldRight
            Cube(0, 1, column).FieldRight = Cube(1, 2, column).FieldRight
            Cube(1, 2, column).FieldRight = Cube(2, 1, column).FieldRight
            Cube(2, 1, column).FieldRight = Cube(1, 0, column).FieldRight
            Cube(1, 0, column).FieldRight = col
        End Sub

        ''' <summary>
        ''' Turns one row right: left to front, front to right, right to back, back to left. row is
        ''' the second index, 0 to 2.
        ''' </summary>
        Public Sub SpinHorizonRight(ByVal row As Integer)
            Dim col As System.Drawing.Color
            ' Ring around the row: the left sticker at the back, Cube(2,row,0), moves to the front
            ' at the left, Cube(0,row,0); likewise front goes to right, right to back, back to
            ' left.
            col = Cube(0, row, 0).FieldFront
            Cube(0, row, 0).FieldFront = Cube(2, row, 0).FieldLeft
            Cube(2, row, 0).FieldLeft = Cube(2, row, 2).FieldBack
            Cube(2, row, 2).FieldBack = Cube(0, row, 2).FieldRight
            Cube(0, row, 2).FieldRight = col

            col = Cube(0, row, 1).FieldFront
            Cube(0, row, 1).FieldFront = Cube(1, row, 0).FieldLeft
            Cube(1, row, 0).FieldLeft = Cube(2, row, 1).FieldBack
            Cube(2, row, 1).FieldBack = Cube(1, row, 2).FieldRight
            Cube(1, row, 2).FieldRight = col

            col = Cube(0, row, 2).FieldFront
            Cube(0, row, 2).FieldFront = Cube(0, row, 0).FieldLeft
            Cube(0, row, 0).FieldLeft = Cube(2, row, 0).FieldBack
            Cube(2, row, 0).FieldBack = Cube(2, row, 2).FieldRight
            Cube(2, row, 2).FieldRight = col

            ' Top and under turn in their plane for every row; only row 0 changes the visible top
            ' and only row 2 the visible under face.
            col = Cube(0, row, 0).FieldTop
            Cube(0, row, 0).FieldTop = Cube(2, row, 0).FieldTop
            Cube(2, row, 0).FieldTop = Cube(2, row, 2).FieldTop
            Cube(2, row, 2).FieldTop = Cube(0, row, 2).FieldTop
            Cube(0, row, 2).FieldTop = col

            col = Cube(0, row, 1).FieldTop
            Cube(0, row, 1).FieldTop = Cube(1, row, 0).FieldTop
            Cube(1, row, 0).FieldTop = Cube(2, row, 1).FieldTop
            Cube(2, row, 1).FieldTop = Cube(1, row, 2).FieldTop
            Cube(1, row, 2).FieldTop = col

            col = Cube(0, row, 0).FieldUnder
            Cube(0, row, 0).FieldUnder = Cube(2, row, 0).FieldUnder
            Cube(2, row, 0).FieldUnder = Cube(2, row, 2).FieldUnder
            Cube(2, row, 2).FieldUnder = Cube(0, row, 2).FieldUnder
            Cube(0, row, 2).FieldUnder = col


            col = Cube(0, row, 1).FieldUnder
            Cube(0, row, 1).FieldUnder = Cube(1, row, 0).FieldUnder
            Cube(1, row, 0).FieldUnder = Cube(2, row, 1).FieldUnder
            Cube(2, row, 1).FieldUnder = Cube(1, row, 2).FieldUnder
            Cube(1, row, 2).FieldUnder = col

        End Sub

        ''' <summary>
        ''' Every block gets all six colours, inward faces included, so colours carried inward by
        ''' later turns still match their face.
        ''' </summary>
        Public Sub FormatCube()
            Dim lintCnti As Integer
            Dim lintCntj As Integer
            Dim lintCntk As Integer
            For lintCnti = 0 To 2
                For lintCntj = 0 To 2
                    For lintCntk = 0 To 2
                        Cube(lintCnti, lintCntj, lintCntk).FieldFront = gcolWhite
                        Cube(lintCnti, lintCntj, lintCntk).FieldLeft = gcolOrange
                        Cube(lintCnti, lintCntj, lintCntk).FieldRight = gcolRed
                        Cube(lintCnti, lintCntj, lintCntk).FieldTop = gcolYellow
                        Cube(lintCnti, lintCntj, lintCntk).FieldUnder = gcolGreen
                        Cube(lintCnti, lintCntj, lintCntk).FieldBack = gcolBlue
                    Next
                Next
            Next
        End Sub

        Public Sub SelectCube()
            Dim lintCount As Integer

            ' Randomize seeds Rnd from the system timer, so scrambles differ between calls; the
            ' cube is not reset first, so turns start from its current state.
            Randomize()
            For lintCount = 0 To 999
                ' Int(3 * Rnd()) gives 0, 1 or 2 since Rnd is below 1, e.g. Rnd = 0.7 gives
                ' Int(2.1) = 2; 1000 passes make 2000 turns.
                SpinVerticalUp(Int(3 * Rnd()))
                SpinHorizonRight(Int(3 * Rnd()))
            Next
        End Sub

        Public Function IsCubeComp() As Boolean
            Dim lintCnti As Integer
            Dim lintCntj As Integer
            Dim lcolComp As System.Drawing.Color

            ' Each face is compared with its own first sticker rather than a fixed colour, so a
            ' solved cube passes whatever colours FormatCube used; back and under are not read.
            lcolComp = Cube(0, 0, 0).FieldFront
            For lintCnti = 0 To 2
                For lintCntj = 0 To 2
                    ' ToArgb compares only colour values, so a named colour and the same value
                    ' made by FromArgb count as equal, which Color's own equality would not.
                    If Me.Cube(0, lintCnti, lintCntj).FieldFront.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            lcolComp = Cube(0, 0, 0).FieldTop
            For lintCnti = 0 To 2
                For lintCntj = 0 To 2
                    If Me.Cube(lintCnti, 0, lintCntj).FieldTop.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            lcolComp = Cube(0, 0, 0).FieldLeft
            For lintCnti = 0 To 2
                For lintCntj = 0 To 2
                    If Me.Cube(lintCnti, lintCntj, 0).FieldLeft.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            ' The right face lies at third index 2, so its reference comes from Cube(0,0,2).
            lcolComp = Cube(0, 0, 2).FieldRight
            For lintCnti = 0 To 2
                For lintCntj = 0 To 2
                    If Me.Cube(lintCnti, lintCntj, 2).FieldRight.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            Return True
        End Function
    End Class   '3キューブ
    ''' <summary>
    ''' Same design for a 2×2×2 cube with indexes 0 to 1; with no middle layer, each turn has only
    ''' corner cycles.
    ''' </summary>
    Public Class RubiksCube2
        Public Cube(1, 1, 1) As Block   '2×2×2のブロックの位置パラメータ()3チャンネルで表す

        Sub New()
            MyBase.New()
            Call FormatCube()
        End Sub

        Public Sub SpinVerticalUp(ByVal column As Integer)
            ' Two corner cycles cover the eight ring stickers, then left and right faces turn
            ' in-plane; column 0 turns the visible left face and column 1 the right.
            Dim col As System.Drawing.Color
            col = Cube(0, 0, column).FieldTop
            Cube(0, 0, column).FieldTop = Cube(0, 1, column).FieldFront
            Cube(0, 1, column).FieldFront = Cube(1, 1, column).FieldUnder
            Cube(1, 1, column).FieldUnder = Cube(1, 0, column).FieldBack
            Cube(1, 0, column).FieldBack = col

            col = Cube(1, 0, column).FieldTop
            Cube(1, 0, column).FieldTop = Cube(0, 0, column).FieldFront
            Cube(0, 0, column).FieldFront = Cube(0, 1, column).FieldUnder
            Cube(0, 1, column).FieldUnder = Cube(1, 1, column).FieldBack
            Cube(1, 1, column).FieldBack = col

            col = Cube(0, 0, column).FieldLeft
            Cube(0, 0, column).FieldLeft = Cube(0, 1, column).FieldLeft
            Cube(0, 1, column).FieldLeft = Cube(1, 1, column).FieldLeft
            Cube(1, 1, column).FieldLeft = Cube(1, 0, column).FieldLeft
            Cube(1, 0, column).FieldLeft = col

            col = Cube(0, 0, column).FieldRight
            Cube(0, 0, column).FieldRight = Cube(0, 1, column).FieldRight
            Cube(0, 1, column).FieldRight = Cube(1, 1, column).FieldRight
            Cube(1, 1, column).FieldRight = Cube(1, 0, column).FieldRight
            Cube(1, 0, column).FieldRight = col
        End Sub

        Public Sub SpinHorizonRight(ByVal row As Integer)
            Dim col As System.Drawing.Color
            ' The front sticker at the left takes the left face's back sticker Cube(1,row,0); then
            ' front goes to right, right to back, back to left.
            col = Cube(0, row, 0).FieldFront
            Cube(0, row, 0).FieldFront = Cube(1, row, 0).FieldLeft
            Cube(1, row, 0).FieldLeft = Cube(1, row, 1).FieldBack
            Cube(1, row, 1).FieldBack = Cube(0, row, 1).FieldRight
            Cube(0, row, 1).FieldRight = col

            col = Cube(0, row, 1).FieldFront
            Cube(0, row, 1).FieldFront = Cube(0, row, 0).FieldLeft
            Cube(0, row, 0).FieldLeft = Cube(1, row, 0).FieldBack
            Cube(1, row, 0).FieldBack = Cube(1, row, 1).FieldRight
            Cube(1, row, 1).FieldRight = col

            ' Row 0 turns the visible top face and row 1 the visible under face; the other side's
            ' turn is inward.
            col = Cube(0, row, 0).FieldTop
            Cube(0, row, 0).FieldTop = Cube(1, row, 0).FieldTop
            Cube(1, row, 0).FieldTop = Cube(1, row, 1).FieldTop
            Cube(1, row, 1).FieldTop = Cube(0, row, 1).FieldTop
            Cube(0, row, 1).FieldTop = col

            col = Cube(0, row, 0).FieldUnder
            Cube(0, row, 0).FieldUnder = Cube(1, row, 0).FieldUnder
            Cube(1, row, 0).FieldUnder = Cube(1, row, 1).FieldUnder
            Cube(1, row, 1).FieldUnder = Cube(0, row, 1).FieldUnder
            Cube(0, row, 1).FieldUnder = col
        End Sub

        Public Sub FormatCube()
            Dim lintCnti As Integer
            Dim lintCntj As Integer
            Dim lintCntk As Integer
            For lintCnti = 0 To 1
                For lintCntj = 0 To 1
                    For lintCntk = 0 To 1
                        Cube(lintCnti, lintCntj, lintCntk).FieldFront = gcolWhite
                        Cube(lintCnti, lintCntj, lintCntk).FieldLeft = gcolOrange
                        Cube(lintCnti, lintCntj, lintCntk).FieldRight = gcolRed
                        Cube(lintCnti, lintCntj, lintCntk).FieldTop = gcolYellow
                        Cube(lintCnti, lintCntj, lintCntk).FieldUnder = gcolGreen
                        Cube(lintCnti, lintCntj, lintCntk).FieldBack = gcolBlue
                    Next
                Next
            Next
        End Sub

        Public Sub SelectCube()
            Dim lintCount As Integer

            Randomize()
            For lintCount = 0 To 999
                ' Int(2 * Rnd()) yields 0 or 1, e.g. Rnd = 0.49 gives Int(0.98) = 0.
                SpinVerticalUp(Int(2 * Rnd()))
                SpinHorizonRight(Int(2 * Rnd()))
            Next
        End Sub

        Public Function IsCubeComp() As Boolean
            Dim lintCnti As Integer
            Dim lintCntj As Integer
            Dim lcolComp As System.Drawing.Color

            lcolComp = Cube(0, 0, 0).FieldFront
            For lintCnti = 0 To 1
                For lintCntj = 0 To 1
                    If Me.Cube(0, lintCnti, lintCntj).FieldFront.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            lcolComp = Cube(0, 0, 0).FieldTop
            For lintCnti = 0 To 1
                For lintCntj = 0 To 1
                    If Me.Cube(lintCnti, 0, lintCntj).FieldTop.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            lcolComp = Cube(0, 0, 0).FieldLeft
            For lintCnti = 0 To 1
                For lintCntj = 0 To 1
                    If Me.Cube(lintCnti, lintCntj, 0).FieldLeft.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            ' The right face lies at third index 1 here, so its reference comes from Cube(0,0,1).
            lcolComp = Cube(0, 0, 1).FieldRight
            For lintCnti = 0 To 1
                For lintCntj = 0 To 1
                    If Me.Cube(lintCnti, lintCntj, 1).FieldRight.ToArgb <> lcolComp.ToArgb Then Return False
                Next
            Next

            Return True
        End Function
    End Class
End Module
