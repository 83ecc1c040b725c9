Namespace Entity

    ''' <summary>
    '''確認申請書_工作物2_第二面
    '''</summary>
    Public Class 確認申請書_工作物2_第二面

        ''' <summary>
        '''築造主
        '''</summary>
        Public Property 築造主 As New 建築主_設置者_築造主

        ''' <summary>
        '''その他の築造主
        '''</summary>
        Public Property その他の築造主 As New List(Of 建築主_設置者_築造主)

        ''' <summary>
        '''代理者
        '''</summary>
        Public Property 代理者 As New 代理者_設計者_工事監理者

        ''' <summary>
        '''設計者
        '''</summary>
        Public Property 設計者 As New 代理者_設計者_工事監理者

        ''' <summary>
        '''その他の設計者
        '''</summary>
        Public Property その他の設計者 As New List(Of 代理者_設計者_工事監理者)

        ''' <summary>
        '''工事施工者
        '''</summary>
        Public Property 工事施工者 As New 工事施工者

        ''' <summary>
        '''その他の工事施工者
        '''</summary>
        Public Property その他の工事施工者 As New List(Of 工事施工者)

        ''' <summary>
        '''敷地の位置
        '''</summary>
        Public Property 敷地の位置 As New 確認申請書_工作物2_第二面_敷地の位置

        ''' <summary>
        '''工作物の概要
        '''</summary>
        Public Property 工作物の概要 As New 工作物の概要

        ''' <summary>
        '''その他の工作物の概要
        '''</summary>
        Public Property その他の工作物の概要 As New List(Of 工作物の概要)

        ''' <summary>
        '''工事着手予定年月日
        '''</summary>
        Public Property 工事着手予定年月日 As Date?

        ''' <summary>
        '''工事完了予定年月日
        '''</summary>
        Public Property 工事完了予定年月日 As Date?

        ''' <summary>
        '''特定工程工事終了予定年月日チェック
        '''</summary>
        Public Property 特定工程工事終了予定年月日チェック As String

        ''' <summary>
        '''特定工程マスタの内容を表示フラグ
        '''</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタの内容を表示 As Boolean?

        ''' <summary>
        '''選択された申請区分のマスタグループ
        '''</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタグループ As String

        ''' <summary>
        '''特定工程工事終了予定年月日
        '''</summary>
        Public Property 特定工程工事終了予定年月日 As New List(Of 特定工程工事終了予定年月日)

        ''' <summary>
        '''許可等
        '''</summary>
        Public Property 許可等 As New List(Of 許可_認定等)

        ''' <summary>
        '''備考
        '''</summary>
        Public Property 備考 As New 確認申請書_工作物2_第二面_備考
    End Class

End Namespace
