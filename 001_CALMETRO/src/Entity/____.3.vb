' Plain data holder with no logic; its strings start as Nothing and 新規フラグ starts as False.
Namespace Entity
    Public Class 物件情報
        Public Sub New()

        End Sub

        Public Property 新規フラグ As Boolean
        Public Property 物件ID As String
        Public Property 物件名称 As String
        Public Property 区分 As String
        Public Property 申請書種別 As String

    End Class
End Namespace
