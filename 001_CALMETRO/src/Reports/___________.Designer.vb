Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間_完了検査_申請者
    Inherits GrapeCity.ActiveReports.SectionReport

    'レポートは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'メモ: 以下のプロシージャは ActiveReports の Designer で必要となります。
    'これは Visual Studio を使用して修正することができます。'
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(GetType(中間_完了検査_申請者))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_申請者_6_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_6_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_5_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_5_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_4_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_4_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_3_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_2_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_申請者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_申請者_1_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_申請者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_印_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.TextBox_申請者_6_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_6_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_5_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_5_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_4_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_4_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_3_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_2_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_申請者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_1_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_申請者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_印_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Shape4, Me.TextBox_申請者_6_会社名, Me.TextBox_申請者_6_氏名, Me.Label_印_6, Me.TextBox_申請者_5_会社名, Me.TextBox_申請者_5_氏名, Me.Label_印_5, Me.TextBox_申請者_4_会社名, Me.TextBox_申請者_4_氏名, Me.Label_印_4, Me.TextBox_申請者_3_会社名, Me.TextBox_申請者_3_氏名, Me.Label_印_3, Me.TextBox_申請者_2_会社名, Me.TextBox_申請者_2_氏名, Me.Label_印_2, Me.Label_申請者氏名, Me.TextBox_申請者_1_会社名, Me.TextBox_申請者_1_氏名, Me.Label_印_1})
        Me.Detail.Height = 2.882701!
        Me.Detail.Name = "Detail"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874001!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape4.Top = 2.489!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'TextBox_申請者_6_会社名
        '
        Me.TextBox_申請者_6_会社名.CanGrow = False
        Me.TextBox_申請者_6_会社名.Height = 0.1999998!
        Me.TextBox_申請者_6_会社名.Left = 1.541449!
        Me.TextBox_申請者_6_会社名.MultiLine = False
        Me.TextBox_申請者_6_会社名.Name = "TextBox_申請者_6_会社名"
        Me.TextBox_申請者_6_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_会社名.Text = Nothing
        Me.TextBox_申請者_6_会社名.Top = 2.419607!
        Me.TextBox_申請者_6_会社名.Width = 6.135!
        '
        'TextBox_申請者_6_氏名
        '
        Me.TextBox_申請者_6_氏名.CanGrow = False
        Me.TextBox_申請者_6_氏名.Height = 0.1999998!
        Me.TextBox_申請者_6_氏名.Left = 1.541449!
        Me.TextBox_申請者_6_氏名.MultiLine = False
        Me.TextBox_申請者_6_氏名.Name = "TextBox_申請者_6_氏名"
        Me.TextBox_申請者_6_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_氏名.Text = Nothing
        Me.TextBox_申請者_6_氏名.Top = 2.619302!
        Me.TextBox_申請者_6_氏名.Width = 6.135!
        '
        'Label_印_6
        '
        Me.Label_印_6.Height = 0.2!
        Me.Label_印_6.HyperLink = Nothing
        Me.Label_印_6.Left = 7.676449!
        Me.Label_印_6.Name = "Label_印_6"
        Me.Label_印_6.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_6.Text = "印"
        Me.Label_印_6.Top = 2.619017!
        Me.Label_印_6.Width = 0.198!
        '
        'TextBox_申請者_5_会社名
        '
        Me.TextBox_申請者_5_会社名.CanGrow = False
        Me.TextBox_申請者_5_会社名.Height = 0.1999998!
        Me.TextBox_申請者_5_会社名.Left = 1.541449!
        Me.TextBox_申請者_5_会社名.MultiLine = False
        Me.TextBox_申請者_5_会社名.Name = "TextBox_申請者_5_会社名"
        Me.TextBox_申請者_5_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_会社名.Text = Nothing
        Me.TextBox_申請者_5_会社名.Top = 1.954601!
        Me.TextBox_申請者_5_会社名.Visible = False
        Me.TextBox_申請者_5_会社名.Width = 6.135!
        '
        'TextBox_申請者_5_氏名
        '
        Me.TextBox_申請者_5_氏名.CanGrow = False
        Me.TextBox_申請者_5_氏名.Height = 0.1999998!
        Me.TextBox_申請者_5_氏名.Left = 1.541449!
        Me.TextBox_申請者_5_氏名.MultiLine = False
        Me.TextBox_申請者_5_氏名.Name = "TextBox_申請者_5_氏名"
        Me.TextBox_申請者_5_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_氏名.Text = Nothing
        Me.TextBox_申請者_5_氏名.Top = 2.154753!
        Me.TextBox_申請者_5_氏名.Visible = False
        Me.TextBox_申請者_5_氏名.Width = 6.135!
        '
        'Label_印_5
        '
        Me.Label_印_5.Height = 0.2!
        Me.Label_印_5.HyperLink = Nothing
        Me.Label_印_5.Left = 7.676449!
        Me.Label_印_5.Name = "Label_印_5"
        Me.Label_印_5.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_5.Text = "印"
        Me.Label_印_5.Top = 2.154469!
        Me.Label_印_5.Visible = False
        Me.Label_印_5.Width = 0.198!
        '
        'TextBox_申請者_4_会社名
        '
        Me.TextBox_申請者_4_会社名.CanGrow = False
        Me.TextBox_申請者_4_会社名.Height = 0.1999998!
        Me.TextBox_申請者_4_会社名.Left = 1.541449!
        Me.TextBox_申請者_4_会社名.MultiLine = False
        Me.TextBox_申請者_4_会社名.Name = "TextBox_申請者_4_会社名"
        Me.TextBox_申請者_4_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_会社名.Text = Nothing
        Me.TextBox_申請者_4_会社名.Top = 1.488606!
        Me.TextBox_申請者_4_会社名.Visible = False
        Me.TextBox_申請者_4_会社名.Width = 6.135!
        '
        'TextBox_申請者_4_氏名
        '
        Me.TextBox_申請者_4_氏名.CanGrow = False
        Me.TextBox_申請者_4_氏名.Height = 0.1999998!
        Me.TextBox_申請者_4_氏名.Left = 1.541449!
        Me.TextBox_申請者_4_氏名.MultiLine = False
        Me.TextBox_申請者_4_氏名.Name = "TextBox_申請者_4_氏名"
        Me.TextBox_申請者_4_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_氏名.Text = Nothing
        Me.TextBox_申請者_4_氏名.Top = 1.688226!
        Me.TextBox_申請者_4_氏名.Visible = False
        Me.TextBox_申請者_4_氏名.Width = 6.135!
        '
        'Label_印_4
        '
        Me.Label_印_4.Height = 0.2!
        Me.Label_印_4.HyperLink = Nothing
        Me.Label_印_4.Left = 7.676449!
        Me.Label_印_4.Name = "Label_印_4"
        Me.Label_印_4.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_4.Text = "印"
        Me.Label_印_4.Top = 1.687941!
        Me.Label_印_4.Visible = False
        Me.Label_印_4.Width = 0.198!
        '
        'TextBox_申請者_3_会社名
        '
        Me.TextBox_申請者_3_会社名.CanGrow = False
        Me.TextBox_申請者_3_会社名.Height = 0.1999998!
        Me.TextBox_申請者_3_会社名.Left = 1.541449!
        Me.TextBox_申請者_3_会社名.MultiLine = False
        Me.TextBox_申請者_3_会社名.Name = "TextBox_申請者_3_会社名"
        Me.TextBox_申請者_3_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_会社名.Text = Nothing
        Me.TextBox_申請者_3_会社名.Top = 1.022606!
        Me.TextBox_申請者_3_会社名.Visible = False
        Me.TextBox_申請者_3_会社名.Width = 6.135!
        '
        'TextBox_申請者_3_氏名
        '
        Me.TextBox_申請者_3_氏名.CanGrow = False
        Me.TextBox_申請者_3_氏名.Height = 0.1999998!
        Me.TextBox_申請者_3_氏名.Left = 1.541449!
        Me.TextBox_申請者_3_氏名.MultiLine = False
        Me.TextBox_申請者_3_氏名.Name = "TextBox_申請者_3_氏名"
        Me.TextBox_申請者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_氏名.Text = Nothing
        Me.TextBox_申請者_3_氏名.Top = 1.222684!
        Me.TextBox_申請者_3_氏名.Visible = False
        Me.TextBox_申請者_3_氏名.Width = 6.135!
        '
        'Label_印_3
        '
        Me.Label_印_3.Height = 0.2!
        Me.Label_印_3.HyperLink = Nothing
        Me.Label_印_3.Left = 7.676449!
        Me.Label_印_3.Name = "Label_印_3"
        Me.Label_印_3.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_3.Text = "印"
        Me.Label_印_3.Top = 1.222399!
        Me.Label_印_3.Visible = False
        Me.Label_印_3.Width = 0.198!
        '
        'TextBox_申請者_2_会社名
        '
        Me.TextBox_申請者_2_会社名.CanGrow = False
        Me.TextBox_申請者_2_会社名.Height = 0.1999998!
        Me.TextBox_申請者_2_会社名.Left = 1.541449!
        Me.TextBox_申請者_2_会社名.MultiLine = False
        Me.TextBox_申請者_2_会社名.Name = "TextBox_申請者_2_会社名"
        Me.TextBox_申請者_2_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_会社名.Text = Nothing
        Me.TextBox_申請者_2_会社名.Top = 0.5576067!
        Me.TextBox_申請者_2_会社名.Visible = False
        Me.TextBox_申請者_2_会社名.Width = 6.135!
        '
        'TextBox_申請者_2_氏名
        '
        Me.TextBox_申請者_2_氏名.CanGrow = False
        Me.TextBox_申請者_2_氏名.Height = 0.1999998!
        Me.TextBox_申請者_2_氏名.Left = 1.541449!
        Me.TextBox_申請者_2_氏名.MultiLine = False
        Me.TextBox_申請者_2_氏名.Name = "TextBox_申請者_2_氏名"
        Me.TextBox_申請者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_氏名.Text = Nothing
        Me.TextBox_申請者_2_氏名.Top = 0.7576079!
        Me.TextBox_申請者_2_氏名.Visible = False
        Me.TextBox_申請者_2_氏名.Width = 6.135!
        '
        'Label_印_2
        '
        Me.Label_印_2.Height = 0.2!
        Me.Label_印_2.HyperLink = Nothing
        Me.Label_印_2.Left = 7.676449!
        Me.Label_印_2.Name = "Label_印_2"
        Me.Label_印_2.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_2.Text = "印"
        Me.Label_印_2.Top = 0.7573218!
        Me.Label_印_2.Visible = False
        Me.Label_印_2.Width = 0.198!
        '
        'Label_申請者氏名
        '
        Me.Label_申請者氏名.Height = 0.2!
        Me.Label_申請者氏名.HyperLink = Nothing
        Me.Label_申請者氏名.Left = 0.591!
        Me.Label_申請者氏名.Name = "Label_申請者氏名"
        Me.Label_申請者氏名.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_申請者氏名.Text = "申請者氏名"
        Me.Label_申請者氏名.Top = 0.09200001!
        Me.Label_申請者氏名.Width = 0.9503937!
        '
        'TextBox_申請者_1_会社名
        '
        Me.TextBox_申請者_1_会社名.CanGrow = False
        Me.TextBox_申請者_1_会社名.Height = 0.2!
        Me.TextBox_申請者_1_会社名.Left = 1.541449!
        Me.TextBox_申請者_1_会社名.MultiLine = False
        Me.TextBox_申請者_1_会社名.Name = "TextBox_申請者_1_会社名"
        Me.TextBox_申請者_1_会社名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_会社名.Text = Nothing
        Me.TextBox_申請者_1_会社名.Top = 0.0913229!
        Me.TextBox_申請者_1_会社名.Visible = False
        Me.TextBox_申請者_1_会社名.Width = 6.135!
        '
        'TextBox_申請者_1_氏名
        '
        Me.TextBox_申請者_1_氏名.CanGrow = False
        Me.TextBox_申請者_1_氏名.Height = 0.1999998!
        Me.TextBox_申請者_1_氏名.Left = 1.541449!
        Me.TextBox_申請者_1_氏名.MultiLine = False
        Me.TextBox_申請者_1_氏名.Name = "TextBox_申請者_1_氏名"
        Me.TextBox_申請者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.8pt; text-align: left; vertical-align: middle; white-sp" &
    "ace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_氏名.Text = Nothing
        Me.TextBox_申請者_1_氏名.Top = 0.2916055!
        Me.TextBox_申請者_1_氏名.Visible = False
        Me.TextBox_申請者_1_氏名.Width = 6.135!
        '
        'Label_印_1
        '
        Me.Label_印_1.Height = 0.2!
        Me.Label_印_1.HyperLink = Nothing
        Me.Label_印_1.Left = 7.676449!
        Me.Label_印_1.Name = "Label_印_1"
        Me.Label_印_1.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_印_1.Text = "印"
        Me.Label_印_1.Top = 0.2913232!
        Me.Label_印_1.Visible = False
        Me.Label_印_1.Width = 0.198!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '中間_完了検査_申請者
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.268!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" &
            "olor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_申請者_6_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_6_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_5_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_5_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_4_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_4_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_3_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_2_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_申請者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_1_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_申請者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_印_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
