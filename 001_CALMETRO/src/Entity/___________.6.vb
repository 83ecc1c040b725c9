Namespace Entity
''' <summary>
''' Owner record. IsEmpty decides whether any owner data has been entered.
''' </summary>
Public Class 建築主_設置者_築造主
    Implements IIndexable
    ''' <summary>
    ''' 番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 番号() As System.Nullable(Of Integer) Implements IIndexable.番号


    ''' <summary>
    ''' 建築物かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築物() As Nullable(Of Boolean)

    ''' <summary>
    ''' 昇降機かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 昇降機() As Nullable(Of Boolean)

    ''' <summary>
    ''' 工作物かどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物() As Nullable(Of Boolean)


    ''' <summary>
    ''' 会社名(フリガナ)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 会社名のフリガナ() As String = System.String.Empty

    ''' <summary>
    ''' 氏名(フリガナ)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 氏名のフリガナ() As String = System.String.Empty


    ''' <summary>
    ''' 会社名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 会社名() As String = String.Empty

    ''' <summary>
    ''' 氏名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 氏名() As String = String.Empty

    ''' <summary>
    ''' 郵便番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 郵便番号() As String = String.Empty

    ''' <summary>
    ''' 住所(都道府県)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 住所_都道府県() As String = String.Empty

    ''' <summary>
    ''' 住所(市区郡)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 住所_市区郡() As String = String.Empty


    ''' <summary>
    ''' 住所(区町村)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 住所_区町村() As String = String.Empty

    ''' <summary>
    ''' 住所(番地)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 住所_番地() As String = String.Empty

    ''' <summary>
    ''' 電話番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 電話番号() As String = String.Empty

    ''' <summary>
    ''' 未入力のインスタンスかどうか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' True only when all ten string fields are Nothing or "". 番号 and the three Boolean flags
        ' are not checked. Whitespace counts as entered, so 電話番号 = " " makes this False. Any new
        ' string property must be added here, or a record holding only that field is treated as
        ' empty.
        Return String.IsNullOrEmpty(氏名) AndAlso
            String.IsNullOrEmpty(会社名) AndAlso
            String.IsNullOrEmpty(氏名のフリガナ) AndAlso
            String.IsNullOrEmpty(会社名のフリガナ) AndAlso
            String.IsNullOrEmpty(郵便番号) AndAlso
            String.IsNullOrEmpty(住所_都道府県) AndAlso
            String.IsNullOrEmpty(住所_市区郡) AndAlso
            String.IsNullOrEmpty(住所_区町村) AndAlso
            String.IsNullOrEmpty(住所_番地) AndAlso
            String.IsNullOrEmpty(電話番号)
    End Function

End Class
End Namespace
