Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_許可_認定等_法令 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
