Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_受付欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_確認番号欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_建築物_確認申請書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_建築物_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_設計者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_設計者_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo_印刷日時 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox_受付欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認番号欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使用しないでください。

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_設計者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_設計者_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_確認番号欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo_印刷日時 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox_受付欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認番号欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_設計者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_設計者_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label_設計者氏名, Me.TextBox_設計者_氏名, Me.Label_設計者_印, Me.TextBox_設計者_会社名, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_確認番号欄_日付, Me.Label20, Me.Label21, Me.TextBox_申請日, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_発行者名, Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式, Me.TextBox_検査機関名_確認申請書_建築物_記載内容, Me.TextBox_検査機関名_確認済証接頭語_2, Me.TextBox_検査機関名_確認済証接頭語_1, Me.Shape_余白上, Me.Shape_余白下, Me.Label5, Me.Label6, Me.SubReport_申請者, Me.Label1, Me.ReportInfo_印刷日時, Me.TextBox_受付欄_日付_元号, Me.TextBox_確認番号欄_日付_元号})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'Label2
        '
        Me.Label2.Height = 0.2795672!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 14pt; font-weight: bold; text-align: center; " & _
            "vertical-align: middle; ddo-char-set: 128"
        Me.Label2.Text = "確 認 申 請 書 （建 築 物）"
        Me.Label2.Top = 1.357087!
        Me.Label2.Width = 7.284646!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label3.Text = "（第一面）"
        Me.Label3.Top = 2.198819!
        Me.Label3.Width = 7.284646!
        '
        'Label_設計者氏名
        '
        Me.Label_設計者氏名.Height = 0.2000003!
        Me.Label_設計者氏名.HyperLink = Nothing
        Me.Label_設計者氏名.Left = 0.5909449!
        Me.Label_設計者氏名.Name = "Label_設計者氏名"
        Me.Label_設計者氏名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set:" & _
            " 128"
        Me.Label_設計者氏名.Text = "設計者氏名"
        Me.Label_設計者氏名.Top = 7.708662!
        Me.Label_設計者氏名.Width = 0.7590551!
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1999998!
        Me.TextBox_設計者_氏名.Left = 1.350394!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle;" & _
            " white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 7.908533!
        Me.TextBox_設計者_氏名.Width = 6.302756!
        '
        'Label_設計者_印
        '
        Me.Label_設計者_印.Height = 0.1999998!
        Me.Label_設計者_印.HyperLink = Nothing
        Me.Label_設計者_印.Left = 7.653394!
        Me.Label_設計者_印.Name = "Label_設計者_印"
        Me.Label_設計者_印.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label_設計者_印.Text = "印"
        Me.Label_設計者_印.Top = 7.908533!
        Me.Label_設計者_印.Visible = False
        Me.Label_設計者_印.Width = 0.1968504!
        '
        'TextBox_設計者_会社名
        '
        Me.TextBox_設計者_会社名.CanGrow = False
        Me.TextBox_設計者_会社名.DataField = "設計者/会社名"
        Me.TextBox_設計者_会社名.Height = 0.1999998!
        Me.TextBox_設計者_会社名.Left = 1.35!
        Me.TextBox_設計者_会社名.MultiLine = False
        Me.TextBox_設計者_会社名.Name = "TextBox_設計者_会社名"
        Me.TextBox_設計者_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle;" & _
            " white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_会社名.Text = Nothing
        Me.TextBox_設計者_会社名.Top = 7.708289!
        Me.TextBox_設計者_会社名.Width = 6.302756!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.4!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5901022!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label12.Text = "※受付欄"
        Me.Label12.Top = 8.913155!
        Me.Label12.Width = 2.105118!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.4!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 2.69522!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label13.Text = "※消防関係同意欄"
        Me.Label13.Top = 8.913155!
        Me.Label13.Width = 1.540551!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3999996!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.236166!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label14.Text = "※決裁欄"
        Me.Label14.Top = 8.913155!
        Me.Label14.Width = 1.532528!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.4!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.768449!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label15.Text = "※確認番号欄"
        Me.Label15.Top = 8.913155!
        Me.Label15.Width = 2.105118!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.7956693!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5901019!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_受付欄_日付.Top = 9.31315!
        Me.Label_受付欄_日付.Width = 2.105118!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.4!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5901024!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label17.Text = "第 　　　　　　　　　　　号"
        Me.Label17.Top = 10.10685!
        Me.Label17.Width = 2.105118!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.4!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5901024!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label18.Text = " 係員氏名"
        Me.Label18.Top = 10.50685!
        Me.Label18.Width = 2.105118!
        '
        'Label_確認番号欄_日付
        '
        Me.Label_確認番号欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Height = 0.7956699!
        Me.Label_確認番号欄_日付.HyperLink = Nothing
        Me.Label_確認番号欄_日付.Left = 5.76863!
        Me.Label_確認番号欄_日付.Name = "Label_確認番号欄_日付"
        Me.Label_確認番号欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label_確認番号欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_確認番号欄_日付.Top = 9.31315!
        Me.Label_確認番号欄_日付.Width = 2.105118!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.4!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.768449!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label20.Text = "第 　　　　　　　　　　　号"
        Me.Label20.Top = 10.10685!
        Me.Label20.Width = 2.105118!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.4!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.768449!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.Label21.Text = " 係員氏名"
        Me.Label21.Top = 10.50685!
        Me.Label21.Width = 2.105118!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.1999998!
        Me.TextBox_申請日.Left = 5.078394!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: mid" & _
            "dle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 4.595516!
        Me.TextBox_申請日.Width = 2.229!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.CanGrow = False
        Me.TextBox_検査機関名_機関名.Height = 0.1999998!
        Me.TextBox_検査機関名_機関名.Left = 0.8743937!
        Me.TextBox_検査機関名_機関名.MultiLine = False
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: " & _
            "nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "サンプル検査機関"
        Me.TextBox_検査機関名_機関名.Top = 4.123517!
        Me.TextBox_検査機関名_機関名.Width = 7.0!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.CanGrow = False
        Me.TextBox_検査機関名_発行者名.Height = 0.1999998!
        Me.TextBox_検査機関名_発行者名.Left = 1.163394!
        Me.TextBox_検査機関名_発行者名.MultiLine = False
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.OutputFormat = resources.GetString("TextBox_検査機関名_発行者名.OutputFormat")
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: " & _
            "nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = "代表取締役　　山田　太郎"
        Me.TextBox_検査機関名_発行者名.Top = 4.323515!
        Me.TextBox_検査機関名_発行者名.Width = 6.711!
        '
        'TextBox_検査機関名_確認申請書_建築物_確認申請書様式
        '
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Height = 0.3565748!
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Left = 1.041134!
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Name = "TextBox_検査機関名_確認申請書_建築物_確認申請書様式"
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: midd" & _
            "le; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Text = "第二号様式（第一条の三、第三条、第三条の三の三関係）（Ａ４）"
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Top = 0.631102!
        Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Width = 6.185449!
        '
        'TextBox_検査機関名_確認申請書_建築物_記載内容
        '
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.CanGrow = False
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Height = 0.5!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Left = 0.8743582!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Name = "TextBox_検査機関名_確認申請書_建築物_記載内容"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.OutputFormat = resources.GetString("TextBox_検査機関名_確認申請書_建築物_記載内容.OutputFormat")
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: in" & _
            "herit; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Text = "　建築基準法第６条第１項又は第６条の２第１項の規定による確認を申請します。この申請書および添付" & _
            "図書に記載の事項は、事実に相違ありません。"
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Top = 2.997242!
        Me.TextBox_検査機関名_確認申請書_建築物_記載内容.Width = 6.519001!
        '
        'TextBox_検査機関名_確認済証接頭語_2
        '
        Me.TextBox_検査機関名_確認済証接頭語_2.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Height = 0.4000006!
        Me.TextBox_検査機関名_確認済証接頭語_2.Left = 6.050339!
        Me.TextBox_検査機関名_確認済証接頭語_2.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Name = "TextBox_検査機関名_確認済証接頭語_2"
        Me.TextBox_検査機関名_確認済証接頭語_2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-justify: auto; vertical-align: mi" & _
            "ddle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_2.Top = 10.10685!
        Me.TextBox_検査機関名_確認済証接頭語_2.Width = 0.5200005!
        '
        'TextBox_検査機関名_確認済証接頭語_1
        '
        Me.TextBox_検査機関名_確認済証接頭語_1.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Height = 0.4000006!
        Me.TextBox_検査機関名_確認済証接頭語_1.Left = 0.8881342!
        Me.TextBox_検査機関名_確認済証接頭語_1.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Name = "TextBox_検査機関名_確認済証接頭語_1"
        Me.TextBox_検査機関名_確認済証接頭語_1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-justify: auto; vertical-align: mi" & _
            "ddle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_1.Top = 10.10685!
        Me.TextBox_検査機関名_確認済証接頭語_1.Width = 0.5200002!
        '
        'Shape_余白上
        '
        Me.Shape_余白上.Height = 0.3937008!
        Me.Shape_余白上.Left = 0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905512!
        '
        'Shape_余白下
        '
        Me.Shape_余白下.Height = 0.3937008!
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 11.22047!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937006!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 1.593701!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.695221!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label5.Text = ""
        Me.Label5.Top = 9.31315!
        Me.Label5.Width = 1.540551!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 1.593701!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.236166!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: mi" & _
            "ddle; ddo-char-set: 128"
        Me.Label6.Text = ""
        Me.Label6.Top = 9.31315!
        Me.Label6.Width = 1.532528!
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 2.78!
        Me.SubReport_申請者.Left = 0.0003937483!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 4.920516!
        Me.SubReport_申請者.Width = 8.268!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.473!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5901023!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top;" & _
            " ddo-char-set: 128"
        Me.Label1.Text = " ※手数料欄"
        Me.Label1.Top = 8.440155!
        Me.Label1.Width = 7.283!
        '
        'ReportInfo_印刷日時
        '
        Me.ReportInfo_印刷日時.FormatString = "{RunDateTime:yyyyMMddHHmm}"
        Me.ReportInfo_印刷日時.Height = 0.2!
        Me.ReportInfo_印刷日時.Left = 0.6298665!
        Me.ReportInfo_印刷日時.Name = "ReportInfo_印刷日時"
        Me.ReportInfo_印刷日時.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 1"
        Me.ReportInfo_印刷日時.Top = 10.98559!
        Me.ReportInfo_印刷日時.Width = 1.0!
        '
        'TextBox_受付欄_日付_元号
        '
        Me.TextBox_受付欄_日付_元号.CanGrow = False
        Me.TextBox_受付欄_日付_元号.Height = 0.7956693!
        Me.TextBox_受付欄_日付_元号.Left = 0.652945!
        Me.TextBox_受付欄_日付_元号.MultiLine = False
        Me.TextBox_受付欄_日付_元号.Name = "TextBox_受付欄_日付_元号"
        Me.TextBox_受付欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-justify: auto; vertical-align: mi" & _
            "ddle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_受付欄_日付_元号.Text = Nothing
        Me.TextBox_受付欄_日付_元号.Top = 9.313!
        Me.TextBox_受付欄_日付_元号.Width = 0.5200002!
        '
        'TextBox_確認番号欄_日付_元号
        '
        Me.TextBox_確認番号欄_日付_元号.CanGrow = False
        Me.TextBox_確認番号欄_日付_元号.Height = 0.7956693!
        Me.TextBox_確認番号欄_日付_元号.Left = 5.828945!
        Me.TextBox_確認番号欄_日付_元号.MultiLine = False
        Me.TextBox_確認番号欄_日付_元号.Name = "TextBox_確認番号欄_日付_元号"
        Me.TextBox_確認番号欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-justify: auto; vertical-align: mi" & _
            "ddle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認番号欄_日付_元号.Text = Nothing
        Me.TextBox_確認番号欄_日付_元号.Top = 9.313!
        Me.TextBox_確認番号欄_日付_元号.Width = 0.5200002!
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
        '確認申請書_建築物_第1面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_設計者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_設計者_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_確認申請書様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
