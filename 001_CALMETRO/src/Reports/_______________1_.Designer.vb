Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 仮使用認定申請書_計画通知_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows Form デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_受付欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_認定番号_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_工作物_昇降機 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_仮使用認定申請書_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_受付欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_認定番号_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_計画通知番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(仮使用認定申請書_計画通知_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_認定番号_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_受付欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_認定番号_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_計画通知番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_認定番号_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_仮使用認定申請書_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_認定番号_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_計画通知番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport_申請者, Me.Label10, Me.Label2, Me.Label3, Me.Label12, Me.Label14, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_認定番号_日付_元号, Me.Label20, Me.Label21, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_発行者名, Me.TextBox_申請日, Me.Line1, Me.Label9, Me.Label15, Me.Label22, Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式, Me.TextBox_仮使用の認定を申請する建築物等_建築物, Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機, Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機, Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項, Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外, Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項, Me.Label30, Me.Label28, Me.Label29, Me.Label27, Me.Label26, Me.Label1, Me.TextBox_検査機関名_仮使用認定申請書_記載内容, Me.TextBox_検査機関名_確認済証接頭語2, Me.TextBox_検査機関名_確認済証接頭語1, Me.Shape_余白上, Me.Shape_余白下, Me.Label4, Me.Label5, Me.TextBox_受付欄_日付_元号, Me.TextBox_認定番号_日付_元号, Me.TextBox_計画通知番号, Me.Label7, Me.Label23, Me.Label24})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 1.593701!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.672835!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label10.Text = ""
        Me.Label10.Top = 8.435433!
        Me.Label10.Width = 1.2!
        '
        'Label2
        '
        Me.Label2.Height = 0.262!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.164961!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 14pt; font-weight: bold; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label2.Text = "仮 使 用 認 定 申 請 書"
        Me.Label2.Top = 1.406299!
        Me.Label2.Width = 3.937!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.164961!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label3.Text = "（第一面）"
        Me.Label3.Top = 1.965354!
        Me.Label3.Width = 3.937008!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.4!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5808372!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label12.Text = "※受付欄"
        Me.Label12.Top = 8.035434!
        Me.Label12.Width = 2.45!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3999996!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.030835!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label14.Text = "※決裁欄"
        Me.Label14.Top = 8.035434!
        Me.Label14.Width = 1.198866!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.7937008!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5808372!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　 　 　 年 　　　月 　　　日"
        Me.Label_受付欄_日付.Top = 8.435433!
        Me.Label_受付欄_日付.Width = 2.45!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.4!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5808372!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label17.Text = "第 　　　　　    　　　　　　号"
        Me.Label17.Top = 9.229129!
        Me.Label17.Width = 2.45!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.4!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5808372!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label18.Text = " 係員氏名"
        Me.Label18.Top = 9.629124!
        Me.Label18.Width = 2.45!
        '
        'Label_認定番号_日付_元号
        '
        Me.Label_認定番号_日付_元号.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_認定番号_日付_元号.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_認定番号_日付_元号.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_認定番号_日付_元号.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_認定番号_日付_元号.Height = 0.7937008!
        Me.Label_認定番号_日付_元号.HyperLink = Nothing
        Me.Label_認定番号_日付_元号.Left = 4.229836!
        Me.Label_認定番号_日付_元号.Name = "Label_認定番号_日付_元号"
        Me.Label_認定番号_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label_認定番号_日付_元号.Text = "　　 　　  年 　　　月 　　　日"
        Me.Label_認定番号_日付_元号.Top = 8.435433!
        Me.Label_認定番号_日付_元号.Width = 2.443!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.4!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 4.229836!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label20.Text = "第 　　　　      　　  　　　号"
        Me.Label20.Top = 9.229129!
        Me.Label20.Width = 2.443!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.4!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.229836!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label21.Text = " 係員氏名"
        Me.Label21.Top = 9.629124!
        Me.Label21.Width = 2.443!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.CanGrow = False
        Me.TextBox_検査機関名_機関名.Height = 0.2!
        Me.TextBox_検査機関名_機関名.Left = 0.894882!
        Me.TextBox_検査機関名_機関名.MultiLine = False
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "サンプル検査株式会社"
        Me.TextBox_検査機関名_機関名.Top = 3.109055!
        Me.TextBox_検査機関名_機関名.Width = 6.979!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.CanGrow = False
        Me.TextBox_検査機関名_発行者名.Height = 0.1999998!
        Me.TextBox_検査機関名_発行者名.Left = 1.184881!
        Me.TextBox_検査機関名_発行者名.MultiLine = False
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = "代表取締役　　山田　太郎"
        Me.TextBox_検査機関名_発行者名.Top = 3.309059!
        Me.TextBox_検査機関名_発行者名.Width = 6.689!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.1968504!
        Me.TextBox_申請日.Left = 5.0!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 3.842521!
        Me.TextBox_申請日.Width = 2.362205!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.5905522!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 6.971525!
        Me.Line1.Width = 7.283463!
        Me.Line1.X1 = 0.5905522!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 6.971525!
        Me.Line1.Y2 = 6.971525!
        '
        'Label9
        '
        Me.Label9.Height = 0.2000003!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.134!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label9.Text = "【仮使用の認定を申請する建築物等】"
        Me.Label9.Top = 7.111173!
        Me.Label9.Width = 2.667142!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.4!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.672835!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label15.Text = "※特記"
        Me.Label15.Top = 8.035514!
        Me.Label15.Width = 1.2!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.4!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.229836!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label22.Text = "※認定番号"
        Me.Label22.Top = 8.035434!
        Me.Label22.Width = 2.443001!
        '
        'TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式
        '
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.CanGrow = False
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Height = 0.357!
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Left = 1.040961!
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.MultiLine = False
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Name = "TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式"
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Text = "第四十二号の二十一様式（第八条の二の二関係）（Ａ４）"
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Top = 0.6802993!
        Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Width = 6.185!
        '
        'TextBox_仮使用の認定を申請する建築物等_建築物
        '
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Left = 1.541!
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Name = "TextBox_仮使用の認定を申請する建築物等_建築物"
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Top = 7.313674!
        Me.TextBox_仮使用の認定を申請する建築物等_建築物.Width = 0.177!
        '
        'TextBox_仮使用の認定を申請する建築物等_工作物_昇降機
        '
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Left = 4.239!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Name = "TextBox_仮使用の認定を申請する建築物等_工作物_昇降機"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Top = 7.518172!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機.Width = 0.1770001!
        '
        'TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機
        '
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Left = 4.239!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Name = "TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Top = 7.314173!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機.Width = 0.1770001!
        '
        'TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項
        '
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Left = 1.541!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Name = "TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Top = 7.721172!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項.Width = 0.1770001!
        '
        'TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外
        '
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Left = 1.541!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Name = "TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Top = 7.518172!
        Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外.Width = 0.1770001!
        '
        'TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項
        '
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.CanGrow = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Height = 0.2000003!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Left = 4.239!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.MultiLine = False
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Name = "TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Text = "□"
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Top = 7.721172!
        Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項.Width = 0.1770001!
        '
        'Label30
        '
        Me.Label30.Height = 0.2000003!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.707!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label30.Text = "建築設備（昇降機以外）"
        Me.Label30.Top = 7.514173!
        Me.Label30.Width = 2.012001!
        '
        'Label28
        '
        Me.Label28.Height = 0.2000003!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.416006!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label28.Text = "建築設備（昇降機）"
        Me.Label28.Top = 7.310172!
        Me.Label28.Width = 2.012001!
        '
        'Label29
        '
        Me.Label29.Height = 0.2000003!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.718001!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label29.Text = "工作物（法第８８条第１項）"
        Me.Label29.Top = 7.717172!
        Me.Label29.Width = 2.012001!
        '
        'Label27
        '
        Me.Label27.Height = 0.2000003!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.416!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label27.Text = "工作物（昇降機）"
        Me.Label27.Top = 7.514173!
        Me.Label27.Width = 2.012001!
        '
        'Label26
        '
        Me.Label26.Height = 0.2000003!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.707!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label26.Text = "建築物"
        Me.Label26.Top = 7.310172!
        Me.Label26.Width = 2.012001!
        '
        'Label1
        '
        Me.Label1.Height = 0.2000003!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.416!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.Label1.Text = "工作物（法第８８条第２項）"
        Me.Label1.Top = 7.717172!
        Me.Label1.Width = 2.012001!
        '
        'TextBox_検査機関名_仮使用認定申請書_記載内容
        '
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.CanGrow = False
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Height = 0.511811!
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Left = 0.889882!
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Name = "TextBox_検査機関名_仮使用認定申請書_記載内容"
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Text = "　建築基準法第18条第38項第２号（同法第87条の４又は第88条第１項若しくは第２項において準用する場合を含む。）の規定による仮使用の認定を申請します。"
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Top = 2.433071!
        Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Width = 6.530001!
        '
        'TextBox_検査機関名_確認済証接頭語2
        '
        Me.TextBox_検査機関名_確認済証接頭語2.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語2.Height = 0.2700787!
        Me.TextBox_検査機関名_確認済証接頭語2.Left = 4.550838!
        Me.TextBox_検査機関名_確認済証接頭語2.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語2.Name = "TextBox_検査機関名_確認済証接頭語2"
        Me.TextBox_検査機関名_確認済証接頭語2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語2.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語2.Top = 9.290158!
        Me.TextBox_検査機関名_確認済証接頭語2.Width = 0.5100007!
        '
        'TextBox_検査機関名_確認済証接頭語1
        '
        Me.TextBox_検査機関名_確認済証接頭語1.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語1.Height = 0.2700787!
        Me.TextBox_検査機関名_確認済証接頭語1.Left = 0.9118371!
        Me.TextBox_検査機関名_確認済証接頭語1.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語1.Name = "TextBox_検査機関名_確認済証接頭語1"
        Me.TextBox_検査機関名_確認済証接頭語1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語1.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語1.Top = 9.290158!
        Me.TextBox_検査機関名_確認済証接頭語1.Width = 0.5100005!
        '
        'Shape_余白上
        '
        Me.Shape_余白上.Height = 0.3937007!
        Me.Shape_余白上.Left = 0.0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0.0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905511!
        '
        'Shape_余白下
        '
        Me.Shape_余白下.Height = 0.3937007!
        Me.Shape_余白下.Left = 7.874014!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 11.22047!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937007!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 1.593701!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.030835!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label4.Text = ""
        Me.Label4.Top = 8.435433!
        Me.Label4.Width = 1.2!
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 2.78!
        Me.SubReport_申請者.Left = 9.536743E-07!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 4.05229!
        Me.SubReport_申請者.Width = 8.268!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.5905512!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.580837!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top; ddo-char-set: 128"
        Me.Label5.Text = "※条件"
        Me.Label5.Top = 10.02912!
        Me.Label5.Width = 7.293!
        '
        'TextBox_受付欄_日付_元号
        '
        Me.TextBox_受付欄_日付_元号.CanGrow = False
        Me.TextBox_受付欄_日付_元号.Height = 0.7937008!
        Me.TextBox_受付欄_日付_元号.Left = 0.667837!
        Me.TextBox_受付欄_日付_元号.MultiLine = False
        Me.TextBox_受付欄_日付_元号.Name = "TextBox_受付欄_日付_元号"
        Me.TextBox_受付欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_受付欄_日付_元号.Text = Nothing
        Me.TextBox_受付欄_日付_元号.Top = 8.435433!
        Me.TextBox_受付欄_日付_元号.Width = 0.5100006!
        '
        'TextBox_認定番号_日付_元号
        '
        Me.TextBox_認定番号_日付_元号.CanGrow = False
        Me.TextBox_認定番号_日付_元号.Height = 0.7937008!
        Me.TextBox_認定番号_日付_元号.Left = 4.311835!
        Me.TextBox_認定番号_日付_元号.MultiLine = False
        Me.TextBox_認定番号_日付_元号.Name = "TextBox_認定番号_日付_元号"
        Me.TextBox_認定番号_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_認定番号_日付_元号.Text = Nothing
        Me.TextBox_認定番号_日付_元号.Top = 8.435433!
        Me.TextBox_認定番号_日付_元号.Width = 0.5100006!
        '
        'TextBox_計画通知番号
        '
        Me.TextBox_計画通知番号.CanGrow = False
        Me.TextBox_計画通知番号.DataField = "計画通知番号"
        Me.TextBox_計画通知番号.Height = 0.1968504!
        Me.TextBox_計画通知番号.Left = 3.011024!
        Me.TextBox_計画通知番号.MultiLine = False
        Me.TextBox_計画通知番号.Name = "TextBox_計画通知番号"
        Me.TextBox_計画通知番号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_計画通知番号.Text = Nothing
        Me.TextBox_計画通知番号.Top = 3.6063!
        Me.TextBox_計画通知番号.Width = 4.351182!
        '
        'Label7
        '
        Me.Label7.Height = 0.1574803!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.5905512!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 9pt; ddo-char-set: 1"
        Me.Label7.Text = "（注意）"
        Me.Label7.Top = 10.70866!
        Me.Label7.Width = 0.8661417!
        '
        'Label23
        '
        Me.Label23.Height = 0.1574803!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.6299213!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 9pt; ddo-char-set: 1"
        Me.Label23.Text = "１．第２面として別記様式第34号様式の第２面に記載すべき事項を記載した書類を添えてください。"
        Me.Label23.Top = 10.87402!
        Me.Label23.Width = 7.244097!
        '
        'Label24
        '
        Me.Label24.Height = 0.1574803!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.6299213!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 9pt; ddo-char-set: 1"
        Me.Label24.Text = "２．別記様式第34号様式の（注意）に準じて記入してください。"
        Me.Label24.Top = 11.06299!
        Me.Label24.Width = 7.244097!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '仮使用認定申請書_計画通知_第1面
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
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
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_認定番号_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_仮使用認定申請書_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_認定番号_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_計画通知番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
