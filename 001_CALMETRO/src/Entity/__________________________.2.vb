' Three nullable area flags plus a nested 都市計画区域区分 object, created with New so it starts non-null.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_都市計画区域の内外の別等

    Public Property 都市計画区域内 As Boolean?
    Public Property 準都市計画区域内 As Boolean?
    Public Property 都市計画区域及び準都市計画区域外 As Boolean?
    Public Property 都市計画区域区分 As New 確認申請書_建築物_第三面_都市計画区域の内外の別等_都市計画区域区分

  End Class

End Namespace
