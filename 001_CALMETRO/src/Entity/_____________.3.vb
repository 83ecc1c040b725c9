' Plain data classes for page two of a structure confirmation form and its nested site-location
' and remarks parts. Every object and list property is created on construction. A new instance can
' therefore be navigated without null checks until something sets a part to Nothing.
Namespace Entity

    Public Class 確認申請書_工作物_第二面
        ''' <summary>
        ''' One main 築造主 is kept apart from the list of further ones; the same split holds for
        ''' designers, contractors and structure summaries.
        ''' </summary>
        Public Property 築造主 As New 建築主_設置者_築造主

        Public Property その他の築造主 As New List(Of 建築主_設置者_築造主)

        Public Property 代理者 As New 代理者_設計者_工事監理者

        Public Property 設計者 As New 代理者_設計者_工事監理者

        Public Property その他の設計者 As New List(Of 代理者_設計者_工事監理者)

        Public Property 工事施工者 As New 工事施工者

        Public Property その他の工事施工者 As New List(Of 工事施工者)

        Public Property 敷地の位置 As New 確認申請書_工作物_第二面_敷地の位置

        Public Property 工作物の概要 As New 工作物の概要

        Public Property その他の工作物の概要 As New List(Of 工作物の概要)

        Public Property 工事着手予定年月日 As Date?

        Public Property 工事完了予定年月日 As Date?

        ''' <summary>
        ''' This property has no initializer, so it starts as Nothing, unlike the String.Empty
        ''' defaults elsewhere.
        ''' </summary>
        Public Property 特定工程工事終了予定年月日チェック As String

        ''' <summary>
        ''' Nullable, so an unset value stays Nothing rather than False.
        ''' </summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタの内容を表示 As Boolean?

        <ExcludeInputCheck>
        Public Property 特定工程マスタグループ As String

        Public Property 特定工程工事終了予定年月日 As New List(Of 特定工程工事終了予定年月日)

        Public Property 備考 As New 確認申請書_工作物_第二面_備考

    End Class

    Public Class 確認申請書_工作物_第二面_敷地の位置

        Public Property 地名地番 As New 確認申請書_工作物_第二面_敷地の位置_地名地番

        Public Property 住居表示 As New 確認申請書_工作物_第二面_敷地の位置_住居表示

    End Class


    Public Class 確認申請書_工作物_第二面_敷地の位置_地名地番

        Public Property 郵便番号 As String = String.Empty

        Public Property 都道府県 As String = String.Empty

        Public Property 市区郡 As String = String.Empty

        Public Property 区町村 As String = String.Empty

        Public Property 番地 As String = String.Empty

    End Class


    ''' <summary>
    ''' Has the same five fields as the 地名地番 class above, but is a distinct type.
    ''' </summary>
    Public Class 確認申請書_工作物_第二面_敷地の位置_住居表示

        Public Property 郵便番号 As String = String.Empty

        Public Property 都道府県 As String = String.Empty

        Public Property 市区郡 As String = String.Empty

        Public Property 区町村 As String = String.Empty

        Public Property 番地 As String = String.Empty

    End Class


    Public Class 確認申請書_工作物_第二面_備考

    Public Property 工作物の名称又は工事名 As String = String.Empty

    Public Property 備考 As String = String.Empty

    Public Property 変更概要 As String = String.Empty

End Class

End Namespace
