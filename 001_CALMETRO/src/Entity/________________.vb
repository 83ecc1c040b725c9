Namespace Entity

    ''' <summary>
    '''確認申請書_工作物2_第二面_備考
    '''</summary>
    Public Class 確認申請書_工作物2_第二面_備考

        ''' <summary>
        '''工作物の名称又は工事名
        '''</summary>
        Public Property 工作物の名称又は工事名 As String = String.Empty

        ''' <summary>
        '''備考
        '''</summary>
        Public Property 備考 As String = String.Empty

        ''' <summary>
        '''変更概要
        '''</summary>
        Public Property 変更概要 As String = String.Empty

    End Class

End Namespace
