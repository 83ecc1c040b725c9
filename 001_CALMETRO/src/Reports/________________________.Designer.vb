Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 中間検査申請書_別紙_確認以降の軽微な変更の概要
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_変更された設計図書の種類 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_変更の概要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_確認以降の軽微な変更の概要))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_変更された設計図書の種類 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_変更の概要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_変更の概要, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.Label36, Me.Line12, Me.TextBox_変更された設計図書の種類, Me.TextBox_変更の概要})
        Me.Detail.Height = 2.047244!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label35
        '
        Me.Label35.Height = 0.18!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.6519685!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ｲ.変更された設計図書の種類】"
        Me.Label35.Top = 0.0005002017!
        Me.Label35.Width = 2.187!
        '
        'Label36
        '
        Me.Label36.Height = 0.18!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.6519685!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾛ.変更の概要】"
        Me.Label36.Top = 0.6283465!
        Me.Label36.Width = 1.403!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0.5905512!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.940945!
        Me.Line12.Width = 7.283462!
        Me.Line12.X1 = 0.5905512!
        Me.Line12.X2 = 7.874013!
        Me.Line12.Y1 = 1.940945!
        Me.Line12.Y2 = 1.940945!
        '
        'TextBox_変更された設計図書の種類
        '
        Me.TextBox_変更された設計図書の種類.CanGrow = False
        Me.TextBox_変更された設計図書の種類.DataField = "変更された設計図書の種類"
        Me.TextBox_変更された設計図書の種類.Height = 0.4!
        Me.TextBox_変更された設計図書の種類.Left = 1.527559!
        Me.TextBox_変更された設計図書の種類.Name = "TextBox_変更された設計図書の種類"
        Me.TextBox_変更された設計図書の種類.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_変更された設計図書の種類.Text = Nothing
        Me.TextBox_変更された設計図書の種類.Top = 0.1811024!
        Me.TextBox_変更された設計図書の種類.Width = 6.329921!
        '
        'TextBox_変更の概要
        '
        Me.TextBox_変更の概要.CanGrow = False
        Me.TextBox_変更の概要.DataField = "変更の概要"
        Me.TextBox_変更の概要.Height = 1.082677!
        Me.TextBox_変更の概要.Left = 1.527559!
        Me.TextBox_変更の概要.Name = "TextBox_変更の概要"
        Me.TextBox_変更の概要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_変更の概要.Text = Nothing
        Me.TextBox_変更の概要.Top = 0.8039371!
        Me.TextBox_変更の概要.Width = 6.329921!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label2})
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
        'Label2
        '
        Me.Label2.Height = 0.18!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 7.519686!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; font-weight: normal; text-align: left; ddo-char-set: 128"
        Me.Label2.Text = "別紙"
        Me.Label2.Top = 0.3937008!
        Me.Label2.Width = 0.3541651!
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
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label34, Me.Line1})
        Me.GroupHeader1.Height = 0.3149606!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label34
        '
        Me.Label34.Height = 0.18!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.5905512!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【11.確認以降の軽微な変更の概要】"
        Me.Label34.Top = 0.05196851!
        Me.Label34.Width = 2.427!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2318898!
        Me.Line1.Width = 7.283463!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874014!
        Me.Line1.Y1 = 0.2318898!
        Me.Line1.Y2 = 0.2318898!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '中間検査申請書_別紙_確認以降の軽微な変更の概要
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_変更の概要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
