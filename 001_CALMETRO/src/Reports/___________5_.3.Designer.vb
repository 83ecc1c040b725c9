Namespace Reports
Partial Public Class 確認申請書_建築物_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line_用途別床面積 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_備考 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_備考 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途別床面積_用途の区分1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_柱の小径 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_横架材間の垂直距離 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_階の高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
End Namespace
