Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label1 As Label
    Private WithEvents Line1 As Line
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label8 As Label
    Private WithEvents TextBox_設置者_フリガナ As TextBox
    Private WithEvents TextBox_設置者_郵便番号 As TextBox
    Private WithEvents TextBox_設置者_住所 As TextBox
    Private WithEvents TextBox_設置者_電話番号 As TextBox
    Private WithEvents TextBox_設置者_氏名 As TextBox
    Private WithEvents Line2 As Line
    Private WithEvents Label13 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label25 As Label
    Private WithEvents TextBox_代理者_電話番号 As TextBox
    Private WithEvents TextBox_代理者_所在地 As TextBox
    Private WithEvents TextBox_代理者_郵便番号 As TextBox
    Private WithEvents TextBox_代理者_建築士事務所名_事務所名 As TextBox
    Private WithEvents Label33 As Label
    Private WithEvents Line7 As Line
    Private WithEvents Label40 As Label
    Private WithEvents Label47 As Label
    Private WithEvents Line8 As Line
    Private WithEvents Line9 As Line
    Private WithEvents Label62 As Label
    Private WithEvents Label61 As Label
    Private WithEvents Line10 As Line
    Private WithEvents Line11 As Line
    Private WithEvents TextBox_代理者_資格_建設業許可 As TextBox
    Private WithEvents TextBox_代理者_資格_登録番号 As TextBox
    Private WithEvents Label27 As Label
    Private WithEvents TextBox_代理者_建築士事務所名_建設業許可 As TextBox
    Private WithEvents TextBox_代理者_建築士事務所名_登録番号 As TextBox
    Private WithEvents Label28 As Label
    Private WithEvents TextBox_代理者_氏名 As TextBox
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents TextBox_代理者_資格_種別 As TextBox
    Private WithEvents Label32 As Label
    Private WithEvents Label209 As Label
    Private WithEvents Label210 As Label
    Private WithEvents TextBox_代理者_建築士事務所名_種別 As TextBox
    Private WithEvents Label211 As Label
    Private WithEvents Label212 As Label
    Private WithEvents TextBox_設計者_作成又は確認した設計図書 As TextBox
    Private WithEvents Label34 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label36 As Label
    Private WithEvents Label37 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label39 As Label
    Private WithEvents TextBox_設計者_電話番号 As TextBox
    Private WithEvents TextBox_設計者_所在地 As TextBox
    Private WithEvents TextBox_設計者_郵便番号 As TextBox
    Private WithEvents TextBox_設計者_建築士事務所名_事務所名 As TextBox
    Private WithEvents Label48 As Label
    Private WithEvents TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 As TextBox
    Private WithEvents Label50 As Label
    Private WithEvents Label51 As Label
    Private WithEvents Label52 As Label
    Private WithEvents Label53 As Label
    Private WithEvents Label54 As Label
    Private WithEvents Label55 As Label
End Class
End Namespace
