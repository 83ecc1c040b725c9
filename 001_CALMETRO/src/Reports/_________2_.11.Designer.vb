Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 完了検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label164 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label165 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
