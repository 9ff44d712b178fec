' Ends a game: on load it finds the player's rank from the high score file, opens the new-record
' dialog for a top-ten time, shows the clear time as zero-padded minutes and seconds, and clears
' the continue flag. Yes sets that flag before closing, closing resets the rank to 10, and the
' high score button opens the score list.
Option Strict Off
Option Explicit On
Public Class frmCongratulation
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナでは必要です。"
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

    Private Sub frmCongratulation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intMinutes As Integer

        ' SearchRank gives 0 to 9 for a top-ten place and 10 for none, which skips the dialog.
        gintRank = SearchRank()
        '順位が10位以内の時
        If gintRank < 10 Then
            '新記録用フォームを表示
            Dim objfrmNewRecord As New frmNewRecord
            objfrmNewRecord.ShowDialog()
        End If

        '分を現在のクリアタイムから削除し、分に保存
        intMinutes = gintClearTime \ 60
        ' gintClearTime is overwritten with the leftover seconds, so the new-record dialog must
        ' run first. Example: 125 gives 2 minutes and 5 seconds, shown as "02分05秒".
        gintClearTime = gintClearTime - intMinutes * 60
        If intMinutes < 10 Then
            lblClearTime.Text = "0"
        End If
        lblClearTime.Text = lblClearTime.Text & intMinutes & "分"
        If gintClearTime < 10 Then
            lblClearTime.Text = lblClearTime.Text & "0"
        End If
        '残りのクリアタイムを秒として設定
        lblClearTime.Text = lblClearTime.Text & gintClearTime & "秒"

        gblnContinue = False
    End Sub

    Private Sub frmCongratulation_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        '順位を10に設定
        gintRank = 10
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        '続きを開始するフラグをONに
        gblnContinue = True
        Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Close()
    End Sub

    Private Sub btnHighScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHighScore.Click
        Dim objfrmHighScore As New frmHighScore
        objfrmHighScore.ShowDialog()
    End Sub

    '新記録判定関数
    Private Function SearchRank() As Integer
        Dim intFileNumber As Integer
        Dim intCount As Integer
        Dim strName As String
        Dim intTime As Integer
        Dim intUpdateRank As Integer
        intFileNumber = FreeFile()
        Try
            intUpdateRank = 0
            ' The 20 spaces set how many characters each name read takes.
            strName = "                    "
            FileOpen(intFileNumber, "highscore.dat", OpenMode.Binary, OpenAccess.Read)
            '上級の場合は、10位まで無条件に飛ばす
            If gintDifficulty = 2 Then
                ' Records are a name then an Integer time; difficulty 2 uses the second block of
                ' ten.
                For intCount = 0 To 9
                    FileGet(intFileNumber, strName, , False)
                    FileGet(intFileNumber, intTime)
                Next intCount
            End If
            '現在のクリアタイムより短い位を探す
            Do While intUpdateRank < 10
                FileGet(intFileNumber, strName, , False)
                FileGet(intFileNumber, intTime)
                ' An equal time ranks ahead. With times 50, 60, 70 and a clear time of 60, the
                ' rank is 1.
                If gintClearTime <= intTime Then
                    Exit Do
                End If
                intUpdateRank += 1
            Loop
            FileClose(intFileNumber)
            Return intUpdateRank
        Catch exp As Exception
            ' Any read failure reformats the file and ranks the time first.
            FileClose(intFileNumber)
            gFormatHighScore()
            Return 0
        End Try
    End Function
End Class
