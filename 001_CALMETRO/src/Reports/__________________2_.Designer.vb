Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_昇降機以外の建築設備_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

End Class
End Namespace
