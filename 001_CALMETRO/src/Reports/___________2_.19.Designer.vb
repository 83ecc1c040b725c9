Namespace Reports
Partial Public Class 確認申請書_建築物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label255 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算適合性判定の申請_申請済チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算適合性判定の申請_未申請チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算適合性判定の申請_申請不要チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_構造計算適合性判定機関_申請済_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算適合性判定の申請_申請済 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_構造計算適合性判定機関_申請済_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_構造計算適合性判定機関_未申請_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算適合性判定の申請_未申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_構造計算適合性判定機関_未申請_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出済チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label272 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_未提出チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出不要チェック As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label274 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築物エネルギー消費性能判定機関_提出済_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出済 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_建築物エネルギー消費性能判定機関_提出済_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築物エネルギー消費性能判定機関_未提出_左かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_未提出 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_建築物エネルギー消費性能判定機関_未提出_右かっこ As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出不要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label275 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label276 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
