Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document

Namespace Reports
    ''' <summary>
    ''' Designer-built A4 portrait report with zero margins and no master report. Sections print in
    ''' the order they are added: page header, group header, detail, group footer, page footer.
    ''' Detail_Format fills one text box per XML record.
    ''' </summary>
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Public Class 確認申請書_工作物2_別紙_許可等
        Inherits GrapeCity.ActiveReports.SectionReport
        ''' <summary>
        ''' Detail is the only section with a Format handler, which runs for each record and for
        ''' each skipped pass.
        ''' </summary>
        Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
        Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        ''' <summary>
        ''' Shape3 and Shape4 are set Visible = False, so they print nothing. The header and footer
        ''' heights come from each section's own Height.
        ''' </summary>
        Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
        Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
        Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
        ''' <summary>
        ''' Line14 sits at the top of the group header, and Line1 at the top of the group footer.
        ''' Both span X 0.5906 to 7.874 in, so the record rows fall between the two rules.
        ''' </summary>
        Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
        ''' <summary>
        ''' CanGrow is False, so the box stays 0.361 in high. The three joined lines built in
        ''' Detail_Format must fit in that height.
        ''' </summary>
        Private WithEvents TextBox_許可_認定等_許可_認定等_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
        Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
        Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
        ''' <summary>
        ''' Counts the blank skips made in Detail_Format. It starts at 0 for each report instance.
        ''' </summary>
        Private layoutActionCount As Integer = 0

        'NOTE: The following procedure is required by the ActiveReports Designer
        'It can be modified using the ActiveReports Designer.
        '警告: 次のプロシージャは Microsoft Visual Basic Report Designer で必要です。
        'ActiveReports Designer を使用して変更できます。

        Public Sub New()
            ' The base constructor runs first because InitializeComponent adds sections to the
            ' base report.
            MyBase.New()
            InitializeComponent()
        End Sub

        'Required by the MyBase.New designer.
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            MyBase.Dispose(disposing)
        End Sub

        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_工作物2_別紙_許可等))
            Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
            Me.TextBox_許可_認定等_許可_認定等_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
            Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
            Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
            Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
            Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
            Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
            Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            CType(Me.TextBox_許可_認定等_許可_認定等_1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'Detail
            '
            Me.Detail.ColumnSpacing = 0!
            Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_許可_認定等_許可_認定等_1})
            Me.Detail.Height = 0.3937008!
            Me.Detail.KeepTogether = True
            Me.Detail.Name = "Detail"
            '
            'TextBox_許可_認定等_許可_認定等_1
            '
            Me.TextBox_許可_認定等_許可_認定等_1.CanGrow = False
            Me.TextBox_許可_認定等_許可_認定等_1.Height = 0.3610236!
            Me.TextBox_許可_認定等_許可_認定等_1.Left = 0.7507874!
            Me.TextBox_許可_認定等_許可_認定等_1.Name = "TextBox_許可_認定等_許可_認定等_1"
            Me.TextBox_許可_認定等_許可_認定等_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
            Me.TextBox_許可_認定等_許可_認定等_1.Text = Nothing
            Me.TextBox_許可_認定等_許可_認定等_1.Top = 0.0!
            Me.TextBox_許可_認定等_許可_認定等_1.Width = 7.123229!
            '
            'PageHeader
            '
            Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label3})
            Me.PageHeader.Height = 0.557874!
            Me.PageHeader.Name = "PageHeader"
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
            'Label3
            '
            Me.Label3.Height = 0.1641732!
            Me.Label3.HyperLink = Nothing
            Me.Label3.Left = 6.874016!
            Me.Label3.Name = "Label3"
            Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
            Me.Label3.Text = "別紙"
            Me.Label3.Top = 0.3937008!
            Me.Label3.Width = 1.0!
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
            Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
            Me.Shape4.Top = 0.0!
            Me.Shape4.Visible = False
            Me.Shape4.Width = 0.3937007!
            '
            'GroupHeader1
            '
            Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line14})
            Me.GroupHeader1.Height = 0.3020833!
            Me.GroupHeader1.Name = "GroupHeader1"
            '
            'Label2
            '
            Me.Label2.Height = 0.1641732!
            Me.Label2.HyperLink = Nothing
            Me.Label2.Left = 0.5905512!
            Me.Label2.Name = "Label2"
            Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" &
        "8"
            Me.Label2.Text = "【10.許可等】"
            Me.Label2.Top = 0.1377953!
            Me.Label2.Width = 1.479921!
            '
            'Line14
            '
            Me.Line14.Height = 0.0!
            Me.Line14.Left = 0.5905512!
            Me.Line14.LineWeight = 1.0!
            Me.Line14.Name = "Line14"
            Me.Line14.Top = 0.05196848!
            Me.Line14.Width = 7.283463!
            Me.Line14.X1 = 0.5905512!
            Me.Line14.X2 = 7.874014!
            Me.Line14.Y1 = 0.05196848!
            Me.Line14.Y2 = 0.05196848!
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
            Me.Line1.Width = 7.283463!
            Me.Line1.X1 = 0.5905512!
            Me.Line1.X2 = 7.874014!
            Me.Line1.Y1 = 0.0!
            Me.Line1.Y2 = 0.0!
            '
            '確認申請書_工作物2_別紙_許可等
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
            Me.PrintWidth = 8.267717!
            Me.Sections.Add(Me.PageHeader)
            Me.Sections.Add(Me.GroupHeader1)
            Me.Sections.Add(Me.Detail)
            Me.Sections.Add(Me.GroupFooter1)
            Me.Sections.Add(Me.PageFooter)
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" &
                "; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
            CType(Me.TextBox_許可_認定等_許可_認定等_1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub

        ''' <summary>
        ''' Reads fields from the current record and joins them into three lines: law and clause,
        ''' permit number and converted date, then remarks, with full-width spaces inside the lines.
        ''' </summary>
        Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
            ' This cast throws InvalidCastException when DataSource is not an XMLDataSource.
            Dim xmlds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

            ' Only the first two Detail passes of this report instance take this branch. The
            ' counter is never reset, so later pages get no skip.
            If layoutActionCount < 2 Then

                ' MoveLayout alone leaves this section's height blank without printing it or
                ' moving to the next record. The first record therefore prints after two empty
                ' rows of 0.3937 in each, about 2 cm in all.
                Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.MoveLayout
                ' On a skipped pass the Text set below is not printed, and the same record formats
                ' again on the next pass.
                layoutActionCount += 1

            End If

            '許可等1
            ''"日付"
            ''"許可番号"
            ''"備考内容"
            TextBox_許可_認定等_許可_認定等_1.Text = NothingToEmpty(xmlds.Field("法令", False)) & "　　" & NothingToEmpty(xmlds.Field("その条項", False)) & Environment.NewLine &
                                                NothingToEmpty(xmlds.Field("許可番号", False)) & "　　" & ConvertJapanCalendar(xmlds.Field("日付", False)) & Environment.NewLine &
                                                NothingToEmpty(xmlds.Field("備考内容", False))

        End Sub

    End Class
End Namespace
