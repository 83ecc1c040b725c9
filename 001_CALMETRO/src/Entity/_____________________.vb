' Holds heights, storey counts and structure text for the applied and other buildings, plus a flag
' and a nested flag object.
Namespace Entity

  Public Class 確認申請書_建築物_第三面_建築物の高さ等

    Public Property 最高の高さ_申請に係る建築物 As Decimal?
    Public Property 最高の高さ_他の建築物 As Decimal?
    Public Property 階数_地上_申請に係る建築物 As Integer?
    Public Property 階数_地上_他の建築物 As Integer?
    Public Property 階数_地下_申請に係る建築物 As Integer?
    Public Property 階数_地下_他の建築物 As Integer?
    Public Property 構造_主要 As String = String.Empty
    Public Property 構造_一部 As String = String.Empty
    Public Property 構造_区分 As String = String.Empty
    Public Property 特例の適用の有無 As Boolean?
    ''' <summary>
    ''' Created with New, so 特例の区分 is not Nothing on a freshly constructed instance.
    ''' </summary>
    Public Property 特例の区分 As New 確認申請書_建築物_第三面_建築物の高さ等_特例の区分

  End Class

End Namespace
