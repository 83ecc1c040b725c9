Namespace Reports
''' <summary>
'''中間検査申請書_別紙_他の工事施工者 の概要の説明です。
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間検査申請書_別紙_他の工事施工者
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport デザイナーで生成されたコード"
    Public Sub New()
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' 使用されているすべてのリソースをクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースが破棄される場合 true、破棄されない場合は false です。</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_営業所名_営業所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_営業所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_営業所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_他の工事施工者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_営業所名_営業所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_営業所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_営業所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_営業所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Line3, Me.Label9, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_営業所名_営業所名, Me.Label27, Me.TextBox_営業所名_建設業許可, Me.TextBox_営業所名_登録番号, Me.Label28, Me.TextBox_氏名, Me.Label210, Me.Label211, Me.Label212, Me.Label2})
        Me.Detail.Height = 1.39592!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label4
        '
        Me.Label4.Height = 0.1759842!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.804!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ｲ.氏　　名】"
        Me.Label4.Top = 0.236!
        Me.Label4.Width = 0.927!
        '
        'Label5
        '
        Me.Label5.Height = 0.1759842!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.8042911!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.営業所名】"
        Me.Label5.Top = 0.3920158!
        Me.Label5.Width = 0.927!
        '
        'Label6
        '
        Me.Label6.Height = 0.1759842!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.8042911!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾊ.郵便番号】"
        Me.Label6.Top = 0.7040158!
        Me.Label6.Width = 0.927!
        '
        'Label7
        '
        Me.Label7.Height = 0.1759842!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.8042911!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾆ.所 在 地】"
        Me.Label7.Top = 0.8600157!
        Me.Label7.Width = 0.927!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.388976!
        Me.Line3.Width = 7.283463!
        Me.Line3.X1 = 0.5905512!
        Me.Line3.X2 = 7.874014!
        Me.Line3.Y1 = 1.388976!
        Me.Line3.Y2 = 1.388976!
        '
        'Label9
        '
        Me.Label9.Height = 0.1759842!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.804!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾎ.電話番号】"
        Me.Label9.Top = 1.118!
        Me.Label9.Width = 0.927!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 2.052818!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.118!
        Me.TextBox_電話番号.Width = 5.785!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.247!
        Me.TextBox_所在地.Left = 2.053109!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.8600157!
        Me.TextBox_所在地.Width = 5.820891!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 2.053109!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.7040158!
        Me.TextBox_郵便番号.Width = 5.785!
        '
        'TextBox_営業所名_営業所名
        '
        Me.TextBox_営業所名_営業所名.CanGrow = False
        Me.TextBox_営業所名_営業所名.DataField = "営業所名_営業所名"
        Me.TextBox_営業所名_営業所名.Height = 0.16!
        Me.TextBox_営業所名_営業所名.Left = 2.052291!
        Me.TextBox_営業所名_営業所名.MultiLine = False
        Me.TextBox_営業所名_営業所名.Name = "TextBox_営業所名_営業所名"
        Me.TextBox_営業所名_営業所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_営業所名_営業所名.Text = Nothing
        Me.TextBox_営業所名_営業所名.Top = 0.5480158!
        Me.TextBox_営業所名_営業所名.Width = 5.785!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.612747!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label27.Text = "第"
        Me.Label27.Top = 0.3920473!
        Me.Label27.Width = 0.146!
        '
        'TextBox_営業所名_建設業許可
        '
        Me.TextBox_営業所名_建設業許可.CanGrow = False
        Me.TextBox_営業所名_建設業許可.DataField = "営業所名_建設業許可"
        Me.TextBox_営業所名_建設業許可.Height = 0.16!
        Me.TextBox_営業所名_建設業許可.Left = 3.187!
        Me.TextBox_営業所名_建設業許可.MultiLine = False
        Me.TextBox_営業所名_建設業許可.Name = "TextBox_営業所名_建設業許可"
        Me.TextBox_営業所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowr" &
    "ap; ddo-char-set: 128"
        Me.TextBox_営業所名_建設業許可.Text = Nothing
        Me.TextBox_営業所名_建設業許可.Top = 0.392!
        Me.TextBox_営業所名_建設業許可.Width = 0.958!
        '
        'TextBox_営業所名_登録番号
        '
        Me.TextBox_営業所名_登録番号.CanGrow = False
        Me.TextBox_営業所名_登録番号.DataField = "営業所名_登録番号"
        Me.TextBox_営業所名_登録番号.Height = 0.16!
        Me.TextBox_営業所名_登録番号.Left = 4.758748!
        Me.TextBox_営業所名_登録番号.MultiLine = False
        Me.TextBox_営業所名_登録番号.Name = "TextBox_営業所名_登録番号"
        Me.TextBox_営業所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowr" &
    "ap; ddo-char-set: 128"
        Me.TextBox_営業所名_登録番号.Text = Nothing
        Me.TextBox_営業所名_登録番号.Top = 0.3920473!
        Me.TextBox_営業所名_登録番号.Width = 1.344!
        '
        'Label28
        '
        Me.Label28.Height = 0.16!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.102747!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "号"
        Me.Label28.Top = 0.3920473!
        Me.Label28.Width = 0.199!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.16!
        Me.TextBox_氏名.Left = 2.052653!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.236!
        Me.TextBox_氏名.Width = 5.785!
        '
        'Label210
        '
        Me.Label210.Height = 0.16!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.272747!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label210.Text = "建設業の許可"
        Me.Label210.Top = 0.3920473!
        Me.Label210.Width = 0.735!
        '
        'Label211
        '
        Me.Label211.Height = 0.16!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.007747!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label211.Text = "（"
        Me.Label211.Top = 0.3920473!
        Me.Label211.Width = 0.2!
        '
        'Label212
        '
        Me.Label212.Height = 0.16!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.165747!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label212.Text = "）"
        Me.Label212.Top = 0.3920473!
        Me.Label212.Width = 0.1!
        '
        'Label2
        '
        Me.Label2.Height = 0.1759842!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5908422!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【6.工事施工者】"
        Me.Label2.Top = 0.06001581!
        Me.Label2.Width = 1.085039!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
        Me.PageHeader.Height = 0.5916175!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(New System.Nullable(Of Single)(9.999999!))
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1759842!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.874016!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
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
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2})
        Me.GroupHeader1.Height = 0.1254162!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.05511811!
        Me.Line2.Width = 7.283463!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874014!
        Me.Line2.Y1 = 0.05511811!
        Me.Line2.Y2 = 0.05511811!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '中間検査申請書_別紙_他の工事施工者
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: " &
            "Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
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
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_営業所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
