Namespace Entity
''' <summary>
''' 適用の有無 can be Nothing besides True/False; 経過措置の区分 starts empty, not Nothing.
''' </summary>
Public Class 確認申請書_建築物_第三面_経過措置の適用
    ''' <summary>
    ''' 適用の有無
    ''' </summary>
    Public Property 適用の有無 As Boolean?
    ''' <summary>
    ''' 経過措置の区分
    ''' </summary>
    Public Property 経過措置の区分 As String = String.Empty
End Class
End Namespace
