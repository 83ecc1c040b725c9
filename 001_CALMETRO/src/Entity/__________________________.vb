Option Strict On

Namespace Entity

    ''' <summary>
    ''' Every string starts as String.Empty, so a new instance is empty; 番号 is not consulted by
    ''' IsEmpty.
    ''' </summary>
    <Serializable()>
    Public Class 確認申請書_建築物_第二面_構造計算適合性判定の申請
        Implements IIndexable

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
        Public Property 構造計算適合性判定の申請() As String = String.Empty
        Public Property 構造計算適合性判定機関() As String = String.Empty
        Public Property 申請区分() As String = String.Empty
        Public Property 申請機関() As String = String.Empty

    ''' <summary>
    ''' Only 申請区分 and 申請機関 decide emptiness. 構造計算適合性判定の申請 and 構造計算適合性判定機関 are ignored.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' IsNullOrEmpty treats Nothing and an empty string alike, so 申請区分 = "" with 申請機関 = Nothing
        ' gives True, while any text in either gives False.
        Return String.IsNullOrEmpty(申請区分) _
            AndAlso String.IsNullOrEmpty(申請機関)
    End Function

End Class

End Namespace
