Namespace Entity
    ''' <summary>
    ''' 番号で並べて入力するエンティティ（RequestInputIndexControl、EntityMasterControlで扱う）
    ''' </summary>
    Public Interface IIndexable

        ''' <summary>
        ''' 番号
        ''' </summary>
        Property 番号 As Integer?

        ''' <summary>
        ''' すべてのプロパティが未入力かどうかを判断する関数
        ''' </summary>
        Function IsEmpty() As Boolean

    End Interface
End Namespace
