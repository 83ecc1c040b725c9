Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'レポート デザイナで必要です。
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_勤務先, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_意見を聴いた設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_氏名, Me.TextBox_勤務先, Me.TextBox_郵便番号, Me.TextBox_所在地, Me.TextBox_電話番号, Me.Line2, Me.TextBox_登録番号, Me.TextBox_意見を聴いた設計図書, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131})
        Me.Detail.Height = 1.422655!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.1598425!
        Me.TextBox_氏名.Left = 2.275197!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.0!
        Me.TextBox_氏名.Width = 5.599213!
        '
        'TextBox_勤務先
        '
        Me.TextBox_勤務先.CanGrow = False
        Me.TextBox_勤務先.DataField = "勤務先"
        Me.TextBox_勤務先.Height = 0.1599989!
        Me.TextBox_勤務先.Left = 2.275197!
        Me.TextBox_勤務先.MultiLine = False
        Me.TextBox_勤務先.Name = "TextBox_勤務先"
        Me.TextBox_勤務先.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_勤務先.Text = Nothing
        Me.TextBox_勤務先.Top = 0.164!
        Me.TextBox_勤務先.Width = 5.599213!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.1599989!
        Me.TextBox_郵便番号.Left = 2.275197!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.328!
        Me.TextBox_郵便番号.Width = 5.599213!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.2468504!
        Me.TextBox_所在地.Left = 2.275197!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.4799213!
        Me.TextBox_所在地.Width = 5.599213!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.1599989!
        Me.TextBox_電話番号.Left = 2.275197!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 0.7228347!
        Me.TextBox_電話番号.Width = 5.599213!
        '
        'Line2
        '
        Me.Line2.Height = 9.536743E-07!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.363386!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.363386!
        Me.Line2.Y2 = 1.363387!
        '
        'TextBox_登録番号
        '
        Me.TextBox_登録番号.CanGrow = False
        Me.TextBox_登録番号.DataField = "登録番号"
        Me.TextBox_登録番号.Height = 0.1599989!
        Me.TextBox_登録番号.Left = 2.275197!
        Me.TextBox_登録番号.MultiLine = False
        Me.TextBox_登録番号.Name = "TextBox_登録番号"
        Me.TextBox_登録番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_登録番号.Text = Nothing
        Me.TextBox_登録番号.Top = 0.8868347!
        Me.TextBox_登録番号.Width = 5.599213!
        '
        'TextBox_意見を聴いた設計図書
        '
        Me.TextBox_意見を聴いた設計図書.CanGrow = False
        Me.TextBox_意見を聴いた設計図書.DataField = "意見を聴いた設計図書"
        Me.TextBox_意見を聴いた設計図書.Height = 0.253937!
        Me.TextBox_意見を聴いた設計図書.Left = 2.753544!
        Me.TextBox_意見を聴いた設計図書.Name = "TextBox_意見を聴いた設計図書"
        Me.TextBox_意見を聴いた設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_意見を聴いた設計図書.Text = Nothing
        Me.TextBox_意見を聴いた設計図書.Top = 1.04685!
        Me.TextBox_意見を聴いた設計図書.Width = 5.120866!
        '
        'Label125
        '
        Me.Label125.Height = 0.1599989!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.9570866!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label125.Text = "【ｲ.氏　　名】"
        Me.Label125.Top = 0.0!
        Me.Label125.Width = 0.855!
        '
        'Label126
        '
        Me.Label126.Height = 0.1599989!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.9570866!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label126.Text = "【ﾛ.勤 務 先】"
        Me.Label126.Top = 0.1600008!
        Me.Label126.Width = 0.855!
        '
        'Label127
        '
        Me.Label127.Height = 0.1599989!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.9570866!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label127.Text = "【ﾊ.郵便番号】"
        Me.Label127.Top = 0.3200006!
        Me.Label127.Width = 0.855!
        '
        'Label128
        '
        Me.Label128.Height = 0.1599989!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 0.9570866!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label128.Text = "【ﾆ.所 在 地】"
        Me.Label128.Top = 0.4800005!
        Me.Label128.Width = 0.855!
        '
        'Label129
        '
        Me.Label129.Height = 0.1599989!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 0.9570866!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label129.Text = "【ﾎ.電話番号】"
        Me.Label129.Top = 0.7270004!
        Me.Label129.Width = 0.855!
        '
        'Label130
        '
        Me.Label130.Height = 0.1599989!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 0.9570866!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label130.Text = "【ﾍ.登録番号】"
        Me.Label130.Top = 0.8869992!
        Me.Label130.Width = 0.855!
        '
        'Label131
        '
        Me.Label131.Height = 0.1599989!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.9570866!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label131.Text = "【ﾄ.意見を聴いた設計図書】"
        Me.Label131.Top = 1.046813!
        Me.Label131.Width = 1.796!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
        Me.PageHeader.Height = 0.5603675!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)))
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1599989!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.87441!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.05984253!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.05984253!
        Me.Line1.Y2 = 0.05984253!
        '
        'Label11
        '
        Me.Label11.Height = 0.1599989!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5905512!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label11.Text = "【4.建築設備の設計に関し意見を聴いた者】"
        Me.Label11.Top = 0.111811!
        Me.Label11.Width = 2.989!
        '
        'Label2
        '
        Me.Label2.Height = 0.1599989!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.8948819!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "（その他の建築設備の設計に関し意見を聴いた者）"
        Me.Label2.Top = 0.2759843!
        Me.Label2.Width = 3.385!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)))
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Line1, Me.Label2})
        Me.GroupHeader1.Height = 0.4295094!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-family: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_勤務先, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_意見を聴いた設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
