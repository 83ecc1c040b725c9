Partial Public Class 印刷ダイアログ_確認申請書_建築物
    Inherits 印刷ダイアログ

    Public Sub New(ByVal outputType As GlobalConst.申請書作成種別, ByVal xmlPath As String)
        MyBase.New(outputType, xmlPath)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
End Class
