Imports GrapeCity.ActiveReports

Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    '区分
    Private _区分 As GlobalConst.区分

    '申請日
    Private _申請日 As String

End Class
End Namespace
