Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 建築工事届_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    'コンポーネント デザイナで必要です。
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
#Region " ActiveReports デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()

    End Sub

    'SectionReport はレポートのセクションを上書きしてクリーンアップを実行します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築工事届_第1面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_宛先_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_建築主_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_建築主_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_建築主_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_建築主_印 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事施工者_設計者又は代理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_設計者又は代理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_設計者又は代理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事監理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事監理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事監理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事監理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事監理者_営業所名_建築士事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_建築確認_確認済証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_除却工事施工者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_除却工事施工者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_除却工事施工者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_除却工事施工者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label_除却工事_印 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_建築確認_確認済証番号接頭語 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label_建築確認_確認済証番号接尾語 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_宛先_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_建築主_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        CType(Me.TextBox_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_宛先_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_建築主_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事監理者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築確認_確認済証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却工事施工者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却工事施工者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却工事施工者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却工事施工者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_除却工事_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却工事施工者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_建築確認_確認済証番号接頭語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_建築確認_確認済証番号接尾語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_宛先_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築主_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.TextBox_日付, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.TextBox_宛先_氏名, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.TextBox_建築主_郵便番号, Me.TextBox_建築主_住所, Me.TextBox_建築主_電話番号, Me.Label_建築主_印, Me.Line2, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.TextBox_工事施工者_設計者又は代理者_氏名, Me.TextBox_工事施工者_設計者又は代理者_郵便番号, Me.TextBox_工事施工者_設計者又は代理者_所在地, Me.TextBox_工事施工者_設計者又は代理者_電話番号, Me.Label16, Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名, Me.Line3, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.TextBox_工事監理者_氏名, Me.TextBox_工事監理者_郵便番号, Me.TextBox_工事監理者_所在地, Me.TextBox_工事監理者_電話番号, Me.Label22, Me.TextBox_工事監理者_営業所名_建築士事務所名, Me.Line4, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.TextBox_建築確認_確認済証交付者, Me.Line5, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.TextBox_除却工事施工者_氏名, Me.TextBox_除却工事施工者_郵便番号, Me.TextBox_除却工事施工者_所在地, Me.TextBox_除却工事施工者_電話番号, Me.Label_除却工事_印, Me.Label33, Me.TextBox_除却工事施工者_営業所名_建築士事務所名, Me.Line6, Me.Label34, Me.Label_建築確認_確認済証番号接頭語, Me.Label_建築確認_確認済証番号接尾語, Me.TextBox_宛先_会社名, Me.TextBox_建築主_氏名, Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式, Me.Line7})
        Me.Detail.Height = 9.865752!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 2.344095!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 2.344095!
        Me.Line1.Y2 = 2.344095!
        '
        'TextBox_日付
        '
        Me.TextBox_日付.CanGrow = False
        Me.TextBox_日付.Height = 0.2!
        Me.TextBox_日付.Left = 4.417!
        Me.TextBox_日付.MultiLine = False
        Me.TextBox_日付.Name = "TextBox_日付"
        Me.TextBox_日付.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_日付.Text = Nothing
        Me.TextBox_日付.Top = 1.459!
        Me.TextBox_日付.Width = 2.808!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.416749!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; ddo-char-set: 128"
        Me.Label2.Text = "建築基準法第１５条第１項の規定による"
        Me.Label2.Top = 0.304!
        Me.Label2.Width = 3.407001!
        '
        'Label3
        '
        Me.Label3.CharacterSpacing = 8.0!
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.41625!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 12pt; font-weight: normal; text-align: center; " & _
            "ddo-char-set: 128"
        Me.Label3.Text = "建築工事届"
        Me.Label3.Top = 0.639!
        Me.Label3.Width = 3.407001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.41625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; ddo-char-set: 128"
        Me.Label4.Text = "（第一面）"
        Me.Label4.Top = 0.839!
        Me.Label4.Width = 3.407001!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5905512!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; " & _
            "ddo-char-set: 128"
        Me.Label5.Text = "建築主"
        Me.Label5.Top = 2.404!
        Me.Label5.Width = 0.8550003!
        '
        'TextBox_宛先_氏名
        '
        Me.TextBox_宛先_氏名.CanGrow = False
        Me.TextBox_宛先_氏名.DataField = "宛先_担当者名"
        Me.TextBox_宛先_氏名.Height = 0.2000002!
        Me.TextBox_宛先_氏名.Left = 0.6515749!
        Me.TextBox_宛先_氏名.MultiLine = False
        Me.TextBox_宛先_氏名.Name = "TextBox_宛先_氏名"
        Me.TextBox_宛先_氏名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_宛先_氏名.Text = Nothing
        Me.TextBox_宛先_氏名.Top = 1.929528!
        Me.TextBox_宛先_氏名.Width = 7.222442!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7972441!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label6.Text = "氏　　名"
        Me.Label6.Top = 2.603937!
        Me.Label6.Width = 0.7400005!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7974018!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label7.Text = "郵便番号"
        Me.Label7.Top = 2.9!
        Me.Label7.Width = 0.7400007!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7974018!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label8.Text = "住　　所"
        Me.Label8.Top = 3.1!
        Me.Label8.Width = 0.7400001!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7974018!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label9.Text = "電話番号"
        Me.Label9.Top = 3.396!
        Me.Label9.Width = 0.7400007!
        '
        'TextBox_建築主_郵便番号
        '
        Me.TextBox_建築主_郵便番号.CanGrow = False
        Me.TextBox_建築主_郵便番号.DataField = "建築主/郵便番号"
        Me.TextBox_建築主_郵便番号.Height = 0.2000001!
        Me.TextBox_建築主_郵便番号.Left = 1.537402!
        Me.TextBox_建築主_郵便番号.MultiLine = False
        Me.TextBox_建築主_郵便番号.Name = "TextBox_建築主_郵便番号"
        Me.TextBox_建築主_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_建築主_郵便番号.Text = Nothing
        Me.TextBox_建築主_郵便番号.Top = 2.9!
        Me.TextBox_建築主_郵便番号.Width = 6.336772!
        '
        'TextBox_建築主_住所
        '
        Me.TextBox_建築主_住所.CanGrow = False
        Me.TextBox_建築主_住所.Height = 0.2960002!
        Me.TextBox_建築主_住所.Left = 1.537402!
        Me.TextBox_建築主_住所.Name = "TextBox_建築主_住所"
        Me.TextBox_建築主_住所.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: inherit; d" & _
            "do-char-set: 128"
        Me.TextBox_建築主_住所.Text = Nothing
        Me.TextBox_建築主_住所.Top = 3.1!
        Me.TextBox_建築主_住所.Width = 6.336772!
        '
        'TextBox_建築主_電話番号
        '
        Me.TextBox_建築主_電話番号.CanGrow = False
        Me.TextBox_建築主_電話番号.DataField = "建築主/電話番号"
        Me.TextBox_建築主_電話番号.Height = 0.2000001!
        Me.TextBox_建築主_電話番号.Left = 1.537402!
        Me.TextBox_建築主_電話番号.MultiLine = False
        Me.TextBox_建築主_電話番号.Name = "TextBox_建築主_電話番号"
        Me.TextBox_建築主_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_建築主_電話番号.Text = Nothing
        Me.TextBox_建築主_電話番号.Top = 3.396!
        Me.TextBox_建築主_電話番号.Width = 6.336772!
        '
        'Label_建築主_印
        '
        Me.Label_建築主_印.Height = 0.2960629!
        Me.Label_建築主_印.HyperLink = Nothing
        Me.Label_建築主_印.Left = 7.694882!
        Me.Label_建築主_印.Name = "Label_建築主_印"
        Me.Label_建築主_印.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.Label_建築主_印.Text = ""
        Me.Label_建築主_印.Top = 2.603937!
        Me.Label_建築主_印.Width = 0.1791339!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5907089!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3.682063!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5907089!
        Me.Line2.X2 = 7.874173!
        Me.Line2.Y1 = 3.682063!
        Me.Line2.Y2 = 3.682063!
        '
        'Label11
        '
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5907089!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; " & _
            "ddo-char-set: 128"
        Me.Label11.Text = "工事施工者（設計者又は代理者）"
        Me.Label11.Top = 3.763063!
        Me.Label11.Width = 2.923!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.7974018!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label12.Text = "氏　　名"
        Me.Label12.Top = 3.962992!
        Me.Label12.Width = 0.7400007!
        '
        'Label13
        '
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.7974018!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label13.Text = "郵便番号"
        Me.Label13.Top = 4.362991!
        Me.Label13.Width = 0.7400007!
        '
        'Label14
        '
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.7974018!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label14.Text = "所 在 地"
        Me.Label14.Top = 4.562992!
        Me.Label14.Width = 0.7400007!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.7974018!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label15.Text = "電話番号"
        Me.Label15.Top = 4.85899!
        Me.Label15.Width = 0.7400007!
        '
        'TextBox_工事施工者_設計者又は代理者_氏名
        '
        Me.TextBox_工事施工者_設計者又は代理者_氏名.CanGrow = False
        Me.TextBox_工事施工者_設計者又は代理者_氏名.DataField = "工事施工者_設計者又は代理者/氏名"
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Height = 0.2000001!
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Left = 1.537402!
        Me.TextBox_工事施工者_設計者又は代理者_氏名.MultiLine = False
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Name = "TextBox_工事施工者_設計者又は代理者_氏名"
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Text = Nothing
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Top = 3.962992!
        Me.TextBox_工事施工者_設計者又は代理者_氏名.Width = 6.336772!
        '
        'TextBox_工事施工者_設計者又は代理者_郵便番号
        '
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.CanGrow = False
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.DataField = "工事施工者_設計者又は代理者/郵便番号"
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Height = 0.2000001!
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Left = 1.537402!
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.MultiLine = False
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Name = "TextBox_工事施工者_設計者又は代理者_郵便番号"
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Text = Nothing
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Top = 4.362991!
        Me.TextBox_工事施工者_設計者又は代理者_郵便番号.Width = 6.336772!
        '
        'TextBox_工事施工者_設計者又は代理者_所在地
        '
        Me.TextBox_工事施工者_設計者又は代理者_所在地.CanGrow = False
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Height = 0.2960002!
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Left = 1.537402!
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Name = "TextBox_工事施工者_設計者又は代理者_所在地"
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: inherit; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Text = Nothing
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Top = 4.562992!
        Me.TextBox_工事施工者_設計者又は代理者_所在地.Width = 6.336772!
        '
        'TextBox_工事施工者_設計者又は代理者_電話番号
        '
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.CanGrow = False
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.DataField = "工事施工者_設計者又は代理者/電話番号"
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Height = 0.2000001!
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Left = 1.537402!
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.MultiLine = False
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Name = "TextBox_工事施工者_設計者又は代理者_電話番号"
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Text = Nothing
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Top = 4.858992!
        Me.TextBox_工事施工者_設計者又は代理者_電話番号.Width = 6.336772!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.7974018!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label16.Text = "営業所名（建築士事務所名）"
        Me.Label16.Top = 4.162992!
        Me.Label16.Width = 1.917!
        '
        'TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名
        '
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.CanGrow = False
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.DataField = "工事施工者_設計者又は代理者/営業所名_建築士事務所名"
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Height = 0.2000001!
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Left = 2.714402!
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.MultiLine = False
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Name = "TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名"
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Text = Nothing
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Top = 4.162992!
        Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名.Width = 5.159772!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5907089!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 5.121562!
        Me.Line3.Width = 7.283464!
        Me.Line3.X1 = 0.5907089!
        Me.Line3.X2 = 7.874173!
        Me.Line3.Y1 = 5.121562!
        Me.Line3.Y2 = 5.121562!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5907089!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; " & _
            "ddo-char-set: 128"
        Me.Label17.Text = "工事監理者"
        Me.Label17.Top = 5.202062!
        Me.Label17.Width = 0.8550003!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.7974018!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label18.Text = "氏　　名"
        Me.Label18.Top = 5.401969!
        Me.Label18.Width = 0.7400007!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.7974018!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label19.Text = "郵便番号"
        Me.Label19.Top = 5.80197!
        Me.Label19.Width = 0.7400007!
        '
        'Label20
        '
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.7974018!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label20.Text = "所 在 地"
        Me.Label20.Top = 6.001969!
        Me.Label20.Width = 0.7400007!
        '
        'Label21
        '
        Me.Label21.Height = 0.2!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.7974018!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label21.Text = "電話番号"
        Me.Label21.Top = 6.297969!
        Me.Label21.Width = 0.7400007!
        '
        'TextBox_工事監理者_氏名
        '
        Me.TextBox_工事監理者_氏名.CanGrow = False
        Me.TextBox_工事監理者_氏名.DataField = "工事監理者/氏名"
        Me.TextBox_工事監理者_氏名.Height = 0.2000001!
        Me.TextBox_工事監理者_氏名.Left = 1.537402!
        Me.TextBox_工事監理者_氏名.MultiLine = False
        Me.TextBox_工事監理者_氏名.Name = "TextBox_工事監理者_氏名"
        Me.TextBox_工事監理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事監理者_氏名.Text = Nothing
        Me.TextBox_工事監理者_氏名.Top = 5.401969!
        Me.TextBox_工事監理者_氏名.Width = 6.336772!
        '
        'TextBox_工事監理者_郵便番号
        '
        Me.TextBox_工事監理者_郵便番号.CanGrow = False
        Me.TextBox_工事監理者_郵便番号.DataField = "工事監理者/郵便番号"
        Me.TextBox_工事監理者_郵便番号.Height = 0.2000001!
        Me.TextBox_工事監理者_郵便番号.Left = 1.537402!
        Me.TextBox_工事監理者_郵便番号.MultiLine = False
        Me.TextBox_工事監理者_郵便番号.Name = "TextBox_工事監理者_郵便番号"
        Me.TextBox_工事監理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事監理者_郵便番号.Text = Nothing
        Me.TextBox_工事監理者_郵便番号.Top = 5.80197!
        Me.TextBox_工事監理者_郵便番号.Width = 6.336772!
        '
        'TextBox_工事監理者_所在地
        '
        Me.TextBox_工事監理者_所在地.CanGrow = False
        Me.TextBox_工事監理者_所在地.Height = 0.2960002!
        Me.TextBox_工事監理者_所在地.Left = 1.537402!
        Me.TextBox_工事監理者_所在地.Name = "TextBox_工事監理者_所在地"
        Me.TextBox_工事監理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: inherit; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事監理者_所在地.Text = Nothing
        Me.TextBox_工事監理者_所在地.Top = 6.001969!
        Me.TextBox_工事監理者_所在地.Width = 6.336772!
        '
        'TextBox_工事監理者_電話番号
        '
        Me.TextBox_工事監理者_電話番号.CanGrow = False
        Me.TextBox_工事監理者_電話番号.DataField = "工事監理者/電話番号"
        Me.TextBox_工事監理者_電話番号.Height = 0.2000001!
        Me.TextBox_工事監理者_電話番号.Left = 1.537402!
        Me.TextBox_工事監理者_電話番号.MultiLine = False
        Me.TextBox_工事監理者_電話番号.Name = "TextBox_工事監理者_電話番号"
        Me.TextBox_工事監理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事監理者_電話番号.Text = Nothing
        Me.TextBox_工事監理者_電話番号.Top = 6.29797!
        Me.TextBox_工事監理者_電話番号.Width = 6.336772!
        '
        'Label22
        '
        Me.Label22.Height = 0.2!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7974018!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label22.Text = "営業所名（建築士事務所名）"
        Me.Label22.Top = 5.601969!
        Me.Label22.Width = 1.917!
        '
        'TextBox_工事監理者_営業所名_建築士事務所名
        '
        Me.TextBox_工事監理者_営業所名_建築士事務所名.CanGrow = False
        Me.TextBox_工事監理者_営業所名_建築士事務所名.DataField = "工事監理者/営業所名_建築士事務所名"
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Height = 0.2000001!
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Left = 2.714402!
        Me.TextBox_工事監理者_営業所名_建築士事務所名.MultiLine = False
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Name = "TextBox_工事監理者_営業所名_建築士事務所名"
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Text = Nothing
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Top = 5.601969!
        Me.TextBox_工事監理者_営業所名_建築士事務所名.Width = 5.159772!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.5907089!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 6.555061!
        Me.Line4.Width = 7.283464!
        Me.Line4.X1 = 0.5907089!
        Me.Line4.X2 = 7.874173!
        Me.Line4.Y1 = 6.555061!
        Me.Line4.Y2 = 6.555061!
        '
        'Label23
        '
        Me.Label23.Height = 0.2!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.5907089!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; " & _
            "ddo-char-set: 128"
        Me.Label23.Text = "建築確認"
        Me.Label23.Top = 6.615562!
        Me.Label23.Width = 0.8550003!
        '
        'Label24
        '
        Me.Label24.Height = 0.2!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.7974018!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label24.Text = "確認済証番号"
        Me.Label24.Top = 6.815749!
        Me.Label24.Width = 1.094!
        '
        'Label25
        '
        Me.Label25.Height = 0.2!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.7972441!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label25.Text = "確認済証交付年月日"
        Me.Label25.Top = 7.015749!
        Me.Label25.Width = 1.344095!
        '
        'Label26
        '
        Me.Label26.Height = 0.2!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.7972441!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label26.Text = "確認済証交付者"
        Me.Label26.Top = 7.215748!
        Me.Label26.Width = 1.094!
        '
        'TextBox_建築確認_確認済証交付者
        '
        Me.TextBox_建築確認_確認済証交付者.CanGrow = False
        Me.TextBox_建築確認_確認済証交付者.DataField = "建築確認/確認済証交付者"
        Me.TextBox_建築確認_確認済証交付者.Height = 0.2000003!
        Me.TextBox_建築確認_確認済証交付者.Left = 2.141339!
        Me.TextBox_建築確認_確認済証交付者.MultiLine = False
        Me.TextBox_建築確認_確認済証交付者.Name = "TextBox_建築確認_確認済証交付者"
        Me.TextBox_建築確認_確認済証交付者.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_建築確認_確認済証交付者.Text = Nothing
        Me.TextBox_建築確認_確認済証交付者.Top = 7.215747!
        Me.TextBox_建築確認_確認済証交付者.Width = 5.732835!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.5907089!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 7.499061!
        Me.Line5.Width = 7.283464!
        Me.Line5.X1 = 0.5907089!
        Me.Line5.X2 = 7.874173!
        Me.Line5.Y1 = 7.499061!
        Me.Line5.Y2 = 7.499061!
        '
        'Label27
        '
        Me.Label27.Height = 0.2!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.5907089!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; " & _
            "ddo-char-set: 128"
        Me.Label27.Text = "除却工事施工者"
        Me.Label27.Top = 7.558564!
        Me.Label27.Width = 1.209!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.7974018!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label28.Text = "氏　　名"
        Me.Label28.Top = 7.758662!
        Me.Label28.Width = 0.7400007!
        '
        'Label29
        '
        Me.Label29.Height = 0.2!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.7974018!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label29.Text = "郵便番号"
        Me.Label29.Top = 8.158661!
        Me.Label29.Width = 0.7400007!
        '
        'Label30
        '
        Me.Label30.Height = 0.2!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.7974018!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label30.Text = "所 在 地"
        Me.Label30.Top = 8.358164!
        Me.Label30.Width = 0.7400007!
        '
        'Label31
        '
        Me.Label31.Height = 0.2!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.7974018!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label31.Text = "電話番号"
        Me.Label31.Top = 8.654161!
        Me.Label31.Width = 0.7400007!
        '
        'TextBox_除却工事施工者_氏名
        '
        Me.TextBox_除却工事施工者_氏名.CanGrow = False
        Me.TextBox_除却工事施工者_氏名.DataField = "除却工事施工者/氏名"
        Me.TextBox_除却工事施工者_氏名.Height = 0.2000001!
        Me.TextBox_除却工事施工者_氏名.Left = 1.537402!
        Me.TextBox_除却工事施工者_氏名.MultiLine = False
        Me.TextBox_除却工事施工者_氏名.Name = "TextBox_除却工事施工者_氏名"
        Me.TextBox_除却工事施工者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_除却工事施工者_氏名.Text = Nothing
        Me.TextBox_除却工事施工者_氏名.Top = 7.758662!
        Me.TextBox_除却工事施工者_氏名.Width = 6.15748!
        '
        'TextBox_除却工事施工者_郵便番号
        '
        Me.TextBox_除却工事施工者_郵便番号.CanGrow = False
        Me.TextBox_除却工事施工者_郵便番号.DataField = "除却工事施工者/郵便番号"
        Me.TextBox_除却工事施工者_郵便番号.Height = 0.2000001!
        Me.TextBox_除却工事施工者_郵便番号.Left = 1.537402!
        Me.TextBox_除却工事施工者_郵便番号.MultiLine = False
        Me.TextBox_除却工事施工者_郵便番号.Name = "TextBox_除却工事施工者_郵便番号"
        Me.TextBox_除却工事施工者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_除却工事施工者_郵便番号.Text = Nothing
        Me.TextBox_除却工事施工者_郵便番号.Top = 8.158661!
        Me.TextBox_除却工事施工者_郵便番号.Width = 6.336772!
        '
        'TextBox_除却工事施工者_所在地
        '
        Me.TextBox_除却工事施工者_所在地.CanGrow = False
        Me.TextBox_除却工事施工者_所在地.Height = 0.2960002!
        Me.TextBox_除却工事施工者_所在地.Left = 1.537402!
        Me.TextBox_除却工事施工者_所在地.Name = "TextBox_除却工事施工者_所在地"
        Me.TextBox_除却工事施工者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: inherit; dd" & _
            "o-char-set: 128"
        Me.TextBox_除却工事施工者_所在地.Text = Nothing
        Me.TextBox_除却工事施工者_所在地.Top = 8.358164!
        Me.TextBox_除却工事施工者_所在地.Width = 6.336772!
        '
        'TextBox_除却工事施工者_電話番号
        '
        Me.TextBox_除却工事施工者_電話番号.CanGrow = False
        Me.TextBox_除却工事施工者_電話番号.DataField = "除却工事施工者/電話番号"
        Me.TextBox_除却工事施工者_電話番号.Height = 0.2000001!
        Me.TextBox_除却工事施工者_電話番号.Left = 1.537402!
        Me.TextBox_除却工事施工者_電話番号.MultiLine = False
        Me.TextBox_除却工事施工者_電話番号.Name = "TextBox_除却工事施工者_電話番号"
        Me.TextBox_除却工事施工者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_除却工事施工者_電話番号.Text = Nothing
        Me.TextBox_除却工事施工者_電話番号.Top = 8.654161!
        Me.TextBox_除却工事施工者_電話番号.Width = 6.336772!
        '
        'Label_除却工事_印
        '
        Me.Label_除却工事_印.Height = 0.2!
        Me.Label_除却工事_印.HyperLink = Nothing
        Me.Label_除却工事_印.Left = 7.694882!
        Me.Label_除却工事_印.Name = "Label_除却工事_印"
        Me.Label_除却工事_印.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.Label_除却工事_印.Text = "印"
        Me.Label_除却工事_印.Top = 7.758662!
        Me.Label_除却工事_印.Visible = False
        Me.Label_除却工事_印.Width = 0.1791339!
        '
        'Label33
        '
        Me.Label33.Height = 0.2!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.7974018!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label33.Text = "営業所名"
        Me.Label33.Top = 7.958662!
        Me.Label33.Width = 0.7400007!
        '
        'TextBox_除却工事施工者_営業所名_建築士事務所名
        '
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.CanGrow = False
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.DataField = "除却工事施工者/営業所名"
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Height = 0.2000001!
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Left = 1.537402!
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.MultiLine = False
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Name = "TextBox_除却工事施工者_営業所名_建築士事務所名"
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Text = Nothing
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Top = 7.958662!
        Me.TextBox_除却工事施工者_営業所名_建築士事務所名.Width = 6.336772!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5907089!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 8.906561!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5907089!
        Me.Line6.X2 = 7.874173!
        Me.Line6.Y1 = 8.906561!
        Me.Line6.Y2 = 8.906561!
        '
        'Label34
        '
        Me.Label34.Height = 0.2!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.010158!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label34.Text = "※ 受付経由機関記載欄"
        Me.Label34.Top = 8.962562!
        Me.Label34.Width = 2.104!
        '
        'Label_建築確認_確認済証番号接頭語
        '
        Me.Label_建築確認_確認済証番号接頭語.Height = 0.2!
        Me.Label_建築確認_確認済証番号接頭語.HyperLink = Nothing
        Me.Label_建築確認_確認済証番号接頭語.Left = 2.141339!
        Me.Label_建築確認_確認済証番号接頭語.Name = "Label_建築確認_確認済証番号接頭語"
        Me.Label_建築確認_確認済証番号接頭語.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label_建築確認_確認済証番号接頭語.Text = "第"
        Me.Label_建築確認_確認済証番号接頭語.Top = 6.815749!
        Me.Label_建築確認_確認済証番号接頭語.Width = 1.889764!
        '
        'Label_建築確認_確認済証番号接尾語
        '
        Me.Label_建築確認_確認済証番号接尾語.Height = 0.2!
        Me.Label_建築確認_確認済証番号接尾語.HyperLink = Nothing
        Me.Label_建築確認_確認済証番号接尾語.Left = 4.026772!
        Me.Label_建築確認_確認済証番号接尾語.Name = "Label_建築確認_確認済証番号接尾語"
        Me.Label_建築確認_確認済証番号接尾語.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label_建築確認_確認済証番号接尾語.Text = "号"
        Me.Label_建築確認_確認済証番号接尾語.Top = 6.815749!
        Me.Label_建築確認_確認済証番号接尾語.Width = 0.2!
        '
        'TextBox_宛先_会社名
        '
        Me.TextBox_宛先_会社名.CanGrow = False
        Me.TextBox_宛先_会社名.DataField = "宛先_行政庁名"
        Me.TextBox_宛先_会社名.Height = 0.2000002!
        Me.TextBox_宛先_会社名.Left = 0.6515749!
        Me.TextBox_宛先_会社名.MultiLine = False
        Me.TextBox_宛先_会社名.Name = "TextBox_宛先_会社名"
        Me.TextBox_宛先_会社名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_宛先_会社名.Text = Nothing
        Me.TextBox_宛先_会社名.Top = 1.729528!
        Me.TextBox_宛先_会社名.Width = 7.222442!
        '
        'TextBox_建築主_氏名
        '
        Me.TextBox_建築主_氏名.CanGrow = False
        Me.TextBox_建築主_氏名.Height = 0.2960002!
        Me.TextBox_建築主_氏名.Left = 1.537402!
        Me.TextBox_建築主_氏名.Name = "TextBox_建築主_氏名"
        Me.TextBox_建築主_氏名.OutputFormat = resources.GetString("TextBox_建築主_氏名.OutputFormat")
        Me.TextBox_建築主_氏名.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: inherit; d" & _
            "do-char-set: 128"
        Me.TextBox_建築主_氏名.Text = Nothing
        Me.TextBox_建築主_氏名.Top = 2.603937!
        Me.TextBox_建築主_氏名.Width = 6.15748!
        '
        'TextBox_検査機関名_確認申請書_建築物_建築工事届様式
        '
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.CanGrow = False
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Height = 0.2!
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Left = 1.01!
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.MultiLine = False
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Name = "TextBox_検査機関名_確認申請書_建築物_建築工事届様式"
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Text = "規則別記第四十号様式（第八条関係）（Ａ４）"
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Top = 0!
        Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式.Width = 3.407!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5907089!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 9.762561!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5907089!
        Me.Line7.X2 = 7.874173!
        Me.Line7.Y1 = 9.762561!
        Me.Line7.Y2 = 9.762561!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_余白上})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape_余白上
        '
        Me.Shape_余白上.Height = 0.3937007!
        Me.Shape_余白上.Left = 0.0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0.0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905511!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_余白下})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape_余白下
        '
        Me.Shape_余白下.Height = 0.3937007!
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 0.0!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937007!
        '
        '建築工事届_第1面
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; co" & _
                    "lor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_宛先_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_建築主_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事監理者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築確認_確認済証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却工事施工者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却工事施工者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却工事施工者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却工事施工者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_除却工事_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却工事施工者_営業所名_建築士事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_建築確認_確認済証番号接頭語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_建築確認_確認済証番号接尾語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_宛先_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_建築物_建築工事届様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_宛先_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築主_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_建築主_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_設計者又は代理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_設計者又は代理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_設計者又は代理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_設計者又は代理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_設計者又は代理者_営業所名_建築士事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_営業所名_建築士事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築確認_確認済証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_除却工事施工者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却工事施工者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却工事施工者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却工事施工者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_除却工事_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_除却工事施工者_営業所名_建築士事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築確認_確認済証番号接頭語 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築確認_確認済証番号接尾語 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_宛先_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_建築物_建築工事届様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
#End Region
End Class
End Namespace
