Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_工作物_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_工作物_第1面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_受付欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_確認番号欄_日付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_発行者名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査機関名_確認済証接頭語_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SubReport_申請者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo_印刷日時 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox_受付欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認番号欄_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label3, Me.Label12, Me.Label14, Me.Label15, Me.Label_受付欄_日付, Me.Label17, Me.Label18, Me.Label_確認番号欄_日付, Me.Label20, Me.Label21, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_発行者名, Me.TextBox_申請日, Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式, Me.TextBox_検査機関名_確認申請書_工作物_記載内容, Me.TextBox_検査機関名_確認済証接頭語_2, Me.TextBox_検査機関名_確認済証接頭語_1, Me.Shape_余白上, Me.Shape_余白下, Me.Label1, Me.SubReport_申請者, Me.Label4, Me.ReportInfo_印刷日時, Me.TextBox_受付欄_日付_元号, Me.TextBox_確認番号欄_日付_元号})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'Label2
        '
        Me.Label2.Height = 0.2937008!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.6574804!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 14pt; font-weight: bold; text-align: center; vertical-al" & _
            "ign: middle; ddo-char-set: 128"
        Me.Label2.Text = "確 認 申 請 書 （工 作 物）"
        Me.Label2.Top = 1.357087!
        Me.Label2.Width = 6.952717!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.9854727!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label3.Text = "（第一面）"
        Me.Label3.Top = 1.894488!
        Me.Label3.Width = 6.296772!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.3901575!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5905512!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label12.Text = "※受付欄"
        Me.Label12.Top = 8.949607!
        Me.Label12.Width = 2.461024!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.3901575!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.051575!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label14.Text = "※決裁欄"
        Me.Label14.Top = 8.949607!
        Me.Label14.Width = 2.361811!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.3900003!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.412992!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label15.Text = "※確認番号欄"
        Me.Label15.Top = 8.949607!
        Me.Label15.Width = 2.461024!
        '
        'Label_受付欄_日付
        '
        Me.Label_受付欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_受付欄_日付.Height = 0.7838583!
        Me.Label_受付欄_日付.HyperLink = Nothing
        Me.Label_受付欄_日付.Left = 0.5905513!
        Me.Label_受付欄_日付.Name = "Label_受付欄_日付"
        Me.Label_受付欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label_受付欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_受付欄_日付.Top = 9.339606!
        Me.Label_受付欄_日付.Width = 2.461024!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.3900003!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5905513!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label17.Text = "第 　　　　　　　　　　　号"
        Me.Label17.Top = 10.12323!
        Me.Label17.Width = 2.461024!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.3900003!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5905513!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-ch" & _
            "ar-set: 128"
        Me.Label18.Text = "　 係員氏名"
        Me.Label18.Top = 10.51339!
        Me.Label18.Width = 2.461024!
        '
        'Label_確認番号欄_日付
        '
        Me.Label_確認番号欄_日付.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label_確認番号欄_日付.Height = 0.7838583!
        Me.Label_確認番号欄_日付.HyperLink = Nothing
        Me.Label_確認番号欄_日付.Left = 5.412991!
        Me.Label_確認番号欄_日付.Name = "Label_確認番号欄_日付"
        Me.Label_確認番号欄_日付.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label_確認番号欄_日付.Text = "　　 　　年　　　月　　　日"
        Me.Label_確認番号欄_日付.Top = 9.339606!
        Me.Label_確認番号欄_日付.Width = 2.461024!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.3900003!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.412992!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label20.Text = "第 　　　　　　　　　　　号"
        Me.Label20.Top = 10.12323!
        Me.Label20.Width = 2.461024!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.3900003!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.412992!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-ch" & _
            "ar-set: 128"
        Me.Label21.Text = "　 係員氏名"
        Me.Label21.Top = 10.51339!
        Me.Label21.Width = 2.461024!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.Height = 0.1999998!
        Me.TextBox_検査機関名_機関名.Left = 0.8029999!
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "サンプル検査機関"
        Me.TextBox_検査機関名_機関名.Top = 3.873098!
        Me.TextBox_検査機関名_機関名.Width = 7.071!
        '
        'TextBox_検査機関名_発行者名
        '
        Me.TextBox_検査機関名_発行者名.Height = 0.1999998!
        Me.TextBox_検査機関名_発行者名.Left = 1.092!
        Me.TextBox_検査機関名_発行者名.Name = "TextBox_検査機関名_発行者名"
        Me.TextBox_検査機関名_発行者名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_発行者名.Text = "代表取締役　　山田　太郎"
        Me.TextBox_検査機関名_発行者名.Top = 4.073098!
        Me.TextBox_検査機関名_発行者名.Width = 6.782!
        '
        'TextBox_申請日
        '
        Me.TextBox_申請日.CanGrow = False
        Me.TextBox_申請日.Height = 0.2000003!
        Me.TextBox_申請日.Left = 5.218111!
        Me.TextBox_申請日.MultiLine = False
        Me.TextBox_申請日.Name = "TextBox_申請日"
        Me.TextBox_申請日.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: right; vertical-align: middle; whi" & _
            "te-space: nowrap; ddo-char-set: 128"
        Me.TextBox_申請日.Text = Nothing
        Me.TextBox_申請日.Top = 4.630315!
        Me.TextBox_申請日.Width = 2.229134!
        '
        'TextBox_検査機関名_確認申請書_工作物_確認申請書様式
        '
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Height = 0.1999998!
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Left = 0.5905513!
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Name = "TextBox_検査機関名_確認申請書_工作物_確認申請書様式"
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Text = "規則別記第十号様式（第三条、第三条の三関係）（Ａ４）"
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Top = 0.6311028!
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Width = 5.74!
        '
        'TextBox_検査機関名_確認申請書_工作物_記載内容
        '
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Height = 0.5!
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Left = 0.803!
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Name = "TextBox_検査機関名_確認申請書_工作物_記載内容"
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Text = "　建築基準法第８８条第１項において準用する同法第６条第１項又は第６条の２第１項の規" & _
            "定による確認を申請します。この申請書及び添付図書に記載の事項は、事実に相違あ" & _
            "りません。"
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Top = 2.955677!
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Width = 6.769001!
        '
        'TextBox_検査機関名_確認済証接頭語_2
        '
        Me.TextBox_検査機関名_確認済証接頭語_2.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Height = 0.3901567!
        Me.TextBox_検査機関名_確認済証接頭語_2.Left = 5.907212!
        Me.TextBox_検査機関名_確認済証接頭語_2.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_2.Name = "TextBox_検査機関名_確認済証接頭語_2"
        Me.TextBox_検査機関名_確認済証接頭語_2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_2.Top = 10.12323!
        Me.TextBox_検査機関名_確認済証接頭語_2.Width = 0.5719213!
        '
        'TextBox_検査機関名_確認済証接頭語_1
        '
        Me.TextBox_検査機関名_確認済証接頭語_1.CanGrow = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Height = 0.3901567!
        Me.TextBox_検査機関名_確認済証接頭語_1.Left = 1.076772!
        Me.TextBox_検査機関名_確認済証接頭語_1.MultiLine = False
        Me.TextBox_検査機関名_確認済証接頭語_1.Name = "TextBox_検査機関名_確認済証接頭語_1"
        Me.TextBox_検査機関名_確認済証接頭語_1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = "XYZ"
        Me.TextBox_検査機関名_確認済証接頭語_1.Top = 10.12323!
        Me.TextBox_検査機関名_確認済証接頭語_1.Width = 0.5719216!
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
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 11.22047!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937007!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 1.563386!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.051575!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; ddo" & _
            "-char-set: 128"
        Me.Label1.Text = ""
        Me.Label1.Top = 9.339767!
        Me.Label1.Width = 2.361811!
        '
        'SubReport_申請者
        '
        Me.SubReport_申請者.CloseBorder = False
        Me.SubReport_申請者.Height = 2.78!
        Me.SubReport_申請者.Left = 1.421085E-14!
        Me.SubReport_申請者.Name = "SubReport_申請者"
        Me.SubReport_申請者.Report = Nothing
        Me.SubReport_申請者.ReportName = "SubReport_申請者"
        Me.SubReport_申請者.Top = 5.002783!
        Me.SubReport_申請者.Width = 8.268!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.473!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5905512!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: top; ddo-char" & _
            "-set: 128"
        Me.Label4.Text = " ※手数料欄"
        Me.Label4.Top = 8.476977!
        Me.Label4.Width = 7.283465!
        '
        'ReportInfo_印刷日時
        '
        Me.ReportInfo_印刷日時.FormatString = "{RunDateTime:yyyyMMddHHmm}"
        Me.ReportInfo_印刷日時.Height = 0.2!
        Me.ReportInfo_印刷日時.Left = 0.6299213!
        Me.ReportInfo_印刷日時.Name = "ReportInfo_印刷日時"
        Me.ReportInfo_印刷日時.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; ddo-char-set: 1"
        Me.ReportInfo_印刷日時.Top = 10.98189!
        Me.ReportInfo_印刷日時.Width = 1.0!
        '
        'TextBox_受付欄_日付_元号
        '
        Me.TextBox_受付欄_日付_元号.CanGrow = False
        Me.TextBox_受付欄_日付_元号.Height = 0.7838583!
        Me.TextBox_受付欄_日付_元号.Left = 0.833!
        Me.TextBox_受付欄_日付_元号.MultiLine = False
        Me.TextBox_受付欄_日付_元号.Name = "TextBox_受付欄_日付_元号"
        Me.TextBox_受付欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_受付欄_日付_元号.Text = Nothing
        Me.TextBox_受付欄_日付_元号.Top = 9.339296!
        Me.TextBox_受付欄_日付_元号.Width = 0.5719216!
        '
        'TextBox_確認番号欄_日付_元号
        '
        Me.TextBox_確認番号欄_日付_元号.CanGrow = False
        Me.TextBox_確認番号欄_日付_元号.Height = 0.7838583!
        Me.TextBox_確認番号欄_日付_元号.Left = 5.655!
        Me.TextBox_確認番号欄_日付_元号.MultiLine = False
        Me.TextBox_確認番号欄_日付_元号.Name = "TextBox_確認番号欄_日付_元号"
        Me.TextBox_確認番号欄_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_確認番号欄_日付_元号.Text = Nothing
        Me.TextBox_確認番号欄_日付_元号.Top = 9.339296!
        Me.TextBox_確認番号欄_日付_元号.Width = 0.5719216!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '確認申請書_工作物_第1面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; co" & _
                    "lor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_受付欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_確認番号欄_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_発行者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo_印刷日時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_受付欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認番号欄_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_受付欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_確認番号欄_日付 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_発行者名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_工作物_確認申請書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_工作物_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SubReport_申請者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo_印刷日時 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox_受付欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認番号欄_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
