' Applicant entry with a nullable number and two names; IsEmpty is True only when both names are
' Nothing or empty strings.
Namespace Entity

    Public Class 申請者
        Implements IIndexable

        Public Property 番号 As Integer? Implements IIndexable.番号

        Public Property 会社名 As String = String.Empty

        Public Property 氏名 As String = String.Empty

        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            Return String.IsNullOrEmpty(会社名) AndAlso String.IsNullOrEmpty(氏名)
        End Function
    End Class

End Namespace
