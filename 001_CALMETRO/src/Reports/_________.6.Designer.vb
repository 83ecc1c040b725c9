Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
