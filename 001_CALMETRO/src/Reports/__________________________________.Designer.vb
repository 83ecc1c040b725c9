Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 中間検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者
    Inherits GrapeCity.ActiveReports.SectionReport

    'リソース解放処理をオーバーライドして、コンポーネント一覧を消去します。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Note: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者))
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
    Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.TextBox_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.TextBox_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
    Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
    Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
    Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
    Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
    Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_勤務先, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TextBox_意見を聴いた設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.ColumnSpacing = 0!
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.TextBox_氏名, Me.TextBox_勤務先, Me.TextBox_郵便番号, Me.TextBox_所在地, Me.TextBox_電話番号, Me.Line2, Me.Label4, Me.Label5, Me.TextBox_登録番号, Me.TextBox_意見を聴いた設計図書})
    Me.Detail.Height = 1.547557!
    Me.Detail.KeepTogether = True
    Me.Detail.Name = "Detail"
    '
    'Label12
    '
    Me.Label12.Height = 0.1759842!
    Me.Label12.HyperLink = Nothing
    Me.Label12.Left = 0.706!
    Me.Label12.Name = "Label12"
    Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label12.Text = "【ｲ.氏　　名】"
    Me.Label12.Top = 0.05!
    Me.Label12.Width = 0.9818896!
    '
    'Label13
    '
    Me.Label13.Height = 0.1759842!
    Me.Label13.HyperLink = Nothing
    Me.Label13.Left = 0.7064881!
    Me.Label13.Name = "Label13"
    Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label13.Text = "【ﾛ.勤 務 先】"
    Me.Label13.Top = 0.206!
    Me.Label13.Width = 0.9818896!
    '
    'Label14
    '
    Me.Label14.Height = 0.1759842!
    Me.Label14.HyperLink = Nothing
    Me.Label14.Left = 0.7064881!
    Me.Label14.Name = "Label14"
    Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label14.Text = "【ﾊ.郵便番号】"
    Me.Label14.Top = 0.362!
    Me.Label14.Width = 0.9818896!
    '
    'Label15
    '
    Me.Label15.Height = 0.1759842!
    Me.Label15.HyperLink = Nothing
    Me.Label15.Left = 0.7064881!
    Me.Label15.Name = "Label15"
    Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label15.Text = "【ﾆ.所 在 地】"
    Me.Label15.Top = 0.518!
    Me.Label15.Width = 0.9818896!
    '
    'Label16
    '
    Me.Label16.Height = 0.1759842!
    Me.Label16.HyperLink = Nothing
    Me.Label16.Left = 0.706!
    Me.Label16.Name = "Label16"
    Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label16.Text = "【ﾎ.電話番号】"
    Me.Label16.Top = 0.774!
    Me.Label16.Width = 0.9818896!
    '
    'TextBox_氏名
    '
    Me.TextBox_氏名.CanGrow = False
    Me.TextBox_氏名.DataField = "氏名"
    Me.TextBox_氏名.Height = 0.16!
    Me.TextBox_氏名.Left = 2.065843!
    Me.TextBox_氏名.MultiLine = False
    Me.TextBox_氏名.Name = "TextBox_氏名"
    Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
    Me.TextBox_氏名.Text = Nothing
    Me.TextBox_氏名.Top = 0.05!
    Me.TextBox_氏名.Width = 5.798!
    '
    'TextBox_勤務先
    '
    Me.TextBox_勤務先.CanGrow = False
    Me.TextBox_勤務先.DataField = "勤務先"
    Me.TextBox_勤務先.Height = 0.16!
    Me.TextBox_勤務先.Left = 2.066331!
    Me.TextBox_勤務先.MultiLine = False
    Me.TextBox_勤務先.Name = "TextBox_勤務先"
    Me.TextBox_勤務先.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
    Me.TextBox_勤務先.Text = Nothing
    Me.TextBox_勤務先.Top = 0.206!
    Me.TextBox_勤務先.Width = 5.798!
    '
    'TextBox_郵便番号
    '
    Me.TextBox_郵便番号.CanGrow = False
    Me.TextBox_郵便番号.DataField = "郵便番号"
    Me.TextBox_郵便番号.Height = 0.16!
    Me.TextBox_郵便番号.Left = 2.066331!
    Me.TextBox_郵便番号.MultiLine = False
    Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
    Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
    Me.TextBox_郵便番号.Text = Nothing
    Me.TextBox_郵便番号.Top = 0.362!
    Me.TextBox_郵便番号.Width = 5.798!
    '
    'TextBox_所在地
    '
    Me.TextBox_所在地.CanGrow = False
    Me.TextBox_所在地.Height = 0.247!
    Me.TextBox_所在地.Left = 2.066331!
    Me.TextBox_所在地.Name = "TextBox_所在地"
    Me.TextBox_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
    Me.TextBox_所在地.Text = Nothing
    Me.TextBox_所在地.Top = 0.518!
    Me.TextBox_所在地.Width = 5.815!
    '
    'TextBox_電話番号
    '
    Me.TextBox_電話番号.CanGrow = False
    Me.TextBox_電話番号.DataField = "電話番号"
    Me.TextBox_電話番号.Height = 0.16!
    Me.TextBox_電話番号.Left = 2.065843!
    Me.TextBox_電話番号.MultiLine = False
    Me.TextBox_電話番号.Name = "TextBox_電話番号"
    Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
    Me.TextBox_電話番号.Text = Nothing
    Me.TextBox_電話番号.Top = 0.774016!
    Me.TextBox_電話番号.Width = 5.798!
    '
    'Line2
    '
    Me.Line2.Height = 1.072884E-06!
    Me.Line2.Left = 0.5905512!
    Me.Line2.LineWeight = 1.0!
    Me.Line2.Name = "Line2"
    Me.Line2.Top = 1.505906!
    Me.Line2.Width = 7.283463!
    Me.Line2.X1 = 0.5905512!
    Me.Line2.X2 = 7.874014!
    Me.Line2.Y1 = 1.505906!
    Me.Line2.Y2 = 1.505907!
    '
    'Label4
    '
    Me.Label4.Height = 0.1759842!
    Me.Label4.HyperLink = Nothing
    Me.Label4.Left = 0.7064881!
    Me.Label4.Name = "Label4"
    Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label4.Text = "【ﾍ.登録番号】"
    Me.Label4.Top = 0.93!
    Me.Label4.Width = 0.9818896!
    '
    'Label5
    '
    Me.Label5.Height = 0.1759842!
    Me.Label5.HyperLink = Nothing
    Me.Label5.Left = 0.7064881!
    Me.Label5.Name = "Label5"
    Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label5.Text = "【ﾄ.意見を聴いた設計図書】"
    Me.Label5.Top = 1.085!
    Me.Label5.Width = 1.859055!
    '
    'TextBox_登録番号
    '
    Me.TextBox_登録番号.CanGrow = False
    Me.TextBox_登録番号.DataField = "登録番号"
    Me.TextBox_登録番号.Height = 0.16!
    Me.TextBox_登録番号.Left = 2.066331!
    Me.TextBox_登録番号.MultiLine = False
    Me.TextBox_登録番号.Name = "TextBox_登録番号"
    Me.TextBox_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
    Me.TextBox_登録番号.Text = Nothing
    Me.TextBox_登録番号.Top = 0.9300152!
    Me.TextBox_登録番号.Width = 5.798!
    '
    'TextBox_意見を聴いた設計図書
    '
    Me.TextBox_意見を聴いた設計図書.CanGrow = False
    Me.TextBox_意見を聴いた設計図書.DataField = "意見を聴いた設計図書"
    Me.TextBox_意見を聴いた設計図書.Height = 0.254!
    Me.TextBox_意見を聴いた設計図書.Left = 2.506!
    Me.TextBox_意見を聴いた設計図書.Name = "TextBox_意見を聴いた設計図書"
    Me.TextBox_意見を聴いた設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
    Me.TextBox_意見を聴いた設計図書.Text = Nothing
    Me.TextBox_意見を聴いた設計図書.Top = 1.085!
    Me.TextBox_意見を聴いた設計図書.Width = 5.349!
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label2})
    Me.PageHeader.Height = 0.6332842!
    Me.PageHeader.Name = "PageHeader"
    '
    'Shape3
    '
    Me.Shape3.Height = 0.3937007!
    Me.Shape3.Left = 0!
    Me.Shape3.Name = "Shape3"
    Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
    Me.Shape3.Top = 0!
    Me.Shape3.Visible = False
    Me.Shape3.Width = 0.5905511!
    '
    'Label2
    '
    Me.Label2.Height = 0.1759842!
    Me.Label2.HyperLink = Nothing
    Me.Label2.Left = 6.874016!
    Me.Label2.Name = "Label2"
    Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; text-align: right; ddo-char-set: 128"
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
    Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
    Me.Shape4.Top = 0!
    Me.Shape4.Visible = False
    Me.Shape4.Width = 0.3937007!
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label3})
    Me.GroupHeader1.Height = 0.5354168!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'Label1
    '
    Me.Label1.Height = 0.1759842!
    Me.Label1.HyperLink = Nothing
    Me.Label1.Left = 0.5905512!
    Me.Label1.Name = "Label1"
    Me.Label1.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label1.Text = "【5.建築設備の工事監理に関し意見を聴いた者】"
    Me.Label1.Top = 0.1732283!
    Me.Label1.Width = 3.257874!
    '
    'Line1
    '
    Me.Line1.Height = 0!
    Me.Line1.Left = 0.5905512!
    Me.Line1.LineWeight = 1.0!
    Me.Line1.Name = "Line1"
    Me.Line1.Top = 0.05118111!
    Me.Line1.Width = 7.283463!
    Me.Line1.X1 = 0.5905512!
    Me.Line1.X2 = 7.874014!
    Me.Line1.Y1 = 0.05118111!
    Me.Line1.Y2 = 0.05118111!
    '
    'Label3
    '
    Me.Label3.Height = 0.1759842!
    Me.Label3.HyperLink = Nothing
    Me.Label3.Left = 0.5905512!
    Me.Label3.Name = "Label3"
    Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
    Me.Label3.Text = "（その他の建築設備の工事監理に関し意見を聴いた者）"
    Me.Label3.Top = 0.3492126!
    Me.Label3.Width = 3.385!
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Height = 0!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    '中間検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者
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
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
            "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_勤務先, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TextBox_意見を聴いた設計図書, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
  Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
  Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
  Private WithEvents TextBox_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
