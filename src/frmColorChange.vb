Partial Public Class frmColorChange
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Index order must match the change buttons' Tag values 0 to 5: White, Orange, Red, Yellow,
    ''' Green, Blue.
    ''' </summary>
    Private maryLabel As New ArrayList
    '解説　初期の色表示

    '****************************************************************************
    'Procedure   : frmColorChange_Load()
    'Function    : ウィンドウロード時の処理を行う
    'Arguments   : ByVal sender As System.Object　イベントのソース
    '            : ByVal e As System.EventArgs　イベントデータ
    'Returns     : nothing
    '****************************************************************************
    '解説　ウィンドウをロードした時の動作
    Private Sub frmColorChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled here, so it is empty until Load has run.
        maryLabel.Add(lblWhite)
        maryLabel.Add(lblOrange)
        maryLabel.Add(lblRed)
        maryLabel.Add(lblYellow)
        maryLabel.Add(lblGreen)
        maryLabel.Add(lblBlue)

        'ラベルに色を設定する
        lblWhite.BackColor = gcolWhite
        ' Edits stay in the labels. The globals change only when OK passes the duplicate check.
        lblOrange.BackColor = gcolOrange
        lblRed.BackColor = gcolRed
        lblYellow.BackColor = gcolYellow
        lblGreen.BackColor = gcolGreen
        lblBlue.BackColor = gcolBlue
    End Sub

    '****************************************************************************
    'Procedure   : btnDefault_Click()
    'Function    : Default（元に戻す）ボタンをクリックした時の処理を行う
    'Arguments   : ByVal sender As System.Object　イベントのソース
    '            : ByVal e As System.EventArgs　イベントデータ
    'Returns     : nothing
    '****************************************************************************
    '解説　defaultボタンを押したときに色を元に戻す
    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        ' These follow the tooltip's order. Orange is DarkOrange, not Orange.
        lblWhite.BackColor = Color.White
        lblOrange.BackColor = Color.DarkOrange
        lblRed.BackColor = Color.Red
        lblYellow.BackColor = Color.Yellow
        lblGreen.BackColor = Color.Green
        lblBlue.BackColor = Color.Blue
    End Sub

    '****************************************************************************
    'Procedure   : btnOK_Click()
    'Function    : OKボタンをクリックした時の処理を行う
    'Arguments   : ByVal sender As System.Object　イベントのソース
    '            : ByVal e As System.EventArgs　イベントデータ
    'Returns     : nothing
    '****************************************************************************
    '解説　OKボタンを押したときに色を保存する
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim intA As Integer
        Dim intB As Integer

        Dim blnFlag As Boolean = True

        '同じ色があるとき色を設定しない
        For intA = 0 To 4
            ' Starting at intA + 1 checks each of the 15 pairs once and never compares a label
            ' with itself.
            For intB = intA + 1 To 5
                ' Comparing ToArgb makes a named colour and an unnamed colour with the same ARGB
                ' value count as duplicates.
                If maryLabel.Item(intA).BackColor.ToArgb = _
                maryLabel.Item(intB).BackColor.ToArgb Then
                    blnFlag = False
                End If
            Next
        Next

        ' On any duplicate, nothing is stored or written and the form stays open.
        If blnFlag = True Then

            '重複しない色を設定したとき色を保存する
            gcolWhite = lblWhite.BackColor
            gcolOrange = lblOrange.BackColor
            gcolRed = lblRed.BackColor
            gcolYellow = lblYellow.BackColor
            gcolGreen = lblGreen.BackColor
            gcolBlue = lblBlue.BackColor

            ' Each colour is written as one signed integer per line in this fixed order, which the
            ' reader must match. Opaque white, &HFFFFFFFF, is written as -1.
            Dim intFino As Integer
            intFino = FreeFile()
            ' Output mode replaces any existing file. The relative name resolves against the
            ' current directory.
            FileOpen(intFino, "cubecolor.ini", OpenMode.Output)

            'ファイルに色を書き込む
            WriteLine(intFino, gcolWhite.ToArgb)
            WriteLine(intFino, gcolOrange.ToArgb)
            WriteLine(intFino, gcolRed.ToArgb)
            WriteLine(intFino, gcolYellow.ToArgb)
            WriteLine(intFino, gcolGreen.ToArgb)
            WriteLine(intFino, gcolBlue.ToArgb)
            FileClose(intFino)

            '色を変更してウィンドウを閉じる
            Me.Close()
        Else

            'エラーメッセージを吐きウィンドウを閉じない
            MessageBox.Show("同じ色は設定できません。" + vbCrLf + "重複しないように設定して下さい。", "設定エラー", 0, MessageBoxIcon.Error)
        End If
    End Sub

    '****************************************************************************
    'Procedure   : btnCancel_Click()
    'Function    : Cancelボタンをクリックした時の処理を行う
    'Arguments   : ByVal sender As System.Object　イベントのソース
    '            : ByVal e As System.EventArgs　イベントデータ
    'Returns     : nothing
    '****************************************************************************
    '解説　キャンセルボタンを押したときウィンドウを閉じる
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '色を変更せずウィンドウを閉じる
        Me.Close()
    End Sub

    '****************************************************************************
    'Procedure   : btnChange_Click()
    'Function    : Changeボタンをクリックした時の処理を行う
    'Arguments   : ByVal sender As System.Object　イベントのソース
    '            : ByVal e As System.EventArgs　イベントデータ
    'Returns     : nothing
    '****************************************************************************
    '解説　各色の横にある変更ボタンを押したとき対応する色を変更する
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnChangeWhite.Click, btnChangeRed.Click, btnChangeOrange.Click, _
    btnChangeYellow.Click, btnChangeGreen.Click, btnChangeBlue.Click
        'ダイアログ結果取得
        Dim intResult As Integer
        intResult = ColorDialog.ShowDialog

        ' Cancelling the colour dialog leaves the label unchanged. The button's Tag string picks
        ' the label index.
        If intResult = DialogResult.OK Then
            '色が選択されたときのみ動作
            maryLabel.Item(CInt(sender.Tag)).BackColor = ColorDialog.Color
        End If
    End Sub
End Class
