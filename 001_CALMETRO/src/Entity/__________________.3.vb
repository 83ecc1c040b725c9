' Holds building-area figures in stored 申請部分, 申請以外の部分 and _合計 triples, plus a standalone nullable
' 建ぺい率, with nothing computed.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_建築面積

    Public Property 建築物全体_申請部分 As Decimal?
    Public Property 建築物全体_申請以外の部分 As Decimal?
    Public Property 建築物全体_合計 As Decimal?
    Public Property 建築面積_申請部分 As Decimal?
    Public Property 建築面積_申請以外の部分 As Decimal?
    Public Property 建築面積_合計 As Decimal?
    Public Property 建ぺい率 As Decimal?

  End Class

End Namespace
