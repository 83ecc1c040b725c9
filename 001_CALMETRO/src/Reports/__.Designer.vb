Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label161 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label163 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label164 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label165 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label178 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label180 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
