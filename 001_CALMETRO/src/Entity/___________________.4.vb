' Heights are Nullable Decimals, so a missing height is not read as zero.
Namespace Entity
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_高さ
    Public Property 最高の高さ() As Nullable(Of Decimal)
    Public Property 最高の軒の高さ() As Nullable(Of Decimal)
End Class
End Namespace
