Namespace Entity

    ''' <summary>
    '''確認申請書_工作物2_第二面_敷地の位置
    '''</summary>
    Public Class 確認申請書_工作物2_第二面_敷地の位置

        ''' <summary>
        '''地名地番
        '''</summary>
        Public Property 地名地番 As New 確認申請書_工作物2_第二面_敷地の位置_地名地番

        ''' <summary>
        '''住居表示
        '''</summary>
        Public Property 住居表示 As New 確認申請書_工作物2_第二面_敷地の位置_住居表示

        ''' <summary>
        '''用途地域
        '''</summary>
        Public Property 用途地域 As String = String.Empty

        ''' <summary>
        '''その他の区域又は地区
        '''</summary>
        Public Property その他の区域又は地区 As String = String.Empty
    End Class

End Namespace
