' Applicant record that joins an indexed list through IIndexable: 番号 gives its position, and
' IsEmpty reports whether all of its text fields are blank.
Namespace Entity
    Public Class 建築工事届_建築主
        Implements IIndexable
        Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号

        Public Property 会社名 As String
        Public Property 氏名 As String
        Public Property 郵便番号 As String
        Public Property 所在地_都道府県 As String
        Public Property 所在地_市区郡 As String
        Public Property 所在地_区町村 As String
        Public Property 所在地_番地 As String
        Public Property 電話番号 As String


        ''' <summary>
        ''' 番号 is ignored here, so a numbered record whose eight strings are all Nothing or empty
        ''' still counts as empty; one non-blank field, such as 電話番号, makes the result False.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            Return (String.IsNullOrEmpty(会社名) AndAlso
                    String.IsNullOrEmpty(氏名) AndAlso
                    String.IsNullOrEmpty(郵便番号) AndAlso
                    String.IsNullOrEmpty(所在地_都道府県) AndAlso
                    String.IsNullOrEmpty(所在地_市区郡) AndAlso
                    String.IsNullOrEmpty(所在地_区町村) AndAlso
                    String.IsNullOrEmpty(所在地_番地) AndAlso
                    String.IsNullOrEmpty(電話番号)
                    )
        End Function

    End Class
End Namespace
