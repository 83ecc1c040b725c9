Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 委任状_別紙_委任者
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'SectionReport はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.PageHeader.Height = 0.5707841!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1641732!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.873622!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line1})
        Me.GroupHeader1.Height = 0.2849508!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1599991!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 11pt; ddo-char-set: 128"
        Me.Label2.Text = "（その他の委任者）"
        Me.Label2.Top = 0!
        Me.Label2.Width = 2.0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5901575!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2202362!
        Me.Line1.Width = 7.283469!
        Me.Line1.X1 = 0.5901575!
        Me.Line1.X2 = 7.873626!
        Me.Line1.Y1 = 0.2202362!
        Me.Line1.Y2 = 0.2202362!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_日付, Me.Label_住所, Me.TextBox_住所, Me.Label_氏名, Me.TextBox_氏名, Me.Line2})
        Me.Detail.Height = 1.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox_日付
        '
        Me.TextBox_日付.CanGrow = False
        Me.TextBox_日付.Height = 0.2!
        Me.TextBox_日付.Left = 0.5905512!
        Me.TextBox_日付.MultiLine = False
        Me.TextBox_日付.Name = "TextBox_日付"
        Me.TextBox_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_日付.Text = Nothing
        Me.TextBox_日付.Top = 0.05!
        Me.TextBox_日付.Width = 2.5!
        '
        'Label_住所
        '
        Me.Label_住所.Height = 0.2!
        Me.Label_住所.HyperLink = Nothing
        Me.Label_住所.Left = 0.5905512!
        Me.Label_住所.Name = "Label_住所"
        Me.Label_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_住所.Text = "住　所"
        Me.Label_住所.Top = 0.3!
        Me.Label_住所.Width = 0.8!
        '
        'TextBox_住所
        '
        Me.TextBox_住所.CanGrow = False
        Me.TextBox_住所.DataField = "住所"
        Me.TextBox_住所.Height = 0.2!
        Me.TextBox_住所.Left = 1.4!
        Me.TextBox_住所.MultiLine = False
        Me.TextBox_住所.Name = "TextBox_住所"
        Me.TextBox_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住所.Text = Nothing
        Me.TextBox_住所.Top = 0.3!
        Me.TextBox_住所.Width = 6.47!
        '
        'Label_氏名
        '
        Me.Label_氏名.Height = 0.2!
        Me.Label_氏名.HyperLink = Nothing
        Me.Label_氏名.Left = 0.5905512!
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_氏名.Text = "氏　名"
        Me.Label_氏名.Top = 0.6!
        Me.Label_氏名.Width = 0.8!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.2!
        Me.TextBox_氏名.Left = 1.4!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.6!
        Me.TextBox_氏名.Width = 6.47!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5901575!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.9!
        Me.Line2.Width = 7.283469!
        Me.Line2.X1 = 0.5901575!
        Me.Line2.X2 = 7.873626!
        Me.Line2.Y1 = 0.9!
        Me.Line2.Y2 = 0.9!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        '委任状_別紙_委任者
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
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
End Namespace
