Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 建築計画概要書_第1面
	Inherits GrapeCity.ActiveReports.SectionReport

    Friend WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Friend WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_建築主_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_建築主_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_代理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_代理者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_代理者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_代理者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_設計者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_設計者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_設計者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_設計者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_設計者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox_設計者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_設計者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_設計者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox_設計者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private _申請日 As String
End Class
End Namespace
