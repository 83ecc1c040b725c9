Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
