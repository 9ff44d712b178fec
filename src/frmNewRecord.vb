' Takes a player's name after a cleared game and stores it in highscore.dat at the rank in
' gintRank. The file holds twenty fixed-width records, each a 20-byte name followed by an Integer
' clear time. Slots 0 to 9 hold difficulty 3 and slots 10 to 19 hold difficulty 2. The entry
' button checks the name's width, reads all records, inserts the new one by shifting the rest
' down, and writes them back. The form won't close until that handler has run.
Option Strict On
Public Class frmNewRecord
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only in btnEntry_Click's Finally block; until then the Closing handler cancels every
    ''' close, including the window's close box.
    ''' </summary>
    Private mblnEntryFlag As Boolean = False                    ' クローズできるフラグ

#Region " 閉じられる状態になったら終了時の処理を行う "

    ''' ----------------------------------------------------------------
    ''' <summary>閉じられる状態になったら終了時の処理を行う</summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub frmNewRecord_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not mblnEntryFlag Then e.Cancel = True
    End Sub

#End Region

#Region " ボタンイベント "

    ''' ----------------------------------------------------------------
    ''' <summary>ボタンクリックイベント</summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub btnEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntry.Click
        ' getStrBytes counts characters in the 0 to 255 range as one byte and all others as two.
        ' So 20 allows ten full-width or twenty half-width characters; "abあ" counts 4.
        If getStrBytes(txtName.Text) > 20 Then                          ' 入力可能制限バイト数を超過したら警告を出し処理を終了
            MessageBox.Show("全角10文字(半角20文字)" & vbCrLf & "以内で入力してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtName.Focus()
            Exit Sub
        End If
        Dim intfile As Integer = FreeFile()                             ' ファイル番号取得
        Try
            Dim strData(19) As String                                   ' ファイルから読み込んだ名前を格納する配列
            Dim intTime(19) As Integer                                  ' ファイルから読み込んだクリアタイムを格納する配列
            Dim strTemp As String                                       ' 名前一時退避用変数
            Dim intTemp As Integer                                      ' クリアタイム一時退避用変数
            Dim intCnt As Integer                                       ' カウンタ
            ' In Binary mode FileGet reads as many characters into a String as it already holds.
            ' These 20 spaces therefore set the name width, and with a four-byte Integer each
            ' record is 24 bytes.
            For intCnt = 0 To 19                                        ' 配列初期化
                strData(intCnt) = "                    "
            Next
            FileOpen(intfile, "highscore.dat", OpenMode.Binary, OpenAccess.Read)        ' ファイルを開く
            For intCnt = 0 To 19
                FileGet(intfile, strData(intCnt))                       ' ファイルから読み込み
                FileGet(intfile, intTime(intCnt))                       ' ファイルから読み込み
            Next
            FileClose(intfile)                                          ' ファイルを閉じる
            ' Padding makes every stored name exactly 20 bytes in the ANSI code page that FilePut
            ' writes, matching the width read back above. There a half-width kana takes one byte.
            Do Until System.Text.Encoding.GetEncoding(System.Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetByteCount(txtName.Text) = 20 ' バイト数が20になるまでスペースで桁埋め
                txtName.Text &= " "
            Loop
            If gintDifficulty = 3 Then                                  ' 難易度３だったら
                strData(9) = txtName.Text                               ' 記録データを格納
                intTime(9) = gintClearTime                              ' 記録データを格納
                ' Moves the new record up from slot 9 to slot gintRank by adjacent swaps. Example:
                ' with gintRank = 3 it swaps at 8, 7, 6, 5, 4 and 3, which leaves the entry at 3
                ' and moves the old entries 3 to 8 down one place. The old slot 9 was overwritten
                ' above, so it drops off the table. With gintRank at 9 or more the loop doesn't
                ' run.
                For intCnt = 8 To gintRank Step -1                      ' 設定データを適切な順位に並べ替える
                    strTemp = strData(intCnt)
                    strData(intCnt) = strData(intCnt + 1)
                    strData(intCnt + 1) = strTemp
                    intTemp = intTime(intCnt)
                    intTime(intCnt) = intTime(intCnt + 1)
                    intTime(intCnt + 1) = intTemp
                Next
            ElseIf gintDifficulty = 2 Then                              ' 難易度２だったら
                strData(19) = txtName.Text                              ' 記録データを格納
                intTime(19) = gintClearTime                             ' 記録データを格納
                ' Same insertion within slots 10 to 19, with the rank offset by 10; gintRank = 0
                ' puts the entry in slot 10.
                For intCnt = 18 To gintRank + 10 Step -1                ' 設定データを適切な順位に並べ替える
                    strTemp = strData(intCnt)
                    strData(intCnt) = strData(intCnt + 1)
                    strData(intCnt + 1) = strTemp
                    intTemp = intTime(intCnt)
                    intTime(intCnt) = intTime(intCnt + 1)
                    intTime(intCnt + 1) = intTemp
                Next
            End If
            ' Writes all twenty records back in the order and widths they were read, so the file
            ' keeps its layout.
            FileOpen(intfile, "highscore.dat", OpenMode.Binary, OpenAccess.Write)       ' ファイルを開く
            For intCnt = 0 To 19
                FilePut(intfile, strData(intCnt))                       ' ファイルへ書き込み
                FilePut(intfile, intTime(intCnt))                       ' ファイルへ書き込み
            Next
            FileClose(intfile)                                          ' ファイルを閉じる
        Catch ex As Exception                                           ' ハイスコアファイルがなければ作り直す
            FileClose(intfile)                                          ' ファイルを閉じる
            HighScoreFile.gFormatHighScore()                            ' ハイスコアファイル初期化
            ' After the rebuild the entry is ranked first (slot 0 or 10), and the whole handler
            ' runs again on the new file. Both that nested call and this one reach a Finally
            ' block.
            gintRank = 0
            btnEntry_Click(btnEntry, e)                                 ' 設定処理を再度呼び出し
        Finally
            mblnEntryFlag = True                                        ' クローズできるフラグを有効に
            Me.Close()                                                  ' 画面を閉じる
        End Try
    End Sub

#End Region

#Region " テキストボックス文字列変更イベント "

    ''' ----------------------------------------------------------------
    ''' <summary>テキストボックス文字列変更</summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Dim intStrLen As Integer                                        ' 文字列のバイト長を格納する変数
        ' MaxLength drops by one for each character outside 0 to 255. With k such characters among
        ' n, typing stops at n = 20 − k, which is n + k = 20 bytes under getStrBytes; "あいa" gives
        ' 18. btnEntry_Click repeats the check.
        txtName.MaxLength = 20                                          ' 最大文字数を20に設定
        For intStrLen = 0 To txtName.Text.Length - 1                    ' 文字列のバイト長のカウントをスタート
            If AscW(txtName.Text(intStrLen)) < 0 OrElse AscW(txtName.Text(intStrLen)) > 255 Then
                txtName.MaxLength -= 1                                  ' 半角文字以外だったら-1
            End If
        Next
    End Sub

#End Region

#Region " 入力文字のバイト数をカウント "

    ''' ----------------------------------------------------------------
    ''' <summary>入力文字のバイト数をカウント</summary>
    ''' <param name="Str">カウントする文字列</param>
    ''' <returns> 数値:文字列のバイト数</returns>
    ''' <remarks></remarks>
    ''' ----------------------------------------------------------------
    Private Function getStrBytes(ByVal Str As String) As Integer
        Dim intCount As Integer                                     ' 文字列カウント用
        getStrBytes = 0                                             ' 文字数をカウントするカウント用変数を初期化
        For intCount = 0 To Str.Length - 1                          ' バイト長のカウントをスタート
            ' Uses the function name as the running total, which the entry handler compares with
            ' 20.
            If AscW(Str(intCount)) >= 0 AndAlso AscW(Str(intCount)) <= 255 Then
                getStrBytes = getStrBytes + 1                       ' 文字列のバイト長のカウントを+1
            Else
                getStrBytes = getStrBytes + 2                       ' 文字列のバイト長のカウントを+2
            End If
        Next
    End Function

#End Region

End Class
