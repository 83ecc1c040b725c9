Namespace Entity

    ''' <summary>
    '''申請書_基本情報
    '''</summary>
    Public Class 申請書_基本情報

        ''' <summary>
        '''新規フラグ
        '''</summary>
        Public Property 新規フラグ As Boolean

        ''' <summary>
        '''物件ID
        '''</summary>
        Public Property 物件ID As String = String.Empty

        ''' <summary>
        '''物件名
        '''</summary>
        Public Property 物件名 As String = String.Empty

        ''' <summary>
        '''申請書ID
        '''</summary>
        Public Property 申請書ID As String = String.Empty

        ''' <summary>
        '''申請区分
        '''</summary>
        Public Property 申請区分 As Integer?

        ''' <summary>
        '''区分
        '''</summary>
        Public Property 区分 As Integer?

        ''' <summary>
        '''申請書種別
        '''</summary>
        Public Property 申請書種別 As Integer?

        ''' <summary>
        '''バージョン
        '''</summary>
        Public Property バージョン As String = String.Empty

        ''' <summary>
        '''作成日
        '''</summary>
        Public Property 作成日 As Date?

        ''' <summary>
        '''更新日
        '''</summary>
        Public Property 更新日 As Date?

    End Class

End Namespace
