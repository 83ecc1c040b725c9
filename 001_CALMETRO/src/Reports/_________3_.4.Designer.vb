Namespace Reports
Partial Public Class 中間検査申請書_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程_検査対象床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認以降の軽微な変更の概要_変更の概要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_特定工程_特定工程工事終了年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
End Namespace
