' Bundles a plan summary's second page and sketch/site plan, both created non-null.
Namespace Entity
Public Class 建築計画概要書
    Public Property 第二面 As New 建築計画概要書_第二面
    Public Property 見取図_配置図 As New 見取図_配置図
End Class
End Namespace
