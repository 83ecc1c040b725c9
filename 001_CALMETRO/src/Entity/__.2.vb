Namespace Entity
''' <summary> 住所情報 </summary>
Public Class 住所

    ''' <summary> 郵便番号 </summary>
    Public Property 郵便番号 As String

    ''' <summary> 都道府県 </summary>
    Public Property 都道府県 As String

    ''' <summary> 市区郡 </summary>
    Public Property 市区郡 As String

    ''' <summary> 区町村 </summary>
    Public Property 区町村 As String
End Class
End Namespace
