Namespace Entity

''' <summary> 元号 </summary>
Public Class 元号
    ''' <summary>
    ''' Parameterless form leaves 名称 Nothing and both dates at Date.MinValue.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal Name As String, ByVal StartDate As DateTime, ByVal EndDate As DateTime)
        _名称 = Name
        _開始年月日 = StartDate
        _終了年月日 = EndDate
    End Sub

    ''' <summary> 名称 </summary>
    Public Property 名称 As String

    ''' <summary> 開始年月日 </summary>
    Public Property 開始年月日 As Date

    ''' <summary> 終了年月日 </summary>
    Public Property 終了年月日 As Date

End Class

End Namespace
