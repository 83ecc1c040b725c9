Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_代理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
End Namespace
