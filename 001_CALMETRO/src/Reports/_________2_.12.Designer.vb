Namespace Reports
Partial Public Class 完了検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label201 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label204 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
