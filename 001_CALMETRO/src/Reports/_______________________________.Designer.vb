Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日
    Inherits GrapeCity.ActiveReports.SectionReport

    'セクション レポートがコンポーネントの一覧をクリーンアップするために
    'Dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'GrapeCity ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.Label4, Me.TextBox_特定工程, Me.TextBox_予定年月日, Me.TextBox_回数})
        Me.Detail.Height = 0.28!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label5
        '
        Me.Label5.Height = 0.1598425!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.075591!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "回）"
        Me.Label5.Top = 0!
        Me.Label5.Width = 0.2755905!
        '
        'Label4
        '
        Me.Label4.Height = 0.1598425!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5393701!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label4.Text = "（第"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.303937!
        '
        'TextBox_特定工程
        '
        Me.TextBox_特定工程.CanGrow = False
        Me.TextBox_特定工程.DataField = "特定工程"
        Me.TextBox_特定工程.Height = 0.2637796!
        Me.TextBox_特定工程.Left = 2.956693!
        Me.TextBox_特定工程.Name = "TextBox_特定工程"
        Me.TextBox_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char" &
    "-set: 128"
        Me.TextBox_特定工程.Text = Nothing
        Me.TextBox_特定工程.Top = 0!
        Me.TextBox_特定工程.Width = 4.88189!
        '
        'TextBox_予定年月日
        '
        Me.TextBox_予定年月日.CanGrow = False
        Me.TextBox_予定年月日.Height = 0.1598425!
        Me.TextBox_予定年月日.Left = 1.346457!
        Me.TextBox_予定年月日.MultiLine = False
        Me.TextBox_予定年月日.Name = "TextBox_予定年月日"
        Me.TextBox_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char" &
    "-set: 128"
        Me.TextBox_予定年月日.Text = Nothing
        Me.TextBox_予定年月日.Top = 0!
        Me.TextBox_予定年月日.Width = 1.614173!
        '
        'TextBox_回数
        '
        Me.TextBox_回数.CanGrow = False
        Me.TextBox_回数.DataField = "回数"
        Me.TextBox_回数.Height = 0.1598425!
        Me.TextBox_回数.Left = 0.8484253!
        Me.TextBox_回数.MultiLine = False
        Me.TextBox_回数.Name = "TextBox_回数"
        Me.TextBox_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-" &
    "char-set: 128"
        Me.TextBox_回数.Text = Nothing
        Me.TextBox_回数.Top = 0!
        Me.TextBox_回数.Width = 0.2290001!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label6})
        Me.PageHeader.Height = 0.5708662!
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
        'Label6
        '
        Me.Label6.Height = 0.1598425!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.874016!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label6.Text = "別紙"
        Me.Label6.Top = 0.3937008!
        Me.Label6.Width = 1.0!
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label2, Me.Label8})
        Me.GroupHeader1.Height = 0.2952756!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line1
        '
        Me.Line1.Height = 1.080334E-07!
        Me.Line1.Left = 0.5905513!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.05944873!
        Me.Line1.Width = 7.282281!
        Me.Line1.X1 = 0.5905513!
        Me.Line1.X2 = 7.872833!
        Me.Line1.Y1 = 0.05944884!
        Me.Line1.Y2 = 0.05944873!
        '
        'Label2
        '
        Me.Label2.Height = 0.1598425!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【9.特定工程工事終了予定年月日】"
        Me.Label2.Top = 0.1114173!
        Me.Label2.Width = 2.362205!
        '
        'Label8
        '
        Me.Label8.Height = 0.1598425!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.956693!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label8.Text = "（特定工程）"
        Me.Label8.Top = 0.1114173!
        Me.Label8.Width = 4.251969!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: " &
            "Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
