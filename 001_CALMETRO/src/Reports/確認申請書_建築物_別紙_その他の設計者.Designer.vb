Namespace Reports
''' <summary>
''' 確認申請書_建築物_別紙_その他の設計者 の概要の説明です。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 確認申請書_建築物_別紙_その他の設計者
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    '変更するには、ActiveReports デザイナを使用してください。
    'コード エディタを使用しないでください。

    ''' <summary>
    ''' " GrapeCity.ActiveReports.SectionReport" (PageHeader)の上部。
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' " GrapeCity.ActiveReports.SectionReport" (Detail)のメイン セクション。
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' " GrapeCity.ActiveReports.SectionReport" (PageFooter)の下部。
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_その他の設計者))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label245 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label246 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
        Me.PageHeader.Height = 0.5499508!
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
        Me.Label1.Height = 0.146!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.874804!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_作成又は確認した設計図書, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_建築士事務所名_事務所名, Me.TextBox_資格_建設業許可, Me.TextBox_資格_登録番号, Me.TextBox_建築士事務所名_建設業許可, Me.TextBox_建築士事務所名_登録番号, Me.TextBox_氏名, Me.TextBox_資格_種別, Me.TextBox_建築士事務所名_種別, Me.Label40, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label245, Me.Label246, Me.Label43, Me.Label16, Me.Label41, Me.Label44, Me.Label45, Me.Label14, Me.Label18, Me.Label42, Me.Label17, Me.Label15, Me.Line3})
        Me.Detail.Height = 1.6052!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox_作成又は確認した設計図書
        '
        Me.TextBox_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_作成又は確認した設計図書.DataField = "作成又は確認した設計図書"
        Me.TextBox_作成又は確認した設計図書.Height = 0.2433071!
        Me.TextBox_作成又は確認した設計図書.Left = 2.483858!
        Me.TextBox_作成又は確認した設計図書.Name = "TextBox_作成又は確認した設計図書"
        Me.TextBox_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_作成又は確認した設計図書.Top = 1.214173!
        Me.TextBox_作成又は確認した設計図書.Width = 5.38937!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 1.994882!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.054093!
        Me.TextBox_電話番号.Width = 5.878347!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.253937!
        Me.TextBox_所在地.Left = 1.994882!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.8!
        Me.TextBox_所在地.Width = 5.87874!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 1.994882!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.6466132!
        Me.TextBox_郵便番号.Width = 5.878347!
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_建築士事務所名_事務所名.DataField = "建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Height = 0.16!
        Me.TextBox_建築士事務所名_事務所名.Left = 1.994882!
        Me.TextBox_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_建築士事務所名_事務所名.Top = 0.4867707!
        Me.TextBox_建築士事務所名_事務所名.Width = 5.878347!
        '
        'TextBox_資格_建設業許可
        '
        Me.TextBox_資格_建設業許可.CanGrow = False
        Me.TextBox_資格_建設業許可.DataField = "資格_建設業許可"
        Me.TextBox_資格_建設業許可.Height = 0.16!
        Me.TextBox_資格_建設業許可.Left = 4.087294!
        Me.TextBox_資格_建設業許可.MultiLine = False
        Me.TextBox_資格_建設業許可.Name = "TextBox_資格_建設業許可"
        Me.TextBox_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_資格_建設業許可.Text = Nothing
        Me.TextBox_資格_建設業許可.Top = 0.007392573!
        Me.TextBox_資格_建設業許可.Width = 0.8649604!
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.CanGrow = False
        Me.TextBox_資格_登録番号.DataField = "資格_登録番号"
        Me.TextBox_資格_登録番号.Height = 0.16!
        Me.TextBox_資格_登録番号.Left = 5.530208!
        Me.TextBox_資格_登録番号.MultiLine = False
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_資格_登録番号.Text = Nothing
        Me.TextBox_資格_登録番号.Top = 0.007392573!
        Me.TextBox_資格_登録番号.Width = 1.344094!
        '
        'TextBox_建築士事務所名_建設業許可
        '
        Me.TextBox_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_建築士事務所名_建設業許可.DataField = "建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_建築士事務所名_建設業許可.Left = 4.087688!
        Me.TextBox_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_建築士事務所名_建設業許可.Name = "TextBox_建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_建築士事務所名_建設業許可.Top = 0.3267629!
        Me.TextBox_建築士事務所名_建設業許可.Width = 0.6350392!
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_建築士事務所名_登録番号.DataField = "建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Height = 0.16!
        Me.TextBox_建築士事務所名_登録番号.Left = 5.530602!
        Me.TextBox_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_建築士事務所名_登録番号.Top = 0.3267629!
        Me.TextBox_建築士事務所名_登録番号.Width = 1.344094!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.16!
        Me.TextBox_氏名.Left = 1.994882!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.1669291!
        Me.TextBox_氏名.Width = 5.878347!
        '
        'TextBox_資格_種別
        '
        Me.TextBox_資格_種別.CanGrow = False
        Me.TextBox_資格_種別.DataField = "資格_種別"
        Me.TextBox_資格_種別.Height = 0.16!
        Me.TextBox_資格_種別.Left = 2.195168!
        Me.TextBox_資格_種別.MultiLine = False
        Me.TextBox_資格_種別.Name = "TextBox_資格_種別"
        Me.TextBox_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_資格_種別.Text = Nothing
        Me.TextBox_資格_種別.Top = 0.007392573!
        Me.TextBox_資格_種別.Width = 0.4681104!
        '
        'TextBox_建築士事務所名_種別
        '
        Me.TextBox_建築士事務所名_種別.CanGrow = False
        Me.TextBox_建築士事務所名_種別.DataField = "建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Height = 0.16!
        Me.TextBox_建築士事務所名_種別.Left = 2.195562!
        Me.TextBox_建築士事務所名_種別.MultiLine = False
        Me.TextBox_建築士事務所名_種別.Name = "TextBox_建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_建築士事務所名_種別.Text = Nothing
        Me.TextBox_建築士事務所名_種別.Top = 0.3267629!
        Me.TextBox_建築士事務所名_種別.Width = 0.4681103!
        '
        'Label40
        '
        Me.Label40.Height = 0.1599998!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.7102363!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = "【ﾄ.作成した設計図書】"
        Me.Label40.Top = 1.214079!
        Me.Label40.Width = 1.78!
        '
        'Label34
        '
        Me.Label34.Height = 0.1599989!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.7102363!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【ﾍ.電話番号】"
        Me.Label34.Top = 1.054093!
        Me.Label34.Width = 0.855!
        '
        'Label35
        '
        Me.Label35.Height = 0.1599991!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.7102363!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ﾛ.氏" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "名】"
        Me.Label35.Top = 0.1669291!
        Me.Label35.Width = 0.855!
        '
        'Label36
        '
        Me.Label36.Height = 0.1599989!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.7102363!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾊ.建築士事務所名】"
        Me.Label36.Top = 0.3269283!
        Me.Label36.Width = 1.307086!
        '
        'Label37
        '
        Me.Label37.Height = 0.1599989!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.7102363!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "【ﾆ.郵便番号】"
        Me.Label37.Top = 0.6470069!
        Me.Label37.Width = 0.855!
        '
        'Label38
        '
        Me.Label38.Height = 0.1599989!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.7102363!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ﾎ.所 在 地】"
        Me.Label38.Top = 0.8001562!
        Me.Label38.Width = 0.8549993!
        '
        'Label39
        '
        Me.Label39.Height = 0.1599989!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.7102363!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "【ｲ.資" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "格】"
        Me.Label39.Top = 0.00724317!
        Me.Label39.Width = 0.855!
        '
        'Label245
        '
        Me.Label245.Height = 0.16!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 1.995276!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label245.Text = "（"
        Me.Label245.Top = 0.007480309!
        Me.Label245.Width = 0.2!
        '
        'Label246
        '
        Me.Label246.Height = 0.16!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 1.99567!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label246.Text = "（"
        Me.Label246.Top = 0.3267717!
        Me.Label246.Width = 0.2!
        '
        'Label43
        '
        Me.Label43.Height = 0.1599991!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.663673!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "）建築士事務所"
        Me.Label43.Top = 0.3267629!
        Me.Label43.Width = 1.224!
        '
        'Label16
        '
        Me.Label16.Height = 0.1599991!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.663279!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "）建築士"
        Me.Label16.Top = 0.007480309!
        Me.Label16.Width = 1.224!
        '
        'Label41
        '
        Me.Label41.Height = 0.1599991!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.887276!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label41.Text = "（"
        Me.Label41.Top = 0.007480309!
        Me.Label41.Width = 0.2!
        '
        'Label44
        '
        Me.Label44.Height = 0.1599991!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.887671!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label44.Text = "（"
        Me.Label44.Top = 0.3267629!
        Me.Label44.Width = 0.2!
        '
        'Label45
        '
        Me.Label45.Height = 0.1599991!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.722672!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "）"
        Me.Label45.Top = 0.3267549!
        Me.Label45.Width = 0.1420012!
        '
        'Label14
        '
        Me.Label14.Height = 0.1599998!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.864674!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label14.Text = "知事登録第"
        Me.Label14.Top = 0.3267717!
        Me.Label14.Width = 0.6659985!
        '
        'Label18
        '
        Me.Label18.Height = 0.1599998!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.113278!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label18.Text = "登録第"
        Me.Label18.Top = 0.007480309!
        Me.Label18.Width = 0.4169993!
        '
        'Label42
        '
        Me.Label42.Height = 0.1599991!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 4.952278!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "）"
        Me.Label42.Top = 0.007480309!
        Me.Label42.Width = 0.1610003!
        '
        'Label17
        '
        Me.Label17.Height = 0.1599991!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 6.874277!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "号"
        Me.Label17.Top = 0.007480309!
        Me.Label17.Width = 0.1989999!
        '
        'Label15
        '
        Me.Label15.Height = 0.1599991!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 6.874671!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "号"
        Me.Label15.Top = 0.3267549!
        Me.Label15.Width = 0.1989999!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5901575!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.531102!
        Me.Line3.Width = 7.283463!
        Me.Line3.X1 = 0.5901575!
        Me.Line3.X2 = 7.87362!
        Me.Line3.Y1 = 1.531102!
        Me.Line3.Y2 = 1.531102!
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
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.Label4, Me.Label8})
        Me.GroupHeader1.Height = 0.4347769!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.5913386!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.05236222!
        Me.Line2.Width = 7.283463!
        Me.Line2.X1 = 0.5913386!
        Me.Line2.X2 = 7.874801!
        Me.Line2.Y1 = 0.05236222!
        Me.Line2.Y2 = 0.05236222!
        '
        'Label4
        '
        Me.Label4.Height = 0.1598425!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5913386!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【3.設計者】"
        Me.Label4.Top = 0.1043307!
        Me.Label4.Width = 0.805118!
        '
        'Label8
        '
        Me.Label8.Height = 0.146!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.6488189!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "（その他の設計者）"
        Me.Label8.Top = 0.2685039!
        Me.Label8.Width = 1.771!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_建築物_別紙_その他の設計者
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" &
            "t; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' " GrapeCity.ActiveReports.SectionReport" (GroupHeader1)の上部。
    ''' </summary>
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    ''' <summary>
    ''' " GrapeCity.ActiveReports.SectionReport" (GroupFooter1)の下部。
    ''' </summary>
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label245 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
