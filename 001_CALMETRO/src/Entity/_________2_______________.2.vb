Namespace Entity

    ''' <summary>
    '''確認申請書_工作物2_第二面_敷地の位置_地名地番
    '''</summary>
    Public Class 確認申請書_工作物2_第二面_敷地の位置_地名地番

        ''' <summary>
        '''郵便番号
        '''</summary>
        Public Property 郵便番号 As String = String.Empty

        ''' <summary>
        '''都道府県
        '''</summary>
        Public Property 都道府県 As String = String.Empty

        ''' <summary>
        '''市区郡
        '''</summary>
        Public Property 市区郡 As String = String.Empty

        ''' <summary>
        '''区町村
        '''</summary>
        Public Property 区町村 As String = String.Empty

        ''' <summary>
        '''番地
        '''</summary>
        Public Property 番地 As String = String.Empty
    End Class

End Namespace
