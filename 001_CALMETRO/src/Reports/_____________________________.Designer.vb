Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 中間検査申請書_別紙_他の建築主_設置者又は築造主等の概要
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Public Sub New()
        MyBase.New()
        '  このコール (C#、Visual Basic) は、Active Report デザイナーで必要です。
        InitializeComponent()
    End Sub

    'SectionReport は、コンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Microsoft Active Report デザイナーで必要です。
    'Microsoft Active Report デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_別紙_他の建築主_設置者又は築造主等の概要))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label2, Me.Label16, Me.TextBox_フリガナ, Me.TextBox_郵便番号, Me.TextBox_住所, Me.TextBox_電話番号, Me.Line1, Me.TextBox_氏名})
        Me.Detail.Height = 1.559842!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label11
        '
        Me.Label11.Height = 0.1759842!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.591!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label11.Text = "【1.建築主、設置者又は築造主】"
        Me.Label11.Top = 0.03!
        Me.Label11.Width = 2.161811!
        '
        'Label12
        '
        Me.Label12.Height = 0.1759842!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.7196615!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
        Me.Label12.Top = 0.205!
        Me.Label12.Width = 1.323!
        '
        'Label13
        '
        Me.Label13.Height = 0.1759842!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.7196615!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "【ﾛ.氏　　名】"
        Me.Label13.Top = 0.453!
        Me.Label13.Width = 1.323!
        '
        'Label14
        '
        Me.Label14.Height = 0.1759842!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.7196615!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "【ﾊ.郵便番号】"
        Me.Label14.Top = 0.712!
        Me.Label14.Width = 1.323!
        '
        'Label2
        '
        Me.Label2.Height = 0.1759842!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.7196615!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【ﾆ.住　　所】"
        Me.Label2.Top = 0.868!
        Me.Label2.Width = 1.323!
        '
        'Label16
        '
        Me.Label16.Height = 0.1759842!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.7196615!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "【ﾎ.電話番号】"
        Me.Label16.Top = 1.116!
        Me.Label16.Width = 1.323!
        '
        'TextBox_フリガナ
        '
        Me.TextBox_フリガナ.CanGrow = False
        Me.TextBox_フリガナ.Height = 0.247!
        Me.TextBox_フリガナ.Left = 2.063361!
        Me.TextBox_フリガナ.Name = "TextBox_フリガナ"
        Me.TextBox_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_フリガナ.Text = Nothing
        Me.TextBox_フリガナ.Top = 0.205!
        Me.TextBox_フリガナ.Width = 5.811!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 2.063361!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.712!
        Me.TextBox_郵便番号.Width = 5.811!
        '
        'TextBox_住所
        '
        Me.TextBox_住所.CanGrow = False
        Me.TextBox_住所.Height = 0.247!
        Me.TextBox_住所.Left = 2.063361!
        Me.TextBox_住所.Name = "TextBox_住所"
        Me.TextBox_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住所.Text = Nothing
        Me.TextBox_住所.Top = 0.868!
        Me.TextBox_住所.Width = 5.811!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 2.063361!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.116!
        Me.TextBox_電話番号.Width = 5.811!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.590945!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.396457!
        Me.Line1.Width = 7.283294!
        Me.Line1.X1 = 0.590945!
        Me.Line1.X2 = 7.874239!
        Me.Line1.Y1 = 1.396457!
        Me.Line1.Y2 = 1.396457!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.Height = 0.247!
        Me.TextBox_氏名.Left = 2.063361!
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.453!
        Me.TextBox_氏名.Width = 5.811!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1, Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式})
        Me.PageHeader.Height = 0.6124508!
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
        'TextBox_検査機関名_中間検査申請書_別紙建築主様式
        '
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.CanGrow = False
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Height = 0.1759842!
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Left = 0.5905512!
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.MultiLine = False
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Name = "TextBox_検査機関名_中間検査申請書_別紙建築主様式"
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Text = Nothing
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Top = 0.3937008!
        Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式.Width = 6.853149!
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
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3})
        Me.GroupHeader1.Height = 0.1505905!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5913386!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.07047245!
        Me.Line3.Width = 7.283467!
        Me.Line3.X1 = 0.5913386!
        Me.Line3.X2 = 7.874806!
        Me.Line3.Y1 = 0.07047245!
        Me.Line3.Y2 = 0.07047245!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.02083334!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '中間検査申請書_別紙_他の建築主_設置者又は築造主等の概要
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" &
                    "olor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_中間検査申請書_別紙建築主様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox_検査機関名_中間検査申請書_別紙建築主様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
