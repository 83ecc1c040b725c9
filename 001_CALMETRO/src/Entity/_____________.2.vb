' One scheduled stage-completion entry in an indexed list.
Option Strict On

Namespace Entity

Public Class 特定工程工事終了予定年月日
    Implements IIndexable

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 回数() As Nullable(Of Integer)
    Public Property 予定年月日() As Nullable(Of Date)
    Public Property 特定工程() As String = String.Empty
    Public Property 表示期限日() As Nullable(Of Date)


    ''' <summary>
    ''' クリア判定
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' Empty only when 回数 and 予定年月日 are Nothing and 特定工程 is blank; 番号 and 表示期限日 are ignored, so
        ' a row holding just a 表示期限日 is empty.
        If 回数.HasValue Then Return False
        If 予定年月日.HasValue Then Return False
        If String.IsNullOrEmpty(特定工程) Then
            Return True
        Else
        Return False
        End If

    End Function
End Class

End Namespace
