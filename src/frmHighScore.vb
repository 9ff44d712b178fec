Public Class frmHighScore

    ''' <summary>
    ''' Index i holds the label for rank i + 1, so the order in which labels are added matters.
    ''' </summary>
    Private maryLabelName As New ArrayList
    Private maryLabelScore As New ArrayList
    Private mintScore(19) As Integer
    Private mstrName(19) As String

    Private Sub frmHighScore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'コンポーネント配列。(名前)。
        '<プロパティ>空。
        '<機能>ハイスコアの名前表示コントロールの配列。
        '<ローカル変数名> なし
        '<用途>なし
        '<その他>なし
        '</コンポーネント配列>
        maryLabelName.Add(lblName1)
        maryLabelName.Add(lblName2)
        maryLabelName.Add(lblName3)
        maryLabelName.Add(lblName4)
        maryLabelName.Add(lblName5)
        maryLabelName.Add(lblName6)
        maryLabelName.Add(lblName7)
        maryLabelName.Add(lblName8)
        maryLabelName.Add(lblName9)
        maryLabelName.Add(lblName10)

        'コンポーネント配列。(名前)。
        '<プロパティ>空。
        '<機能>ハイスコアのスコア表示コントロールの配列。
        '<ローカル変数名> なし
        '<用途>なし
        '<その他>なし
        '</コンポーネント配列>
        maryLabelScore.Add(lblScore1)
        maryLabelScore.Add(lblScore2)
        maryLabelScore.Add(lblScore3)
        maryLabelScore.Add(lblScore4)
        maryLabelScore.Add(lblScore5)
        maryLabelScore.Add(lblScore6)
        maryLabelScore.Add(lblScore7)
        maryLabelScore.Add(lblScore8)
        maryLabelScore.Add(lblScore9)
        maryLabelScore.Add(lblScore10)

        '難易度。
        '<プロパティ>空。
        '<機能>難易度を表す変数。
        '<ローカル変数名> なし
        '<用途>なし
        '<その他>空。
        If gintDifficulty = 3 Then
            rdoNormal.Checked = True
        ElseIf gintDifficulty = 2 Then
            rdoEasy.Checked = True
        End If

        'ハイスコアファイルを整形表示する。
        '<処理概要>
        '　１．ハイスコアファイルを１０件分整形表示する。
        '</処理概要>
        '<モジュール相関図>
        'Call DspHighScore();  'ハイスコアファイルを整形表示する。frmHighScore
        '</モジュール相関図>
        Call DspHighScore()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'ローカル変数。
        Dim intResult As Integer   '返し値を受け取る。

        'ユーザに初期化の意思があるか確認する。
        intResult = MessageBox.Show("記録を全て消去してもいいですか？", "2DRubik'sCube", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Records are erased only when the player answers Yes.
        If intResult = DialogResult.Yes Then
            'ハイスコアの設定を初期化。
            '<処理概要>
            '　１．ハイスコアを初期化する。
            '</処理概要>
            '<モジュール相関図>
            'Call gFormatHighScore();  'ハイスコアファイル初期化関数。HighScoreFile モジュール
            '</モジュール相関図>
            Call gFormatHighScore()

            '現在、表示されている記録を初期化。
            '<処理概要>
            '　１．現在、表示されている記録を初期化する。
            '</処理概要>
            gintRank = 10   '順位。

            'ハイスコアファイルを整形して表示する。
            '<処理概要>
            '　１．ハイスコアファイルを整形して表示する。
            '</処理概要>
            '<モジュール相関図>
            'Call DspHighScore();  'ハイスコアファイルを整形表示する。frmHighScore
            '</モジュール相関図>
            Call DspHighScore()
        End If
    End Sub

    ''' <summary>
    ''' This handler runs for both the button being cleared and the button being set, so one switch
    ''' redraws twice.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNormal.CheckedChanged, rdoEasy.CheckedChanged

        'ハイスコアファイルを整形して表示する。
        '<処理概要>
        '　１．ハイスコアファイルを整形して表示する。
        '</処理概要>
        '<モジュール相関図>
        'Call DspHighScore();  'ハイスコアファイルを整形表示する。frmHighScore
        '</モジュール相関図>
        Call DspHighScore()
    End Sub

    Private Sub ReadHighScore()
        Dim intFileNum As Integer = 0        'ファイル番号。

        '文字バッファの初期化。
        '<処理概要>
        '　１．文字バッファの初期化する。
        '</処理概要>
        Dim i As Integer   '条件式のカウンタ変数。
        For i = 0 To 19
            ' FileGet on a string reads as many characters as the string already holds, so this
            ' 20-space buffer sets each name record to 20 characters.
            mstrName(i) = "                    "
        Next

        'ファイル番号の取得。
        intFileNum = FreeFile()

        'ハイスコアのファイルをオープンする。
        Try
            FileOpen(intFileNum, "highscore.dat", OpenMode.Binary, OpenAccess.Read, OpenShare.Default)
            ' Records are read as 20 name and score pairs in this order: slots 0 to 9 hold normal
            ' and 10 to 19 hold easy. The file written by gFormatHighScore must use the same
            ' layout.
            For i = 0 To 19
                FileGet(intFileNum, mstrName(i))
                FileGet(intFileNum, mintScore(i))
            Next
            FileClose(intFileNum)
        Catch objException As Exception
            FileClose(intFileNum)

            ' On any open or read failure, the file is reinitialised and read again from the
            ' start.
            gFormatHighScore()
            ReadHighScore()
            Exit Sub
        End Try
    End Sub

    Private Sub DspHighScore()
        'ローカル変数。
        Dim intScoreAxis As Integer              'スコア読み込み開始位置。
        Dim i As Integer                            'カウンタ変数。
        Dim intMinute As Integer                    '表示する名前の位置決定に使われる。
        Dim intSecond As Integer                    '表示する名前の位置決定に使われる。

        'コントロールのプロパティに関し。
        '<プロパティ>
        '代入 lblNameN.ForeColor = SystemColors.ControlText; '色を通常の状態に戻す。
        '代入 lblScoreN.ForeColor = SystemColors.ControlText; '色を通常の状態に戻す。
        '</プロパティ>
        '<その他>
        'lblNameN は配列。（Nは有限）。
        'Text にはコードからのアクセス用の注釈がある。
        '</その他>
        For i = 0 To 9
            'リセット後は、直接、メニューからアクセスしてフォームが開かれないので。
            maryLabelName(i).ForeColor = SystemColors.ControlText    '色を通常の状態に戻す。
            maryLabelScore(i).ForeColor = SystemColors.ControlText   '色を通常の状態に戻す。
        Next i

        '順位表示色の変更。
        If rdoNormal.Checked Then
            ' The red row is shown only when the visible difficulty is the one last played.
            If gintDifficulty = 3 Then  '難しい。
                ' Only ranks 0 to 9 are highlighted. A reset sets gintRank to 10, so after a reset
                ' no row turns red.
                If (gintRank >= 0) And (gintRank <= 9) Then
                    maryLabelName(gintRank).ForeColor = Color.Red   '色を赤に。
                    maryLabelScore(gintRank).ForeColor = Color.Red  '色を赤に。
                End If
            End If
        Else
            If gintDifficulty = 2 Then   '簡単。
                If (gintRank >= 0) And (gintRank <= 9) Then
                    maryLabelName(gintRank).ForeColor = Color.Red   '色を赤に。
                    maryLabelScore(gintRank).ForeColor = Color.Red  '色を赤に。
                End If
            End If
        End If

        'ハイスコアファイルをオープンする。
        '<処理概要>
        '　１．ハイスコアファイルをオープンする。
        '</処理概要>
        '<モジュール相関図>
        'Call ReadHighScore();  'ハイスコアの設定を読み込む。frmHighScore
        '</モジュール相関図>
        Call ReadHighScore()

        'ハイスコアの表示。
        '<処理概要>
        '　１．ハイスコアファイルから読み込む位置を求め記録を取得し表示する。
        '</処理概要>
        intScoreAxis = 0            'スコアのある位置を指す。
        If rdoEasy.Checked Then
            ' Easy records start at slot 10.
            intScoreAxis = 10                  '簡単の時はずらす。
        End If
        For i = 0 To 9
            maryLabelName(i).Text = mstrName(i + intScoreAxis)

            ' Scores are whole seconds. For example, 125 gives 2 and 5, shown as 02分05秒. Minutes
            ' of 100 or more are shown without padding.
            intMinute = mintScore(i + intScoreAxis) \ 60            '分。
            intSecond = mintScore(i + intScoreAxis) - intMinute * 60    '秒。

            'コントロールのプロパティに関し。
            '<プロパティ>
            '代入 lblScoreN.Text = ""; 'スコアをクリア。
            '　　 lblScoreN.Text = "0"; '前方に0を設定。
            '　　 lblScoreN.Text = lblScoreN.Text & 分; '分設定。
            '　　 lblScoreN.Text = lblScoreN.Text & "0"; '前方に0を設定。
            '　　 lblScoreN.Text = lblScoreN.Text & 秒; '秒設定。
            '</プロパティ>
            '<その他>
            'lblScoreN は配列。（Nは有限）。
            'Text にはコードからのアクセス用の注釈がある。
            '</その他>
            maryLabelScore(i).Text = ""     '一応の初期化。
            '分表示。
            If intMinute < 10 Then
                maryLabelScore(i).Text = "0"   '前方に0を追加。
            End If
            maryLabelScore(i).Text = maryLabelScore(i).Text & (intMinute & "分")  '分数表示。
            '秒表示。
            If intSecond < 10 Then
                maryLabelScore(i).Text = maryLabelScore(i).Text & "0"      '前方に0を追加。
            End If
            maryLabelScore(i).Text = maryLabelScore(i).Text & (intSecond & "秒")  '秒数表示。
        Next
    End Sub
End Class
