Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class 確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'セクションレポートは コンポーネント デザイナをサポートするために必要です
    'デザイナを使用して変更可能です。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.SubReport_建築士法第20条の2第1項の表示をした者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubReport_建築士法第20条の2第3項の表示をした者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubReport_建築士法第20条の3第1項の表示をした者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.SubReport_建築士法第20条の3第3項の表示をした者 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport_建築士法第20条の2第1項の表示をした者, Me.SubReport_建築士法第20条の2第3項の表示をした者, Me.SubReport_建築士法第20条の3第1項の表示をした者, Me.SubReport_建築士法第20条の3第3項の表示をした者})
        Me.Detail.Height = 0.04166667!
        Me.Detail.Name = "Detail"
        '
        'SubReport_建築士法第20条の2第1項の表示をした者
        '
        Me.SubReport_建築士法第20条の2第1項の表示をした者.CloseBorder = False
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Height = 0.01!
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Left = 0.5909449!
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Name = "SubReport_建築士法第20条の2第1項の表示をした者"
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Report = Nothing
        Me.SubReport_建築士法第20条の2第1項の表示をした者.ReportName = "SubReport_建築士法第20条の2第1項の表示をした者"
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Top = 0!
        Me.SubReport_建築士法第20条の2第1項の表示をした者.Width = 7.282678!
        '
        'SubReport_建築士法第20条の2第3項の表示をした者
        '
        Me.SubReport_建築士法第20条の2第3項の表示をした者.CloseBorder = False
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Height = 0.01!
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Left = 0.5914448!
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Name = "SubReport_建築士法第20条の2第3項の表示をした者"
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Report = Nothing
        Me.SubReport_建築士法第20条の2第3項の表示をした者.ReportName = "SubReport_建築士法第20条の2第3項の表示をした者"
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Top = 0.01000001!
        Me.SubReport_建築士法第20条の2第3項の表示をした者.Width = 7.282678!
        '
        'SubReport_建築士法第20条の3第1項の表示をした者
        '
        Me.SubReport_建築士法第20条の3第1項の表示をした者.CloseBorder = False
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Height = 0.01!
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Left = 0.5914448!
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Name = "SubReport_建築士法第20条の3第1項の表示をした者"
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Report = Nothing
        Me.SubReport_建築士法第20条の3第1項の表示をした者.ReportName = "SubReport_建築士法第20条の3第1項の表示をした者"
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Top = 0.01999998!
        Me.SubReport_建築士法第20条の3第1項の表示をした者.Width = 7.282678!
        '
        'SubReport_建築士法第20条の3第3項の表示をした者
        '
        Me.SubReport_建築士法第20条の3第3項の表示をした者.CloseBorder = False
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Height = 0.01!
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Left = 0.5904448!
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Name = "SubReport_建築士法第20条の3第3項の表示をした者"
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Report = Nothing
        Me.SubReport_建築士法第20条の3第3項の表示をした者.ReportName = "SubReport_建築士法第20条の3第3項の表示をした者"
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Top = 0.02999997!
        Me.SubReport_建築士法第20条の3第3項の表示をした者.Width = 7.282678!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
        Me.PageHeader.Height = 0.5707842!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1641732!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.873229!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.61pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937008!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label11, Me.Label2, Me.Label3})
        Me.GroupHeader1.Height = 0.5754168!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5897638!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.05472451!
        Me.Line1.Width = 7.283465!
        Me.Line1.X1 = 0.5897638!
        Me.Line1.X2 = 7.873229!
        Me.Line1.Y1 = 0.05472451!
        Me.Line1.Y2 = 0.05472451!
        '
        'Label11
        '
        Me.Label11.Height = 0.1598425!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5897638!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label11.Text = "【3.設計者】"
        Me.Label11.Top = 0.1043307!
        Me.Label11.Width = 1!
        '
        'Label2
        '
        Me.Label2.Height = 0.1598425!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.8940945!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.61pt; ddo-char-set: 128"
        Me.Label2.Text = "（構造設計一級建築士又は設備設計一級建築士である旨の表示をした者）"
        Me.Label2.Top = 0.2641733!
        Me.Label2.Width = 4.979002!
        '
        'Label3
        '
        Me.Label3.Height = 0.1598425!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.8940946!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8.61pt; ddo-char-set: 128"
        Me.Label3.Text = "上記の設計者のうち、"
        Me.Label3.Top = 0.4240158!
        Me.Label3.Width = 4.978999!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; " & _
                    "font-family: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Public WithEvents SubReport_建築士法第20条の2第1項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Public WithEvents SubReport_建築士法第20条の2第3項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Public WithEvents SubReport_建築士法第20条の3第1項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Public WithEvents SubReport_建築士法第20条の3第3項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
