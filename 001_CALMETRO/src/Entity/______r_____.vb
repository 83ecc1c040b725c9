Imports System.Xml.Serialization

Namespace Entity
''' <summary>
''' Serializable lets these check states go through runtime serialization. Each Nullable(Of Boolean)
''' keeps Nothing apart from False, so an unset box stays unset.
''' </summary>
<Serializable()>
Public Class 確認申請書_建築物_建築物別概要_主要構造部

    ''' <summary> 耐火構造（防火上及び避難上支障がない主要構造部を有しない場合、 </summary>
    Public Property 耐火構造_防火上及び避難上支障がない主要構造部を有しない場合 As Nullable(Of Boolean)

    ''' <summary> 耐火構造（防火上及び避難上支障がない主要構造部を有する場合、 </summary>
    Public Property 耐火構造_防火上及び避難上支障がない主要構造部を有する場合 As Nullable(Of Boolean)

    ''' <summary> 建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造 </summary>
    Public Property 建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造 As Nullable(Of Boolean)

    ''' <summary> 準耐火構造 </summary>
    Public Property 準耐火構造 As Nullable(Of Boolean)

    ''' <summary> 準耐火構造と同等の準耐火性能を有する構造（ロ） </summary>
    Public Property 準耐火構造と同等の準耐火性能を有する構造_ロ_1 As Nullable(Of Boolean)

    ''' <summary> 準耐火構造と同等の準耐火性能を有する構造（ロ） </summary>
    Public Property 準耐火構造と同等の準耐火性能を有する構造_ロ_2 As Nullable(Of Boolean)

    ''' <summary> その他（１） </summary>
    Public Property その他 As Nullable(Of Boolean)

End Class

''' <summary>
''' Same three-state convention as the 主要構造部 class. Each option is its own property, so nothing here
''' limits how many are True.
''' </summary>
<Serializable()>
Public Class 確認申請書_建築物_建築物別概要_建築基準法第21条及び第27条の規定の適用

    ''' <summary> 建築基準法施行令第109条の5第1号に掲げる基準に適合する構造 </summary>
    Public Property 建築基準法施行令第109条の5第1号に掲げる基準に適合する構造 As Nullable(Of Boolean)

    ''' <summary> 建築基準法第21条第1項ただし書に該当する建築物 </summary>
    Public Property 建築基準法第21条第1項ただし書に該当する建築物 As Nullable(Of Boolean)

    ''' <summary> 建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造 </summary>
    Public Property 建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造 As Nullable(Of Boolean)

    ''' <summary> 建築基準法施行令第110条第1号に掲げる基準に適合する構造 </summary>
    Public Property 建築基準法施行令第110条第1号に掲げる基準に適合する構造 As Nullable(Of Boolean)

    ''' <summary> その他 </summary>
    Public Property その他 As Nullable(Of Boolean)

    ''' <summary> 建築基準法第21条又は第27条の規定の適用を受けない </summary>
    Public Property 建築基準法第21条又は第27条の規定の適用を受けない As Nullable(Of Boolean)
End Class

''' <summary>
''' Fire-zone measures, also three-state. Nothing in the class keeps 建築基準法第61条の規定の適用を受けない exclusive
''' of the other options.
''' </summary>
<Serializable()>
Public Class 確認申請書_建築物_建築物別概要_防火地域又は準防火地域における対策の状況
    ''' <summary> 耐火建築物 </summary>
    Public Property 耐火建築物 As Nullable(Of Boolean)

    ''' <summary> 延焼防止建築物 </summary>
    Public Property 延焼防止建築物 As Nullable(Of Boolean)

    ''' <summary> 準耐火建築物 </summary>
    Public Property 準耐火建築物 As Nullable(Of Boolean)

    ''' <summary> 準延焼防止建築物 </summary>
    Public Property 準延焼防止建築物 As Nullable(Of Boolean)

    ''' <summary> その他 </summary>
    Public Property その他 As Nullable(Of Boolean)

    ''' <summary> 建築基準法第61条の規定の適用を受けない </summary>
    Public Property 建築基準法第61条の規定の適用を受けない As Nullable(Of Boolean)

End Class

End Namespace
