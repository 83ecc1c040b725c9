Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 仮使用認定申請書_申請者
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: 以下のプロシージャは Microsoft Windows コンポーネント デザイナで必要です。
    'Microsoft Windows コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(仮使用認定申請書_申請者))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.TextBox_申請者_6_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_6_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_申請者_5_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_5_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_申請者_4_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_4_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_申請者_3_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_申請者_2_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_申請者氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_申請者_1_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_申請者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_印_1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_申請者_6_会社名, Me.TextBox_申請者_6_氏名, Me.Label_印_6, Me.TextBox_申請者_5_会社名, Me.TextBox_申請者_5_氏名, Me.Label_印_5, Me.TextBox_申請者_4_会社名, Me.TextBox_申請者_4_氏名, Me.Label_印_4, Me.TextBox_申請者_3_会社名, Me.TextBox_申請者_3_氏名, Me.Label_印_3, Me.TextBox_申請者_2_会社名, Me.TextBox_申請者_2_氏名, Me.Label_印_2, Me.Label_申請者氏名, Me.TextBox_申請者_1_会社名, Me.TextBox_申請者_1_氏名, Me.Label_印_1, Me.Shape3, Me.Shape4})
        Me.Detail.Height = 2.78!
        Me.Detail.Name = "Detail"
        '
        'TextBox_申請者_6_会社名
        '
        Me.TextBox_申請者_6_会社名.CanGrow = False
        Me.TextBox_申請者_6_会社名.Height = 0.1999998!
        Me.TextBox_申請者_6_会社名.Left = 1.35!
        Me.TextBox_申請者_6_会社名.MultiLine = False
        Me.TextBox_申請者_6_会社名.Name = "TextBox_申請者_6_会社名"
        Me.TextBox_申請者_6_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_会社名.Text = Nothing
        Me.TextBox_申請者_6_会社名.Top = 2.289069!
        Me.TextBox_申請者_6_会社名.Visible = False
        Me.TextBox_申請者_6_会社名.Width = 6.302756!
        '
        'TextBox_申請者_6_氏名
        '
        Me.TextBox_申請者_6_氏名.CanGrow = False
        Me.TextBox_申請者_6_氏名.Height = 0.1999998!
        Me.TextBox_申請者_6_氏名.Left = 1.350394!
        Me.TextBox_申請者_6_氏名.MultiLine = False
        Me.TextBox_申請者_6_氏名.Name = "TextBox_申請者_6_氏名"
        Me.TextBox_申請者_6_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_6_氏名.Text = Nothing
        Me.TextBox_申請者_6_氏名.Top = 2.488764!
        Me.TextBox_申請者_6_氏名.Visible = False
        Me.TextBox_申請者_6_氏名.Width = 6.302756!
        '
        'Label_印_6
        '
        Me.Label_印_6.Height = 0.1999998!
        Me.Label_印_6.HyperLink = Nothing
        Me.Label_印_6.Left = 7.652755!
        Me.Label_印_6.Name = "Label_印_6"
        Me.Label_印_6.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_6.Text = "印"
        Me.Label_印_6.Top = 2.488931!
        Me.Label_印_6.Visible = False
        Me.Label_印_6.Width = 0.1968504!
        '
        'TextBox_申請者_5_会社名
        '
        Me.TextBox_申請者_5_会社名.CanGrow = False
        Me.TextBox_申請者_5_会社名.Height = 0.1999998!
        Me.TextBox_申請者_5_会社名.Left = 1.350394!
        Me.TextBox_申請者_5_会社名.MultiLine = False
        Me.TextBox_申請者_5_会社名.Name = "TextBox_申請者_5_会社名"
        Me.TextBox_申請者_5_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_会社名.Text = Nothing
        Me.TextBox_申請者_5_会社名.Top = 1.850288!
        Me.TextBox_申請者_5_会社名.Visible = False
        Me.TextBox_申請者_5_会社名.Width = 6.302756!
        '
        'TextBox_申請者_5_氏名
        '
        Me.TextBox_申請者_5_氏名.CanGrow = False
        Me.TextBox_申請者_5_氏名.Height = 0.1999998!
        Me.TextBox_申請者_5_氏名.Left = 1.350394!
        Me.TextBox_申請者_5_氏名.MultiLine = False
        Me.TextBox_申請者_5_氏名.Name = "TextBox_申請者_5_氏名"
        Me.TextBox_申請者_5_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_5_氏名.Text = Nothing
        Me.TextBox_申請者_5_氏名.Top = 2.050441!
        Me.TextBox_申請者_5_氏名.Visible = False
        Me.TextBox_申請者_5_氏名.Width = 6.302756!
        '
        'Label_印_5
        '
        Me.Label_印_5.Height = 0.1999998!
        Me.Label_印_5.HyperLink = Nothing
        Me.Label_印_5.Left = 7.652755!
        Me.Label_印_5.Name = "Label_印_5"
        Me.Label_印_5.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_5.Text = "印"
        Me.Label_印_5.Top = 2.05042!
        Me.Label_印_5.Visible = False
        Me.Label_印_5.Width = 0.1968504!
        '
        'TextBox_申請者_4_会社名
        '
        Me.TextBox_申請者_4_会社名.CanGrow = False
        Me.TextBox_申請者_4_会社名.Height = 0.1999998!
        Me.TextBox_申請者_4_会社名.Left = 1.350394!
        Me.TextBox_申請者_4_会社名.MultiLine = False
        Me.TextBox_申請者_4_会社名.Name = "TextBox_申請者_4_会社名"
        Me.TextBox_申請者_4_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_会社名.Text = Nothing
        Me.TextBox_申請者_4_会社名.Top = 1.411822!
        Me.TextBox_申請者_4_会社名.Visible = False
        Me.TextBox_申請者_4_会社名.Width = 6.302756!
        '
        'TextBox_申請者_4_氏名
        '
        Me.TextBox_申請者_4_氏名.CanGrow = False
        Me.TextBox_申請者_4_氏名.Height = 0.1999998!
        Me.TextBox_申請者_4_氏名.Left = 1.350394!
        Me.TextBox_申請者_4_氏名.MultiLine = False
        Me.TextBox_申請者_4_氏名.Name = "TextBox_申請者_4_氏名"
        Me.TextBox_申請者_4_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_4_氏名.Text = Nothing
        Me.TextBox_申請者_4_氏名.Top = 1.61144!
        Me.TextBox_申請者_4_氏名.Visible = False
        Me.TextBox_申請者_4_氏名.Width = 6.302756!
        '
        'Label_印_4
        '
        Me.Label_印_4.Height = 0.1999998!
        Me.Label_印_4.HyperLink = Nothing
        Me.Label_印_4.Left = 7.652755!
        Me.Label_印_4.Name = "Label_印_4"
        Me.Label_印_4.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_4.Text = "印"
        Me.Label_印_4.Top = 1.611836!
        Me.Label_印_4.Visible = False
        Me.Label_印_4.Width = 0.1968504!
        '
        'TextBox_申請者_3_会社名
        '
        Me.TextBox_申請者_3_会社名.CanGrow = False
        Me.TextBox_申請者_3_会社名.Height = 0.1999998!
        Me.TextBox_申請者_3_会社名.Left = 1.350394!
        Me.TextBox_申請者_3_会社名.MultiLine = False
        Me.TextBox_申請者_3_会社名.Name = "TextBox_申請者_3_会社名"
        Me.TextBox_申請者_3_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_会社名.Text = Nothing
        Me.TextBox_申請者_3_会社名.Top = 0.9733641!
        Me.TextBox_申請者_3_会社名.Visible = False
        Me.TextBox_申請者_3_会社名.Width = 6.302756!
        '
        'TextBox_申請者_3_氏名
        '
        Me.TextBox_申請者_3_氏名.CanGrow = False
        Me.TextBox_申請者_3_氏名.Height = 0.1999998!
        Me.TextBox_申請者_3_氏名.Left = 1.350394!
        Me.TextBox_申請者_3_氏名.MultiLine = False
        Me.TextBox_申請者_3_氏名.Name = "TextBox_申請者_3_氏名"
        Me.TextBox_申請者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_3_氏名.Text = Nothing
        Me.TextBox_申請者_3_氏名.Top = 1.17344!
        Me.TextBox_申請者_3_氏名.Visible = False
        Me.TextBox_申請者_3_氏名.Width = 6.302756!
        '
        'Label_印_3
        '
        Me.Label_印_3.Height = 0.1999998!
        Me.Label_印_3.HyperLink = Nothing
        Me.Label_印_3.Left = 7.652755!
        Me.Label_印_3.Name = "Label_印_3"
        Me.Label_印_3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_3.Text = "印"
        Me.Label_印_3.Top = 1.173252!
        Me.Label_印_3.Visible = False
        Me.Label_印_3.Width = 0.1968504!
        '
        'TextBox_申請者_2_会社名
        '
        Me.TextBox_申請者_2_会社名.CanGrow = False
        Me.TextBox_申請者_2_会社名.Height = 0.1999998!
        Me.TextBox_申請者_2_会社名.Left = 1.350394!
        Me.TextBox_申請者_2_会社名.MultiLine = False
        Me.TextBox_申請者_2_会社名.Name = "TextBox_申請者_2_会社名"
        Me.TextBox_申請者_2_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_会社名.Text = Nothing
        Me.TextBox_申請者_2_会社名.Top = 0.5344404!
        Me.TextBox_申請者_2_会社名.Visible = False
        Me.TextBox_申請者_2_会社名.Width = 6.302756!
        '
        'TextBox_申請者_2_氏名
        '
        Me.TextBox_申請者_2_氏名.CanGrow = False
        Me.TextBox_申請者_2_氏名.Height = 0.1999998!
        Me.TextBox_申請者_2_氏名.Left = 1.350394!
        Me.TextBox_申請者_2_氏名.MultiLine = False
        Me.TextBox_申請者_2_氏名.Name = "TextBox_申請者_2_氏名"
        Me.TextBox_申請者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_2_氏名.Text = Nothing
        Me.TextBox_申請者_2_氏名.Top = 0.7344407!
        Me.TextBox_申請者_2_氏名.Visible = False
        Me.TextBox_申請者_2_氏名.Width = 6.302756!
        '
        'Label_印_2
        '
        Me.Label_印_2.Height = 0.1999998!
        Me.Label_印_2.HyperLink = Nothing
        Me.Label_印_2.Left = 7.652755!
        Me.Label_印_2.Name = "Label_印_2"
        Me.Label_印_2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_2.Text = "印"
        Me.Label_印_2.Top = 0.7342752!
        Me.Label_印_2.Visible = False
        Me.Label_印_2.Width = 0.1968504!
        '
        'Label_申請者氏名
        '
        Me.Label_申請者氏名.Height = 0.1999998!
        Me.Label_申請者氏名.HyperLink = Nothing
        Me.Label_申請者氏名.Left = 0.5910001!
        Me.Label_申請者氏名.Name = "Label_申請者氏名"
        Me.Label_申請者氏名.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_申請者氏名.Text = "申請者氏名"
        Me.Label_申請者氏名.Top = 0.096!
        Me.Label_申請者氏名.Width = 0.7590548!
        '
        'TextBox_申請者_1_会社名
        '
        Me.TextBox_申請者_1_会社名.CanGrow = False
        Me.TextBox_申請者_1_会社名.Height = 0.1999998!
        Me.TextBox_申請者_1_会社名.Left = 1.35!
        Me.TextBox_申請者_1_会社名.MultiLine = False
        Me.TextBox_申請者_1_会社名.Name = "TextBox_申請者_1_会社名"
        Me.TextBox_申請者_1_会社名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_会社名.Text = Nothing
        Me.TextBox_申請者_1_会社名.Top = 0.096!
        Me.TextBox_申請者_1_会社名.Visible = False
        Me.TextBox_申請者_1_会社名.Width = 6.303!
        '
        'TextBox_申請者_1_氏名
        '
        Me.TextBox_申請者_1_氏名.CanGrow = False
        Me.TextBox_申請者_1_氏名.Height = 0.1999998!
        Me.TextBox_申請者_1_氏名.Left = 1.350394!
        Me.TextBox_申請者_1_氏名.MultiLine = False
        Me.TextBox_申請者_1_氏名.Name = "TextBox_申請者_1_氏名"
        Me.TextBox_申請者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_申請者_1_氏名.Text = Nothing
        Me.TextBox_申請者_1_氏名.Top = 0.2914404!
        Me.TextBox_申請者_1_氏名.Visible = False
        Me.TextBox_申請者_1_氏名.Width = 6.302756!
        '
        'Label_印_1
        '
        Me.Label_印_1.Height = 0.1999998!
        Me.Label_印_1.HyperLink = Nothing
        Me.Label_印_1.Left = 7.653!
        Me.Label_印_1.Name = "Label_印_1"
        Me.Label_印_1.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 128"
        Me.Label_印_1.Text = "印"
        Me.Label_印_1.Top = 0.296!
        Me.Label_印_1.Visible = False
        Me.Label_印_1.Width = 0.1968504!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single?))
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874001!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single?))
        Me.Shape4.Top = 2.386!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '仮使用認定申請書_申請者
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.268!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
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
    Private WithEvents TextBox_申請者_6_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_6_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_5_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_5_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_4_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_4_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_3_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_2_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_申請者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_1_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
End Namespace
