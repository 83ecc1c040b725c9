Namespace Reports
Partial Public Class 確認申請書_建築物_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_居室の天井の高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧7_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧9_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧7_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧9_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧7_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧9_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途別床面積_用途の区分7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_用途の区分10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_具体的な用途の名称10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途別床面積_床面積10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_用途別床面積_括弧7_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧9_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧9_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧7_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧10_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途別床面積_括弧8_5 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
End Namespace
