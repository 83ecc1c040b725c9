Namespace Entity
''' <summary>
''' Nothing means unanswered; True and False are the two answers.
''' </summary>
Public Class 建築計画概要書_第二面

    ''' <summary> 建築基準法第12条第1項の規定による調査の要否 </summary>
    Public Property 建築基準法第12条第1項の規定による調査の要否 As Nullable(Of Boolean)

    ''' <summary> 建築基準法第12条第3項の規定による検査を要する防火設備の有無 </summary>
    Public Property 建築基準法第12条第3項の規定による検査を要する防火設備の有無 As Nullable(Of Boolean)

End Class
End Namespace
