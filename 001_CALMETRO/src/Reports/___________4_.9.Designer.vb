Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label1 As Label
    Private WithEvents Label2 As Label
    Private WithEvents Line1 As Line
    Private WithEvents Label3 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Line2 As Line
    Private WithEvents Label9 As Label
    Private WithEvents Label10 As Label
    Private WithEvents Line3 As Line
    Private WithEvents Label11 As Label
    Private WithEvents Line4 As Line
    Private WithEvents Label12 As Label
    Private WithEvents Line5 As Line
    Private WithEvents Label13 As Label
    Private WithEvents Label14 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label16 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Line6 As Line
    Private WithEvents Label18 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Line7 As Line
    Private WithEvents Label21 As Label
    Private WithEvents Line8 As Line
    Private WithEvents Label22 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Line9 As Line
    Private WithEvents Label28 As Label
    Private WithEvents Label44 As Label
    Private WithEvents Line10 As Line
    Private WithEvents Label45 As Label
    Private WithEvents Line11 As Line
    Private WithEvents Label46 As Label
    Private WithEvents Line12 As Line
    Private WithEvents Label47 As Label
    Private WithEvents Line13 As Line
    Private WithEvents Label48 As Label
    Private WithEvents Line14 As Line
    Private WithEvents Label49 As Label
    Private WithEvents Label50 As Label
    Private WithEvents Line16 As Line
    Private WithEvents Label52 As Label
    Private WithEvents Line19 As Line
    Private WithEvents Label51 As Label
    Private WithEvents Line17 As Line
    Private WithEvents Label24 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label8 As Label
    Private WithEvents Label53 As Label
    Private WithEvents Label54 As Label
    Private WithEvents Label55 As Label
    Private WithEvents Label56 As Label
    Private WithEvents Label57 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label34 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label36 As Label
    Private WithEvents Label37 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label39 As Label
    Private WithEvents Label40 As Label
    Private WithEvents Label41 As Label
    Private WithEvents Label42 As Label
    Private WithEvents Label43 As Label
    Private WithEvents Label64 As Label
    Private WithEvents Label65 As Label
End Class
End Namespace
