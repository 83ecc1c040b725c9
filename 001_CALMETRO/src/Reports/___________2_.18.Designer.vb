Namespace Reports
Partial Public Class 確認申請書_建築物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label228 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label229 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label230 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label235 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label237 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label


End Class
End Namespace
