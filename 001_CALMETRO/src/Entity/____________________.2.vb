' 確認申請書_建築物_建築物別概要_床面積 pairs a list of per-floor rows with one totals object. Both start as new
' instances. Rows implement IIndexable, whose IsEmpty lets callers tell blank rows from filled
' ones. The totals are stored values and are not computed from the rows here.
Namespace Entity
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_床面積
    Private _階別 As New List(Of 確認申請書_建築物_建築物別概要_床面積_階)
    Public Property 階別() As List(Of 確認申請書_建築物_建築物別概要_床面積_階)
        Get
            Return _階別
        End Get
        Set(ByVal value As List(Of 確認申請書_建築物_建築物別概要_床面積_階))
            _階別 = value
        End Set
    End Property
    Private _合計 As New 確認申請書_建築物_建築物別概要_床面積_合計
    Public Property 合計() As 確認申請書_建築物_建築物別概要_床面積_合計
        Get
            Return _合計
        End Get
        Set(ByVal value As 確認申請書_建築物_建築物別概要_床面積_合計)
            _合計 = value
        End Set
    End Property
End Class

<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_床面積_合計
    Public Property 申請部分() As Nullable(Of Decimal)
    Public Property 申請以外の部分() As Nullable(Of Decimal)
    Public Property 合計() As Nullable(Of Decimal)
End Class

<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_床面積_階
    Implements IIndexable
    Public Property 番号() As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 統合() As Nullable(Of Boolean)
    Public Property 階種別() As String = String.Empty
    Public Property 階名() As String = String.Empty
    Public Property 申請部分() As Nullable(Of Decimal)
    Public Property 申請以外の部分() As Nullable(Of Decimal)
    Public Property 合計() As Nullable(Of Decimal)
    Public Property 削除フラグ() As Nullable(Of Boolean)

    ''' <summary>
    ''' Returns True only when 階名 is Nothing or empty and neither area has a value. 合計, 階種別, 統合 and
    ''' 削除フラグ are ignored, so a row holding only 合計 = 50 still counts as empty.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        Return String.IsNullOrEmpty(_階名) AndAlso Not _申請部分.HasValue AndAlso Not _申請以外の部分.HasValue
    End Function
End Class
End Namespace
