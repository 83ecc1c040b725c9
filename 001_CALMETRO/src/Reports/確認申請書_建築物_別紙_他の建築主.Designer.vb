Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_別紙_他の建築主
  Inherits GrapeCity.ActiveReports.SectionReport

  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  'SectionReport はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  'GrapeCity.ActiveReports SectionReport Designer で必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_他の建築主))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.TextBox_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.TextBox_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_フリガナ, Me.TextBox_郵便番号, Me.TextBox_住所, Me.TextBox_電話番号, Me.Line2, Me.TextBox_氏名, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label11})
		Me.Detail.Height = 1.47917!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'TextBox_フリガナ
		'
		Me.TextBox_フリガナ.CanGrow = False
		Me.TextBox_フリガナ.Height = 0.257874!
		Me.TextBox_フリガナ.Left = 1.990158!
		Me.TextBox_フリガナ.Name = "TextBox_フリガナ"
		Me.TextBox_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_フリガナ.Text = Nothing
		Me.TextBox_フリガナ.Top = 0.1598425!
		Me.TextBox_フリガナ.Width = 5.884645!
		'
		'TextBox_郵便番号
		'
		Me.TextBox_郵便番号.CanGrow = False
		Me.TextBox_郵便番号.DataField = "郵便番号"
		Me.TextBox_郵便番号.Height = 0.1598425!
		Me.TextBox_郵便番号.Left = 1.990158!
		Me.TextBox_郵便番号.MultiLine = False
		Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
		Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_郵便番号.Text = Nothing
		Me.TextBox_郵便番号.Top = 0.6535434!
		Me.TextBox_郵便番号.Width = 5.884645!
		'
		'TextBox_住所
		'
		Me.TextBox_住所.CanGrow = False
		Me.TextBox_住所.Height = 0.2468504!
		Me.TextBox_住所.Left = 1.990158!
		Me.TextBox_住所.Name = "TextBox_住所"
		Me.TextBox_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_住所.Text = Nothing
		Me.TextBox_住所.Top = 0.8133862!
		Me.TextBox_住所.Width = 5.884645!
		'
		'TextBox_電話番号
		'
		Me.TextBox_電話番号.CanGrow = False
		Me.TextBox_電話番号.DataField = "電話番号"
		Me.TextBox_電話番号.Height = 0.1598425!
		Me.TextBox_電話番号.Left = 1.990158!
		Me.TextBox_電話番号.MultiLine = False
		Me.TextBox_電話番号.Name = "TextBox_電話番号"
		Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_電話番号.Text = Nothing
		Me.TextBox_電話番号.Top = 1.062992!
		Me.TextBox_電話番号.Width = 5.884645!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0.590158!
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 1.27126!
		Me.Line2.Width = 7.2833!
		Me.Line2.X1 = 0.590158!
		Me.Line2.X2 = 7.873458!
		Me.Line2.Y1 = 1.27126!
		Me.Line2.Y2 = 1.27126!
		'
		'TextBox_氏名
		'
		Me.TextBox_氏名.CanGrow = False
		Me.TextBox_氏名.Height = 0.2468504!
		Me.TextBox_氏名.Left = 1.990158!
		Me.TextBox_氏名.Name = "TextBox_氏名"
		Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_氏名.Text = Nothing
		Me.TextBox_氏名.Top = 0.4069841!
		Me.TextBox_氏名.Width = 5.884645!
		'
		'Label4
		'
		Me.Label4.Height = 0.1599991!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0.6783465!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label4.Text = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
		Me.Label4.Top = 0.1598425!
		Me.Label4.Width = 1.045!
		'
		'Label5
		'
		Me.Label5.Height = 0.1599991!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 0.6783465!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label5.Text = "【ﾛ.氏　　名】"
		Me.Label5.Top = 0.4066879!
		Me.Label5.Width = 0.855!
		'
		'Label6
		'
		Me.Label6.Height = 0.1599991!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 0.6783465!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label6.Text = "【ﾊ.郵便番号】"
		Me.Label6.Top = 0.6535386!
		Me.Label6.Width = 0.855!
		'
		'Label7
		'
		Me.Label7.Height = 0.1599991!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 0.6783465!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label7.Text = "【ﾆ.住　　所】"
		Me.Label7.Top = 0.8135383!
		Me.Label7.Width = 0.855!
		'
		'Label8
		'
		Me.Label8.Height = 0.1599991!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 0.6783465!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label8.Text = "【ﾎ.電話番号】"
		Me.Label8.Top = 1.060538!
		Me.Label8.Width = 0.855!
		'
		'Label11
		'
		Me.Label11.Height = 0.1599991!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 0.5905512!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
		Me.Label11.Text = "【1.建築主】"
		Me.Label11.Top = 0!
		Me.Label11.Width = 0.8049999!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1, Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式})
		Me.PageHeader.Height = 0.5707841!
		Me.PageHeader.Name = "PageHeader"
		'
		'Shape3
		'
		Me.Shape3.Height = 0.3937007!
		Me.Shape3.Left = 0!
		Me.Shape3.Name = "Shape3"
		Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single))
		Me.Shape3.Top = 0!
		Me.Shape3.Visible = False
		Me.Shape3.Width = 0.5905511!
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
		'TextBox_検査機関名_確認申請書_建築物_別紙建築主様式
		'
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.CanGrow = False
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Height = 0.1641732!
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Left = 0.5905512!
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.MultiLine = False
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Name = "TextBox_検査機関名_確認申請書_建築物_別紙建築主様式"
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Text = Nothing
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Top = 0.3937008!
		Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Width = 6.851574!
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
		Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single))
		Me.Shape4.Top = 0!
		Me.Shape4.Visible = False
		Me.Shape4.Width = 0.3937007!
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1})
		Me.GroupHeader1.Height = 0.1249508!
		Me.GroupHeader1.Name = "GroupHeader1"
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0.5901575!
		Me.Line1.LineWeight = 1!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.06023622!
		Me.Line1.Width = 7.283469!
		Me.Line1.X1 = 0.5901575!
		Me.Line1.X2 = 7.873626!
		Me.Line1.Y1 = 0.06023622!
		Me.Line1.Y2 = 0.06023622!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Height = 0!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'確認申請書_建築物_別紙_他の建築主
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " &
						"color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.TextBox_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox_検査機関名_確認申請書_建築物_別紙建築主様式, System.ComponentModel.ISupportInitialize).EndInit()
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
	Private WithEvents TextBox_検査機関名_確認申請書_建築物_別紙建築主様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
	Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
