' Serializable indexed-list entry recording how the energy-performance plan is submitted.
Option Strict On

Namespace Entity

<Serializable()>
    Public Class 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
        Implements IIndexable

    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
        Public Property 建築物エネルギー消費性能確保計画の提出() As String = String.Empty
        Public Property 建築物エネルギー消費性能判定機関() As String = String.Empty
        Public Property 提出不要理由() As String = String.Empty
        Public Property 提出区分() As String = String.Empty
        Public Property 提出機関() As String = String.Empty

    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' Only 提出区分 and 提出機関 decide emptiness; an entry with just 提出不要理由 filled in still counts as
        ' empty.
        Return String.IsNullOrEmpty(提出区分) _
            AndAlso String.IsNullOrEmpty(提出機関)
    End Function

End Class

End Namespace
