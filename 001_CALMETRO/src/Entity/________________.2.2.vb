' Holds an unset-able 多用途 flag and a 用途種別 string that defaults to String.Empty.
Namespace Entity
    Public Class 建築工事届_一の建築物ごとの内容_用途
        Public Sub New()

        End Sub

        Public Property 多用途 As Nullable(Of Boolean)
        Public Property 用途種別 As String = String.Empty

    End Class

End Namespace
