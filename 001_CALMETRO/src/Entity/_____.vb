' Holds one construction contractor entry in an indexed list, with scope flags, a name, office
' licence and registration details, an address and a phone number; IsEmpty reports whether the
' entry carries no data.
Option Strict On

Namespace Entity

Public Class 工事施工者
    Implements IIndexable

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 未定フラグ() As Nullable(Of Boolean)
    Public Property 建築物() As Nullable(Of Boolean)
    Public Property 昇降機() As Nullable(Of Boolean)
    Public Property 工作物() As Nullable(Of Boolean)
    Public Property 氏名() As String = String.Empty
    Public Property 営業所名_建設業許可() As String = String.Empty
    Public Property 営業所名_登録番号() As String = String.Empty
    Public Property 営業所名_営業所名() As String = String.Empty
    Public Property 郵便番号() As String = String.Empty
    Public Property 所在地_都道府県() As String = String.Empty
    Public Property 所在地_市区郡() As String = String.Empty
    Public Property 所在地_区町村() As String = String.Empty
    Public Property 所在地_番地() As String = String.Empty
    Public Property 電話番号() As String = String.Empty


    ''' <summary>
    ''' 「工事不要」の場合にセットする値
    ''' </summary>
    Public Const NotSet As String = "未定"

    ''' <summary>
    ''' クリア判定
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' A name equal to NotSet counts as blank, so 氏名 = "未定" with all other text empty gives
        ' True, while adding a 電話番号 gives False; 番号 and the flags never matter.
        If String.IsNullOrEmpty(氏名) OrElse 氏名 = NotSet Then
            Return String.IsNullOrEmpty(営業所名_建設業許可) AndAlso _
                   String.IsNullOrEmpty(営業所名_登録番号) AndAlso _
                   String.IsNullOrEmpty(営業所名_営業所名) AndAlso _
                   String.IsNullOrEmpty(郵便番号) AndAlso _
                   String.IsNullOrEmpty(所在地_都道府県) AndAlso _
                   String.IsNullOrEmpty(所在地_市区郡) AndAlso _
                   String.IsNullOrEmpty(所在地_区町村) AndAlso _
                   String.IsNullOrEmpty(所在地_番地) AndAlso _
                   String.IsNullOrEmpty(電話番号)
        End If

        ' Any other non-empty name makes the entry non-empty whatever the remaining fields hold.
        Return False
    End Function
End Class

End Namespace
