Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_昇降機_第2面_昇降機の概要
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_昇降機_第2面_昇降機の概要))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_PageHeaderTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label_RecordTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_最大定員 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_積載荷重 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_定格速度 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label_GroupHeaderTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line_GroupHeader = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_PageHeaderTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_RecordTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_最大定員, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_積載荷重, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_定格速度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_GroupHeaderTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label3, Me.Label_PageHeaderTitle})
        Me.PageHeader.Height = 0.5712566!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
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
        'Label_PageHeaderTitle
        '
        Me.Label_PageHeaderTitle.Height = 0.1598425!
        Me.Label_PageHeaderTitle.HyperLink = Nothing
        Me.Label_PageHeaderTitle.Left = 1.770472!
        Me.Label_PageHeaderTitle.Name = "Label_PageHeaderTitle"
        Me.Label_PageHeaderTitle.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label_PageHeaderTitle.Text = "（第二面　追加　その-ページ数）"
        Me.Label_PageHeaderTitle.Top = 0.3937008!
        Me.Label_PageHeaderTitle.Width = 4.726771!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label_RecordTitle, Me.Label16, Me.Label17, Me.Label18, Me.Label89, Me.TextBox_最大定員, Me.TextBox_積載荷重, Me.TextBox_用途, Me.TextBox_種別, Me.Label90, Me.Label91, Me.TextBox_その他必要な事項, Me.TextBox_定格速度, Me.Line5, Me.Label93, Me.TextBox_番号, Me.Label94})
        Me.Detail.Height = 1.437008!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label_RecordTitle
        '
        Me.Label_RecordTitle.Height = 0.1598425!
        Me.Label_RecordTitle.HyperLink = Nothing
        Me.Label_RecordTitle.Left = 0.5905512!
        Me.Label_RecordTitle.Name = "Label_RecordTitle"
        Me.Label_RecordTitle.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 1" & _
    "28"
        Me.Label_RecordTitle.Text = "【6.昇降機の概要】"
        Me.Label_RecordTitle.Top = 0.05590552!
        Me.Label_RecordTitle.Width = 1.1375!
        '
        'Label16
        '
        Me.Label16.Height = 0.1598425!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.7086614!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "【ｲ.種　　別】"
        Me.Label16.Top = 0.2200788!
        Me.Label16.Width = 0.909!
        '
        'Label17
        '
        Me.Label17.Height = 0.1598425!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7086614!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾛ.用　　途】"
        Me.Label17.Top = 0.384252!
        Me.Label17.Width = 0.909!
        '
        'Label18
        '
        Me.Label18.Height = 0.1598425!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.7086614!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label18.Text = "【ﾊ.積載荷重】"
        Me.Label18.Top = 0.5484252!
        Me.Label18.Width = 0.909!
        '
        'Label89
        '
        Me.Label89.Height = 0.1598425!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.7086614!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label89.Text = "【ﾆ.最大定員】"
        Me.Label89.Top = 0.7125984!
        Me.Label89.Width = 0.909!
        '
        'TextBox_最大定員
        '
        Me.TextBox_最大定員.CanGrow = False
        Me.TextBox_最大定員.DataField = "最大定員"
        Me.TextBox_最大定員.Height = 0.1598425!
        Me.TextBox_最大定員.Left = 1.992126!
        Me.TextBox_最大定員.MultiLine = False
        Me.TextBox_最大定員.Name = "TextBox_最大定員"
        Me.TextBox_最大定員.OutputFormat = resources.GetString("TextBox_最大定員.OutputFormat")
        Me.TextBox_最大定員.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_最大定員.Text = Nothing
        Me.TextBox_最大定員.Top = 0.7118111!
        Me.TextBox_最大定員.Width = 1.069685!
        '
        'TextBox_積載荷重
        '
        Me.TextBox_積載荷重.CanGrow = False
        Me.TextBox_積載荷重.DataField = "積載荷重"
        Me.TextBox_積載荷重.Height = 0.1598425!
        Me.TextBox_積載荷重.Left = 1.992126!
        Me.TextBox_積載荷重.MultiLine = False
        Me.TextBox_積載荷重.Name = "TextBox_積載荷重"
        Me.TextBox_積載荷重.OutputFormat = resources.GetString("TextBox_積載荷重.OutputFormat")
        Me.TextBox_積載荷重.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_積載荷重.Text = Nothing
        Me.TextBox_積載荷重.Top = 0.5476378!
        Me.TextBox_積載荷重.Width = 1.069685!
        '
        'TextBox_用途
        '
        Me.TextBox_用途.CanGrow = False
        Me.TextBox_用途.DataField = "用途"
        Me.TextBox_用途.Height = 0.1598425!
        Me.TextBox_用途.Left = 1.992126!
        Me.TextBox_用途.MultiLine = False
        Me.TextBox_用途.Name = "TextBox_用途"
        Me.TextBox_用途.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途.Text = Nothing
        Me.TextBox_用途.Top = 0.3834645!
        Me.TextBox_用途.Width = 5.883071!
        '
        'TextBox_種別
        '
        Me.TextBox_種別.CanGrow = False
        Me.TextBox_種別.DataField = "種別"
        Me.TextBox_種別.Height = 0.1598425!
        Me.TextBox_種別.Left = 1.992126!
        Me.TextBox_種別.MultiLine = False
        Me.TextBox_種別.Name = "TextBox_種別"
        Me.TextBox_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_種別.Text = Nothing
        Me.TextBox_種別.Top = 0.2192913!
        Me.TextBox_種別.Width = 5.883071!
        '
        'Label90
        '
        Me.Label90.Height = 0.1598425!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.7086614!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label90.Text = "【ﾎ.定格速度】"
        Me.Label90.Top = 0.8767717!
        Me.Label90.Width = 0.909!
        '
        'Label91
        '
        Me.Label91.Height = 0.1598425!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.7086614!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label91.Text = "【ﾍ.その他必要な事項】"
        Me.Label91.Top = 1.040945!
        Me.Label91.Width = 1.413792!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.Height = 0.2574932!
        Me.TextBox_その他必要な事項.Left = 1.992126!
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 1.040158!
        Me.TextBox_その他必要な事項.Width = 5.883071!
        '
        'TextBox_定格速度
        '
        Me.TextBox_定格速度.CanGrow = False
        Me.TextBox_定格速度.Height = 0.1598425!
        Me.TextBox_定格速度.Left = 1.992126!
        Me.TextBox_定格速度.MultiLine = False
        Me.TextBox_定格速度.Name = "TextBox_定格速度"
        Me.TextBox_定格速度.OutputFormat = resources.GetString("TextBox_定格速度.OutputFormat")
        Me.TextBox_定格速度.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_定格速度.Text = Nothing
        Me.TextBox_定格速度.Top = 0.8767717!
        Me.TextBox_定格速度.Width = 5.87559!
        '
        'Line5
        '
        Me.Line5.Height = 0.001181006!
        Me.Line5.Left = 0.5905512!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.409055!
        Me.Line5.Width = 7.283464!
        Me.Line5.X1 = 0.5905512!
        Me.Line5.X2 = 7.874016!
        Me.Line5.Y1 = 1.409055!
        Me.Line5.Y2 = 1.410236!
        '
        'Label93
        '
        Me.Label93.Height = 0.1598425!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 1.992126!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label93.Text = "（番号"
        Me.Label93.Top = 0.05472441!
        Me.Label93.Width = 0.3950002!
        '
        'TextBox_番号
        '
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.DataField = "番号"
        Me.TextBox_番号.Height = 0.1598425!
        Me.TextBox_番号.Left = 2.387126!
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; d" & _
    "do-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0.05572442!
        Me.TextBox_番号.Width = 0.54!
        '
        'Label94
        '
        Me.Label94.Height = 0.1598425!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.927126!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label94.Text = "）"
        Me.Label94.Top = 0.05472441!
        Me.Label94.Width = 0.1079998!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label_GroupHeaderTitle, Me.Line_GroupHeader})
        Me.GroupHeader1.Height = 0.2559055!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label_GroupHeaderTitle
        '
        Me.Label_GroupHeaderTitle.Height = 0.1598425!
        Me.Label_GroupHeaderTitle.HyperLink = Nothing
        Me.Label_GroupHeaderTitle.Left = 0.5909449!
        Me.Label_GroupHeaderTitle.Name = "Label_GroupHeaderTitle"
        Me.Label_GroupHeaderTitle.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label_GroupHeaderTitle.Text = "【複数台設置の機種概要】"
        Me.Label_GroupHeaderTitle.Top = 0.05511811!
        Me.Label_GroupHeaderTitle.Width = 2.266929!
        '
        'Line_GroupHeader
        '
        Me.Line_GroupHeader.Height = 0.0!
        Me.Line_GroupHeader.Left = 0.5905512!
        Me.Line_GroupHeader.LineWeight = 1.0!
        Me.Line_GroupHeader.Name = "Line_GroupHeader"
        Me.Line_GroupHeader.Top = 0.2362205!
        Me.Line_GroupHeader.Width = 7.283464!
        Me.Line_GroupHeader.X1 = 0.5905512!
        Me.Line_GroupHeader.X2 = 7.874016!
        Me.Line_GroupHeader.Y1 = 0.2362205!
        Me.Line_GroupHeader.Y2 = 0.2362205!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_昇降機_第2面_昇降機の概要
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
        Me.PrintWidth = 8.267716!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" & _
            "ck; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_PageHeaderTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_RecordTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_最大定員, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_積載荷重, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_定格速度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_GroupHeaderTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label_PageHeaderTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_RecordTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_最大定員 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_積載荷重 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_定格速度 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label_GroupHeaderTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line_GroupHeader As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
