''' <summary>
''' Rebuilds highscore.dat from scratch: any old file is deleted, then twenty binary entries are
''' written, each a space-padded "Player" name followed by the Integer 60 * 60.
''' </summary>
Module HighScoreFile
    Public Sub gFormatHighScore()
        Dim intFileNum As Integer
        Dim intNextRec As Integer

        intFileNum = FreeFile()
        If System.IO.File.Exists("highscore.dat") Then Kill("highscore.dat")
        FileOpen(intFileNum, "highscore.dat", OpenMode.Binary, OpenAccess.Write)

        'ランキングの初期化
        For intNextRec = 0 To 19

            FilePut(intFileNum, "Player              ",, False)

            FilePut(intFileNum, (60 * 60),)

        Next
        FileClose(intFileNum)
    End Sub

End Module
