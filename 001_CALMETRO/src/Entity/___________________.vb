' All three structure fields are free text and start as String.Empty rather than Nothing.
Namespace Entity
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_構造
    Public Property 主要() As String = String.Empty
    Public Property 一部() As String = String.Empty
    Public Property 区分() As String = String.Empty
End Class
End Namespace
