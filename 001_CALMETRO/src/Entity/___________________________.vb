' Three independent nullable flags, held by the 特例の区分 property of the height class.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_建築物の高さ等_特例の区分

    Public Property 道路高さ制限不適用 As Boolean?
    Public Property 隣地高さ制限不適用 As Boolean?
    Public Property 北側高さ制限不適用 As Boolean?

  End Class

End Namespace
