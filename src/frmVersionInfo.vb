Public Class frmVersionInfo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    '   最高スコアのデータファイル形式について
    '(ファイル番号)
    ' "NAME"        → Player TypeStringの場合キリの良い位置になるまで
    '                           空白を入れる
    ' LONG(4byte)   → 3600       タイムを秒数で記録する

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Escape also runs this handler, as the designer makes this button the form's
        ' CancelButton.
        Me.Close()
    End Sub
End Class
