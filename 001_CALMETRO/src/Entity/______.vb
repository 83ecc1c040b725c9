' Holds the row entities for the structure overview table. 工作物の概要 carries kind, usage, height and
' structure, while 工作物の概要2 has no kind or structure fields. Both use 工作物の概要_工事種別 for the
' construction-kind checkboxes and implement IIndexable, exposing 番号 and an IsEmpty test built as
' one long AND chain. IsEmpty ignores 番号 and both totals (築造面積_合計, 工作物の数_合計), so a row holding
' only those values still counts as empty.
Namespace Entity
''' <summary>
''' Serializable covers this class's object graph, including the 工事種別 object, whose class is also
''' marked; binary serialization fails on any member type that lacks the attribute.
''' </summary>
<Serializable>
Public Class 工作物の概要
    Implements IIndexable
    ''' <summary>
    ''' 番号（整数）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    ''' <summary>
    ''' コード（種類）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 種類区分コード As String = String.Empty
    ''' <summary>
    ''' 名称（種類）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 種類名称 As String = String.Empty
    ''' <summary>
    ''' コード（用途）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 用途区分コード As String = String.Empty
    ''' <summary>
    ''' 名称（用途）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 用途名称 As String = String.Empty
    ''' <summary>
    ''' 高さ（床面積その他数量）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 高さ As Nullable(Of Decimal)
    ''' <summary>
    ''' 構造
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 構造 As String = String.Empty
    ''' <summary>
    ''' 工事種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事種別 As New 工作物の概要_工事種別
    ''' <summary>
    ''' その他の工事種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事種別_その他 As String = String.Empty
    ''' <summary>
    ''' 築造面積（申請に係る部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_申請部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 築造面積（申請に係る部分以外の部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_申請以外の部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 築造面積（合計）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_合計 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数（申請に係る部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_申請部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数（申請に係る部分以外の部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_申請以外の部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数_（合計）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_合計 As Nullable(Of Decimal)
    ''' <summary>
    ''' その他必要な事項
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他必要な事項 As String = String.Empty

    ''' <summary>
    ''' Each nested If adds one more condition, so True comes back only when every input field is
    ''' blank, and the first filled field drops straight to Return False. Example: 種類名称 empty, 高さ
    ''' Nothing, 工事種別.新築 = False and the rest blank gives True, but 新築 = True gives False.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        If String.IsNullOrEmpty(Me.種類区分コード) AndAlso String.IsNullOrEmpty(Me.種類名称) AndAlso String.IsNullOrEmpty(Me.用途区分コード) AndAlso String.IsNullOrEmpty(Me.用途名称) Then
            ' 高さ counts as filled even when it is 0, since only HasValue is tested.
            If Not Me.高さ.HasValue AndAlso String.IsNullOrEmpty(Me.構造) Then
                ' A checkbox is blank when it is Nothing or False. OrElse short-circuits, so
                ' .Value is read only when HasValue is True and never throws
                ' InvalidOperationException on an unset flag.
                If Not Me.工事種別.新築.HasValue OrElse Not Me.工事種別.新築.Value Then
                    If Not Me.工事種別.増築.HasValue OrElse Not Me.工事種別.増築.Value Then
                        If Not Me.工事種別.改築.HasValue OrElse Not Me.工事種別.改築.Value Then
                            If Not Me.工事種別.その他.HasValue OrElse Not Me.工事種別.その他.Value Then
                                ' The free-text kind is checked separately from the その他 flag, so
                                ' text entered while the flag is off still makes the row
                                ' non-empty.
                                If String.IsNullOrEmpty(Me.工事種別_その他) Then
                                    ' Only the per-part figures are tested and 築造面積_合計 is skipped,
                                    ' so a row holding just 合計 = 10 still returns True.
                                    If Not Me.築造面積_申請部分.HasValue Then
                                        If Not Me.築造面積_申請以外の部分.HasValue Then
                                            ' Counts are Decimal? like the areas, so 0 is a value
                                            ' and makes the row non-empty; 工作物の数_合計 is never
                                            ' examined.
                                            If Not Me.工作物の数_申請部分.HasValue Then
                                                If Not Me.工作物の数_申請以外の部分.HasValue Then
                                                    If String.IsNullOrEmpty(Me.その他必要な事項) Then
                                                        Return True  '空っぽ
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Reached whenever any condition above fails.
        Return False
    End Function
