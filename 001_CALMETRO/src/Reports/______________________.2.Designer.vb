Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間検査申請書_別紙_今回申請以降の中間検査
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '注: 以下のプロシージャはレポート デザイナーで必要です。
    'レポート デザイナーを使用して変更できます。  
    'コード エディターを使ってこれを変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_今回申請以降の中間検査))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.TextBox_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_回数 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnCount = 3
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_回数, Me.TextBox_特定工程, Me.TextBox_予定年月日, Me.Label62, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, Me.Label64, Me.Label65, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, Me.Label67})
        Me.Detail.Height = 1.141732!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.Before
        '
        'TextBox_回数
        '
        Me.TextBox_回数.CanGrow = False
        Me.TextBox_回数.DataField = "回数"
        Me.TextBox_回数.Height = 0.18!
        Me.TextBox_回数.Left = 0.180315!
        Me.TextBox_回数.MultiLine = False
        Me.TextBox_回数.Name = "TextBox_回数"
        Me.TextBox_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: middle; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_回数.Text = Nothing
        Me.TextBox_回数.Top = 0.05984252!
        Me.TextBox_回数.Width = 2.196!
        '
        'TextBox_特定工程
        '
        Me.TextBox_特定工程.CanGrow = False
        Me.TextBox_特定工程.DataField = "特定工程"
        Me.TextBox_特定工程.Height = 0.480315!
        Me.TextBox_特定工程.Left = 0.180315!
        Me.TextBox_特定工程.Name = "TextBox_特定工程"
        Me.TextBox_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; whit" & _
            "e-space: inherit; ddo-char-set: 128"
        Me.TextBox_特定工程.Text = Nothing
        Me.TextBox_特定工程.Top = 0.2397638!
        Me.TextBox_特定工程.Width = 2.196063!
        '
        'TextBox_予定年月日
        '
        Me.TextBox_予定年月日.CanGrow = False
        Me.TextBox_予定年月日.Height = 0.18!
        Me.TextBox_予定年月日.Left = 0.180315!
        Me.TextBox_予定年月日.MultiLine = False
        Me.TextBox_予定年月日.Name = "TextBox_予定年月日"
        Me.TextBox_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; white" & _
            "-space: nowrap; ddo-char-set: 128"
        Me.TextBox_予定年月日.Text = Nothing
        Me.TextBox_予定年月日.Top = 0.7539371!
        Me.TextBox_予定年月日.Width = 2.196!
        '
        'Label62
        '
        Me.Label62.Height = 0.18!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.0001811534!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label62.Text = "（"
        Me.Label62.Top = 0.05984252!
        Me.Label62.Width = 0.18!
        '
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1
        '
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Left = 0.0001811534!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Text = "（"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Top = 0.2397638!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Width = 0.18!
        '
        'Label64
        '
        Me.Label64.Height = 0.18!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.0001811236!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label64.Text = "（"
        Me.Label64.Top = 0.7539371!
        Me.Label64.Width = 0.18!
        '
        'Label65
        '
        Me.Label65.Height = 0.18!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 2.37618!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label65.Text = "）"
        Me.Label65.Top = 0.05984252!
        Me.Label65.Width = 0.18!
        '
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2
        '
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Left = 2.37618!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Text = "）"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Top = 0.2397638!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Width = 0.18!
        '
        'Label67
        '
        Me.Label67.Height = 0.18!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 2.376179!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label67.Text = "）"
        Me.Label67.Top = 0.7539371!
        Me.Label67.Width = 0.18!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label31, Me.Label1})
        Me.PageHeader.Height = 0.5905512!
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
        'Label31
        '
        Me.Label31.Height = 0.18!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.5905512!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label31.Text = "【10.今回申請以降の中間検査】"
        Me.Label31.Top = 0.3937008!
        Me.Label31.Width = 2.008268!
        '
        'Label1
        '
        Me.Label1.Height = 0.18!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 7.519685!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; font-weight: normal; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 0.3541651!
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
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label32, Me.Label33, Me.Label_回数})
        Me.GroupHeader1.Height = 1.141732!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'Label32
        '
        Me.Label32.Height = 0.18!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.6417323!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "【ｲ.特定工程】"
        Me.Label32.Top = 0.2397638!
        Me.Label32.Width = 0.979!
        '
        'Label33
        '
        Me.Label33.Height = 0.18!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.6417323!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = "【ﾛ.特定工程工事終了予定年月日】"
        Me.Label33.Top = 0.753937!
        Me.Label33.Width = 1.914567!
        '
        'Label_回数
        '
        Me.Label_回数.Height = 0.18!
        Me.Label_回数.HyperLink = Nothing
        Me.Label_回数.Left = 0.6417323!
        Me.Label_回数.Name = "Label_回数"
        Me.Label_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label_回数.Text = "【回数】"
        Me.Label_回数.Top = 0.05984252!
        Me.Label_回数.Width = 0.979!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '中間検査申請書_別紙_今回申請以降の中間検査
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " & _
                    "color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_回数 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
