Namespace Entity
    ''' <summary>
    ''' Industry types are independent Boolean? flags: Nothing means unanswered, and nothing here
    ''' limits how many can be True.
    ''' </summary>
    Public Class 建築工事届_第二面_建築主_業種
        ''' <summary>
        ''' No field is set here, so a new instance has every flag at Nothing, which reads as
        ''' unanswered until a caller assigns it.
        ''' </summary>
        Public Sub New()

        End Sub
        ''' <summary>
        ''' An If test treats Nothing like False, so code that must tell an explicit False from an
        ''' unanswered flag has to check HasValue or compare with Is Nothing.
        ''' </summary>
        Public Property 農林水産業 As Nullable(Of Boolean)
        Public Property 鉱業_採石業_砂利採取業_建設業 As Nullable(Of Boolean)
        Public Property 製造業 As Nullable(Of Boolean)
        Public Property 電気_ガス_熱供給_水道業 As Nullable(Of Boolean)
        Public Property 情報通信業 As Nullable(Of Boolean)
        Public Property 運輸業 As Nullable(Of Boolean)
        Public Property 卸売業_小売業 As Nullable(Of Boolean)
        Public Property 金融業_保険業 As Nullable(Of Boolean)
        Public Property 不動産業 As Nullable(Of Boolean)
        Public Property 宿泊業_飲食サービス業 As Nullable(Of Boolean)
        Public Property 医療_福祉 As Nullable(Of Boolean)
        Public Property 教育_学習支援業 As Nullable(Of Boolean)
        Public Property その他のサービス業 As Nullable(Of Boolean)
        Public Property 国家公務_地方公務 As Nullable(Of Boolean)
        Public Property 他に分類されないもの As Nullable(Of Boolean)
    End Class
End Namespace
