Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label231 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label232 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label233 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label234 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label235 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label236 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label237 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label239 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label240 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label241 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label244 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_営業所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_営業所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_営業所名_営業所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents TextBox_代理者_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_建築主_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第1項の表示をした者_建築士法第20条の2第1項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第3項の表示をした者_建築士法第20条の2第3項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_建築士法第20条の3第1項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_建築士法第20条の3第3項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
