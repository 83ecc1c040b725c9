' Data model for the fourth face of the construction notice. The top-level class's constructor
' creates one instance of each of its four nested group classes, so those group properties start
' non-null, while its scalar fields start as Nothing. Nullable Booleans let a field stay unset,
' separate from True or False.
Namespace Entity
    Public Class 建築工事届_第四面
        Public Sub New()
            主要用途 = New 建築工事届_第四面_主要用途
            除却要因 = New 建築工事届_第四面_除却要因
            構造種別 = New 建築工事届_第四面_構造種別
            住宅の利用関係 = New 建築工事届_第四面_住宅の利用関係
        End Sub

        Public Property 除却建築物の有無 As Nullable(Of Boolean)
        Public Overloads Property 主要用途 As 建築工事届_第四面_主要用途
        Public Overloads Property 除却要因 As 建築工事届_第四面_除却要因
        Public Overloads Property 構造種別 As 建築工事届_第四面_構造種別
        ''' <summary>
        ''' Counts and amounts are Decimal? so an unset value stays Nothing instead of reading as
        ''' zero.
        ''' </summary>
        Public Property 建築物の数 As Nullable(Of Decimal)
        Public Property 住宅の戸数 As Nullable(Of Decimal)
        Public Overloads Property 住宅の利用関係 As 建築工事届_第四面_住宅の利用関係
        Public Property 建築物の床面積の合計 As Nullable(Of Decimal)
        Public Property 建築物の評価額 As Nullable(Of Decimal)
    End Class

    Public Class 建築工事届_第四面_主要用途
        Public Sub New()

        End Sub
        ''' <summary>
        ''' These strings default to String.Empty, so they can be read without a null check.
        ''' </summary>
        Public Overloads Property 主要用途 As String = String.Empty
        Public Overloads Property 居住専用建築物 As String = String.Empty
        Public Overloads Property 居住産業併用建築物 As String = String.Empty
        Public Overloads Property 産業専用建築物 As String = String.Empty
    End Class

    Public Class 建築工事届_第四面_除却要因
        Public Sub New()

        End Sub
        Public Property 老朽して危険があるため As Nullable(Of Boolean)
        Public Property その他 As Nullable(Of Boolean)
    End Class

    Public Class 建築工事届_第四面_構造種別
        Public Sub New()

        End Sub
        Public Property 木造 As Nullable(Of Boolean)
        Public Property その他 As Nullable(Of Boolean)
    End Class

    Public Class 建築工事届_第四面_住宅の利用関係
        Public Sub New()

        End Sub

        Public Property 持家 As Nullable(Of Boolean)
        Public Property 貸家 As Nullable(Of Boolean)
        Public Property 給与住宅 As Nullable(Of Boolean)
    End Class


End Namespace
