' Plain data objects model a multi-page application form. A root object holds a cover page, second
' and third page objects, and growable lists of per-building summaries, per-floor summaries,
' independent-part summaries and elevator summaries. The per-building and per-floor records
' implement IIndexable, which exposes a nullable number and an IsEmpty test. IsEmpty reports True
' only when every field it checks is blank, Nothing, or (for flags) False. Nested helper classes
' group related sub-fields and start out populated, so the IsEmpty checks can read them without
' creating them first.
Namespace Entity
''' <summary>
''' Root of the form. Each property is initialized with New, so a fresh instance never has Nothing
''' pages, and the four list properties start with zero items.
''' </summary>
Public Class 確認申請書_建築物
    Public Property 第一面 As New 申請書_表紙
    Public Property 第二面 As New 確認申請書_建築物_第二面
    Public Property 第三面 As New 確認申請書_建築物_第三面
    ''' <summary>
    ''' Holds one entry per building; the entries are 確認申請書_建築物_建築物別概要 records whose IsEmpty test is
    ''' defined below.
    ''' </summary>
    Public Property 第四面 As New System.Collections.Generic.List(Of 確認申請書_建築物_建築物別概要)
    ''' <summary>
    ''' Holds per-floor records; each one carries its own nullable 棟番号 in addition to its IIndexable
    ''' 番号.
    ''' </summary>
    Public Property 第五面 As New System.Collections.Generic.List(Of 確認申請書_建築物_建築物の階別概要)
    Public Property 第六面 As New System.Collections.Generic.List(Of 確認申請書_建築物_建築物独立部分概要)
    Public Property 昇降機の概要リスト As New List(Of 昇降機の概要)
