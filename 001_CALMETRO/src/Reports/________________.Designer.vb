Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_別紙_床面積
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

	'セクション レポートは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'IMPORTANT: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_床面積))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.TextBox_階 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_合計_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_合計_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_合計_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		CType(Me.TextBox_階,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_申請部分,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_申請以外の部分,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_合計,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label60,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label154,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label28,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_合計_申請部分,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_合計_申請以外の部分,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_合計_合計,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label44,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_階, Me.TextBox_申請部分, Me.TextBox_申請以外の部分, Me.TextBox_合計, Me.Label14, Me.Label12, Me.Label13, Me.Label11, Me.Label15, Me.Label16, Me.Label60, Me.Label154})
		Me.Detail.Height = 0.13!
		Me.Detail.KeepTogether = true
		Me.Detail.Name = "Detail"
		'
		'TextBox_階
		'
		Me.TextBox_階.CanGrow = false
		Me.TextBox_階.DataField = "階名"
		Me.TextBox_階.Height = 0.1299213!
		Me.TextBox_階.Left = 1.653543!
		Me.TextBox_階.MultiLine = false
		Me.TextBox_階.Name = "TextBox_階"
		Me.TextBox_階.OutputFormat = resources.GetString("TextBox_階.OutputFormat")
		Me.TextBox_階.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo" &
			"-char-set: 128"
		Me.TextBox_階.Text = Nothing
		Me.TextBox_階.Top = 0!
		Me.TextBox_階.Width = 0.6755906!
		'
		'TextBox_申請部分
		'
		Me.TextBox_申請部分.CanGrow = false
		Me.TextBox_申請部分.DataField = "申請部分"
		Me.TextBox_申請部分.Height = 0.13!
		Me.TextBox_申請部分.Left = 2.871197!
		Me.TextBox_申請部分.MultiLine = false
		Me.TextBox_申請部分.Name = "TextBox_申請部分"
		Me.TextBox_申請部分.OutputFormat = resources.GetString("TextBox_申請部分.OutputFormat")
		Me.TextBox_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_申請部分.Text = Nothing
		Me.TextBox_申請部分.Top = 0!
		Me.TextBox_申請部分.Width = 1.105118!
		'
		'TextBox_申請以外の部分
		'
		Me.TextBox_申請以外の部分.CanGrow = false
		Me.TextBox_申請以外の部分.DataField = "申請以外の部分"
		Me.TextBox_申請以外の部分.Height = 0.13!
		Me.TextBox_申請以外の部分.Left = 4.153087!
		Me.TextBox_申請以外の部分.MultiLine = false
		Me.TextBox_申請以外の部分.Name = "TextBox_申請以外の部分"
		Me.TextBox_申請以外の部分.OutputFormat = resources.GetString("TextBox_申請以外の部分.OutputFormat")
		Me.TextBox_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_申請以外の部分.Text = Nothing
		Me.TextBox_申請以外の部分.Top = 0!
		Me.TextBox_申請以外の部分.Width = 1.135827!
		'
		'TextBox_合計
		'
		Me.TextBox_合計.CanGrow = false
		Me.TextBox_合計.DataField = "合計"
		Me.TextBox_合計.Height = 0.13!
		Me.TextBox_合計.Left = 5.466016!
		Me.TextBox_合計.MultiLine = false
		Me.TextBox_合計.Name = "TextBox_合計"
		Me.TextBox_合計.OutputFormat = resources.GetString("TextBox_合計.OutputFormat")
		Me.TextBox_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_合計.Text = Nothing
		Me.TextBox_合計.Top = 0!
		Me.TextBox_合計.Width = 0.9779528!
		'
		'Label14
		'
		Me.Label14.Height = 0.13!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 3.976315!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label14.Text = ")("
		Me.Label14.Top = 0!
		Me.Label14.Width = 0.177!
		'
		'Label12
		'
		Me.Label12.Height = 0.13!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 2.475134!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label12.Text = "）"
		Me.Label12.Top = 0!
		Me.Label12.Width = 0.2500001!
		'
		'Label13
		'
		Me.Label13.Height = 0.13!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 2.725134!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label13.Text = "("
		Me.Label13.Top = 0!
		Me.Label13.Width = 0.146!
		'
		'Label11
		'
		Me.Label11.Height = 0.13!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 1.50748!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label11.Text = "（"
		Me.Label11.Top = 0!
		Me.Label11.Width = 0.146!
		'
		'Label15
		'
		Me.Label15.Height = 0.13!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 5.288914!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label15.Text = ")("
		Me.Label15.Top = 0!
		Me.Label15.Width = 0.1770001!
		'
		'Label16
		'
		Me.Label16.Height = 0.13!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 6.590095!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label16.Text = ")"
		Me.Label16.Top = 0!
		Me.Label16.Width = 0.146!
		'
		'Label60
		'
		Me.Label60.Height = 0.13!
		Me.Label60.HyperLink = Nothing
		Me.Label60.Left = 2.329134!
		Me.Label60.Name = "Label60"
		Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label60.Text = "階"
		Me.Label60.Top = 0!
		Me.Label60.Width = 0.146!
		'
		'Label154
		'
		Me.Label154.Height = 0.13!
		Me.Label154.HyperLink = Nothing
		Me.Label154.Left = 6.443969!
		Me.Label154.Name = "Label154"
		Me.Label154.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label154.Text = "㎡"
		Me.Label154.Top = 0!
		Me.Label154.Width = 0.146!
		'
		'PageHeader
		'
		Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
		Me.PageHeader.Height = 0.5395342!
		Me.PageHeader.Name = "PageHeader"
		'
		'Shape3
		'
		Me.Shape3.Height = 0.3937007!
		Me.Shape3.Left = 0!
		Me.Shape3.Name = "Shape3"
		Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
		Me.Shape3.Top = 0!
		Me.Shape3.Visible = false
		Me.Shape3.Width = 0.5905511!
		'
		'Label1
		'
		Me.Label1.Height = 0.1641732!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 6.874016!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
		Me.Label1.Text = "別紙"
		Me.Label1.Top = 0.3937008!
		Me.Label1.Width = 1!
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
		Me.Shape4.Visible = false
		Me.Shape4.Width = 0.3937007!
		'
		'Label25
		'
		Me.Label25.Height = 0.146063!
		Me.Label25.HyperLink = Nothing
		Me.Label25.Left = 0.5905512!
		Me.Label25.Name = "Label25"
		Me.Label25.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-set: 128"
		Me.Label25.Text = "【12.床面積】"
		Me.Label25.Top = 0!
		Me.Label25.Width = 1!
		'
		'Label28
		'
		Me.Label28.Height = 0.1300001!
		Me.Label28.HyperLink = Nothing
		Me.Label28.Left = 0.898819!
		Me.Label28.Name = "Label28"
		Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label28.Text = "【ｲ.階別】"
		Me.Label28.Top = 0.146063!
		Me.Label28.Width = 1!
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label25, Me.Label28, Me.TextBox2, Me.Label8, Me.Label9, Me.Label10, Me.TextBox1, Me.Label7, Me.TextBox3})
		Me.GroupHeader1.Height = 0.2760631!
		Me.GroupHeader1.Name = "GroupHeader1"
		'
		'TextBox2
		'
		Me.TextBox2.Height = 0.1300001!
		Me.TextBox2.Left = 4.15326!
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.TextBox2.Text = "申請以外の部分"
		Me.TextBox2.Top = 0.146063!
		Me.TextBox2.Width = 1.13611!
		'
		'Label8
		'
		Me.Label8.Height = 0.1300001!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 3.97626!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label8.Text = ")("
		Me.Label8.Top = 0.146063!
		Me.Label8.Width = 1.770701!
		'
		'Label9
		'
		Me.Label9.Height = 0.1300001!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 5.289259!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label9.Text = ")("
		Me.Label9.Top = 0.146063!
		Me.Label9.Width = 0.1768827!
		'
		'Label10
		'
		Me.Label10.Height = 0.1300001!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 6.590259!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label10.Text = ")"
		Me.Label10.Top = 0.146063!
		Me.Label10.Width = 0.1459618!
		'
		'TextBox1
		'
		Me.TextBox1.Height = 0.1300001!
		Me.TextBox1.Left = 2.87126!
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.TextBox1.Text = "申請部分"
		Me.TextBox1.Top = 0.146063!
		Me.TextBox1.Width = 2.698701!
		'
		'Label7
		'
		Me.Label7.Height = 0.1300001!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 2.72526!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label7.Text = "("
		Me.Label7.Top = 0.146063!
		Me.Label7.Width = 1.739701!
		'
		'TextBox3
		'
		Me.TextBox3.Height = 0.1300001!
		Me.TextBox3.Left = 5.466259!
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.TextBox3.Text = "合計"
		Me.TextBox3.Top = 0.146063!
		Me.TextBox3.Width = 1.123899!
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.TextBox_合計_申請部分, Me.TextBox_合計_申請以外の部分, Me.TextBox_合計_合計, Me.Label44})
		Me.GroupFooter1.Height = 0.12875!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'Label3
		'
		Me.Label3.Height = 0.13!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 2.724866!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label3.Text = "("
		Me.Label3.Top = 0!
		Me.Label3.Width = 0.146!
		'
		'Label4
		'
		Me.Label4.Height = 0.13!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 3.975985!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label4.Text = ")("
		Me.Label4.Top = 0!
		Me.Label4.Width = 0.177!
		'
		'Label5
		'
		Me.Label5.Height = 0.13!
		Me.Label5.HyperLink = Nothing
		Me.Label5.Left = 5.288811!
		Me.Label5.Name = "Label5"
		Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label5.Text = ")("
		Me.Label5.Top = 0!
		Me.Label5.Width = 0.1770001!
		'
		'Label6
		'
		Me.Label6.Height = 0.13!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 6.590158!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label6.Text = ")"
		Me.Label6.Top = 0!
		Me.Label6.Width = 0.146!
		'
		'TextBox_合計_申請部分
		'
		Me.TextBox_合計_申請部分.CanGrow = false
		Me.TextBox_合計_申請部分.Height = 0.13!
		Me.TextBox_合計_申請部分.Left = 2.870866!
		Me.TextBox_合計_申請部分.MultiLine = false
		Me.TextBox_合計_申請部分.Name = "TextBox_合計_申請部分"
		Me.TextBox_合計_申請部分.OutputFormat = resources.GetString("TextBox_合計_申請部分.OutputFormat")
		Me.TextBox_合計_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_合計_申請部分.Text = Nothing
		Me.TextBox_合計_申請部分.Top = 0!
		Me.TextBox_合計_申請部分.Width = 1.105118!
		'
		'TextBox_合計_申請以外の部分
		'
		Me.TextBox_合計_申請以外の部分.CanGrow = false
		Me.TextBox_合計_申請以外の部分.Height = 0.13!
		Me.TextBox_合計_申請以外の部分.Left = 4.152985!
		Me.TextBox_合計_申請以外の部分.MultiLine = false
		Me.TextBox_合計_申請以外の部分.Name = "TextBox_合計_申請以外の部分"
		Me.TextBox_合計_申請以外の部分.OutputFormat = resources.GetString("TextBox_合計_申請以外の部分.OutputFormat")
		Me.TextBox_合計_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_合計_申請以外の部分.Text = Nothing
		Me.TextBox_合計_申請以外の部分.Top = 0!
		Me.TextBox_合計_申請以外の部分.Width = 1.135827!
		'
		'TextBox_合計_合計
		'
		Me.TextBox_合計_合計.CanGrow = false
		Me.TextBox_合計_合計.Height = 0.13!
		Me.TextBox_合計_合計.Left = 5.465811!
		Me.TextBox_合計_合計.MultiLine = false
		Me.TextBox_合計_合計.Name = "TextBox_合計_合計"
		Me.TextBox_合計_合計.OutputFormat = resources.GetString("TextBox_合計_合計.OutputFormat")
		Me.TextBox_合計_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-c" &
			"har-set: 128"
		Me.TextBox_合計_合計.Text = Nothing
		Me.TextBox_合計_合計.Top = 0!
		Me.TextBox_合計_合計.Width = 1.124347!
		'
		'Label44
		'
		Me.Label44.Height = 0.13!
		Me.Label44.HyperLink = Nothing
		Me.Label44.Left = 0.898819!
		Me.Label44.Name = "Label44"
		Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
		Me.Label44.Text = "【ﾛ.合計】"
		Me.Label44.Top = 0!
		Me.Label44.Width = 1!
		'
		'確認申請書_建築物_別紙_床面積
		'
		Me.MasterReport = false
		Me.PageSettings.DefaultPaperSize = false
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B"& _ 
            "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.TextBox_階,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_申請部分,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_申請以外の部分,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_合計,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label154,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_合計_申請部分,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_合計_申請以外の部分,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_合計_合計,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents TextBox_階 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_合計_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_合計_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_合計_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