End Class

''' <summary>
''' 工作物の概要において用途(名称)が２つに分かれて印字されているもの用です。
''' </summary>
''' <remarks>「工作物の概要」と異なり、工作物(種類)の項目を持ちません。</remarks>
Public Class 工作物の概要2
    Implements IIndexable
    ''' <summary>
    ''' 番号（整数）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    ''' <summary>
    ''' Usage code and name are this variant's only descriptive text fields, and IsEmpty starts by
    ''' checking both.
    ''' </summary>
    Public Property 用途区分コード As String = String.Empty
    Public Property 用途名称 As String = String.Empty
    ''' <summary>
    ''' 高さ（床面積その他数量）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 高さ As Nullable(Of Decimal)
    ''' <summary>
    ''' 工事種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事種別 As New 工作物の概要_工事種別
    ''' <summary>
    ''' その他の工事種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工事種別_その他 As String = String.Empty
    ''' <summary>
    ''' 築造面積（申請に係る部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_申請部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 築造面積（申請に係る部分以外の部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_申請以外の部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 築造面積（合計）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 築造面積_合計 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数（申請に係る部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_申請部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数（申請に係る部分以外の部分）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_申請以外の部分 As Nullable(Of Decimal)
    ''' <summary>
    ''' 工作物の数_（合計）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 工作物の数_合計 As Nullable(Of Decimal)
    ''' <summary>
    ''' その他必要な事項
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他必要な事項 As String = String.Empty

    ''' <summary>
    ''' Same chain as 工作物の概要.IsEmpty minus the kind and 構造 checks, since this class has neither
    ''' field; 番号 and both totals are again ignored.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        If String.IsNullOrEmpty(Me.用途区分コード) AndAlso String.IsNullOrEmpty(Me.用途名称) Then
            If Not Me.高さ.HasValue Then
                If Not Me.工事種別.新築.HasValue OrElse Not Me.工事種別.新築.Value Then
                    If Not Me.工事種別.増築.HasValue OrElse Not Me.工事種別.増築.Value Then
                        If Not Me.工事種別.改築.HasValue OrElse Not Me.工事種別.改築.Value Then
                            If Not Me.工事種別.その他.HasValue OrElse Not Me.工事種別.その他.Value Then
                                If String.IsNullOrEmpty(Me.工事種別_その他) Then
                                    If Not Me.築造面積_申請部分.HasValue Then
                                        If Not Me.築造面積_申請以外の部分.HasValue Then
                                            If Not Me.工作物の数_申請部分.HasValue Then
                                                If Not Me.工作物の数_申請以外の部分.HasValue Then
                                                    If String.IsNullOrEmpty(Me.その他必要な事項) Then
                                                        Return True  '空っぽ
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return False
    End Function
End Class

''' <summary>
''' Four independent Nullable(Of Boolean) flags, so more than one may be True. IsEmpty in both row
''' classes treats Nothing and False alike.
''' </summary>
<Serializable>
Public Class 工作物の概要_工事種別
    ''' <summary>
    ''' 新築チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 新築 As Nullable(Of Boolean)
    ''' <summary>
    ''' 増築チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 増築 As Nullable(Of Boolean)
    ''' <summary>
    ''' 改築チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Property 改築 As Nullable(Of Boolean)
    ''' <summary>
    ''' その他チェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Property その他 As Nullable(Of Boolean)
End Class
End Namespace
