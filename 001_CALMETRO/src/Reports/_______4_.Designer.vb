Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 建築工事届_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャはレポート デザイナで必要です。
    'レポート デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築工事届_第4面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_主要用途_居住専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_居住専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_主要用途_居住産業併用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_居住産業併用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_主要用途_産業専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_主要用途_産業専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_除却要因_老朽して危険があるため = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_除却要因_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造種別_木造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅の戸数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の床面積の合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築物の評価額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅の利用関係_持家 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅の利用関係_貸家 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_住宅の利用関係_給与住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox_除却要因_老朽して危険があるため_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_除却要因_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造種別_木造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造種別_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅の利用関係_持家_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅の利用関係_貸家_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_住宅の利用関係_給与住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却要因_老朽して危険があるため, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却要因_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造種別_木造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の戸数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の床面積の合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の評価額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_持家, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_貸家, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_給与住宅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却要因_老朽して危険があるため_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_除却要因_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造種別_木造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造種別_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_持家_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_貸家_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_住宅の利用関係_給与住宅_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TextBox_主要用途_主要用途_居住専用建築物, Me.Label47, Me.Label53, Me.TextBox_主要用途_居住専用建築物, Me.Label5, Me.TextBox_主要用途_主要用途_居住産業併用建築物, Me.Label6, Me.Label7, Me.TextBox_主要用途_居住産業併用建築物, Me.Label8, Me.TextBox_主要用途_主要用途_産業専用建築物, Me.Label9, Me.Label10, Me.TextBox_主要用途_産業専用建築物, Me.TextBox_除却要因_老朽して危険があるため, Me.TextBox_除却要因_その他, Me.Label11, Me.Label12, Me.Label13, Me.TextBox_構造種別_木造, Me.Label14, Me.TextBox_構造種別_その他, Me.Label15, Me.Label16, Me.TextBox_建築物の数, Me.Label17, Me.TextBox_住宅の戸数, Me.Label18, Me.Label19, Me.Label20, Me.TextBox_建築物の床面積の合計, Me.TextBox_建築物の評価額, Me.TextBox_住宅の利用関係_持家, Me.Label21, Me.TextBox_住宅の利用関係_貸家, Me.Label22, Me.TextBox_住宅の利用関係_給与住宅, Me.Label23, Me.Line2, Me.TextBox_除却要因_老朽して危険があるため_Check, Me.TextBox_除却要因_その他_Check, Me.TextBox_構造種別_木造_Check, Me.TextBox_構造種別_その他_Check, Me.TextBox_住宅の利用関係_持家_Check, Me.TextBox_住宅の利用関係_貸家_Check, Me.TextBox_住宅の利用関係_給与住宅_Check})
        Me.Detail.Height = 2.40625!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.261811!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.261811!
        Me.Line1.Y2 = 0.261811!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.458501!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第四面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 1.344!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label2.Text = "【1.主要用途】"
        Me.Label2.Top = 0.3141733!
        Me.Label2.Width = 1.397638!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label3.Text = "【2.除却要因】"
        Me.Label3.Top = 0.9141732!
        Me.Label3.Width = 1.496063!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.323622!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label4.Text = "居住専用建築物"
        Me.Label4.Top = 0.3141733!
        Me.Label4.Width = 1.406!
        '
        'TextBox_主要用途_主要用途_居住専用建築物
        '
        Me.TextBox_主要用途_主要用途_居住専用建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_居住専用建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_居住専用建築物.Left = 2.000622!
        Me.TextBox_主要用途_主要用途_居住専用建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_居住専用建築物.Name = "TextBox_主要用途_主要用途_居住専用建築物"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Text = "(1)"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Top = 0.3141733!
        Me.TextBox_主要用途_主要用途_居住専用建築物.Width = 0.323!
        '
        'Label47
        '
        Me.Label47.Height = 0.2!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 3.729622!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label47.Text = "（"
        Me.Label47.Top = 0.3141733!
        Me.Label47.Width = 0.2!
        '
        'Label53
        '
        Me.Label53.Height = 0.2!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.579604!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label53.Text = "）"
        Me.Label53.Top = 0.3141733!
        Me.Label53.Width = 0.2!
        '
        'TextBox_主要用途_居住専用建築物
        '
        Me.TextBox_主要用途_居住専用建築物.CanGrow = False
        Me.TextBox_主要用途_居住専用建築物.DataField = "主要用途/居住専用建築物"
        Me.TextBox_主要用途_居住専用建築物.Height = 0.2!
        Me.TextBox_主要用途_居住専用建築物.Left = 3.929622!
        Me.TextBox_主要用途_居住専用建築物.MultiLine = False
        Me.TextBox_主要用途_居住専用建築物.Name = "TextBox_主要用途_居住専用建築物"
        Me.TextBox_主要用途_居住専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_居住専用建築物.Text = Nothing
        Me.TextBox_主要用途_居住専用建築物.Top = 0.3141733!
        Me.TextBox_主要用途_居住専用建築物.Width = 0.6500001!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.323622!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label5.Text = "居住産業併用建築物"
        Me.Label5.Top = 0.5141733!
        Me.Label5.Width = 1.406!
        '
        'TextBox_主要用途_主要用途_居住産業併用建築物
        '
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Left = 2.000622!
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Name = "TextBox_主要用途_主要用途_居住産業併用建築物"
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Text = "(2)"
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Top = 0.5141733!
        Me.TextBox_主要用途_主要用途_居住産業併用建築物.Width = 0.323!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.729622!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label6.Text = "（"
        Me.Label6.Top = 0.5141733!
        Me.Label6.Width = 0.2!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.579604!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label7.Text = "）"
        Me.Label7.Top = 0.5141733!
        Me.Label7.Width = 0.2!
        '
        'TextBox_主要用途_居住産業併用建築物
        '
        Me.TextBox_主要用途_居住産業併用建築物.CanGrow = False
        Me.TextBox_主要用途_居住産業併用建築物.DataField = "主要用途/居住産業併用建築物"
        Me.TextBox_主要用途_居住産業併用建築物.Height = 0.2!
        Me.TextBox_主要用途_居住産業併用建築物.Left = 3.929622!
        Me.TextBox_主要用途_居住産業併用建築物.MultiLine = False
        Me.TextBox_主要用途_居住産業併用建築物.Name = "TextBox_主要用途_居住産業併用建築物"
        Me.TextBox_主要用途_居住産業併用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_居住産業併用建築物.Text = Nothing
        Me.TextBox_主要用途_居住産業併用建築物.Top = 0.5141733!
        Me.TextBox_主要用途_居住産業併用建築物.Width = 0.6500001!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.323622!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label8.Text = "産業専用建築物"
        Me.Label8.Top = 0.7141731!
        Me.Label8.Width = 1.406!
        '
        'TextBox_主要用途_主要用途_産業専用建築物
        '
        Me.TextBox_主要用途_主要用途_産業専用建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_産業専用建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_産業専用建築物.Left = 2.000622!
        Me.TextBox_主要用途_主要用途_産業専用建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_産業専用建築物.Name = "TextBox_主要用途_主要用途_産業専用建築物"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Text = "(3)"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Top = 0.7141731!
        Me.TextBox_主要用途_主要用途_産業専用建築物.Width = 0.323!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.729622!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label9.Text = "（"
        Me.Label9.Top = 0.7141731!
        Me.Label9.Width = 0.2!
        '
        'Label10
        '
        Me.Label10.Height = 0.2!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.579604!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label10.Text = "）"
        Me.Label10.Top = 0.7141731!
        Me.Label10.Width = 0.2!
        '
        'TextBox_主要用途_産業専用建築物
        '
        Me.TextBox_主要用途_産業専用建築物.CanGrow = False
        Me.TextBox_主要用途_産業専用建築物.DataField = "主要用途/産業専用建築物"
        Me.TextBox_主要用途_産業専用建築物.Height = 0.2!
        Me.TextBox_主要用途_産業専用建築物.Left = 3.929622!
        Me.TextBox_主要用途_産業専用建築物.MultiLine = False
        Me.TextBox_主要用途_産業専用建築物.Name = "TextBox_主要用途_産業専用建築物"
        Me.TextBox_主要用途_産業専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_産業専用建築物.Text = Nothing
        Me.TextBox_主要用途_産業専用建築物.Top = 0.7141731!
        Me.TextBox_主要用途_産業専用建築物.Width = 0.6500001!
        '
        'TextBox_除却要因_老朽して危険があるため
        '
        Me.TextBox_除却要因_老朽して危険があるため.CanGrow = False
        Me.TextBox_除却要因_老朽して危険があるため.Height = 0.2!
        Me.TextBox_除却要因_老朽して危険があるため.Left = 2.252362!
        Me.TextBox_除却要因_老朽して危険があるため.MultiLine = False
        Me.TextBox_除却要因_老朽して危険があるため.Name = "TextBox_除却要因_老朽して危険があるため"
        Me.TextBox_除却要因_老朽して危険があるため.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_除却要因_老朽して危険があるため.Text = "(1)"
        Me.TextBox_除却要因_老朽して危険があるため.Top = 0.9141733!
        Me.TextBox_除却要因_老朽して危険があるため.Width = 0.323!
        '
        'TextBox_除却要因_その他
        '
        Me.TextBox_除却要因_その他.CanGrow = False
        Me.TextBox_除却要因_その他.Height = 0.2!
        Me.TextBox_除却要因_その他.Left = 4.50353!
        Me.TextBox_除却要因_その他.MultiLine = False
        Me.TextBox_除却要因_その他.Name = "TextBox_除却要因_その他"
        Me.TextBox_除却要因_その他.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_除却要因_その他.Text = "(2)"
        Me.TextBox_除却要因_その他.Top = 0.9141733!
        Me.TextBox_除却要因_その他.Width = 0.323!
        '
        'Label11
        '
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.575362!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label11.Text = "老朽して危険があるため"
        Me.Label11.Top = 0.9141733!
        Me.Label11.Width = 1.771654!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.82652!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label12.Text = "その他"
        Me.Label12.Top = 0.9141733!
        Me.Label12.Width = 0.531!
        '
        'Label13
        '
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5905512!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label13.Text = "【3.構造】"
        Me.Label13.Top = 1.114173!
        Me.Label13.Width = 1.496063!
        '
        'TextBox_構造種別_木造
        '
        Me.TextBox_構造種別_木造.CanGrow = False
        Me.TextBox_構造種別_木造.Height = 0.2!
        Me.TextBox_構造種別_木造.Left = 2.252362!
        Me.TextBox_構造種別_木造.MultiLine = False
        Me.TextBox_構造種別_木造.Name = "TextBox_構造種別_木造"
        Me.TextBox_構造種別_木造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造種別_木造.Text = "(1)"
        Me.TextBox_構造種別_木造.Top = 1.114173!
        Me.TextBox_構造種別_木造.Width = 0.323!
        '
        'Label14
        '
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.575362!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label14.Text = "木造"
        Me.Label14.Top = 1.114173!
        Me.Label14.Width = 1.771654!
        '
        'TextBox_構造種別_その他
        '
        Me.TextBox_構造種別_その他.CanGrow = False
        Me.TextBox_構造種別_その他.Height = 0.2!
        Me.TextBox_構造種別_その他.Left = 4.50353!
        Me.TextBox_構造種別_その他.MultiLine = False
        Me.TextBox_構造種別_その他.Name = "TextBox_構造種別_その他"
        Me.TextBox_構造種別_その他.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造種別_その他.Text = "(2)"
        Me.TextBox_構造種別_その他.Top = 1.114173!
        Me.TextBox_構造種別_その他.Width = 0.323!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.82652!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label15.Text = "その他"
        Me.Label15.Top = 1.114173!
        Me.Label15.Width = 0.531!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.5905512!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label16.Text = "【4.建築物の数】"
        Me.Label16.Top = 1.314173!
        Me.Label16.Width = 1.496063!
        '
        'TextBox_建築物の数
        '
        Me.TextBox_建築物の数.CanGrow = False
        Me.TextBox_建築物の数.DataField = "建築物の数"
        Me.TextBox_建築物の数.Height = 0.2!
        Me.TextBox_建築物の数.Left = 3.307086!
        Me.TextBox_建築物の数.MultiLine = False
        Me.TextBox_建築物の数.Name = "TextBox_建築物の数"
        Me.TextBox_建築物の数.OutputFormat = resources.GetString("TextBox_建築物の数.OutputFormat")
        Me.TextBox_建築物の数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128" & _
    ""
        Me.TextBox_建築物の数.Text = Nothing
        Me.TextBox_建築物の数.Top = 1.314173!
        Me.TextBox_建築物の数.Width = 1.181102!
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5905512!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label17.Text = "【5.住宅の戸数】"
        Me.Label17.Top = 1.514173!
        Me.Label17.Width = 1.496063!
        '
        'TextBox_住宅の戸数
        '
        Me.TextBox_住宅の戸数.CanGrow = False
        Me.TextBox_住宅の戸数.DataField = "住宅の戸数"
        Me.TextBox_住宅の戸数.Height = 0.2!
        Me.TextBox_住宅の戸数.Left = 3.307086!
        Me.TextBox_住宅の戸数.MultiLine = False
        Me.TextBox_住宅の戸数.Name = "TextBox_住宅の戸数"
        Me.TextBox_住宅の戸数.OutputFormat = resources.GetString("TextBox_住宅の戸数.OutputFormat")
        Me.TextBox_住宅の戸数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128" & _
    ""
        Me.TextBox_住宅の戸数.Text = Nothing
        Me.TextBox_住宅の戸数.Top = 1.514173!
        Me.TextBox_住宅の戸数.Width = 1.181102!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5905512!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label18.Text = "【6.住宅の利用関系】"
        Me.Label18.Top = 1.714173!
        Me.Label18.Width = 1.496063!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5905512!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label19.Text = "【7.建築物の床面積の合計】"
        Me.Label19.Top = 1.914173!
        Me.Label19.Width = 1.889764!
        '
        'Label20
        '
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.5905512!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" & _
    "t; ddo-char-set: 128"
        Me.Label20.Text = "【8.建築物の評価額】"
        Me.Label20.Top = 2.114173!
        Me.Label20.Width = 1.496063!
        '
        'TextBox_建築物の床面積の合計
        '
        Me.TextBox_建築物の床面積の合計.CanGrow = False
        Me.TextBox_建築物の床面積の合計.DataField = "建築物の床面積の合計"
        Me.TextBox_建築物の床面積の合計.Height = 0.2!
        Me.TextBox_建築物の床面積の合計.Left = 3.307086!
        Me.TextBox_建築物の床面積の合計.MultiLine = False
        Me.TextBox_建築物の床面積の合計.Name = "TextBox_建築物の床面積の合計"
        Me.TextBox_建築物の床面積の合計.OutputFormat = resources.GetString("TextBox_建築物の床面積の合計.OutputFormat")
        Me.TextBox_建築物の床面積の合計.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の床面積の合計.Text = Nothing
        Me.TextBox_建築物の床面積の合計.Top = 1.914173!
        Me.TextBox_建築物の床面積の合計.Width = 1.181102!
        '
        'TextBox_建築物の評価額
        '
        Me.TextBox_建築物の評価額.CanGrow = False
        Me.TextBox_建築物の評価額.DataField = "建築物の評価額"
        Me.TextBox_建築物の評価額.Height = 0.2!
        Me.TextBox_建築物の評価額.Left = 3.307086!
        Me.TextBox_建築物の評価額.MultiLine = False
        Me.TextBox_建築物の評価額.Name = "TextBox_建築物の評価額"
        Me.TextBox_建築物の評価額.OutputFormat = resources.GetString("TextBox_建築物の評価額.OutputFormat")
        Me.TextBox_建築物の評価額.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の評価額.Text = Nothing
        Me.TextBox_建築物の評価額.Top = 2.114173!
        Me.TextBox_建築物の評価額.Width = 1.181102!
        '
        'TextBox_住宅の利用関係_持家
        '
        Me.TextBox_住宅の利用関係_持家.CanGrow = False
        Me.TextBox_住宅の利用関係_持家.Height = 0.2!
        Me.TextBox_住宅の利用関係_持家.Left = 2.253543!
        Me.TextBox_住宅の利用関係_持家.MultiLine = False
        Me.TextBox_住宅の利用関係_持家.Name = "TextBox_住宅の利用関係_持家"
        Me.TextBox_住宅の利用関係_持家.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_持家.Text = "(1)"
        Me.TextBox_住宅の利用関係_持家.Top = 1.714173!
        Me.TextBox_住宅の利用関係_持家.Width = 0.323!
        '
        'Label21
        '
        Me.Label21.Height = 0.2!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.576543!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label21.Text = "持家"
        Me.Label21.Top = 1.714173!
        Me.Label21.Width = 0.6496063!
        '
        'TextBox_住宅の利用関係_貸家
        '
        Me.TextBox_住宅の利用関係_貸家.CanGrow = False
        Me.TextBox_住宅の利用関係_貸家.Height = 0.2!
        Me.TextBox_住宅の利用関係_貸家.Left = 3.376378!
        Me.TextBox_住宅の利用関係_貸家.MultiLine = False
        Me.TextBox_住宅の利用関係_貸家.Name = "TextBox_住宅の利用関係_貸家"
        Me.TextBox_住宅の利用関係_貸家.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_貸家.Text = "(2)"
        Me.TextBox_住宅の利用関係_貸家.Top = 1.714173!
        Me.TextBox_住宅の利用関係_貸家.Width = 0.323!
        '
        'Label22
        '
        Me.Label22.Height = 0.2!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.699378!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label22.Text = "貸家"
        Me.Label22.Top = 1.714173!
        Me.Label22.Width = 0.6496063!
        '
        'TextBox_住宅の利用関係_給与住宅
        '
        Me.TextBox_住宅の利用関係_給与住宅.CanGrow = False
        Me.TextBox_住宅の利用関係_給与住宅.Height = 0.2!
        Me.TextBox_住宅の利用関係_給与住宅.Left = 4.499213!
        Me.TextBox_住宅の利用関係_給与住宅.MultiLine = False
        Me.TextBox_住宅の利用関係_給与住宅.Name = "TextBox_住宅の利用関係_給与住宅"
        Me.TextBox_住宅の利用関係_給与住宅.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_給与住宅.Text = "(3)"
        Me.TextBox_住宅の利用関係_給与住宅.Top = 1.714173!
        Me.TextBox_住宅の利用関係_給与住宅.Width = 0.323!
        '
        'Label23
        '
        Me.Label23.Height = 0.2!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.822195!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label23.Text = "給与住宅"
        Me.Label23.Top = 1.714173!
        Me.Label23.Width = 0.7874016!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.387!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 2.387!
        Me.Line2.Y2 = 2.387!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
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
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'TextBox_除却要因_老朽して危険があるため_Check
        '
        Me.TextBox_除却要因_老朽して危険があるため_Check.CanGrow = False
        Me.TextBox_除却要因_老朽して危険があるため_Check.Height = 0.2!
        Me.TextBox_除却要因_老朽して危険があるため_Check.Left = 2.094488!
        Me.TextBox_除却要因_老朽して危険があるため_Check.MultiLine = False
        Me.TextBox_除却要因_老朽して危険があるため_Check.Name = "TextBox_除却要因_老朽して危険があるため_Check"
        Me.TextBox_除却要因_老朽して危険があるため_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_除却要因_老朽して危険があるため_Check.Text = "□"
        Me.TextBox_除却要因_老朽して危険があるため_Check.Top = 0.9157481!
        Me.TextBox_除却要因_老朽して危険があるため_Check.Width = 0.1574803!
        '
        'TextBox_除却要因_その他_Check
        '
        Me.TextBox_除却要因_その他_Check.CanGrow = False
        Me.TextBox_除却要因_その他_Check.Height = 0.2!
        Me.TextBox_除却要因_その他_Check.Left = 4.34252!
        Me.TextBox_除却要因_その他_Check.MultiLine = False
        Me.TextBox_除却要因_その他_Check.Name = "TextBox_除却要因_その他_Check"
        Me.TextBox_除却要因_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_除却要因_その他_Check.Text = "□"
        Me.TextBox_除却要因_その他_Check.Top = 0.9137796!
        Me.TextBox_除却要因_その他_Check.Width = 0.1574803!
        '
        'TextBox_構造種別_木造_Check
        '
        Me.TextBox_構造種別_木造_Check.CanGrow = False
        Me.TextBox_構造種別_木造_Check.Height = 0.2!
        Me.TextBox_構造種別_木造_Check.Left = 2.094488!
        Me.TextBox_構造種別_木造_Check.MultiLine = False
        Me.TextBox_構造種別_木造_Check.Name = "TextBox_構造種別_木造_Check"
        Me.TextBox_構造種別_木造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_構造種別_木造_Check.Text = "□"
        Me.TextBox_構造種別_木造_Check.Top = 1.112992!
        Me.TextBox_構造種別_木造_Check.Width = 0.1574803!
        '
        'TextBox_構造種別_その他_Check
        '
        Me.TextBox_構造種別_その他_Check.CanGrow = False
        Me.TextBox_構造種別_その他_Check.Height = 0.2!
        Me.TextBox_構造種別_その他_Check.Left = 4.34252!
        Me.TextBox_構造種別_その他_Check.MultiLine = False
        Me.TextBox_構造種別_その他_Check.Name = "TextBox_構造種別_その他_Check"
        Me.TextBox_構造種別_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_構造種別_その他_Check.Text = "□"
        Me.TextBox_構造種別_その他_Check.Top = 1.115354!
        Me.TextBox_構造種別_その他_Check.Width = 0.1574803!
        '
        'TextBox_住宅の利用関係_持家_Check
        '
        Me.TextBox_住宅の利用関係_持家_Check.CanGrow = False
        Me.TextBox_住宅の利用関係_持家_Check.Height = 0.2!
        Me.TextBox_住宅の利用関係_持家_Check.Left = 2.094488!
        Me.TextBox_住宅の利用関係_持家_Check.MultiLine = False
        Me.TextBox_住宅の利用関係_持家_Check.Name = "TextBox_住宅の利用関係_持家_Check"
        Me.TextBox_住宅の利用関係_持家_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_持家_Check.Text = "□"
        Me.TextBox_住宅の利用関係_持家_Check.Top = 1.717717!
        Me.TextBox_住宅の利用関係_持家_Check.Width = 0.1574803!
        '
        'TextBox_住宅の利用関係_貸家_Check
        '
        Me.TextBox_住宅の利用関係_貸家_Check.CanGrow = False
        Me.TextBox_住宅の利用関係_貸家_Check.Height = 0.2!
        Me.TextBox_住宅の利用関係_貸家_Check.Left = 3.220079!
        Me.TextBox_住宅の利用関係_貸家_Check.MultiLine = False
        Me.TextBox_住宅の利用関係_貸家_Check.Name = "TextBox_住宅の利用関係_貸家_Check"
        Me.TextBox_住宅の利用関係_貸家_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_貸家_Check.Text = "□"
        Me.TextBox_住宅の利用関係_貸家_Check.Top = 1.717323!
        Me.TextBox_住宅の利用関係_貸家_Check.Width = 0.1574803!
        '
        'TextBox_住宅の利用関係_給与住宅_Check
        '
        Me.TextBox_住宅の利用関係_給与住宅_Check.CanGrow = False
        Me.TextBox_住宅の利用関係_給与住宅_Check.Height = 0.2!
        Me.TextBox_住宅の利用関係_給与住宅_Check.Left = 4.34252!
        Me.TextBox_住宅の利用関係_給与住宅_Check.MultiLine = False
        Me.TextBox_住宅の利用関係_給与住宅_Check.Name = "TextBox_住宅の利用関係_給与住宅_Check"
        Me.TextBox_住宅の利用関係_給与住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox_住宅の利用関係_給与住宅_Check.Text = "□"
        Me.TextBox_住宅の利用関係_給与住宅_Check.Top = 1.714173!
        Me.TextBox_住宅の利用関係_給与住宅_Check.Width = 0.1574803!
        '
        '建築工事届_第4面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
            "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却要因_老朽して危険があるため, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却要因_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造種別_木造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の戸数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の床面積の合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の評価額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_持家, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_貸家, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_給与住宅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却要因_老朽して危険があるため_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_除却要因_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造種別_木造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造種別_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_持家_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_貸家_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住宅の利用関係_給与住宅_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_主要用途_居住専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_居住専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_主要用途_居住産業併用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_居住産業併用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_主要用途_産業専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_産業専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却要因_老朽して危険があるため As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却要因_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造種別_木造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅の戸数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の床面積の合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の評価額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の利用関係_持家 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅の利用関係_貸家 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅の利用関係_給与住宅 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_除却要因_老朽して危険があるため_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_除却要因_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造種別_木造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造種別_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の利用関係_持家_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の利用関係_貸家_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の利用関係_給与住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
