Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_エレベーターの昇降路の部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_延べ面積_老人ホームに類するものの部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_老人ホームに類するものの部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents TextBox_許可_認定等_許可_認定等_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_延べ面積_宅配ボックスの設置部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_宅配ボックスの設置部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_建築基準法第12条第1項の規定による調査の要否_要 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label200 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label201 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_建築基準法第12条第1項の規定による調査の要否_否 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label203 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label204 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_延べ面積_認定機械室等の部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_認定機械室等の部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_認定機械室等の部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label208 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_延べ面積_その他の不算入部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_その他の不算入部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_延べ面積_その他の不算入部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label213 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents TextBox_建築面積_建築物全体_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_建築面積_建築物全体_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_建築面積_建築物全体_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private WithEvents TextBox_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
End Namespace
