' 確認申請書_建築物_第三面 holds one form page's values as a tree of small classes that only store data.
' Every nested object and list is created at construction. Every string except 特定工程マスタグループ starts
' as String.Empty, so a new instance can be walked or bound without Nothing checks. Dates and
' flags are Nullable, so an unset entry stays distinct from a chosen value.
Namespace Entity
Public Class 確認申請書_建築物_第三面
	Public Property 地名地番() As New 確認申請書_建築物_第三面_地名地番
    Public Property 住居表示() As New 確認申請書_建築物_第三面_住居表示
    Public Property 都市計画区域の内外の別等() As New 確認申請書_建築物_第三面_都市計画区域の内外の別等
    Public Property 防火地域() As New 確認申請書_建築物_第三面_防火地域
    Public Property その他の区域_地域_地区又は街区() As String = String.Empty
    Public Property 道路() As New 確認申請書_建築物_第三面_道路
    Public Property 敷地面積() As New 確認申請書_建築物_第三面_敷地面積
    Public Property 主要用途() As New 確認申請書_建築物_第三面_主要用途
    Public Property 工事種別() As New 確認申請書_建築物_第三面_工事種別
    Public Property 建築面積() As New 確認申請書_建築物_第三面_建築面積
    Public Property 延べ面積() As New 確認申請書_建築物_第三面_延べ面積
    Public Property 建築物の数() As New 確認申請書_建築物_第三面_建築物の数
    Public Property 建築物の高さ等() As New 確認申請書_建築物_第三面_建築物の高さ等
    ''' <summary>
    ''' Starts as an empty list; entries are added by callers, and nothing here limits their count.
    ''' </summary>
    Public Property 許可_認定等() As New List(Of 許可_認定等)
    ''' <summary>
    ''' Nullable, so a date not yet entered has HasValue False rather than DateTime.MinValue.
    ''' </summary>
    Public Property 工事着手予定年月日() As Nullable(Of DateTime)
    Public Property 工事完了予定年月日() As Nullable(Of DateTime)
    Public Property 特定工程工事終了予定年月日チェック() As String = String.Empty
    ''' <summary>
    ''' Only this property and the next carry ExcludeInputCheck, which sets them apart from every
    ''' other member of the class.
    ''' </summary>
    <ExcludeInputCheck()> _
    Public Property 特定工程マスタの内容を表示() As Nullable(Of Boolean)
    <ExcludeInputCheck()> _
    Public Property 特定工程マスタグループ() As String
    Public Property 特定工程工事終了予定年月日() As New List(Of 特定工程工事終了予定年月日)
    Public Property その他必要な事項() As String = String.Empty
    Public Property 備考() As New 確認申請書_建築物_第三面_備考
End Class

Public Class 確認申請書_建築物_第三面_主要用途
    Public Property 区分() As String = String.Empty
    Public Property 概要() As String = String.Empty
End Class

Public Class 確認申請書_建築物_第三面_住居表示
	Public Property 郵便番号() As String = String.Empty
	Public Property 都道府県() As String = String.Empty
	Public Property 市区郡() As String = String.Empty
	Public Property 区町村() As String = String.Empty
	Public Property 番地() As String = String.Empty
End Class

Public Class 確認申請書_建築物_第三面_備考
    Public Property 備考() As String = String.Empty
    Public Property 変更概要() As String = String.Empty
End Class

''' <summary>
''' Has the same five fields as 確認申請書_建築物_第三面_住居表示 but is a separate type, so one class cannot be
''' assigned where the other is expected.
''' </summary>
Public Class 確認申請書_建築物_第三面_地名地番
	Public Property 郵便番号() As String = String.Empty
	Public Property 都道府県() As String = String.Empty
	Public Property 市区郡() As String = String.Empty
	Public Property 区町村() As String = String.Empty
	Public Property 番地() As String = String.Empty
End Class

Public Class 確認申請書_建築物_第三面_工事種別
	''' <summary>
	''' Each flag is independent, so several can be True at once; nothing here limits the selection
	''' to one.
	''' </summary>
	Public Property 新築() As Nullable(Of Boolean)
	Public Property 増築() As Nullable(Of Boolean)
	Public Property 改築() As Nullable(Of Boolean)
	Public Property 移転() As Nullable(Of Boolean)
	Public Property 用途変更() As Nullable(Of Boolean)
	Public Property 大規模の修繕() As Nullable(Of Boolean)
	Public Property 大規模の模様替() As Nullable(Of Boolean)
End Class
End Namespace
