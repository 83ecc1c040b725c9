Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_別紙_許可_認定等
    Inherits GrapeCity.ActiveReports.SectionReport

    Private layoutActionCount As Integer = 0

    ''' <summary>
    ''' 使用されているリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージド リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' デザイナーのサポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_許可_認定等))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.TextBox_許可_認定等_許可_認定等_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		CType(Me.TextBox_許可_認定等_許可_認定等_1,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label100,System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0.0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_許可_認定等_許可_認定等_1})
		Me.Detail.Height = 0.3937008!
		Me.Detail.KeepTogether = true
		Me.Detail.Name = "Detail"
		'
		'TextBox_許可_認定等_許可_認定等_1
		'
		Me.TextBox_許可_認定等_許可_認定等_1.CanGrow = false
		Me.TextBox_許可_認定等_許可_認定等_1.Height = 0.3673229!
		Me.TextBox_許可_認定等_許可_認定等_1.Left = 0.711811!
		Me.TextBox_許可_認定等_許可_認定等_1.Name = "TextBox_許可_認定等_許可_認定等_1"
		Me.TextBox_許可_認定等_許可_認定等_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.TextBox_許可_認定等_許可_認定等_1.Text = Nothing
		Me.TextBox_許可_認定等_許可_認定等_1.Top = 0.0!
		Me.TextBox_許可_認定等_許可_認定等_1.Width = 7.158267!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label2})
		Me.PageHeader.Height = 0.5729167!
		Me.PageHeader.Name = "PageHeader"
		'
		'Shape3
		'
		Me.Shape3.Height = 0.3937007!
		Me.Shape3.Left = 0.0!
		Me.Shape3.Name = "Shape3"
		Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!,Single))
		Me.Shape3.Top = 0.0!
		Me.Shape3.Visible = false
		Me.Shape3.Width = 0.5905511!
		'
		'Label2
		'
		Me.Label2.Height = 0.1641732!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 6.874016!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
		Me.Label2.Text = "別紙"
		Me.Label2.Top = 0.3937008!
		Me.Label2.Width = 1.0!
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
		Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!,Single))
		Me.Shape4.Top = 0.0!
		Me.Shape4.Visible = false
		Me.Shape4.Width = 0.3937007!
		'
		'Line14
		'
		Me.Line14.Height = 0.0!
		Me.Line14.Left = 0.5905512!
		Me.Line14.LineWeight = 1.0!
		Me.Line14.Name = "Line14"
		Me.Line14.Top = 0.06259843!
		Me.Line14.Width = 7.283464!
		Me.Line14.X1 = 0.5905512!
		Me.Line14.X2 = 7.874016!
		Me.Line14.Y1 = 0.06259843!
		Me.Line14.Y2 = 0.06259843!
		'
		'Label100
		'
		Me.Label100.Height = 0.1598425!
		Me.Label100.HyperLink = Nothing
		Me.Label100.Left = 0.5905512!
		Me.Label100.Name = "Label100"
		Me.Label100.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12"& _ 
	"8"
		Me.Label100.Text = "【14.許可・認定等】"
		Me.Label100.Top = 0.1484252!
		Me.Label100.Width = 1.479921!
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label100, Me.Line14})
		Me.GroupHeader1.Height = 0.3125!
		Me.GroupHeader1.Name = "GroupHeader1"
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
		Me.GroupFooter1.Height = 0.05!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Line1
		'
		Me.Line1.Height = 0.0!
		Me.Line1.Left = 0.5905512!
		Me.Line1.LineWeight = 1.0!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.0!
		Me.Line1.Width = 7.283464!
		Me.Line1.X1 = 0.5905512!
		Me.Line1.X2 = 7.874016!
		Me.Line1.Y1 = 0.0!
		Me.Line1.Y2 = 0.0!
		'
		'確認申請書_建築物_別紙_許可_認定等
		'
		Me.MasterReport = false
		Me.PageSettings.DefaultPaperSize = false
		Me.PageSettings.Margins.Bottom = 0.0!
		Me.PageSettings.Margins.Left = 0.0!
		Me.PageSettings.Margins.Right = 0.0!
		Me.PageSettings.Margins.Top = 0.0!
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo"& _ 
			"r: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.TextBox_許可_認定等_許可_認定等_1,System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit()

	End Sub


	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents TextBox_許可_認定等_許可_認定等_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
