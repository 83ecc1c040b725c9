' Three independent nullable flags, so any combination of values can be held.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_防火地域

    Public Property 防火地域 As Boolean?
    Public Property 準防火地域 As Boolean?
    Public Property 指定なし As Boolean?

  End Class

End Namespace
