Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 仮使用認定申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_建築主_設置者又は築造主_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_設置者又は築造主_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_設置者又は築造主_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_設置者又は築造主_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_設置者又は築造主_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_代理者_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_代理者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_代理者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_代理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_代理者_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_代理者_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認済証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認済証交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認済証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_仮使用の用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設置する建築物又は工作物_名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設置する建築物又は工作物_名称のフリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設置する建築物又は工作物_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_申請の理由 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_敷地の位置_地名地番 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_敷地の位置_住居表示 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_仮使用期間_仮使用開始日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用期間_仮使用終了日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事完了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line

    'ActiveReport レポート デザイナで変更する場合は、コード エディタを使用しないでください。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(仮使用認定申請書_第2面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_建築主_設置者又は築造主_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_確認済証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_仮使用の用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設置する建築物又は工作物_名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置する建築物又は工作物_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_申請の理由 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_敷地の位置_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_敷地の位置_住居表示 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_仮使用期間_仮使用開始日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用期間_仮使用終了日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事完了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_設置者又は築造主_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_設置者又は築造主_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_設置者又は築造主_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_設置者又は築造主_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_設置者又は築造主_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物又は工作物_名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物又は工作物_名称のフリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物又は工作物_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請の理由, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_住居表示, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用期間_仮使用開始日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用期間_仮使用終了日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Line2, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Line7, Me.Label47, Me.Label14, Me.Label15, Me.Line5, Me.TextBox_建築主_設置者又は築造主_フリガナ, Me.TextBox_建築主_設置者又は築造主_郵便番号, Me.TextBox_建築主_設置者又は築造主_住所, Me.TextBox_建築主_設置者又は築造主_電話番号, Me.TextBox_建築主_設置者又は築造主_氏名, Me.TextBox_代理者_電話番号, Me.TextBox_代理者_所在地, Me.TextBox_代理者_郵便番号, Me.TextBox_代理者_建築士事務所名_事務所名, Me.TextBox_代理者_資格_建設業許可, Me.TextBox_代理者_資格_登録番号, Me.Label27, Me.TextBox_代理者_建築士事務所名_建設業許可, Me.TextBox_代理者_建築士事務所名_登録番号, Me.Label28, Me.TextBox_代理者_氏名, Me.Label29, Me.Label30, Me.Label31, Me.TextBox_代理者_資格_種別, Me.Label32, Me.Label209, Me.Label210, Me.TextBox_代理者_建築士事務所名_種別, Me.Label211, Me.Label212, Me.Label206, Me.Label207, Me.Label10, Me.Label18, Me.Label3, Me.TextBox_確認済証番号, Me.TextBox_確認済証交付年月日, Me.TextBox_確認済証交付者, Me.Label60, Me.Line9, Me.TextBox_仮使用の用途, Me.Label9, Me.Label16, Me.Label17, Me.Label33, Me.TextBox_設置する建築物又は工作物_名称, Me.TextBox_設置する建築物又は工作物_名称のフリガナ, Me.TextBox_設置する建築物又は工作物_所在地, Me.Line8, Me.Line18, Me.Line21, Me.TextBox_申請の理由, Me.Label19, Me.TextBox_備考, Me.Label35, Me.Label36, Me.TextBox_敷地の位置_地名地番, Me.Label37, Me.TextBox_敷地の位置_住居表示, Me.Label38, Me.Label34, Me.TextBox_仮使用期間_仮使用開始日, Me.TextBox_仮使用期間_仮使用終了日, Me.Label39, Me.Label40, Me.Line23, Me.Line3, Me.Label11, Me.TextBox_工事完了予定年月日, Me.Line6})
        Me.Detail.Height = 8.907146!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.176!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.27!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.6228347!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.4468504!
        Me.Line1.Width = 7.251197!
        Me.Line1.X1 = 0.6228347!
        Me.Line1.X2 = 7.874032!
        Me.Line1.Y1 = 0.4468504!
        Me.Line1.Y2 = 0.4468504!
        '
        'Label2
        '
        Me.Label2.ClassName = "Heading1"
        Me.Label2.Height = 0.176!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.622!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; font-weight: normal; ddo-char-set: 128"
        Me.Label2.Text = "建築主、設置者又は築造主等の概要"
        Me.Label2.Top = 0.271!
        Me.Label2.Width = 2.713!
        '
        'Label4
        '
        Me.Label4.Height = 0.176!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.719!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
        Me.Label4.Top = 0.6810001!
        Me.Label4.Width = 1.19!
        '
        'Label5
        '
        Me.Label5.Height = 0.176!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.719!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.氏　　名】"
        Me.Label5.Top = 0.9300001!
        Me.Label5.Width = 0.929!
        '
        'Label6
        '
        Me.Label6.Height = 0.176!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.719!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾊ.郵便番号】"
        Me.Label6.Top = 1.178!
        Me.Label6.Width = 0.929!
        '
        'Label7
        '
        Me.Label7.Height = 0.176!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.719!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾆ.住　　所】"
        Me.Label7.Top = 1.334!
        Me.Label7.Width = 0.929!
        '
        'Label8
        '
        Me.Label8.Height = 0.176!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.719!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "【ﾎ.電話番号】"
        Me.Label8.Top = 1.583!
        Me.Label8.Width = 0.929!
        '
        'Line2
        '
        Me.Line2.Height = 0.001000047!
        Me.Line2.Left = 0.623!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.864!
        Me.Line2.Width = 7.251197!
        Me.Line2.X1 = 0.623!
        Me.Line2.X2 = 7.874197!
        Me.Line2.Y1 = 1.864!
        Me.Line2.Y2 = 1.865!
        '
        'Label20
        '
        Me.Label20.Height = 0.176!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.719!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "【ﾍ.電話番号】"
        Me.Label20.Top = 3.101!
        Me.Label20.Width = 0.929!
        '
        'Label21
        '
        Me.Label21.Height = 0.1760001!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.719!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = "【ﾛ.氏　　名】"
        Me.Label21.Top = 2.234!
        Me.Label21.Width = 0.9290001!
        '
        'Label22
        '
        Me.Label22.Height = 0.1760001!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.719!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "【ﾊ.建築士事務所名】"
        Me.Label22.Top = 2.39!
        Me.Label22.Width = 1.332!
        '
        'Label23
        '
        Me.Label23.Height = 0.176!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.719!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = "【ﾆ.郵便番号】"
        Me.Label23.Top = 2.696!
        Me.Label23.Width = 0.929!
        '
        'Label24
        '
        Me.Label24.Height = 0.176!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.719!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "【ﾎ.所 在 地】"
        Me.Label24.Top = 2.852!
        Me.Label24.Width = 0.929!
        '
        'Label25
        '
        Me.Label25.Height = 0.1760001!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.719165!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "【ｲ.資　　格】"
        Me.Label25.Top = 2.078!
        Me.Label25.Width = 0.9290001!
        '
        'Line7
        '
        Me.Line7.Height = 0.0009999275!
        Me.Line7.Left = 0.623!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.388!
        Me.Line7.Width = 7.279535!
        Me.Line7.X1 = 0.623!
        Me.Line7.X2 = 7.902535!
        Me.Line7.Y1 = 3.388!
        Me.Line7.Y2 = 3.389!
        '
        'Label47
        '
        Me.Label47.Height = 0.176!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.623!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label47.Text = "【3.建築確認】"
        Me.Label47.Top = 3.467!
        Me.Label47.Width = 0.93!
        '
        'Label14
        '
        Me.Label14.Height = 0.176!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.623!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label14.Text = "【2.代理者】"
        Me.Label14.Top = 1.901999!
        Me.Label14.Width = 0.8049999!
        '
        'Label15
        '
        Me.Label15.Height = 0.176!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.6228347!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label15.Text = "【1.建築主、設置者又は築造主】"
        Me.Label15.Top = 0.505!
        Me.Label15.Width = 2.162!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.6230001!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 8.800999!
        Me.Line5.Width = 7.251194!
        Me.Line5.X1 = 0.6230001!
        Me.Line5.X2 = 7.874194!
        Me.Line5.Y1 = 8.800999!
        Me.Line5.Y2 = 8.800999!
        '
        'TextBox_建築主_設置者又は築造主_フリガナ
        '
        Me.TextBox_建築主_設置者又は築造主_フリガナ.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_フリガナ.DataField = "建築主_設置者又は築造主/フリガナ"
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Height = 0.247!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Left = 2.063!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Name = "TextBox_建築主_設置者又は築造主_フリガナ"
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Top = 0.6810001!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Width = 5.811!
        '
        'TextBox_建築主_設置者又は築造主_郵便番号
        '
        Me.TextBox_建築主_設置者又は築造主_郵便番号.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_郵便番号.DataField = "建築主_設置者又は築造主/郵便番号"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Height = 0.16!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Left = 2.063!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Name = "TextBox_建築主_設置者又は築造主_郵便番号"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Top = 1.178!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Width = 5.811!
        '
        'TextBox_建築主_設置者又は築造主_住所
        '
        Me.TextBox_建築主_設置者又は築造主_住所.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_住所.DataField = "建築主_設置者又は築造主/住所"
        Me.TextBox_建築主_設置者又は築造主_住所.Height = 0.247!
        Me.TextBox_建築主_設置者又は築造主_住所.Left = 2.063!
        Me.TextBox_建築主_設置者又は築造主_住所.Name = "TextBox_建築主_設置者又は築造主_住所"
        Me.TextBox_建築主_設置者又は築造主_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_住所.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_住所.Top = 1.334!
        Me.TextBox_建築主_設置者又は築造主_住所.Width = 5.811!
        '
        'TextBox_建築主_設置者又は築造主_電話番号
        '
        Me.TextBox_建築主_設置者又は築造主_電話番号.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_電話番号.DataField = "建築主_設置者又は築造主/電話番号"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Height = 0.16!
        Me.TextBox_建築主_設置者又は築造主_電話番号.Left = 2.063!
        Me.TextBox_建築主_設置者又は築造主_電話番号.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_電話番号.Name = "TextBox_建築主_設置者又は築造主_電話番号"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_電話番号.Top = 1.583!
        Me.TextBox_建築主_設置者又は築造主_電話番号.Width = 5.811!
        '
        'TextBox_建築主_設置者又は築造主_氏名
        '
        Me.TextBox_建築主_設置者又は築造主_氏名.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_氏名.DataField = "建築主_設置者又は築造主/氏名"
        Me.TextBox_建築主_設置者又は築造主_氏名.Height = 0.247!
        Me.TextBox_建築主_設置者又は築造主_氏名.Left = 2.063!
        Me.TextBox_建築主_設置者又は築造主_氏名.Name = "TextBox_建築主_設置者又は築造主_氏名"
        Me.TextBox_建築主_設置者又は築造主_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_氏名.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_氏名.Top = 0.9300001!
        Me.TextBox_建築主_設置者又は築造主_氏名.Width = 5.811!
        '
        'TextBox_代理者_電話番号
        '
        Me.TextBox_代理者_電話番号.CanGrow = False
        Me.TextBox_代理者_電話番号.DataField = "代理者/電話番号"
        Me.TextBox_代理者_電話番号.Height = 0.16!
        Me.TextBox_代理者_電話番号.Left = 2.062999!
        Me.TextBox_代理者_電話番号.MultiLine = False
        Me.TextBox_代理者_電話番号.Name = "TextBox_代理者_電話番号"
        Me.TextBox_代理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_電話番号.Text = Nothing
        Me.TextBox_代理者_電話番号.Top = 3.101003!
        Me.TextBox_代理者_電話番号.Width = 5.811!
        '
        'TextBox_代理者_所在地
        '
        Me.TextBox_代理者_所在地.CanGrow = False
        Me.TextBox_代理者_所在地.DataField = "代理者/所在地"
        Me.TextBox_代理者_所在地.Height = 0.247!
        Me.TextBox_代理者_所在地.Left = 2.063!
        Me.TextBox_代理者_所在地.Name = "TextBox_代理者_所在地"
        Me.TextBox_代理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_代理者_所在地.Text = Nothing
        Me.TextBox_代理者_所在地.Top = 2.852006!
        Me.TextBox_代理者_所在地.Width = 5.811!
        '
        'TextBox_代理者_郵便番号
        '
        Me.TextBox_代理者_郵便番号.CanGrow = False
        Me.TextBox_代理者_郵便番号.DataField = "代理者/郵便番号"
        Me.TextBox_代理者_郵便番号.Height = 0.16!
        Me.TextBox_代理者_郵便番号.Left = 2.063!
        Me.TextBox_代理者_郵便番号.MultiLine = False
        Me.TextBox_代理者_郵便番号.Name = "TextBox_代理者_郵便番号"
        Me.TextBox_代理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_郵便番号.Text = Nothing
        Me.TextBox_代理者_郵便番号.Top = 2.696003!
        Me.TextBox_代理者_郵便番号.Width = 5.811!
        '
        'TextBox_代理者_建築士事務所名_事務所名
        '
        Me.TextBox_代理者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_事務所名.DataField = "代理者/建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Height = 0.16!
        Me.TextBox_代理者_建築士事務所名_事務所名.Left = 2.063!
        Me.TextBox_代理者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_事務所名.Name = "TextBox_代理者_建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_事務所名.Top = 2.54!
        Me.TextBox_代理者_建築士事務所名_事務所名.Width = 5.811!
        '
        'TextBox_代理者_資格_建設業許可
        '
        Me.TextBox_代理者_資格_建設業許可.CanGrow = False
        Me.TextBox_代理者_資格_建設業許可.DataField = "代理者/資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Height = 0.16!
        Me.TextBox_代理者_資格_建設業許可.Left = 4.135001!
        Me.TextBox_代理者_資格_建設業許可.MultiLine = False
        Me.TextBox_代理者_資格_建設業許可.Name = "TextBox_代理者_資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_建設業許可.Text = Nothing
        Me.TextBox_代理者_資格_建設業許可.Top = 2.078!
        Me.TextBox_代理者_資格_建設業許可.Width = 0.865!
        '
        'TextBox_代理者_資格_登録番号
        '
        Me.TextBox_代理者_資格_登録番号.CanGrow = False
        Me.TextBox_代理者_資格_登録番号.DataField = "代理者/資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Height = 0.16!
        Me.TextBox_代理者_資格_登録番号.Left = 5.589!
        Me.TextBox_代理者_資格_登録番号.MultiLine = False
        Me.TextBox_代理者_資格_登録番号.Name = "TextBox_代理者_資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_登録番号.Text = Nothing
        Me.TextBox_代理者_資格_登録番号.Top = 2.078!
        Me.TextBox_代理者_資格_登録番号.Width = 1.344!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.932835!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label27.Text = "知事登録第"
        Me.Label27.Top = 2.390002!
        Me.Label27.Width = 0.666!
        '
        'TextBox_代理者_建築士事務所名_建設業許可
        '
        Me.TextBox_代理者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.DataField = "代理者/建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Left = 4.134836!
        Me.TextBox_代理者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.Name = "TextBox_代理者_建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_建設業許可.Top = 2.390005!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Width = 0.635!
        '
        'TextBox_代理者_建築士事務所名_登録番号
        '
        Me.TextBox_代理者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_登録番号.DataField = "代理者/建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Height = 0.16!
        Me.TextBox_代理者_建築士事務所名_登録番号.Left = 5.588835!
        Me.TextBox_代理者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_登録番号.Name = "TextBox_代理者_建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_登録番号.Top = 2.390002!
        Me.TextBox_代理者_建築士事務所名_登録番号.Width = 1.344!
        '
        'Label28
        '
        Me.Label28.Height = 0.16!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.932836!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "号"
        Me.Label28.Top = 2.390002!
        Me.Label28.Width = 0.199!
        '
        'TextBox_代理者_氏名
        '
        Me.TextBox_代理者_氏名.CanGrow = False
        Me.TextBox_代理者_氏名.DataField = "代理者/氏名"
        Me.TextBox_代理者_氏名.Height = 0.16!
        Me.TextBox_代理者_氏名.Left = 2.063!
        Me.TextBox_代理者_氏名.MultiLine = False
        Me.TextBox_代理者_氏名.Name = "TextBox_代理者_氏名"
        Me.TextBox_代理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_氏名.Text = Nothing
        Me.TextBox_代理者_氏名.Top = 2.234003!
        Me.TextBox_代理者_氏名.Width = 5.811!
        '
        'Label29
        '
        Me.Label29.Height = 0.16!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.731165!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "）建築士"
        Me.Label29.Top = 2.078!
        Me.Label29.Width = 1.224!
        '
        'Label30
        '
        Me.Label30.Height = 0.16!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.933001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "号"
        Me.Label30.Top = 2.078!
        Me.Label30.Width = 0.199!
        '
        'Label31
        '
        Me.Label31.Height = 0.16!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.182167!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label31.Text = "登録第"
        Me.Label31.Top = 2.078!
        Me.Label31.Width = 0.417!
        '
        'TextBox_代理者_資格_種別
        '
        Me.TextBox_代理者_資格_種別.CanGrow = False
        Me.TextBox_代理者_資格_種別.DataField = "代理者/資格_種別"
        Me.TextBox_代理者_資格_種別.Height = 0.16!
        Me.TextBox_代理者_資格_種別.Left = 2.243!
        Me.TextBox_代理者_資格_種別.MultiLine = False
        Me.TextBox_代理者_資格_種別.Name = "TextBox_代理者_資格_種別"
        Me.TextBox_代理者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_種別.Text = Nothing
        Me.TextBox_代理者_資格_種別.Top = 2.078!
        Me.TextBox_代理者_資格_種別.Width = 0.468!
        '
        'Label32
        '
        Me.Label32.Height = 0.16!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.955165!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "（"
        Me.Label32.Top = 2.078!
        Me.Label32.Width = 0.2!
        '
        'Label209
        '
        Me.Label209.Height = 0.16!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 5.02!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label209.Text = "）"
        Me.Label209.Top = 2.078!
        Me.Label209.Width = 0.161!
        '
        'Label210
        '
        Me.Label210.Height = 0.16!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.731!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label210.Text = "）建築士事務所"
        Me.Label210.Top = 2.390005!
        Me.Label210.Width = 1.224!
        '
        'TextBox_代理者_建築士事務所名_種別
        '
        Me.TextBox_代理者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_種別.DataField = "代理者/建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Height = 0.16!
        Me.TextBox_代理者_建築士事務所名_種別.Left = 2.242835!
        Me.TextBox_代理者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_種別.Name = "TextBox_代理者_建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_種別.Top = 2.390005!
        Me.TextBox_代理者_建築士事務所名_種別.Width = 0.468!
        '
        'Label211
        '
        Me.Label211.Height = 0.16!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.955!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label211.Text = "（"
        Me.Label211.Top = 2.390005!
        Me.Label211.Width = 0.2!
        '
        'Label212
        '
        Me.Label212.Height = 0.16!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.790835!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label212.Text = "）"
        Me.Label212.Top = 2.390002!
        Me.Label212.Width = 0.142!
        '
        'Label206
        '
        Me.Label206.Height = 0.16!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 2.063165!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label206.Text = "（"
        Me.Label206.Top = 2.078004!
        Me.Label206.Width = 0.2!
        '
        'Label207
        '
        Me.Label207.Height = 0.16!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 2.063!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label207.Text = "（"
        Me.Label207.Top = 2.390005!
        Me.Label207.Width = 0.2!
        '
        'Label10
        '
        Me.Label10.Height = 0.18!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.719!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label10.Text = "【ｲ．確認済証番号】"
        Me.Label10.Top = 3.643!
        Me.Label10.Width = 1.544!
        '
        'Label18
        '
        Me.Label18.Height = 0.18!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.718631!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label18.Text = "【ﾛ．確認済証交付年月日】"
        Me.Label18.Top = 3.823!
        Me.Label18.Width = 1.544!
        '
        'Label3
        '
        Me.Label3.Height = 0.18!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.718631!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【ﾊ．確認済証交付者】"
        Me.Label3.Top = 4.002998!
        Me.Label3.Width = 1.544!
        '
        'TextBox_確認済証番号
        '
        Me.TextBox_確認済証番号.CanGrow = False
        Me.TextBox_確認済証番号.DataField = "建築確認/確認済証番号"
        Me.TextBox_確認済証番号.Height = 0.18!
        Me.TextBox_確認済証番号.Left = 2.289369!
        Me.TextBox_確認済証番号.MultiLine = False
        Me.TextBox_確認済証番号.Name = "TextBox_確認済証番号"
        Me.TextBox_確認済証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証番号.Text = Nothing
        Me.TextBox_確認済証番号.Top = 3.642873!
        Me.TextBox_確認済証番号.Width = 5.582631!
        '
        'TextBox_確認済証交付年月日
        '
        Me.TextBox_確認済証交付年月日.CanGrow = False
        Me.TextBox_確認済証交付年月日.DataField = "建築確認/確認済証交付年月日"
        Me.TextBox_確認済証交付年月日.Height = 0.18!
        Me.TextBox_確認済証交付年月日.Left = 2.289!
        Me.TextBox_確認済証交付年月日.MultiLine = False
        Me.TextBox_確認済証交付年月日.Name = "TextBox_確認済証交付年月日"
        Me.TextBox_確認済証交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付年月日.Text = Nothing
        Me.TextBox_確認済証交付年月日.Top = 3.823!
        Me.TextBox_確認済証交付年月日.Width = 1.695001!
        '
        'TextBox_確認済証交付者
        '
        Me.TextBox_確認済証交付者.CanGrow = False
        Me.TextBox_確認済証交付者.DataField = "建築確認/確認済証交付者"
        Me.TextBox_確認済証交付者.Height = 0.2660002!
        Me.TextBox_確認済証交付者.Left = 2.289!
        Me.TextBox_確認済証交付者.Name = "TextBox_確認済証交付者"
        Me.TextBox_確認済証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付者.Text = Nothing
        Me.TextBox_確認済証交付者.Top = 4.002998!
        Me.TextBox_確認済証交付者.Width = 5.582631!
        '
        'Label60
        '
        Me.Label60.Height = 0.16!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.6219999!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label60.Text = "【6.仮使用の用途】"
        Me.Label60.Top = 6.369001!
        Me.Label60.Width = 1.191!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.623!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 6.779!
        Me.Line9.Width = 7.279532!
        Me.Line9.X1 = 0.623!
        Me.Line9.X2 = 7.902532!
        Me.Line9.Y1 = 6.779!
        Me.Line9.Y2 = 6.779!
        '
        'TextBox_仮使用の用途
        '
        Me.TextBox_仮使用の用途.CanGrow = False
        Me.TextBox_仮使用の用途.DataField = "仮使用の用途"
        Me.TextBox_仮使用の用途.Height = 0.16!
        Me.TextBox_仮使用の用途.Left = 0.7780001!
        Me.TextBox_仮使用の用途.Name = "TextBox_仮使用の用途"
        Me.TextBox_仮使用の用途.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_仮使用の用途.Text = Nothing
        Me.TextBox_仮使用の用途.Top = 6.529!
        Me.TextBox_仮使用の用途.Width = 7.115!
        '
        'Label9
        '
        Me.Label9.Height = 0.1599894!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.622!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label9.Text = "【5.設置する建築物又は工作物】"
        Me.Label9.Top = 5.451!
        Me.Label9.Width = 2.251502!
        '
        'Label16
        '
        Me.Label16.Height = 0.1599989!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.701!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "【ｲ.所在地】"
        Me.Label16.Top = 5.611001!
        Me.Label16.Width = 0.855!
        '
        'Label17
        '
        Me.Label17.Height = 0.1599989!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾛ.名称のﾌﾘｶﾞﾅ】"
        Me.Label17.Top = 5.868!
        Me.Label17.Width = 1.252999!
        '
        'Label33
        '
        Me.Label33.Height = 0.1599989!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.6995007!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = "【ﾊ.名　称】"
        Me.Label33.Top = 6.017502!
        Me.Label33.Width = 0.855!
        '
        'TextBox_設置する建築物又は工作物_名称
        '
        Me.TextBox_設置する建築物又は工作物_名称.CanGrow = False
        Me.TextBox_設置する建築物又は工作物_名称.DataField = "設置する建築物又は工作物/名称"
        Me.TextBox_設置する建築物又は工作物_名称.Height = 0.1599989!
        Me.TextBox_設置する建築物又は工作物_名称.Left = 2.063!
        Me.TextBox_設置する建築物又は工作物_名称.MultiLine = False
        Me.TextBox_設置する建築物又は工作物_名称.Name = "TextBox_設置する建築物又は工作物_名称"
        Me.TextBox_設置する建築物又は工作物_名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置する建築物又は工作物_名称.Text = Nothing
        Me.TextBox_設置する建築物又は工作物_名称.Top = 6.018!
        Me.TextBox_設置する建築物又は工作物_名称.Width = 5.809!
        '
        'TextBox_設置する建築物又は工作物_名称のフリガナ
        '
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.CanGrow = False
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.DataField = "設置する建築物又は工作物/名称のフリガナ"
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Height = 0.1599989!
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Left = 2.063!
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.MultiLine = False
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Name = "TextBox_設置する建築物又は工作物_名称のフリガナ"
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Text = Nothing
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Top = 5.868!
        Me.TextBox_設置する建築物又は工作物_名称のフリガナ.Width = 5.809!
        '
        'TextBox_設置する建築物又は工作物_所在地
        '
        Me.TextBox_設置する建築物又は工作物_所在地.CanGrow = False
        Me.TextBox_設置する建築物又は工作物_所在地.Height = 0.2470031!
        Me.TextBox_設置する建築物又は工作物_所在地.Left = 2.063!
        Me.TextBox_設置する建築物又は工作物_所在地.Name = "TextBox_設置する建築物又は工作物_所在地"
        Me.TextBox_設置する建築物又は工作物_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設置する建築物又は工作物_所在地.Text = Nothing
        Me.TextBox_設置する建築物又は工作物_所在地.Top = 5.610501!
        Me.TextBox_設置する建築物又は工作物_所在地.Width = 5.809!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.623!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.372!
        Me.Line8.Width = 7.279535!
        Me.Line8.X1 = 0.623!
        Me.Line8.X2 = 7.902535!
        Me.Line8.Y1 = 4.372!
        Me.Line8.Y2 = 4.372!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.623!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 5.357!
        Me.Line18.Width = 7.279535!
        Me.Line18.X1 = 0.623!
        Me.Line18.X2 = 7.902535!
        Me.Line18.Y1 = 5.357!
        Me.Line18.Y2 = 5.357!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 0.6229999!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 6.267001!
        Me.Line21.Width = 7.279535!
        Me.Line21.X1 = 0.6229999!
        Me.Line21.X2 = 7.902535!
        Me.Line21.Y1 = 6.267001!
        Me.Line21.Y2 = 6.267001!
        '
        'TextBox_申請の理由
        '
        Me.TextBox_申請の理由.CanGrow = False
        Me.TextBox_申請の理由.DataField = "申請の理由"
        Me.TextBox_申請の理由.Height = 0.59!
        Me.TextBox_申請の理由.Left = 1.985!
        Me.TextBox_申請の理由.Name = "TextBox_申請の理由"
        Me.TextBox_申請の理由.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_申請の理由.Tag = ""
        Me.TextBox_申請の理由.Text = Nothing
        Me.TextBox_申請の理由.Top = 7.561!
        Me.TextBox_申請の理由.Width = 5.918!
        '
        'Label19
        '
        Me.Label19.Height = 0.16!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.622!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label19.Text = "【9.申請の理由】"
        Me.Label19.Top = 7.452!
        Me.Label19.Width = 1.135!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考"
        Me.TextBox_備考.Height = 0.366!
        Me.TextBox_備考.Left = 1.985!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 8.375!
        Me.TextBox_備考.Width = 5.918!
        '
        'Label35
        '
        Me.Label35.Height = 0.16!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.6230001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label35.Text = "【10.備　　考】"
        Me.Label35.Top = 8.312!
        Me.Label35.Width = 1.0!
        '
        'Label36
        '
        Me.Label36.Height = 0.16!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.719!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label36.Text = "【ｲ．地名地番】"
        Me.Label36.Top = 4.638!
        Me.Label36.Width = 0.9990001!
        '
        'TextBox_敷地の位置_地名地番
        '
        Me.TextBox_敷地の位置_地名地番.CanGrow = False
        Me.TextBox_敷地の位置_地名地番.DataField = "敷地の位置/地名地番"
        Me.TextBox_敷地の位置_地名地番.Height = 0.3622046!
        Me.TextBox_敷地の位置_地名地番.Left = 2.063!
        Me.TextBox_敷地の位置_地名地番.Name = "TextBox_敷地の位置_地名地番"
        Me.TextBox_敷地の位置_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の位置_地名地番.Text = Nothing
        Me.TextBox_敷地の位置_地名地番.Top = 4.638!
        Me.TextBox_敷地の位置_地名地番.Width = 5.809!
        '
        'Label37
        '
        Me.Label37.Height = 0.16!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.719!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label37.Text = "【ﾛ．住居表示】"
        Me.Label37.Top = 5.0!
        Me.Label37.Width = 1.001!
        '
        'TextBox_敷地の位置_住居表示
        '
        Me.TextBox_敷地の位置_住居表示.CanGrow = False
        Me.TextBox_敷地の位置_住居表示.DataField = "敷地の位置/住居表示"
        Me.TextBox_敷地の位置_住居表示.Height = 0.2579999!
        Me.TextBox_敷地の位置_住居表示.Left = 2.063!
        Me.TextBox_敷地の位置_住居表示.Name = "TextBox_敷地の位置_住居表示"
        Me.TextBox_敷地の位置_住居表示.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の位置_住居表示.Text = Nothing
        Me.TextBox_敷地の位置_住居表示.Top = 5.000102!
        Me.TextBox_敷地の位置_住居表示.Width = 5.809!
        '
        'Label38
        '
        Me.Label38.Height = 0.176!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.6230001!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label38.Text = "【4.敷地の位置】"
        Me.Label38.Top = 4.462!
        Me.Label38.Width = 1.085!
        '
        'Label34
        '
        Me.Label34.Height = 0.16!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.622!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【8.仮使用期間】"
        Me.Label34.Top = 7.162!
        Me.Label34.Width = 1.135!
        '
        'TextBox_仮使用期間_仮使用開始日
        '
        Me.TextBox_仮使用期間_仮使用開始日.CanGrow = False
        Me.TextBox_仮使用期間_仮使用開始日.Height = 0.16!
        Me.TextBox_仮使用期間_仮使用開始日.Left = 2.041!
        Me.TextBox_仮使用期間_仮使用開始日.MultiLine = False
        Me.TextBox_仮使用期間_仮使用開始日.Name = "TextBox_仮使用期間_仮使用開始日"
        Me.TextBox_仮使用期間_仮使用開始日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用期間_仮使用開始日.Text = Nothing
        Me.TextBox_仮使用期間_仮使用開始日.Top = 7.162!
        Me.TextBox_仮使用期間_仮使用開始日.Width = 1.646!
        '
        'TextBox_仮使用期間_仮使用終了日
        '
        Me.TextBox_仮使用期間_仮使用終了日.CanGrow = False
        Me.TextBox_仮使用期間_仮使用終了日.Height = 0.16!
        Me.TextBox_仮使用期間_仮使用終了日.Left = 4.002!
        Me.TextBox_仮使用期間_仮使用終了日.MultiLine = False
        Me.TextBox_仮使用期間_仮使用終了日.Name = "TextBox_仮使用期間_仮使用終了日"
        Me.TextBox_仮使用期間_仮使用終了日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用期間_仮使用終了日.Text = Nothing
        Me.TextBox_仮使用期間_仮使用終了日.Top = 7.162!
        Me.TextBox_仮使用期間_仮使用終了日.Width = 1.646!
        '
        'Label39
        '
        Me.Label39.Height = 0.16!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.687!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label39.Text = "から"
        Me.Label39.Top = 7.162!
        Me.Label39.Width = 0.3150001!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.648!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label40.Text = "まで"
        Me.Label40.Top = 7.162!
        Me.Label40.Width = 0.3150001!
        '
        'Line23
        '
        Me.Line23.Height = 0!
        Me.Line23.Left = 0.623!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 7.391!
        Me.Line23.Width = 7.279535!
        Me.Line23.X1 = 0.623!
        Me.Line23.X2 = 7.902535!
        Me.Line23.Y1 = 7.391!
        Me.Line23.Y2 = 7.391!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.6230001!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 8.207001!
        Me.Line3.Width = 7.251194!
        Me.Line3.X1 = 0.6230001!
        Me.Line3.X2 = 7.874194!
        Me.Line3.Y1 = 8.207001!
        Me.Line3.Y2 = 8.207001!
        '
        'Label11
        '
        Me.Label11.Height = 0.16!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.622!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-set: 128"
        Me.Label11.Text = "【7.工事完了予定年月日】"
        Me.Label11.Top = 6.852!
        Me.Label11.Width = 1.419!
        '
        'TextBox_工事完了予定年月日
        '
        Me.TextBox_工事完了予定年月日.CanGrow = False
        Me.TextBox_工事完了予定年月日.DataField = "工事完了予定年月日"
        Me.TextBox_工事完了予定年月日.Height = 0.16!
        Me.TextBox_工事完了予定年月日.Left = 2.041!
        Me.TextBox_工事完了予定年月日.MultiLine = False
        Me.TextBox_工事完了予定年月日.Name = "TextBox_工事完了予定年月日"
        Me.TextBox_工事完了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事完了予定年月日.Text = Nothing
        Me.TextBox_工事完了予定年月日.Top = 6.852!
        Me.TextBox_工事完了予定年月日.Width = 1.646!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.623!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 7.086!
        Me.Line6.Width = 7.279535!
        Me.Line6.X1 = 0.623!
        Me.Line6.X2 = 7.902535!
        Me.Line6.Y1 = 7.086!
        Me.Line6.Y2 = 7.086!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        '仮使用認定申請書_第2面
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_設置者又は築造主_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_設置者又は築造主_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_設置者又は築造主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_設置者又は築造主_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_設置者又は築造主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設置する建築物又は工作物_名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設置する建築物又は工作物_名称のフリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設置する建築物又は工作物_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請の理由, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用期間_仮使用開始日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用期間_仮使用終了日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
