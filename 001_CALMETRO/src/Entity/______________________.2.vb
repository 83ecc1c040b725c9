' Holds special-case selections as two Nullable Boolean flags plus free-text details. Nothing here
' requires the detail strings to be filled or cleared to match whether a flag is True.
Namespace Entity
<Serializable()> _
Public Class 確認申請書_建築物_建築物別概要_確認の特例
    Public Property 審査の特例の適用の有無() As Nullable(Of Boolean)
    Public Property 審査の特例の区分() As String = String.Empty
    Public Property 構造設計一級建築士_氏名() As String = String.Empty
    Public Property 構造設計一級建築士_資格() As String = String.Empty
    Public Property 確認の特例の適用の有無() As Nullable(Of Boolean)
    Public Property 建築物の区分() As String = String.Empty
    Public Property 当該認定型式の認定番号の区分() As String = String.Empty
    Public Property 適合する一連の規定の区分() As String = String.Empty
    Public Property 当該認証型式部材の認証番号() As String = String.Empty
End Class
End Namespace
