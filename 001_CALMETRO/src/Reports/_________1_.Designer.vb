Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間検査申請書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャはレポート デザイナで必要です。
    'レポート デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_中間検査合格証欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_工事監理者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_工事監理者_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査を申請する建築物等_建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査を申請する建築物等_工作物_昇降機 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_中間検査申請書_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_受付欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_中間検査合格証欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_中間検査合格証欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_工事監理者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_工事監理者_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査を申請する建築物等_建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査を申請する建築物等_工作物_昇降機, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査を申請する建築物等_建築設備_昇降機, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_中間検査合格証欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label12, Me.Label14, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_中間検査合格証欄_日付, Me.Label20, Me.Label21, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_発行者名, Me.TextBox_申請日, Me.Line1, Me.Label5, Me.Label_工事監理者氏名, Me.TextBox_工事監理者_氏名, Me.Label_工事監理者_印, Me.Line2, Me.Label9, Me.TextBox_検査を申請する建築物等_建築物, Me.TextBox_検査を申請する建築物等_工作物_昇降機, Me.TextBox_検査を申請する建築物等_建築設備_昇降機, Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項, Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外, Me.Label13, Me.Label15, Me.Label22, Me.Label25, Me.TextBox_工事監理者_会社名, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式, Me.TextBox_検査機関名_中間検査申請書_記載内容, Me.TextBox_検査機関名_確認済証接頭語_2, Me.TextBox_検査機関名_確認済証接頭語_1, Me.Shape_余白下, Me.Shape_余白上, Me.Label1, Me.Label4, Me.SubReport_申請者, Me.Label6, Me.TextBox_受付欄_日付_元号, Me.TextBox_中間検査合格証欄_日付_元号})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'Label2
        '
        Me.Label2.Height = 0.262!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.165!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 12.6pt; font-weight: bold; text-align: center; vertical-al" &
    "ign: middle; ddo-char-set: 128"
        Me.Label2.Text = "中 間 検 査 申 請 書"
        Me.Label2.Top = 1.239!
        Me.Label2.Width = 3.937!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.165354!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; text-align: center; vertical-align: middl" &
    "e; ddo-char-set: 128"
        Me.Label3.Text = "（第一面）"
        Me.Label3.Top = 1.807087!
        Me.Label3.Width = 3.937008!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.2700787!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5905512!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label12.Text = "※受付欄"
        Me.Label12.Top = 9.868898!
        Me.Label12.Width = 2.283465!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.2700787!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.874016!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label14.Text = "※検査の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特例欄"
        Me.Label14.Top = 9.868898!
        Me.Label14.Width = 0.9055118!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.5401575!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5905512!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　　　　 年　　　 月　　　 日"
        Me.Label_受付欄_日付.Top = 10.1389!
        Me.Label_受付欄_日付.Width = 2.283465!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.27!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5905512!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label17.Text = "第　　　　　　　　　　　　　　　　号"
        Me.Label17.Top = 10.67914!
        Me.Label17.Width = 2.283465!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.27!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5905512!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: left; vertical-align: middle; d" &
    "do-char-set: 128"
        Me.Label18.Text = " 係員氏名"
        Me.Label18.Top = 10.94882!
        Me.Label18.Width = 2.283465!
        '
        'Label_中間検査合格証欄_日付
        '
        Me.Label_中間検査合格証欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_中間検査合格証欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_中間検査合格証欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_中間検査合格証欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_中間検査合格証欄_日付.Height = 0.5401575!
        Me.Label_中間検査合格証欄_日付.HyperLink = Nothing
        Me.Label_中間検査合格証欄_日付.Left = 5.590551!
        Me.Label_中間検査合格証欄_日付.Name = "Label_中間検査合格証欄_日付"
        Me.Label_中間検査合格証欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label_中間検査合格証欄_日付.Text = "　　　　　 年　　　 月　　　 日"
        Me.Label_中間検査合格証欄_日付.Top = 10.13898!
        Me.Label_中間検査合格証欄_日付.Width = 2.283465!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.27!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.590551!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label20.Text = "第　　　　　　　　　　　　　　　　号"
        Me.Label20.Top = 10.67914!
        Me.Label20.Width = 2.283465!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.27!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.590551!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: left; vertical-align: middle; d" &
    "do-char-set: 128"
        Me.Label21.Text = " 係員氏名"
        Me.Label21.Top = 10.94882!
        Me.Label21.Width = 2.283465!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.CanGrow = False
        Me.TextBox_検査機関名_機関名.Height = 0.2!
        Me.TextBox_検査機関名_機関名.Left = 0.8954488!
        Me.TextBox_検査機関名_機関名.MultiLine = False
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "見本確認検査機関株式会社"
        Me.TextBox_検査機関名_機関名.Top = 3.109922!
        Me.TextBox_検査機関名_機関名.Width = 6.979!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.CanGrow = False
        Me.TextBox_検査機関名_発行者名.Height = 0.2!
        Me.TextBox_検査機関名_発行者名.Left = 1.154449!
        Me.TextBox_検査機関名_発行者名.MultiLine = False
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = "代表取締役　　見本　太郎"
        Me.TextBox_検査機関名_発行者名.Top = 3.309922!
        Me.TextBox_検査機関名_発行者名.Width = 6.72!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.2!
        Me.TextBox_申請日.Left = 5.011449!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; text-align: right; vertical-align: middle;" &
    " white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 3.509922!
        Me.TextBox_申請日.Width = 2.155118!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 7.883386!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 7.883386!
        Me.Line1.Y2 = 7.883386!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.532284!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label5.Text = "第四面に記載の事項は、事実に相違ありません。"
        Me.Label5.Top = 7.968505!
        Me.Label5.Width = 4.198!
        '
        'Label_工事監理者氏名
        '
        Me.Label_工事監理者氏名.Height = 0.2000003!
        Me.Label_工事監理者氏名.HyperLink = Nothing
        Me.Label_工事監理者氏名.Left = 0.5909446!
        Me.Label_工事監理者氏名.Name = "Label_工事監理者氏名"
        Me.Label_工事監理者氏名.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_工事監理者氏名.Text = "工事監理者氏名"
        Me.Label_工事監理者氏名.Top = 8.27126!
        Me.Label_工事監理者氏名.Width = 0.9503937!
        '
        'TextBox_工事監理者_氏名
        '
        Me.TextBox_工事監理者_氏名.CanGrow = False
        Me.TextBox_工事監理者_氏名.DataField = "工事監理者/氏名"
        Me.TextBox_工事監理者_氏名.Height = 0.2000002!
        Me.TextBox_工事監理者_氏名.Left = 1.541394!
        Me.TextBox_工事監理者_氏名.MultiLine = False
        Me.TextBox_工事監理者_氏名.Name = "TextBox_工事監理者_氏名"
        Me.TextBox_工事監理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; " &
    "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_氏名.Text = Nothing
        Me.TextBox_工事監理者_氏名.Top = 8.471263!
        Me.TextBox_工事監理者_氏名.Width = 6.135!
        '
        'Label_工事監理者_印
        '
        Me.Label_工事監理者_印.Height = 0.2000002!
        Me.Label_工事監理者_印.HyperLink = Nothing
        Me.Label_工事監理者_印.Left = 7.676394!
        Me.Label_工事監理者_印.Name = "Label_工事監理者_印"
        Me.Label_工事監理者_印.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_工事監理者_印.Text = "印"
        Me.Label_工事監理者_印.Top = 8.471623!
        Me.Label_工事監理者_印.Visible = False
        Me.Label_工事監理者_印.Width = 0.198!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 8.763782!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 8.763782!
        Me.Line2.Y2 = 8.763782!
        '
        'Label9
        '
        Me.Label9.Height = 0.2000003!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.134252!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label9.Text = "【検査を申請する建築物等】"
        Me.Label9.Top = 8.844882!
        Me.Label9.Width = 1.98!
        '
        'TextBox_検査を申請する建築物等_建築物
        '
        Me.TextBox_検査を申請する建築物等_建築物.CanGrow = False
        Me.TextBox_検査を申請する建築物等_建築物.Height = 0.2000003!
        Me.TextBox_検査を申請する建築物等_建築物.Left = 1.501348!
        Me.TextBox_検査を申請する建築物等_建築物.MultiLine = False
        Me.TextBox_検査を申請する建築物等_建築物.Name = "TextBox_検査を申請する建築物等_建築物"
        Me.TextBox_検査を申請する建築物等_建築物.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査を申請する建築物等_建築物.Text = "□"
        Me.TextBox_検査を申請する建築物等_建築物.Top = 9.044808!
        Me.TextBox_検査を申請する建築物等_建築物.Width = 0.177!
        '
        'TextBox_検査を申請する建築物等_工作物_昇降機
        '
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.CanGrow = False
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Height = 0.2000003!
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Left = 1.501348!
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.MultiLine = False
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Name = "TextBox_検査を申請する建築物等_工作物_昇降機"
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Text = "□"
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Top = 9.245809!
        Me.TextBox_検査を申請する建築物等_工作物_昇降機.Width = 0.1770001!
        '
        'TextBox_検査を申請する建築物等_建築設備_昇降機
        '
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.CanGrow = False
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Height = 0.2000003!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Left = 3.419348!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.MultiLine = False
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Name = "TextBox_検査を申請する建築物等_建築設備_昇降機"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Text = "□"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Top = 9.043307!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機.Width = 0.1770001!
        '
        'TextBox_検査を申請する建築物等_工作物_法第88条第1項
        '
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.CanGrow = False
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Height = 0.2000003!
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Left = 3.419348!
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.MultiLine = False
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Name = "TextBox_検査を申請する建築物等_工作物_法第88条第1項"
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Text = "□"
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Top = 9.244308!
        Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項.Width = 0.1770001!
        '
        'TextBox_検査を申請する建築物等_建築設備_昇降機以外
        '
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.CanGrow = False
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Height = 0.2000003!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Left = 5.337348!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.MultiLine = False
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Name = "TextBox_検査を申請する建築物等_建築設備_昇降機以外"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Text = "□"
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Top = 9.043307!
        Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外.Width = 0.1770001!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.27!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.779528!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label13.Text = "※検査欄"
        Me.Label13.Top = 9.868898!
        Me.Label13.Width = 0.9055118!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.27!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.68504!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label15.Text = "※決裁欄"
        Me.Label15.Top = 9.868898!
        Me.Label15.Width = 0.9055118!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.27!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.590551!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label22.Text = "※中間検査合格証欄"
        Me.Label22.Top = 9.868898!
        Me.Label22.Width = 2.283465!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 1.079921!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.779528!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: left; vertical-align: middle; d" &
    "do-char-set: 128"
        Me.Label25.Text = ""
        Me.Label25.Top = 10.13898!
        Me.Label25.Width = 0.9055118!
        '
        'TextBox_工事監理者_会社名
        '
        Me.TextBox_工事監理者_会社名.CanGrow = False
        Me.TextBox_工事監理者_会社名.DataField = "工事監理者/会社名"
        Me.TextBox_工事監理者_会社名.Height = 0.2!
        Me.TextBox_工事監理者_会社名.Left = 1.541394!
        Me.TextBox_工事監理者_会社名.MultiLine = False
        Me.TextBox_工事監理者_会社名.Name = "TextBox_工事監理者_会社名"
        Me.TextBox_工事監理者_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; " &
    "white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_会社名.Text = Nothing
        Me.TextBox_工事監理者_会社名.Top = 8.271262!
        Me.TextBox_工事監理者_会社名.Width = 6.135!
        '
        'Label26
        '
        Me.Label26.Height = 0.2000003!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.678347!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label26.Text = "建築物"
        Me.Label26.Top = 9.043307!
        Me.Label26.Width = 1.741!
        '
        'Label27
        '
        Me.Label27.Height = 0.2000003!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.678347!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label27.Text = "工作物（昇降機）"
        Me.Label27.Top = 9.243308!
        Me.Label27.Width = 1.741!
        '
        'Label28
        '
        Me.Label28.Height = 0.2000003!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.607347!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label28.Text = "建築設備（昇降機）"
        Me.Label28.Top = 9.043307!
        Me.Label28.Width = 1.741!
        '
        'Label29
        '
        Me.Label29.Height = 0.2000003!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.607347!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label29.Text = "工作物（法第８８条第１項）"
        Me.Label29.Top = 9.245307!
        Me.Label29.Width = 1.741!
        '
        'Label30
        '
        Me.Label30.Height = 0.2000003!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 5.514347!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; ddo-char-set: 128"
        Me.Label30.Text = "建築設備（昇降機以外）"
        Me.Label30.Top = 9.043307!
        Me.Label30.Width = 1.741!
        '
        'TextBox_検査機関名_中間検査申請書_中間検査申請書様式
        '
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.CanGrow = False
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Height = 0.1999998!
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Left = 0.5905512!
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.MultiLine = False
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Name = "TextBox_検査機関名_中間検査申請書_中間検査申請書様式"
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Text = "規則別記第二十六号様式（第四条の八、第四条の十一の二関係）（Ａ４）"
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Top = 0.9484252!
        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Width = 5.74!
        '
        'TextBox_検査機関名_中間検査申請書_記載内容
        '
        Me.TextBox_検査機関名_中間検査申請書_記載内容.CanGrow = False
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Height = 0.5!
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Left = 0.89!
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Name = "TextBox_検査機関名_中間検査申請書_記載内容"
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; white-space: inherit" &
    "; ddo-char-set: 128"
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Text = "　建築基準法第７条の３第１項又は第７条の４第１項（これらの規定を同法第８７条の４又" &
    "は第８８条第１項において準用する場合を含む。）の規定により、検査を申請します。この申請" &
    "書及び添付図書に記載の事項は、事実に相違ありません。"
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Top = 2.263!
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Width = 6.405001!
        '
        'TextBox_検査機関名_確認済証接頭語_2
        '
        Me.TextBox_検査機関名_確認済証接頭語_2.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Height = 0.2700006!
        Me.TextBox_検査機関名_確認済証接頭語_2.Left = 5.905512!
        Me.TextBox_検査機関名_確認済証接頭語_2.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Name = "TextBox_検査機関名_確認済証接頭語_2"
        Me.TextBox_検査機関名_確認済証接頭語_2.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; vertical-align: middle; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_2.Top = 10.67914!
        Me.TextBox_検査機関名_確認済証接頭語_2.Width = 0.3850391!
        '
        'TextBox_検査機関名_確認済証接頭語_1
        '
        Me.TextBox_検査機関名_確認済証接頭語_1.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Height = 0.2700006!
        Me.TextBox_検査機関名_確認済証接頭語_1.Left = 0.9055118!
        Me.TextBox_検査機関名_確認済証接頭語_1.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Name = "TextBox_検査機関名_確認済証接頭語_1"
        Me.TextBox_検査機関名_確認済証接頭語_1.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; vertical-align: middle; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_1.Top = 10.67914!
        Me.TextBox_検査機関名_確認済証接頭語_1.Width = 0.385039!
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
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 1.079921!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.874016!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label1.Text = ""
        Me.Label1.Top = 10.13898!
        Me.Label1.Width = 0.9055118!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 1.079921!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.68504!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.Label4.Text = ""
        Me.Label4.Top = 10.13898!
        Me.Label4.Width = 0.9055118!
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 2.78!
        Me.SubReport_申請者.Left = 0.000448823!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 4.966308!
        Me.SubReport_申請者.Width = 8.268!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.348!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.5905512!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; text-align: left; vertical-align: top; ddo-c" &
    "har-set: 128"
        Me.Label6.Text = " ※手数料欄"
        Me.Label6.Top = 9.521349!
        Me.Label6.Width = 7.283465!
        '
        'TextBox_受付欄_日付_元号
        '
        Me.TextBox_受付欄_日付_元号.CanGrow = False
        Me.TextBox_受付欄_日付_元号.Height = 0.5401575!
        Me.TextBox_受付欄_日付_元号.Left = 0.7086614!
        Me.TextBox_受付欄_日付_元号.MultiLine = False
        Me.TextBox_受付欄_日付_元号.Name = "TextBox_受付欄_日付_元号"
        Me.TextBox_受付欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_受付欄_日付_元号.Text = Nothing
        Me.TextBox_受付欄_日付_元号.Top = 10.13935!
        Me.TextBox_受付欄_日付_元号.Width = 0.385039!
        '
        'TextBox_中間検査合格証欄_日付_元号
        '
        Me.TextBox_中間検査合格証欄_日付_元号.CanGrow = False
        Me.TextBox_中間検査合格証欄_日付_元号.Height = 0.5401575!
        Me.TextBox_中間検査合格証欄_日付_元号.Left = 5.708662!
        Me.TextBox_中間検査合格証欄_日付_元号.MultiLine = False
        Me.TextBox_中間検査合格証欄_日付_元号.Name = "TextBox_中間検査合格証欄_日付_元号"
        Me.TextBox_中間検査合格証欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 8.1pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_中間検査合格証欄_日付_元号.Text = Nothing
        Me.TextBox_中間検査合格証欄_日付_元号.Top = 10.13935!
        Me.TextBox_中間検査合格証欄_日付_元号.Width = 0.385039!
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
        '中間検査申請書_第1面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" &
            ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_中間検査合格証欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_工事監理者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_工事監理者_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査を申請する建築物等_建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査を申請する建築物等_工作物_昇降機, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査を申請する建築物等_建築設備_昇降機, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_中間検査合格証欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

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
    Private WithEvents Label_中間検査合格証欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_工事監理者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_工事監理者_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査を申請する建築物等_建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査を申請する建築物等_工作物_昇降機 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査を申請する建築物等_建築設備_昇降機 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査を申請する建築物等_工作物_法第88条第1項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査を申請する建築物等_建築設備_昇降機以外 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_中間検査申請書_中間検査申請書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_中間検査申請書_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_受付欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_中間検査合格証欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
