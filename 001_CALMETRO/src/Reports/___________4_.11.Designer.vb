Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_床面積_階別_階_8_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_9_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_10_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_11_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_12_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_13_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_14_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_15_階名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_2_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_3_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_4_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_5_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_6_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_7_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_8_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_9_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_10_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_11_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_12_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_13_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_14_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_15_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_2_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_3_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_4_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_5_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_6_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_7_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_8_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_9_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_10_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_11_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_12_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_13_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_14_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_15_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_2_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_3_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_4_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_5_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_6_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_7_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_8_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_9_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_10_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_11_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_12_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_13_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_14_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_15_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_合計_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_合計_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_合計_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
