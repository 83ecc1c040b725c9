Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 計画変更通知書_昇降機_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_申請書様式1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_計画変更_確認済証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画変更_確認済証交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画変更_確認済証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画変更_計画変更の概要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents ReportInfo_印刷日時 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox_検査機関名_申請書様式2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画通知番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_受付欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_確認番号欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_確認済証接頭語2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_受付欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認番号欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(計画変更通知書_昇降機_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_申請書様式1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_計画変更_確認済証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画変更_確認済証交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画変更_確認済証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画変更_計画変更の概要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ReportInfo_印刷日時 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox_検査機関名_申請書様式2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画通知番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_確認番号欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_確認済証接頭語2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_受付欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認番号欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_申請書様式1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画変更_確認済証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画変更_確認済証交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画変更_確認済証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画変更_計画変更の概要, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_申請書様式2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画通知番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport_申請者, Me.Label2, Me.Label3, Me.TextBox_申請日, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_発行者名, Me.TextBox_検査機関名_申請書様式1, Me.TextBox_検査機関名_記載内容, Me.Label1, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.TextBox_計画変更_確認済証番号, Me.TextBox_計画変更_確認済証交付年月日, Me.TextBox_計画変更_確認済証交付者, Me.TextBox_計画変更_計画変更の概要, Me.Label22, Me.Label23, Me.Shape_余白上, Me.Shape_余白下, Me.ReportInfo_印刷日時, Me.TextBox_検査機関名_申請書様式2, Me.TextBox_計画通知番号, Me.Label12, Me.Label14, Me.Label15, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_確認番号欄_日付, Me.Label20, Me.Label21, Me.TextBox_検査機関名_確認済証接頭語2, Me.TextBox_検査機関名_確認済証接頭語1, Me.Label8, Me.Label9, Me.TextBox_受付欄_日付_元号, Me.TextBox_確認番号欄_日付_元号})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 2.78!
        Me.SubReport_申請者.Left = 0!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 2.913386!
        Me.SubReport_申請者.Width = 8.268!
        '
        'Label2
        '
        Me.Label2.Height = 0.2755905!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 14pt; font-weight: bold; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label2.Text = " 計画変更通知書（昇降機）"
        Me.Label2.Top = 1.141732!
        Me.Label2.Width = 7.283465!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label3.Text = "（第一面）"
        Me.Label3.Top = 1.496063!
        Me.Label3.Width = 7.283465!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.1968504!
        Me.TextBox_申請日.Left = 5.11811!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 2.968504!
        Me.TextBox_申請日.Width = 2.362205!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.CanGrow = False
        Me.TextBox_検査機関名_機関名.Height = 0.1968504!
        Me.TextBox_検査機関名_機関名.Left = 0.8661417!
        Me.TextBox_検査機関名_機関名.MultiLine = False
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "見本検査株式会社"
        Me.TextBox_検査機関名_機関名.Top = 2.322835!
        Me.TextBox_検査機関名_機関名.Width = 6.929134!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.CanGrow = False
        Me.TextBox_検査機関名_発行者名.Height = 0.1968504!
        Me.TextBox_検査機関名_発行者名.Left = 1.181102!
        Me.TextBox_検査機関名_発行者名.MultiLine = False
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.OutputFormat = resources.GetString("TextBox_検査機関名_発行者名.OutputFormat")
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = "代表取締役　　見本　太郎"
        Me.TextBox_検査機関名_発行者名.Top = 2.519685!
        Me.TextBox_検査機関名_発行者名.Width = 6.614173!
        '
        'TextBox_検査機関名_申請書様式1
        '
        Me.TextBox_検査機関名_申請書様式1.Height = 0.2755905!
        Me.TextBox_検査機関名_申請書様式1.Left = 0.5905512!
        Me.TextBox_検査機関名_申請書様式1.Name = "TextBox_検査機関名_申請書様式1"
        Me.TextBox_検査機関名_申請書様式1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_申請書様式1.Text = "第四十二号の八様式（第八条の二の五関係）（昇降機用）（Ａ４）"
        Me.TextBox_検査機関名_申請書様式1.Top = 0.3937008!
        Me.TextBox_検査機関名_申請書様式1.Width = 7.283465!
        '
        'TextBox_検査機関名_記載内容
        '
        Me.TextBox_検査機関名_記載内容.CanGrow = False
        Me.TextBox_検査機関名_記載内容.Height = 0.3937008!
        Me.TextBox_検査機関名_記載内容.Left = 0.7086614!
        Me.TextBox_検査機関名_記載内容.Name = "TextBox_検査機関名_記載内容"
        Me.TextBox_検査機関名_記載内容.OutputFormat = resources.GetString("TextBox_検査機関名_記載内容.OutputFormat")
        Me.TextBox_検査機関名_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査機関名_記載内容.Text = "　建築基準法第87条の４において準用する同法第18条第２項又は第４項の規定により計画の変更を通知します。"
        Me.TextBox_検査機関名_記載内容.Top = 1.850394!
        Me.TextBox_検査機関名_記載内容.Width = 7.086614!
        '
        'Label1
        '
        Me.Label1.Height = 0.1897636!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5905512!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label1.Text = "【計画変更する昇降機の直前の審査】"
        Me.Label1.Top = 6.300394!
        Me.Label1.Width = 2.761!
        '
        'Label4
        '
        Me.Label4.Height = 0.1897636!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.789!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label4.Text = "【確認済証番号】"
        Me.Label4.Top = 6.500446!
        Me.Label4.Width = 1.667!
        '
        'Label5
        '
        Me.Label5.Height = 0.1897636!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.789!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label5.Text = "【確認済証交付年月日】"
        Me.Label5.Top = 6.69021!
        Me.Label5.Width = 1.667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1897636!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7889609!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label6.Text = "【確認済証交付者】"
        Me.Label6.Top = 6.879974!
        Me.Label6.Width = 1.667!
        '
        'Label7
        '
        Me.Label7.Height = 0.2000003!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7889685!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label7.Text = "【計画変更の概要】"
        Me.Label7.Top = 7.174067!
        Me.Label7.Width = 1.667!
        '
        'TextBox_計画変更_確認済証番号
        '
        Me.TextBox_計画変更_確認済証番号.CanGrow = False
        Me.TextBox_計画変更_確認済証番号.DataField = "計画変更/確認済証番号"
        Me.TextBox_計画変更_確認済証番号.Height = 0.1897635!
        Me.TextBox_計画変更_確認済証番号.Left = 2.456!
        Me.TextBox_計画変更_確認済証番号.MultiLine = False
        Me.TextBox_計画変更_確認済証番号.Name = "TextBox_計画変更_確認済証番号"
        Me.TextBox_計画変更_確認済証番号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_計画変更_確認済証番号.Text = Nothing
        Me.TextBox_計画変更_確認済証番号.Top = 6.500446!
        Me.TextBox_計画変更_確認済証番号.Width = 4.72441!
        '
        'TextBox_計画変更_確認済証交付年月日
        '
        Me.TextBox_計画変更_確認済証交付年月日.CanGrow = False
        Me.TextBox_計画変更_確認済証交付年月日.Height = 0.1897635!
        Me.TextBox_計画変更_確認済証交付年月日.Left = 2.456!
        Me.TextBox_計画変更_確認済証交付年月日.MultiLine = False
        Me.TextBox_計画変更_確認済証交付年月日.Name = "TextBox_計画変更_確認済証交付年月日"
        Me.TextBox_計画変更_確認済証交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_計画変更_確認済証交付年月日.Text = Nothing
        Me.TextBox_計画変更_確認済証交付年月日.Top = 6.690211!
        Me.TextBox_計画変更_確認済証交付年月日.Width = 4.72441!
        '
        'TextBox_計画変更_確認済証交付者
        '
        Me.TextBox_計画変更_確認済証交付者.CanGrow = False
        Me.TextBox_計画変更_確認済証交付者.Height = 0.2940945!
        Me.TextBox_計画変更_確認済証交付者.Left = 2.455961!
        Me.TextBox_計画変更_確認済証交付者.Name = "TextBox_計画変更_確認済証交付者"
        Me.TextBox_計画変更_確認済証交付者.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_計画変更_確認済証交付者.Text = Nothing
        Me.TextBox_計画変更_確認済証交付者.Top = 6.879974!
        Me.TextBox_計画変更_確認済証交付者.Width = 5.418465!
        '
        'TextBox_計画変更_計画変更の概要
        '
        Me.TextBox_計画変更_計画変更の概要.CanGrow = False
        Me.TextBox_計画変更_計画変更の概要.DataField = "計画変更/計画変更の概要"
        Me.TextBox_計画変更_計画変更の概要.Height = 0.5269998!
        Me.TextBox_計画変更_計画変更の概要.Left = 0.8619684!
        Me.TextBox_計画変更_計画変更の概要.LineSpacing = 2.0!
        Me.TextBox_計画変更_計画変更の概要.Name = "TextBox_計画変更_計画変更の概要"
        Me.TextBox_計画変更_計画変更の概要.Style = "font-family: ＭＳ 明朝; font-size: 10pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_計画変更_計画変更の概要.Text = Nothing
        Me.TextBox_計画変更_計画変更の概要.Top = 7.374065!
        Me.TextBox_計画変更_計画変更の概要.Width = 7.012465!
        '
        'Label22
        '
        Me.Label22.Height = 0.1574803!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.5905512!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 9pt; ddo-char-set: 1"
        Me.Label22.Text = "（注意）"
        Me.Label22.Top = 10.54331!
        Me.Label22.Width = 0.8661417!
        '
        'Label23
        '
        Me.Label23.Height = 0.1574803!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.7086614!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 9pt; ddo-char-set: 1"
        Me.Label23.Text = "別記第９号様式（昇降機用）の（注意）に準じて記入してください。"
        Me.Label23.Top = 10.72835!
        Me.Label23.Width = 7.165355!
        '
        'Shape_余白上
        '
        Me.Shape_余白上.Height = 0.3937007!
        Me.Shape_余白上.Left = 0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905511!
        '
        'Shape_余白下
        '
        Me.Shape_余白下.Height = 0.3937007!
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!), Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 11.22047!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937007!
        '
        'ReportInfo_印刷日時
        '
        Me.ReportInfo_印刷日時.FormatString = "{RunDateTime:yyyyMMddHHmm}"
        Me.ReportInfo_印刷日時.Height = 0.2!
        Me.ReportInfo_印刷日時.Left = 0.6299213!
        Me.ReportInfo_印刷日時.Name = "ReportInfo_印刷日時"
        Me.ReportInfo_印刷日時.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 1"
        Me.ReportInfo_印刷日時.Top = 11.08661!
        Me.ReportInfo_印刷日時.Width = 1.0!
        '
        'TextBox_検査機関名_申請書様式2
        '
        Me.TextBox_検査機関名_申請書様式2.Height = 0.2755906!
        Me.TextBox_検査機関名_申請書様式2.Left = 0.5905512!
        Me.TextBox_検査機関名_申請書様式2.Name = "TextBox_検査機関名_申請書様式2"
        Me.TextBox_検査機関名_申請書様式2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_申請書様式2.Text = "建築基準法第87条の４において準用する同法第18条第２項又は第４項の規定による"
        Me.TextBox_検査機関名_申請書様式2.Top = 0.8661417!
        Me.TextBox_検査機関名_申請書様式2.Width = 7.283465!
        '
        'TextBox_計画通知番号
        '
        Me.TextBox_計画通知番号.CanGrow = False
        Me.TextBox_計画通知番号.DataField = "計画通知番号"
        Me.TextBox_計画通知番号.Height = 0.1968504!
        Me.TextBox_計画通知番号.Left = 3.128347!
        Me.TextBox_計画通知番号.MultiLine = False
        Me.TextBox_計画通知番号.Name = "TextBox_計画通知番号"
        Me.TextBox_計画通知番号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_計画通知番号.Text = Nothing
        Me.TextBox_計画通知番号.Top = 2.740158!
        Me.TextBox_計画通知番号.Width = 4.351969!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.3830709!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5877953!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label12.Text = "※受付欄"
        Me.Label12.Top = 8.515135!
        Me.Label12.Width = 2.461024!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3830709!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.049212!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label14.Text = "※決裁欄"
        Me.Label14.Top = 8.515135!
        Me.Label14.Width = 2.361811!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.3830004!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.411031!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label15.Text = "※確認番号欄"
        Me.Label15.Top = 8.515135!
        Me.Label15.Width = 2.461024!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.7767715!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5877954!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_受付欄_日付.Top = 8.898127!
        Me.Label_受付欄_日付.Width = 2.461024!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.3830004!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5877953!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label17.Text = "第 　　　　　　　　　　　号"
        Me.Label17.Top = 9.67103!
        Me.Label17.Width = 2.461024!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.3830004!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5877953!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label18.Text = "　 係員氏名"
        Me.Label18.Top = 10.05489!
        Me.Label18.Width = 2.461024!
        '
        'Label_確認番号欄_日付
        '
        Me.Label_確認番号欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Height = 0.7767715!
        Me.Label_確認番号欄_日付.HyperLink = Nothing
        Me.Label_確認番号欄_日付.Left = 5.411031!
        Me.Label_確認番号欄_日付.Name = "Label_確認番号欄_日付"
        Me.Label_確認番号欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label_確認番号欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_確認番号欄_日付.Top = 8.898127!
        Me.Label_確認番号欄_日付.Width = 2.461024!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3830004!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.411031!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label20.Text = "第 　　　　　　　　　　　号"
        Me.Label20.Top = 9.67103!
        Me.Label20.Width = 2.461024!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3830004!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.411031!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label21.Text = "　 係員氏名"
        Me.Label21.Top = 10.05489!
        Me.Label21.Width = 2.461024!
        '
        'TextBox_検査機関名_確認済証接頭語2
        '
        Me.TextBox_検査機関名_確認済証接頭語2.Height = 0.3830709!
        Me.TextBox_検査機関名_確認済証接頭語2.Left = 5.88347!
        Me.TextBox_検査機関名_確認済証接頭語2.Name = "TextBox_検査機関名_確認済証接頭語2"
        Me.TextBox_検査機関名_確認済証接頭語2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語2.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語2.Top = 9.67103!
        Me.TextBox_検査機関名_確認済証接頭語2.Width = 0.5308495!
        '
        'TextBox_検査機関名_確認済証接頭語1
        '
        Me.TextBox_検査機関名_確認済証接頭語1.Height = 0.3830709!
        Me.TextBox_検査機関名_確認済証接頭語1.Left = 1.069291!
        Me.TextBox_検査機関名_確認済証接頭語1.Name = "TextBox_検査機関名_確認済証接頭語1"
        Me.TextBox_検査機関名_確認済証接頭語1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語1.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語1.Top = 9.67103!
        Me.TextBox_検査機関名_確認済証接頭語1.Width = 0.5308492!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 1.540551!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.049212!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label8.Text = ""
        Me.Label8.Top = 8.898197!
        Me.Label8.Width = 2.361811!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.475!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.5877953!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label9.Text = " ※手数料欄"
        Me.Label9.Top = 8.040552!
        Me.Label9.Width = 7.284!
        '
        'TextBox_受付欄_日付_元号
        '
        Me.TextBox_受付欄_日付_元号.Height = 0.7767715!
        Me.TextBox_受付欄_日付_元号.Left = 0.8302438!
        Me.TextBox_受付欄_日付_元号.Name = "TextBox_受付欄_日付_元号"
        Me.TextBox_受付欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_受付欄_日付_元号.Text = Nothing
        Me.TextBox_受付欄_日付_元号.Top = 8.897635!
        Me.TextBox_受付欄_日付_元号.Width = 0.5308492!
        '
        'TextBox_確認番号欄_日付_元号
        '
        Me.TextBox_確認番号欄_日付_元号.Height = 0.7767715!
        Me.TextBox_確認番号欄_日付_元号.Left = 5.65225!
        Me.TextBox_確認番号欄_日付_元号.Name = "TextBox_確認番号欄_日付_元号"
        Me.TextBox_確認番号欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_確認番号欄_日付_元号.Text = Nothing
        Me.TextBox_確認番号欄_日付_元号.Top = 8.897635!
        Me.TextBox_確認番号欄_日付_元号.Width = 0.5308492!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        '計画変更通知書_昇降機_第1面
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
        Me.PrintWidth = 8.268!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_申請書様式1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画変更_確認済証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画変更_確認済証交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画変更_確認済証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画変更_計画変更の概要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_申請書様式2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画通知番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