End Class
''' <summary>
''' One per-floor summary row, marked Serializable together with its nested 用途別床面積 and 備考 classes.
''' </summary>
<Serializable()> _
Public Class 確認申請書_建築物_建築物の階別概要
    Implements IIndexable
    ''' <summary>
    ''' 番号
    ''' </summary>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    ''' <summary>
    ''' Not examined by IsEmpty, so a row that has only this field set still reports empty.
    ''' </summary>
    Public Property 棟番号 As Nullable(Of Integer)
    ''' <summary>
    ''' Not examined by IsEmpty either; only 階 among the two floor-label strings decides emptiness.
    ''' </summary>
    Public Property 階種別 As String = String.Empty
    Public Property 階 As String = String.Empty
    Public Property 柱の小径 As Nullable(Of Decimal)
    Public Property 横架材間の垂直距離 As Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable so that "not entered" differs from a real value. IsEmpty checks for Nothing only,
    ''' so an entered 0 makes the row non-empty.
    ''' </summary>
    Public Property 階の高さ As Nullable(Of Decimal)
    Public Property 居室の天井の高さ As Nullable(Of Decimal)
    ''' <summary>
    ''' Tri-state flag. IsEmpty treats Nothing and False alike, and only True marks the row as
    ''' filled.
    ''' </summary>
    Public Property 建築基準法施行令第39条第3項に規定する特定天井 As Nullable(Of Boolean)
    ''' <summary>
    ''' Created eagerly because IsEmpty dereferences it without a null check. Setting it to Nothing
    ''' would make IsEmpty throw a NullReferenceException.
    ''' </summary>
    Public Property 用途別床面積 As New 確認申請書_建築物_建築物の階別概要_用途別床面積
    Public Property その他必要な事項 As String = String.Empty
    ''' <summary>
    ''' Same eager creation and the same IsEmpty dependency as 用途別床面積.
    ''' </summary>
    Public Property 備考 As New 確認申請書_建築物_建築物の階別概要_備考

    ''' <summary>
    ''' 削除フラグ
    ''' </summary>
    Public Property 削除フラグ As Nullable(Of Boolean)
    ''' <summary>
    ''' Joins every content check with AndAlso, so the first filled field stops evaluation and leads
    ''' to False. For example, 階 = "2" returns False at once. A row whose only change is 特定天井 =
    ''' False returns True. 棟番号, 階種別, 番号 and 削除フラグ are ignored.
    ''' </summary>
    Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        If String.IsNullOrEmpty(Me.階) AndAlso
            Me.柱の小径 Is Nothing AndAlso
            Me.横架材間の垂直距離 Is Nothing AndAlso
            Me.階の高さ Is Nothing AndAlso
            Me.居室の天井の高さ Is Nothing AndAlso
            (Me.建築基準法施行令第39条第3項に規定する特定天井 Is Nothing OrElse Not Me.建築基準法施行令第39条第3項に規定する特定天井) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分1) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称1) AndAlso
            Me.用途別床面積.床面積1 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分2) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称2) AndAlso
            Me.用途別床面積.床面積2 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分3) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称3) AndAlso
            Me.用途別床面積.床面積3 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分4) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称4) AndAlso
            Me.用途別床面積.床面積4 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分5) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称5) AndAlso
            Me.用途別床面積.床面積5 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分6) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称6) AndAlso
            Me.用途別床面積.床面積6 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分7) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称7) AndAlso
            Me.用途別床面積.床面積7 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分8) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称8) AndAlso
            Me.用途別床面積.床面積8 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分9) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称9) AndAlso
            Me.用途別床面積.床面積9 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.用途の区分10) AndAlso
            String.IsNullOrEmpty(Me.用途別床面積.具体的な用途の名称10) AndAlso
            Me.用途別床面積.床面積10 Is Nothing AndAlso
            String.IsNullOrEmpty(Me.その他必要な事項) AndAlso
            String.IsNullOrEmpty(Me.備考.備考) AndAlso
            String.IsNullOrEmpty(Me.備考.変更概要) Then
            Return True
        End If
        Return False
    End Function
End Class

<Serializable()> _
Public Class 確認申請書_建築物_建築物の階別概要_用途別床面積
    Public Property 用途の区分1 As String = String.Empty
    Public Property 具体的な用途の名称1 As String = String.Empty
    Public Property 床面積1 As Nullable(Of Decimal)
    Public Property 用途の区分2 As String = String.Empty
    Public Property 具体的な用途の名称2 As String = String.Empty
    Public Property 床面積2 As Nullable(Of Decimal)
    Public Property 用途の区分3 As String = String.Empty
    Public Property 具体的な用途の名称3 As String = String.Empty
    Public Property 床面積3 As Nullable(Of Decimal)
    Public Property 用途の区分4 As String = String.Empty
    Public Property 具体的な用途の名称4 As String = String.Empty
    Public Property 床面積4 As Nullable(Of Decimal)
    Public Property 用途の区分5 As String = String.Empty
    Public Property 具体的な用途の名称5 As String = String.Empty
    Public Property 床面積5 As Nullable(Of Decimal)
    Public Property 用途の区分6 As String = String.Empty
    Public Property 具体的な用途の名称6 As String = String.Empty
    Public Property 床面積6 As Nullable(Of Decimal)
    Public Property 用途の区分7 As String = String.Empty
    Public Property 具体的な用途の名称7 As String = String.Empty
    Public Property 床面積7 As Nullable(Of Decimal)
    Public Property 用途の区分8 As String = String.Empty
    Public Property 具体的な用途の名称8 As String = String.Empty
    Public Property 床面積8 As Nullable(Of Decimal)
    Public Property 用途の区分9 As String = String.Empty
    Public Property 具体的な用途の名称9 As String = String.Empty
    Public Property 床面積9 As Nullable(Of Decimal)
    Public Property 用途の区分10 As String = String.Empty
    Public Property 具体的な用途の名称10 As String = String.Empty
    Public Property 床面積10 As Nullable(Of Decimal)
End Class

<Serializable()> _
Public Class 確認申請書_建築物_建築物の階別概要_備考
    Public Property 備考 As String = String.Empty
    Public Property 変更概要 As String = String.Empty
End Class


''' <summary>
''' One per-building summary row. Most groups are nested objects created with New so that IsEmpty
''' can read their members directly.
''' </summary>
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要
    Implements IIndexable

    ''' <summary>
    ''' Shares the IIndexable contract with the per-floor row; IsEmpty does not look at it.
    ''' </summary>
    Public Property 番号 As Nullable(Of Integer) Implements IIndexable.番号
    Public Property 棟名 As String = String.Empty
    ''' <summary>
    ''' Not consulted by IsEmpty; a count entered here alone leaves the record reported as empty.
    ''' </summary>
    Public Property 独立部分の数 As Nullable(Of Integer)
    Public Property 用途 As New 確認申請書_建築物_建築物別概要_用途
    Public Property 主要構造部 As New 確認申請書_建築物_建築物別概要_主要構造部
    Public Property 建築基準法第21条及び第27条の規定の適用 As New 確認申請書_建築物_建築物別概要_建築基準法第21条及び第27条の規定の適用
    Public Property 防火地域又は準防火地域における対策の状況 As New 確認申請書_建築物_建築物別概要_防火地域又は準防火地域における対策の状況
    Public Property 工事種別 As New 確認申請書_建築物_建築物別概要_工事種別
    Public Property 構造 As New 確認申請書_建築物_建築物別概要_構造
    Public Property 階数 As New 確認申請書_建築物_建築物別概要_階数
    Public Property 高さ As New 確認申請書_建築物_建築物別概要_高さ
    Public Property 建築設備の種類 As String = String.Empty
    Public Property 確認の特例 As New 確認申請書_建築物_建築物別概要_確認の特例
    ''' <summary>
    ''' Not consulted by IsEmpty, so floor-area figures alone do not make the building record
    ''' non-empty.
    ''' </summary>
    Public Property 床面積 As New 確認申請書_建築物_建築物別概要_床面積
    Public Property 屋根 As String = String.Empty
    Public Property 外壁 As String = String.Empty
    Public Property 軒裏 As String = String.Empty
    Public Property 居室の床の高さ As Nullable(Of Decimal)
    Public Property 便所の種類 As String = String.Empty
    Public Property その他必要な事項 As String = String.Empty
    Public Property 備考 As New 確認申請書_建築物_建築物別概要_備考
    ''' <summary>
    ''' Ignored by IsEmpty, as in the per-floor row.
    ''' </summary>
    Public Property 削除フラグ As Nullable(Of Boolean)

    ''' <summary>
    ''' Evaluates one long AndAlso chain over name, use, work type, structure, fire-related flag
    ''' groups, storey counts, heights, special-case fields, finishes and remarks. Any filled
    ''' string, non-null number or True flag yields False. Every nested object must be non-Nothing,
    ''' or the chain throws.
    ''' </summary>
    Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
        If String.IsNullOrEmpty(Me.棟名) AndAlso
            String.IsNullOrEmpty(Me.用途.区分1) AndAlso
            String.IsNullOrEmpty(Me.用途.区分2) AndAlso
            String.IsNullOrEmpty(Me.用途.区分3) AndAlso
            String.IsNullOrEmpty(Me.用途.区分4) AndAlso
            String.IsNullOrEmpty(Me.用途.区分5) AndAlso
            String.IsNullOrEmpty(Me.用途.概要1) AndAlso
            String.IsNullOrEmpty(Me.用途.概要2) AndAlso
            String.IsNullOrEmpty(Me.用途.概要3) AndAlso
            String.IsNullOrEmpty(Me.用途.概要4) AndAlso
            String.IsNullOrEmpty(Me.用途.概要5) AndAlso
            (Me.工事種別.新築 Is Nothing OrElse Not Me.工事種別.新築) AndAlso
            (Me.工事種別.増築 Is Nothing OrElse Not Me.工事種別.増築) AndAlso
            (Me.工事種別.改築 Is Nothing OrElse Not Me.工事種別.改築) AndAlso
            (Me.工事種別.移転 Is Nothing OrElse Not Me.工事種別.移転) AndAlso
            (Me.工事種別.用途変更 Is Nothing OrElse Not Me.工事種別.用途変更) AndAlso
            (Me.工事種別.大規模の修繕 Is Nothing OrElse Not Me.工事種別.大規模の修繕) AndAlso
            (Me.工事種別.大規模の模様替 Is Nothing OrElse Not Me.工事種別.大規模の模様替) AndAlso
            String.IsNullOrEmpty(Me.構造.主要) AndAlso
            String.IsNullOrEmpty(Me.構造.一部) AndAlso
            (Me.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有しない場合 Is Nothing OrElse Not Me.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有しない場合) AndAlso
            (Me.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有する場合 Is Nothing OrElse Not Me.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有する場合) AndAlso
            (Me.主要構造部.建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造 Is Nothing OrElse Not Me.主要構造部.建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造) AndAlso
            (Me.主要構造部.準耐火構造 Is Nothing OrElse Not Me.主要構造部.準耐火構造) AndAlso
            (Me.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_1 Is Nothing OrElse Not Me.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_1) AndAlso
            (Me.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_2 Is Nothing OrElse Not Me.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_2) AndAlso
            (Me.主要構造部.その他 Is Nothing OrElse Not Me.主要構造部.その他) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の5第1号に掲げる基準に適合する構造 Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の5第1号に掲げる基準に適合する構造) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.建築基準法第21条第1項ただし書に該当する建築物 Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.建築基準法第21条第1項ただし書に該当する建築物) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造 Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第110条第1号に掲げる基準に適合する構造 Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第110条第1号に掲げる基準に適合する構造) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.その他 Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.その他) AndAlso
            (Me.建築基準法第21条及び第27条の規定の適用.建築基準法第21条又は第27条の規定の適用を受けない Is Nothing OrElse Not Me.建築基準法第21条及び第27条の規定の適用.建築基準法第21条又は第27条の規定の適用を受けない) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.耐火建築物 Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.耐火建築物) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.延焼防止建築物 Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.延焼防止建築物) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.準耐火建築物 Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.準耐火建築物) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.準延焼防止建築物 Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.準延焼防止建築物) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.その他 Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.その他) AndAlso
            (Me.防火地域又は準防火地域における対策の状況.建築基準法第61条の規定の適用を受けない Is Nothing OrElse Not Me.防火地域又は準防火地域における対策の状況.建築基準法第61条の規定の適用を受けない) AndAlso
            Me.階数.地階を除く階数 Is Nothing AndAlso
            Me.階数.地階の階数 Is Nothing AndAlso
            Me.階数.昇降機塔等の階の数 Is Nothing AndAlso
            Me.階数.地階の倉庫等の階の数 Is Nothing AndAlso
            Me.高さ.最高の高さ Is Nothing AndAlso
            Me.高さ.最高の軒の高さ Is Nothing AndAlso
            String.IsNullOrEmpty(Me.建築設備の種類) AndAlso
            (Me.確認の特例.審査の特例の適用の有無 Is Nothing OrElse Not Me.確認の特例.審査の特例の適用の有無) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.審査の特例の区分) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.構造設計一級建築士_氏名) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.構造設計一級建築士_資格) AndAlso
            (Me.確認の特例.確認の特例の適用の有無 Is Nothing OrElse Not Me.確認の特例.確認の特例の適用の有無) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.建築物の区分) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.当該認定型式の認定番号の区分) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.適合する一連の規定の区分) AndAlso
            String.IsNullOrEmpty(Me.確認の特例.当該認証型式部材の認証番号) AndAlso
            String.IsNullOrEmpty(Me.屋根) AndAlso
            String.IsNullOrEmpty(Me.外壁) AndAlso
            String.IsNullOrEmpty(Me.軒裏) AndAlso
            Me.居室の床の高さ Is Nothing AndAlso
            String.IsNullOrEmpty(Me.便所の種類) AndAlso
            String.IsNullOrEmpty(Me.その他必要な事項) AndAlso
            String.IsNullOrEmpty(Me.備考.備考) AndAlso
            String.IsNullOrEmpty(Me.備考.変更概要) Then
            Return True
        End If
        Return False
    End Function
End Class

''' <summary>
''' Remarks pair for a building row, laid out like the floor-row remarks but as a separate type.
''' </summary>
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_備考
    Public Property 備考 As String = String.Empty
    Public Property 変更概要 As String = String.Empty
End Class

''' <summary>
''' Independent nullable flags rather than one choice, so several work types can be True at once.
''' IsEmpty counts a False flag the same as an unset one.
''' </summary>
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_工事種別
    Public Property 新築 As Nullable(Of Boolean)
    Public Property 増築 As Nullable(Of Boolean)
    Public Property 改築 As Nullable(Of Boolean)
    Public Property 移転 As Nullable(Of Boolean)
    Public Property 用途変更 As Nullable(Of Boolean)
    Public Property 大規模の修繕 As Nullable(Of Boolean)
    Public Property 大規模の模様替 As Nullable(Of Boolean)
End Class
End Namespace
