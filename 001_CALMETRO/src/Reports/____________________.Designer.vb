Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間検査申請書_別紙_その他の工事監理者
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Section は、ActiveReports デザイナで必要です。
    'Section を変更するには、ActiveReports デザイナを使用してください。
    'ただし、コード エディタを使用しないでください。
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox105 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label255 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label257 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label258 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox200 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_その他の工事監理者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label255 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label258 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label268 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox200 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label269 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label270 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label271 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事と照合する設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line1, Me.Label9, Me.Label10, Me.TextBox_工事と照合する設計図書, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_建築士事務所名_事務所名, Me.TextBox105, Me.TextBox_資格_建設業許可, Me.TextBox_資格_登録番号, Me.Label224, Me.TextBox_建築士事務所名_建設業許可, Me.TextBox_建築士事務所名_登録番号, Me.Label255, Me.TextBox_氏名, Me.Label257, Me.Label258, Me.Label266, Me.TextBox_資格_種別, Me.Label267, Me.Label268, Me.TextBox200, Me.Label269, Me.TextBox_建築士事務所名_種別, Me.Label270, Me.Label271})
        Me.Detail.Height = 1.669292!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label3
        '
        Me.Label3.Height = 0.1759842!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7180001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label3.Text = "【ｲ.資　　格】"
        Me.Label3.Top = 0.08000001!
        Me.Label3.Width = 0.99!
        '
        'Label4
        '
        Me.Label4.Height = 0.1759842!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.7182835!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ﾛ.氏　　名】"
        Me.Label4.Top = 0.236!
        Me.Label4.Width = 0.99!
        '
        'Label5
        '
        Me.Label5.Height = 0.1759842!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7182835!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾊ.建築士事務所名】"
        Me.Label5.Top = 0.392!
        Me.Label5.Width = 1.33189!
        '
        'Label6
        '
        Me.Label6.Height = 0.1759842!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7182835!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾆ.郵便番号】"
        Me.Label6.Top = 0.7039999!
        Me.Label6.Width = 0.99!
        '
        'Label7
        '
        Me.Label7.Height = 0.1759842!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7182835!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾎ.所 在 地】"
        Me.Label7.Top = 0.86!
        Me.Label7.Width = 0.99!
        '
        'Line1
        '
        Me.Line1.Height = 6.306171E-05!
        Me.Line1.Left = 0.5905513!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.662285!
        Me.Line1.Width = 7.283463!
        Me.Line1.X1 = 0.5905513!
        Me.Line1.X2 = 7.874014!
        Me.Line1.Y1 = 1.662348!
        Me.Line1.Y2 = 1.662285!
        '
        'Label9
        '
        Me.Label9.Height = 0.1759842!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7180001!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾍ.電話番号】"
        Me.Label9.Top = 1.118!
        Me.Label9.Width = 0.99!
        '
        'Label10
        '
        Me.Label10.Height = 0.1759842!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.7180001!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "【ﾄ.工事と照合した設計図書】"
        Me.Label10.Top = 1.274!
        Me.Label10.Width = 1.859055!
        '
        'TextBox_工事と照合する設計図書
        '
        Me.TextBox_工事と照合する設計図書.CanGrow = False
        Me.TextBox_工事と照合する設計図書.DataField = "工事と照合した設計図書"
        Me.TextBox_工事と照合する設計図書.Height = 0.254!
        Me.TextBox_工事と照合する設計図書.Left = 2.536!
        Me.TextBox_工事と照合する設計図書.Name = "TextBox_工事と照合する設計図書"
        Me.TextBox_工事と照合する設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事と照合する設計図書.Text = Nothing
        Me.TextBox_工事と照合する設計図書.Top = 1.274!
        Me.TextBox_工事と照合する設計図書.Width = 5.349!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 2.0743!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.118!
        Me.TextBox_電話番号.Width = 5.811!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.247!
        Me.TextBox_所在地.Left = 2.074583!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.86!
        Me.TextBox_所在地.Width = 5.811!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 2.074583!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.7039999!
        Me.TextBox_郵便番号.Width = 5.811!
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_建築士事務所名_事務所名.DataField = "建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Height = 0.16!
        Me.TextBox_建築士事務所名_事務所名.Left = 2.074284!
        Me.TextBox_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_建築士事務所名_事務所名.Top = 0.548!
        Me.TextBox_建築士事務所名_事務所名.Width = 5.811!
        '
        'TextBox105
        '
        Me.TextBox105.Height = 0.16!
        Me.TextBox105.Left = 2.0743!
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox105.Text = "（"
        Me.TextBox105.Top = 0.08000001!
        Me.TextBox105.Width = 0.2!
        '
        'TextBox_資格_建設業許可
        '
        Me.TextBox_資格_建設業許可.CanGrow = False
        Me.TextBox_資格_建設業許可.DataField = "資格_建設業許可"
        Me.TextBox_資格_建設業許可.Height = 0.16!
        Me.TextBox_資格_建設業許可.Left = 4.136003!
        Me.TextBox_資格_建設業許可.MultiLine = False
        Me.TextBox_資格_建設業許可.Name = "TextBox_資格_建設業許可"
        Me.TextBox_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_建設業許可.Text = Nothing
        Me.TextBox_資格_建設業許可.Top = 0.08000001!
        Me.TextBox_資格_建設業許可.Width = 0.865!
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.CanGrow = False
        Me.TextBox_資格_登録番号.DataField = "資格_登録番号"
        Me.TextBox_資格_登録番号.Height = 0.16!
        Me.TextBox_資格_登録番号.Left = 5.589284!
        Me.TextBox_資格_登録番号.MultiLine = False
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_登録番号.Text = Nothing
        Me.TextBox_資格_登録番号.Top = 0.08000001!
        Me.TextBox_資格_登録番号.Width = 1.344!
        '
        'Label224
        '
        Me.Label224.Height = 0.16!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 4.933567!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label224.Text = "知事登録第"
        Me.Label224.Top = 0.3920315!
        Me.Label224.Width = 0.666!
        '
        'TextBox_建築士事務所名_建設業許可
        '
        Me.TextBox_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_建築士事務所名_建設業許可.DataField = "建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_建築士事務所名_建設業許可.Left = 4.136286!
        Me.TextBox_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_建築士事務所名_建設業許可.Name = "TextBox_建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_建築士事務所名_建設業許可.Top = 0.3919866!
        Me.TextBox_建築士事務所名_建設業許可.Width = 0.635!
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_建築士事務所名_登録番号.DataField = "建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Height = 0.16!
        Me.TextBox_建築士事務所名_登録番号.Left = 5.599567!
        Me.TextBox_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_建築士事務所名_登録番号.Top = 0.3920315!
        Me.TextBox_建築士事務所名_登録番号.Width = 1.344!
        '
        'Label255
        '
        Me.Label255.Height = 0.16!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 6.943567!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label255.Text = "号"
        Me.Label255.Top = 0.3920315!
        Me.Label255.Width = 0.199!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.16!
        Me.TextBox_氏名.Left = 2.074583!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.2360001!
        Me.TextBox_氏名.Width = 5.811!
        '
        'Label257
        '
        Me.Label257.Height = 0.16!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 2.7423!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label257.Text = "）建築士"
        Me.Label257.Top = 0.08000001!
        Me.Label257.Width = 1.224!
        '
        'Label258
        '
        Me.Label258.Height = 0.16!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 6.933284!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label258.Text = "号"
        Me.Label258.Top = 0.08000001!
        Me.Label258.Width = 0.199!
        '
        'Label266
        '
        Me.Label266.Height = 0.16!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 5.182283!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label266.Text = "登録第"
        Me.Label266.Top = 0.08000001!
        Me.Label266.Width = 0.417!
        '
        'TextBox_資格_種別
        '
        Me.TextBox_資格_種別.CanGrow = False
        Me.TextBox_資格_種別.DataField = "資格_種別"
        Me.TextBox_資格_種別.Height = 0.16!
        Me.TextBox_資格_種別.Left = 2.254!
        Me.TextBox_資格_種別.MultiLine = False
        Me.TextBox_資格_種別.Name = "TextBox_資格_種別"
        Me.TextBox_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_種別.Text = Nothing
        Me.TextBox_資格_種別.Top = 0.08000001!
        Me.TextBox_資格_種別.Width = 0.468!
        '
        'Label267
        '
        Me.Label267.Height = 0.16!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 3.9563!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label267.Text = "（"
        Me.Label267.Top = 0.08001336!
        Me.Label267.Width = 0.2!
        '
        'Label268
        '
        Me.Label268.Height = 0.16!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 5.021284!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label268.Text = "）"
        Me.Label268.Top = 0.08000001!
        Me.Label268.Width = 0.161!
        '
        'TextBox200
        '
        Me.TextBox200.Height = 0.16!
        Me.TextBox200.Left = 2.074583!
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox200.Text = "（"
        Me.TextBox200.Top = 0.392!
        Me.TextBox200.Width = 0.2!
        '
        'Label269
        '
        Me.Label269.Height = 0.16!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 2.742583!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label269.Text = "）建築士事務所"
        Me.Label269.Top = 0.3920134!
        Me.Label269.Width = 1.224!
        '
        'TextBox_建築士事務所名_種別
        '
        Me.TextBox_建築士事務所名_種別.CanGrow = False
        Me.TextBox_建築士事務所名_種別.DataField = "建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Height = 0.16!
        Me.TextBox_建築士事務所名_種別.Left = 2.254284!
        Me.TextBox_建築士事務所名_種別.MultiLine = False
        Me.TextBox_建築士事務所名_種別.Name = "TextBox_建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_種別.Text = Nothing
        Me.TextBox_建築士事務所名_種別.Top = 0.392!
        Me.TextBox_建築士事務所名_種別.Width = 0.468!
        '
        'Label270
        '
        Me.Label270.Height = 0.16!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 3.956584!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label270.Text = "（"
        Me.Label270.Top = 0.3920076!
        Me.Label270.Width = 0.2!
        '
        'Label271
        '
        Me.Label271.Height = 0.16!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 4.791567!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label271.Text = "）"
        Me.Label271.Top = 0.3920315!
        Me.Label271.Width = 0.142!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label11})
        Me.PageHeader.Height = 0.5707842!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!))
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label11
        '
        Me.Label11.Height = 0.1759842!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.874016!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; text-align: right; ddo-char-set: 128"
        Me.Label11.Text = "別紙"
        Me.Label11.Top = 0.3937008!
        Me.Label11.Width = 1.0!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!))
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label12, Me.Label13})
        Me.GroupHeader1.Height = 0.4797245!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.05508672!
        Me.Line3.Width = 7.283463!
        Me.Line3.X1 = 0.5905512!
        Me.Line3.X2 = 7.874014!
        Me.Line3.Y1 = 0.05508672!
        Me.Line3.Y2 = 0.05508672!
        '
        'Label12
        '
        Me.Label12.Height = 0.1759842!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5905512!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【4.工事監理者】"
        Me.Label12.Top = 0.1070866!
        Me.Label12.Width = 1.261811!
        '
        'Label13
        '
        Me.Label13.Height = 0.1759842!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5905512!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "（その他の工事監理者）"
        Me.Label13.Top = 0.2830709!
        Me.Label13.Width = 1.771!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '中間検査申請書_別紙_その他の工事監理者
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事と照合する設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
