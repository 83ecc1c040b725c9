Namespace Entity

    ''' <summary>
    '''確認申請書_工作物
    '''</summary>
    Public Class 確認申請書_工作物2
        ''' <summary>
        '''第一面
        '''</summary>
        Public Property 第一面 As New 申請書_表紙

        ''' <summary>
        '''第二面
        '''</summary>
        Public Property 第二面 As 確認申請書_工作物2_第二面 = New 確認申請書_工作物2_第二面
    End Class

End Namespace
