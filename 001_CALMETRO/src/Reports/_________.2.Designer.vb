Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 中間検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
