Option Strict On
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "組み乱数　コントロールの宣言"

#Region "上からのイメージ"

#End Region

#End Region

End Class
