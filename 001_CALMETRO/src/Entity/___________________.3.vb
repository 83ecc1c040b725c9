' Floor counts are Nullable Integers, so an unfilled count stays empty rather than zero.
Namespace Entity
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_階数
    Public Property 地階を除く階数() As Nullable(Of Integer)
    Public Property 地階の階数() As Nullable(Of Integer)
    Public Property 昇降機塔等の階の数() As Nullable(Of Integer)
    Public Property 地階の倉庫等の階の数() As Nullable(Of Integer)
End Class
End Namespace
