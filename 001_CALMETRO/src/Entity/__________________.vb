' Holds site data in four numbered slots, each with area values, 用途地域等 text and 容積率 and 建ぺい率
' values, followed by two totals, two ratio values and a free-text 備考. The numeric properties
' start as Nothing, and no member computes the totals or ratios from the slots.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_敷地面積

    Public Property 敷地面積1_1 As Decimal?
    Public Property 敷地面積1_2 As Decimal?
    Public Property 敷地面積1_3 As Decimal?
    Public Property 敷地面積1_4 As Decimal?
    Public Property 敷地面積2_1 As Decimal?
    Public Property 敷地面積2_2 As Decimal?
    Public Property 敷地面積2_3 As Decimal?
    Public Property 敷地面積2_4 As Decimal?
    ''' <summary>
    ''' String properties start as String.Empty, so an unset text reads as empty rather than
    ''' Nothing.
    ''' </summary>
    Public Property 用途地域等1 As String = String.Empty
    Public Property 用途地域等2 As String = String.Empty
    Public Property 用途地域等3 As String = String.Empty
    Public Property 用途地域等4 As String = String.Empty
    Public Property 建築物の容積率1 As Decimal?
    Public Property 建築物の容積率2 As Decimal?
    Public Property 建築物の容積率3 As Decimal?
    Public Property 建築物の容積率4 As Decimal?
    Public Property 建築物の建ぺい率1 As Decimal?
    Public Property 建築物の建ぺい率2 As Decimal?
    Public Property 建築物の建ぺい率3 As Decimal?
    Public Property 建築物の建ぺい率4 As Decimal?
    Public Property 敷地面積の合計1 As Decimal?
    Public Property 敷地面積の合計2 As Decimal?
    Public Property 敷地に建築可能な延べ面積を敷地面積で除した数値 As Decimal?
    Public Property 敷地に建築可能な建築面積を敷地面積で除した数値 As Decimal?
    Public Property 備考 As String = String.Empty

  End Class

End Namespace
