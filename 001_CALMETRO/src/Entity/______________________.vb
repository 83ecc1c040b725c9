Namespace Entity
''' <summary>
''' Each check flag is stored separately from its list. Nothing here keeps them in agreement: a flag
''' can be True with an empty list, or False with entries in the list. All four lists start empty,
''' never Nothing.
''' </summary>
Public Class 構造設備設計一級建築士である旨の表示をした者
    ''' <summary>
    ''' 建築士法第20条の2第1項の表示をした者（チェック）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の2第1項の表示をした者チェック As Nullable(Of Boolean)
    ''' <summary>
    ''' 建築士法第20条の2第1項の表示をした者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の2第1項の表示をした者 As New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)
    ''' <summary>
    ''' 建築士法第20条の2第3項の表示をした者（チェック）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の2第3項の表示をした者チェック As Nullable(Of Boolean)
    ''' <summary>
    ''' 建築士法第20条の2第3項の表示をした者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の2第3項の表示をした者 As New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)
    ''' <summary>
    ''' 建築士法第20条の3第1項の表示をした者（チェック）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の3第1項の表示をした者チェック As Nullable(Of Boolean)
    ''' <summary>
    ''' 建築士法第20条の3第1項の表示をした者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の3第1項の表示をした者 As New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)
    ''' <summary>
    ''' 建築士法第20条の3第3項の表示をした者（チェック）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の3第3項の表示をした者チェック As Nullable(Of Boolean)
    ''' <summary>
    ''' 建築士法第20条の3第3項の表示をした者
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 建築士法第20条の3第3項の表示をした者 As New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)
End Class

''' <summary>
''' 構造設備設計一級建築士である旨の表示をした者
''' </summary>
Public Class 構造設備設計一級建築士である旨の表示をした者_概要
    Implements IIndexable
    ''' <summary>
    ''' 番号（整数）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    ''' <summary>
    ''' 氏名
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 氏名 As String = String.Empty
    ''' <summary>
    ''' 資格
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 資格 As String = String.Empty

    ''' <summary>
    ''' 氏名・資格がともに未入力かどうかを返します
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        ' True only when both name and qualification are Nothing or "". Whitespace counts as
        ' input. 番号 is not considered.
        Return String.IsNullOrEmpty(Me.氏名) AndAlso String.IsNullOrEmpty(Me.資格)
    End Function
End Class
End Namespace
