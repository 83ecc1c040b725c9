Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 完了検査申請書_第2面

    
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
