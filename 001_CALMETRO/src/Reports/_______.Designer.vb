Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_別紙_他の工事施工者
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ : 以下のプロシージャは、ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ : 以下のプロシージャは、ActiveReports デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_他の工事施工者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_営業所名_営業所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_営業所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_営業所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label203 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_営業所名_営業所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_営業所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line2, Me.Label9, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_営業所名_営業所名, Me.TextBox_営業所名_建設業許可, Me.TextBox_営業所名_登録番号, Me.TextBox_氏名, Me.Label2, Me.Label241, Me.Label242, Me.Label243, Me.Label203, Me.Label202})
        Me.Detail.Height = 1.399167!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label4
        '
        Me.Label4.Height = 0.1599991!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.9570866!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ｲ.氏　　名】"
        Me.Label4.Top = 0.1683474!
        Me.Label4.Width = 0.927!
        '
        'Label5
        '
        Me.Label5.Height = 0.1599991!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.9570867!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.営業所名】"
        Me.Label5.Top = 0.3283465!
        Me.Label5.Width = 0.8551181!
        '
        'Label6
        '
        Me.Label6.Height = 0.1599991!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.9570867!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾊ.郵便番号】"
        Me.Label6.Top = 0.6669292!
        Me.Label6.Width = 0.927!
        '
        'Label7
        '
        Me.Label7.Height = 0.1598425!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.9570867!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾆ.所 在 地】"
        Me.Label7.Top = 0.8311024!
        Me.Label7.Width = 0.927!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.305512!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.305512!
        Me.Line2.Y2 = 1.305512!
        '
        'Label9
        '
        Me.Label9.Height = 0.1598425!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.9570867!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾎ.電話番号】"
        Me.Label9.Top = 1.07874!
        Me.Label9.Width = 0.927!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.1598425!
        Me.TextBox_電話番号.Left = 2.275197!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.07874!
        Me.TextBox_電話番号.Width = 5.599213!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.2468504!
        Me.TextBox_所在地.Left = 2.275197!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.8318898!
        Me.TextBox_所在地.Width = 5.599213!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.1599991!
        Me.TextBox_郵便番号.Left = 2.275197!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.6669292!
        Me.TextBox_郵便番号.Width = 5.599213!
        '
        'TextBox_営業所名_営業所名
        '
        Me.TextBox_営業所名_営業所名.CanGrow = False
        Me.TextBox_営業所名_営業所名.DataField = "営業所名_営業所名"
        Me.TextBox_営業所名_営業所名.Height = 0.1599991!
        Me.TextBox_営業所名_営業所名.Left = 2.275197!
        Me.TextBox_営業所名_営業所名.MultiLine = False
        Me.TextBox_営業所名_営業所名.Name = "TextBox_営業所名_営業所名"
        Me.TextBox_営業所名_営業所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_営業所名_営業所名.Text = Nothing
        Me.TextBox_営業所名_営業所名.Top = 0.502756!
        Me.TextBox_営業所名_営業所名.Width = 5.599213!
        '
        'TextBox_営業所名_建設業許可
        '
        Me.TextBox_営業所名_建設業許可.CanGrow = False
        Me.TextBox_営業所名_建設業許可.DataField = "営業所名_建設業許可"
        Me.TextBox_営業所名_建設業許可.Height = 0.1599991!
        Me.TextBox_営業所名_建設業許可.Left = 3.333071!
        Me.TextBox_営業所名_建設業許可.MultiLine = False
        Me.TextBox_営業所名_建設業許可.Name = "TextBox_営業所名_建設業許可"
        Me.TextBox_営業所名_建設業許可.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_営業所名_建設業許可.Text = Nothing
        Me.TextBox_営業所名_建設業許可.Top = 0.3283465!
        Me.TextBox_営業所名_建設業許可.Width = 0.9578741!
        '
        'TextBox_営業所名_登録番号
        '
        Me.TextBox_営業所名_登録番号.CanGrow = False
        Me.TextBox_営業所名_登録番号.DataField = "営業所名_登録番号"
        Me.TextBox_営業所名_登録番号.Height = 0.1599991!
        Me.TextBox_営業所名_登録番号.Left = 5.140158!
        Me.TextBox_営業所名_登録番号.MultiLine = False
        Me.TextBox_営業所名_登録番号.Name = "TextBox_営業所名_登録番号"
        Me.TextBox_営業所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_営業所名_登録番号.Text = Nothing
        Me.TextBox_営業所名_登録番号.Top = 0.3283465!
        Me.TextBox_営業所名_登録番号.Width = 1.344095!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.1599991!
        Me.TextBox_氏名.Left = 2.275197!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.1641732!
        Me.TextBox_氏名.Width = 5.599213!
        '
        'Label2
        '
        Me.Label2.Height = 0.1599991!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【6.工事施工者】"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 1.490157!
        '
        'Label241
        '
        Me.Label241.Height = 0.1599991!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 2.398032!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label241.Text = "建設業の許可"
        Me.Label241.Top = 0.3283465!
        Me.Label241.Width = 0.735!
        '
        'Label242
        '
        Me.Label242.Height = 0.1599991!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 3.133032!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label242.Text = "（"
        Me.Label242.Top = 0.3283465!
        Me.Label242.Width = 0.2!
        '
        'Label243
        '
        Me.Label243.Height = 0.1599991!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.291032!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label243.Text = "）"
        Me.Label243.Top = 0.3283465!
        Me.Label243.Width = 0.1!
        '
        'Label203
        '
        Me.Label203.Height = 0.1599991!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 6.484033!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label203.Text = "号"
        Me.Label203.Top = 0.3283465!
        Me.Label203.Width = 0.1989999!
        '
        'Label202
        '
        Me.Label202.Height = 0.1599991!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 4.994032!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label202.Text = "第"
        Me.Label202.Top = 0.3283465!
        Me.Label202.Width = 0.1459999!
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
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1599991!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.874016!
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
        Me.Line1.Top = 0.05511811!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.05511811!
        Me.Line1.Y2 = 0.05511811!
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
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
        Me.GroupHeader1.Height = 0.125!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_建築物_別紙_他の工事施工者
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo" &
                    "nt-family: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_営業所名_営業所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_営業所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_営業所名_営業所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_営業所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_営業所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label241 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label203 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
