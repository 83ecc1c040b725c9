Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 完了検査申請書_別紙_検査経過
    Inherits GrapeCity.ActiveReports.SectionReport

    'クラスがコンポーネントのリストをクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Visual Basic Power Packs Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(完了検査申請書_別紙_検査経過))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_中間検査合格証交付者_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_中間検査合格証交付者_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_中間検査合格証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_中間検査合格証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox_交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_中間検査合格証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnCount = 3
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_交付年月日, Me.Label42, Me.Label_特定工程_1, Me.Label_中間検査合格証交付者_1, Me.Label45, Me.Label46, Me.Label47, Me.Label_特定工程_2, Me.Label_中間検査合格証交付者_2, Me.Label50, Me.Label51, Me.TextBox_回数, Me.TextBox_中間検査合格証番号, Me.TextBox_中間検査合格証交付者, Me.TextBox_特定工程})
        Me.Detail.Height = 1.771654!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.Before
        '
        'TextBox_交付年月日
        '
        Me.TextBox_交付年月日.CanGrow = False
        Me.TextBox_交付年月日.Height = 0.18!
        Me.TextBox_交付年月日.Left = 0.1799213!
        Me.TextBox_交付年月日.MultiLine = False
        Me.TextBox_交付年月日.Name = "TextBox_交付年月日"
        Me.TextBox_交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; wh" & _
            "ite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_交付年月日.Text = Nothing
        Me.TextBox_交付年月日.Top = 1.338583!
        Me.TextBox_交付年月日.Width = 2.196001!
        '
        'Label42
        '
        Me.Label42.Height = 0.18!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label42.Text = "（"
        Me.Label42.Top = 0.06!
        Me.Label42.Width = 0.18!
        '
        'Label_特定工程_1
        '
        Me.Label_特定工程_1.Height = 0.480315!
        Me.Label_特定工程_1.HyperLink = Nothing
        Me.Label_特定工程_1.Left = 0.0!
        Me.Label_特定工程_1.Name = "Label_特定工程_1"
        Me.Label_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_特定工程_1.Text = "（"
        Me.Label_特定工程_1.Top = 0.2400003!
        Me.Label_特定工程_1.Width = 0.18!
        '
        'Label_中間検査合格証交付者_1
        '
        Me.Label_中間検査合格証交付者_1.Height = 0.3622047!
        Me.Label_中間検査合格証交付者_1.HyperLink = Nothing
        Me.Label_中間検査合格証交付者_1.Left = 0.0!
        Me.Label_中間検査合格証交付者_1.Name = "Label_中間検査合格証交付者_1"
        Me.Label_中間検査合格証交付者_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_中間検査合格証交付者_1.Text = "（"
        Me.Label_中間検査合格証交付者_1.Top = 0.7192915!
        Me.Label_中間検査合格証交付者_1.Width = 0.18!
        '
        'Label45
        '
        Me.Label45.Height = 0.2204724!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label45.Text = "（"
        Me.Label45.Top = 1.087795!
        Me.Label45.Width = 0.18!
        '
        'Label46
        '
        Me.Label46.Height = 0.18!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.0!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label46.Text = "（"
        Me.Label46.Top = 1.338583!
        Me.Label46.Width = 0.18!
        '
        'Label47
        '
        Me.Label47.Height = 0.18!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 2.376!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label47.Text = "）"
        Me.Label47.Top = 0.06!
        Me.Label47.Width = 0.18!
        '
        'Label_特定工程_2
        '
        Me.Label_特定工程_2.Height = 0.480315!
        Me.Label_特定工程_2.HyperLink = Nothing
        Me.Label_特定工程_2.Left = 2.376!
        Me.Label_特定工程_2.Name = "Label_特定工程_2"
        Me.Label_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_特定工程_2.Text = "）"
        Me.Label_特定工程_2.Top = 0.24!
        Me.Label_特定工程_2.Width = 0.18!
        '
        'Label_中間検査合格証交付者_2
        '
        Me.Label_中間検査合格証交付者_2.Height = 0.3622047!
        Me.Label_中間検査合格証交付者_2.HyperLink = Nothing
        Me.Label_中間検査合格証交付者_2.Left = 2.376!
        Me.Label_中間検査合格証交付者_2.Name = "Label_中間検査合格証交付者_2"
        Me.Label_中間検査合格証交付者_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_中間検査合格証交付者_2.Text = "）"
        Me.Label_中間検査合格証交付者_2.Top = 0.7192912!
        Me.Label_中間検査合格証交付者_2.Width = 0.18!
        '
        'Label50
        '
        Me.Label50.Height = 0.2204724!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.376!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label50.Text = "）"
        Me.Label50.Top = 1.087795!
        Me.Label50.Width = 0.18!
        '
        'Label51
        '
        Me.Label51.Height = 0.18!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.375984!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label51.Text = "）"
        Me.Label51.Top = 1.338583!
        Me.Label51.Width = 0.18!
        '
        'TextBox_回数
        '
        Me.TextBox_回数.CanGrow = False
        Me.TextBox_回数.Height = 0.18!
        Me.TextBox_回数.Left = 0.18!
        Me.TextBox_回数.MultiLine = False
        Me.TextBox_回数.Name = "TextBox_回数"
        Me.TextBox_回数.OutputFormat = resources.GetString("TextBox_回数.OutputFormat")
        Me.TextBox_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: middle; w" & _
            "hite-space: nowrap; ddo-char-set: 128"
        Me.TextBox_回数.Text = Nothing
        Me.TextBox_回数.Top = 0.06!
        Me.TextBox_回数.Width = 2.196001!
        '
        'TextBox_中間検査合格証番号
        '
        Me.TextBox_中間検査合格証番号.CanGrow = False
        Me.TextBox_中間検査合格証番号.Height = 0.2204724!
        Me.TextBox_中間検査合格証番号.Left = 0.18!
        Me.TextBox_中間検査合格証番号.Name = "TextBox_中間検査合格証番号"
        Me.TextBox_中間検査合格証番号.OutputFormat = resources.GetString("TextBox_中間検査合格証番号.OutputFormat")
        Me.TextBox_中間検査合格証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle;" & _
            " white-space: inherit; ddo-char-set: 128; ddo-wrap-mode: char-wrap"
        Me.TextBox_中間検査合格証番号.Text = Nothing
        Me.TextBox_中間検査合格証番号.Top = 1.087795!
        Me.TextBox_中間検査合格証番号.Width = 2.196001!
        '
        'TextBox_中間検査合格証交付者
        '
        Me.TextBox_中間検査合格証交付者.CanGrow = False
        Me.TextBox_中間検査合格証交付者.Height = 0.3622047!
        Me.TextBox_中間検査合格証交付者.Left = 0.18!
        Me.TextBox_中間検査合格証交付者.Name = "TextBox_中間検査合格証交付者"
        Me.TextBox_中間検査合格証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inher" & _
            "it; ddo-char-set: 128"
        Me.TextBox_中間検査合格証交付者.Text = Nothing
        Me.TextBox_中間検査合格証交付者.Top = 0.7192915!
        Me.TextBox_中間検査合格証交付者.Width = 2.196001!
        '
        'TextBox_特定工程
        '
        Me.TextBox_特定工程.CanGrow = False
        Me.TextBox_特定工程.Height = 0.480315!
        Me.TextBox_特定工程.Left = 0.18!
        Me.TextBox_特定工程.Name = "TextBox_特定工程"
        Me.TextBox_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inher" & _
            "it; ddo-char-set: 128"
        Me.TextBox_特定工程.Text = Nothing
        Me.TextBox_特定工程.Top = 0.2400003!
        Me.TextBox_特定工程.Width = 2.196001!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label26, Me.Shape3, Me.Label2})
        Me.PageHeader.Height = 0.5905512!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label26
        '
        Me.Label26.Height = 0.18!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.5905512!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 12" & _
            "8"
        Me.Label26.Text = "【9.検査経過】"
        Me.Label26.Top = 0.3937008!
        Me.Label26.Width = 2.114173!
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
        'Label2
        '
        Me.Label2.Height = 0.18!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 7.519685!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; font-weight: normal; ddo-char-set: 128"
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
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label1})
        Me.GroupHeader1.Height = 1.771654!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.NewColumn = GrapeCity.ActiveReports.SectionReportModel.NewColumn.Before
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'Label27
        '
        Me.Label27.Height = 0.18!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.8307165!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = "【ｲ.特定工程】"
        Me.Label27.Top = 0.24!
        Me.Label27.Width = 0.979!
        '
        'Label28
        '
        Me.Label28.Height = 0.18!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.8307086!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "【ﾛ.中間検査合格証交付者】"
        Me.Label28.Top = 0.7192913!
        Me.Label28.Width = 1.92637!
        '
        'Label29
        '
        Me.Label29.Height = 0.18!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.8307086!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "【ﾊ.中間検査合格証番号】"
        Me.Label29.Top = 1.087795!
        Me.Label29.Width = 1.92637!
        '
        'Label30
        '
        Me.Label30.Height = 0.18!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.8307086!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "【ﾆ.交付年月日】"
        Me.Label30.Top = 1.338583!
        Me.Label30.Width = 1.92637!
        '
        'Label1
        '
        Me.Label1.Height = 0.18!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.8307165!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label1.Text = "【回数】"
        Me.Label1.Top = 0.0599997!
        Me.Label1.Width = 0.979!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '完了検査申請書_別紙_検査経過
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
                    "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_中間検査合格証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_中間検査合格証交付者_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_中間検査合格証交付者_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_中間検査合格証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_中間検査合格証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
