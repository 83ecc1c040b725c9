' Three nullable flags held as the 都市計画区域区分 property; any combination can be stored.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_都市計画区域の内外の別等_都市計画区域区分

    Public Property 市街化区域 As Boolean?
    Public Property 市街化調整区域 As Boolean?
    Public Property 区域区分非設定 As Boolean?

  End Class

End Namespace
