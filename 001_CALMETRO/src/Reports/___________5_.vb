Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    '''  建物NO.
    ''' </summary>
    Private buildingNumber As Integer

End Class
End Namespace
