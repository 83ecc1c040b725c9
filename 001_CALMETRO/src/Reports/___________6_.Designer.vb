Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_建築物_第6面
    Inherits GrapeCity.ActiveReports.SectionReport

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'GrapeCity.ActiveReports デザイナで必要です。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'メモ: 以下のプロシージャは GrapeCity.ActiveReports デザイナで必要です。
    'GrapeCity.ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第6面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_延べ面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造計算に用いたプログラム_名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築物の高さ等_最高の高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築物の高さ等_最高の軒の高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の高さ等_階数_地上 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の高さ等_階数_地下 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物の高さ等_構造_主要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築物の高さ等_構造_一部 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_建築物の高さ等_構造_造 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_建築物の高さ等_構造_一部_造 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_延べ面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算に用いたプログラム_名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算に用いたプログラム_大臣認定番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_最高の高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_最高の軒の高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_階数_地上, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_階数_地下, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_構造_主要, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物の高さ等_構造_一部, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_建築物の高さ等_構造_造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_建築物の高さ等_構造_一部_造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label3, Me.Line2, Me.Label9, Me.Line3, Me.Label11, Me.Line4, Me.Label12, Me.Line5, Me.Label13, Me.Label14, Me.Label15, Me.Line6, Me.Label18, Me.Label19, Me.Label20, Me.Line7, Me.Label52, Me.Label51, Me.Line17, Me.TextBox_延べ面積, Me.Label184, Me.TextBox_構造計算に用いたプログラム_名称, Me.TextBox_構造計算に用いたプログラム_大臣認定番号, Me.TextBox_建築物の高さ等_最高の高さ, Me.TextBox_建築物の高さ等_最高の軒の高さ, Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分, Me.TextBox_番号, Me.TextBox_備考, Me.Line18, Me.Label170, Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算, Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算, Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算, Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算, Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算, Me.Label171, Me.Label173, Me.Label174, Me.Label176, Me.Label5, Me.TextBox_建築物の高さ等_階数_地上, Me.Label6, Me.TextBox_建築物の高さ等_階数_地下, Me.Label7, Me.Label53, Me.TextBox_建築物の高さ等_構造_主要, Me.TextBox_建築物の高さ等_構造_一部, Me.Label21, Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準, Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準, Me.Label22, Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム, Me.Label16, Me.Label4, Me.Label8, Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム, Me.Label10, Me.Label17, Me.Label23, Me.Label24, Me.Label_建築物の高さ等_構造_造, Me.Label_建築物の高さ等_構造_一部_造, Me.Label25, Me.Label26, Me.Label27})
        Me.Detail.Height = 6.091945!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.146!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第六面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.27!
        '
        'Label2
        '
        Me.Label2.Height = 0.146!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label2.Text = "【1.番　号】"
        Me.Label2.Top = 0.4598426!
        Me.Label2.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.6598426!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.6598426!
        Me.Line1.Y2 = 0.6598426!
        '
        'Label3
        '
        Me.Label3.Height = 0.146!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label3.Text = "【2.延べ面積】"
        Me.Label3.Top = 0.7208426!
        Me.Label3.Width = 1.013449!
        '
        'Line2
        '
        Me.Line2.Height = 9.000301E-06!
        Me.Line2.Left = 0.591!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.95!
        Me.Line2.Width = 7.283465!
        Me.Line2.X1 = 0.591!
        Me.Line2.X2 = 7.874465!
        Me.Line2.Y1 = 0.95!
        Me.Line2.Y2 = 0.950009!
        '
        'Label9
        '
        Me.Label9.Height = 0.146!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.591!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label9.Text = "【3.建築物の高さ等】"
        Me.Label9.Top = 1.034!
        Me.Label9.Width = 1.192!
        '
        'Line3
        '
        Me.Line3.Height = 0.0009909868!
        Me.Line3.Left = 0.591!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.829009!
        Me.Line3.Width = 7.283465!
        Me.Line3.X1 = 0.591!
        Me.Line3.X2 = 7.874465!
        Me.Line3.Y1 = 1.83!
        Me.Line3.Y2 = 1.829009!
        '
        'Label11
        '
        Me.Label11.Height = 0.146!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.591!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label11.Text = "【4.特定構造計算基準又は特定増改築構造計算基準の別】"
        Me.Label11.Top = 1.889!
        Me.Label11.Width = 3.068449!
        '
        'Line4
        '
        Me.Line4.Height = 0.0009901524!
        Me.Line4.Left = 0.5914488!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.457167!
        Me.Line4.Width = 7.283465!
        Me.Line4.X1 = 0.5914488!
        Me.Line4.X2 = 7.874914!
        Me.Line4.Y1 = 2.458157!
        Me.Line4.Y2 = 2.457167!
        '
        'Label12
        '
        Me.Label12.Height = 0.146!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5914488!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label12.Text = "【5.構造計算の区分】"
        Me.Label12.Top = 2.538157!
        Me.Label12.Width = 1.177!
        '
        'Line5
        '
        Me.Line5.Height = 1.001358E-05!
        Me.Line5.Left = 0.591!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.766!
        Me.Line5.Width = 7.283465!
        Me.Line5.X1 = 0.591!
        Me.Line5.X2 = 7.874465!
        Me.Line5.Y1 = 3.766!
        Me.Line5.Y2 = 3.76601!
        '
        'Label13
        '
        Me.Label13.Height = 0.146!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.591!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label13.Text = "【6.構造計算に用いたプログラム】"
        Me.Label13.Top = 3.867!
        Me.Label13.Width = 1.853551!
        '
        'Label14
        '
        Me.Label14.Height = 0.146!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.899!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label14.Text = "【ｲ.名称】"
        Me.Label14.Top = 4.033!
        Me.Label14.Width = 0.706!
        '
        'Label15
        '
        Me.Label15.Height = 0.146!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.899!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label15.Text = "【ﾛ.区分】"
        Me.Label15.Top = 4.249!
        Me.Label15.Width = 0.706!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.591!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.891!
        Me.Line6.Width = 7.283465!
        Me.Line6.X1 = 0.591!
        Me.Line6.X2 = 7.874465!
        Me.Line6.Y1 = 4.891!
        Me.Line6.Y2 = 4.891!
        '
        'Label18
        '
        Me.Label18.Height = 0.146!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.591!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label18.Text = "【7.建築基準法施行令第137条の２各号に定める基準の区分】"
        Me.Label18.Top = 4.944003!
        Me.Label18.Width = 3.067551!
        '
        'Label19
        '
        Me.Label19.Height = 0.146!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.899!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label19.Text = "【ｲ.最高の高さ】"
        Me.Label19.Top = 1.18!
        Me.Label19.Width = 1.24!
        '
        'Label20
        '
        Me.Label20.Height = 0.146!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.899!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label20.Text = "【ﾛ.最高の軒の高さ】"
        Me.Label20.Top = 1.326!
        Me.Label20.Width = 1.24!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.591!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 5.15!
        Me.Line7.Width = 7.283465!
        Me.Line7.X1 = 0.591!
        Me.Line7.X2 = 7.874465!
        Me.Line7.Y1 = 5.15!
        Me.Line7.Y2 = 5.15!
        '
        'Label52
        '
        Me.Label52.Height = 0.1459999!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.591!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ ゴシック; font-size: 7.665pt; font-weight: normal; ddo-char-se" & _
            "t: 128"
        Me.Label52.Text = "【8.備　考】"
        Me.Label52.Top = 5.283!
        Me.Label52.Width = 1.358!
        '
        'Label51
        '
        Me.Label51.Height = 0.146!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.591!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label51.Text = "建築物独立部分別概要"
        Me.Label51.Top = 0.254!
        Me.Label51.Width = 1.615!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0.5905512!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.4!
        Me.Line17.Width = 7.283464!
        Me.Line17.X1 = 0.5905512!
        Me.Line17.X2 = 7.874016!
        Me.Line17.Y1 = 0.4!
        Me.Line17.Y2 = 0.4!
        '
        'TextBox_延べ面積
        '
        Me.TextBox_延べ面積.CanGrow = False
        Me.TextBox_延べ面積.DataField = "延べ面積"
        Me.TextBox_延べ面積.Height = 0.146!
        Me.TextBox_延べ面積.Left = 1.591!
        Me.TextBox_延べ面積.MultiLine = False
        Me.TextBox_延べ面積.Name = "TextBox_延べ面積"
        Me.TextBox_延べ面積.OutputFormat = resources.GetString("TextBox_延べ面積.OutputFormat")
        Me.TextBox_延べ面積.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_延べ面積.Text = Nothing
        Me.TextBox_延べ面積.Top = 0.7208662!
        Me.TextBox_延べ面積.Width = 1.073!
        '
        'Label184
        '
        Me.Label184.Height = 0.1459999!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 4.737!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; ddo-char-set: 128"
        Me.Label184.Text = "一部"
        Me.Label184.Top = 1.622!
        Me.Label184.Width = 0.3959999!
        '
        'TextBox_構造計算に用いたプログラム_名称
        '
        Me.TextBox_構造計算に用いたプログラム_名称.CanGrow = False
        Me.TextBox_構造計算に用いたプログラム_名称.DataField = "構造計算に用いたプログラム/名称"
        Me.TextBox_構造計算に用いたプログラム_名称.Height = 0.146!
        Me.TextBox_構造計算に用いたプログラム_名称.Left = 1.59!
        Me.TextBox_構造計算に用いたプログラム_名称.MultiLine = False
        Me.TextBox_構造計算に用いたプログラム_名称.Name = "TextBox_構造計算に用いたプログラム_名称"
        Me.TextBox_構造計算に用いたプログラム_名称.OutputFormat = resources.GetString("TextBox_構造計算に用いたプログラム_名称.OutputFormat")
        Me.TextBox_構造計算に用いたプログラム_名称.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_構造計算に用いたプログラム_名称.Text = Nothing
        Me.TextBox_構造計算に用いたプログラム_名称.Top = 4.033!
        Me.TextBox_構造計算に用いたプログラム_名称.Width = 6.284!
        '
        'TextBox_構造計算に用いたプログラム_大臣認定番号
        '
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.CanGrow = False
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.DataField = "構造計算に用いたプログラム/大臣認定番号"
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Height = 0.146!
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Left = 2.691!
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.MultiLine = False
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Name = "TextBox_構造計算に用いたプログラム_大臣認定番号"
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.OutputFormat = resources.GetString("TextBox_構造計算に用いたプログラム_大臣認定番号.OutputFormat")
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Text = Nothing
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Top = 4.435!
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Width = 1.176103!
        '
        'TextBox_建築物の高さ等_最高の高さ
        '
        Me.TextBox_建築物の高さ等_最高の高さ.CanGrow = False
        Me.TextBox_建築物の高さ等_最高の高さ.DataField = "建築物の高さ等/最高の高さ"
        Me.TextBox_建築物の高さ等_最高の高さ.Height = 0.1459999!
        Me.TextBox_建築物の高さ等_最高の高さ.Left = 2.139158!
        Me.TextBox_建築物の高さ等_最高の高さ.MultiLine = False
        Me.TextBox_建築物の高さ等_最高の高さ.Name = "TextBox_建築物の高さ等_最高の高さ"
        Me.TextBox_建築物の高さ等_最高の高さ.OutputFormat = resources.GetString("TextBox_建築物の高さ等_最高の高さ.OutputFormat")
        Me.TextBox_建築物の高さ等_最高の高さ.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space" & _
            ": nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_最高の高さ.Text = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ.Top = 1.18!
        Me.TextBox_建築物の高さ等_最高の高さ.Width = 1.330023!
        '
        'TextBox_建築物の高さ等_最高の軒の高さ
        '
        Me.TextBox_建築物の高さ等_最高の軒の高さ.CanGrow = False
        Me.TextBox_建築物の高さ等_最高の軒の高さ.DataField = "建築物の高さ等/最高の軒の高さ"
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Height = 0.1459999!
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Left = 2.139158!
        Me.TextBox_建築物の高さ等_最高の軒の高さ.MultiLine = False
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Name = "TextBox_建築物の高さ等_最高の軒の高さ"
        Me.TextBox_建築物の高さ等_最高の軒の高さ.OutputFormat = resources.GetString("TextBox_建築物の高さ等_最高の軒の高さ.OutputFormat")
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space:" & _
            " nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Text = Nothing
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Top = 1.326!
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Width = 1.330023!
        '
        'TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分
        '
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.CanGrow = False
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.DataField = "建築基準法施行令第137条の2各号に定める基準の区分"
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Height = 0.146!
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Left = 3.796551!
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.MultiLine = False
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Name = "TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分"
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; " & _
            "ddo-char-set: 128"
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Text = Nothing
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Top = 4.944003!
        Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分.Width = 0.670449!
        '
        'TextBox_番号
        '
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.Height = 0.146!
        Me.TextBox_番号.Left = 1.603937!
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; " & _
            "ddo-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0.4598426!
        Me.TextBox_番号.Width = 0.4259999!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 0.67!
        Me.TextBox_備考.Left = 1.59!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 5.283!
        Me.TextBox_備考.Width = 5.453!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.591!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 6.023!
        Me.Line18.Width = 7.283465!
        Me.Line18.X1 = 0.591!
        Me.Line18.X2 = 7.874465!
        Me.Line18.Y1 = 6.023!
        Me.Line18.Y2 = 6.023!
        '
        'Label170
        '
        Me.Label170.Height = 0.146!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 1.769898!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label170.Text = "建築基準法施行令第81条第１項各号に掲げる基準に従つた構造計算"
        Me.Label170.Top = 2.707314!
        Me.Label170.Width = 4.207551!
        '
        'TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算
        '
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.CanGrow = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Height = 0.146!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Left = 1.604897!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.MultiLine = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Name = "TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Text = "□"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Top = 2.707314!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Width = 0.1650003!
        '
        'TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算
        '
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.CanGrow = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Height = 0.146!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Left = 1.604449!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.MultiLine = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Name = "TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Text = "□"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Top = 2.915157!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Width = 0.1650001!
        '
        'TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算
        '
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.CanGrow = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Height = 0.146!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Left = 1.604449!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.MultiLine = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Name = "TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Text = "□"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Top = 3.124157!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Width = 0.1650003!
        '
        'TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算
        '
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.CanGrow = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Height = 0.146!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Left = 1.604449!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.MultiLine = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Name = "TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Text = "□"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Top = 3.322157!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Width = 0.1650003!
        '
        'TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算
        '
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.CanGrow = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Height = 0.146!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Left = 1.604449!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.MultiLine = False
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Name = "TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Text = "□"
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Top = 3.546157!
        Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Width = 0.1650003!
        '
        'Label171
        '
        Me.Label171.Height = 0.146!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 1.769449!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label171.Text = "建築基準法施行令第81条第２項第１号イに掲げる構造計算"
        Me.Label171.Top = 2.913157!
        Me.Label171.Width = 4.208!
        '
        'Label173
        '
        Me.Label173.Height = 0.146!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 1.769449!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label173.Text = "建築基準法施行令第81条第２項第１号ロに掲げる構造計算"
        Me.Label173.Top = 3.122157!
        Me.Label173.Width = 4.208!
        '
        'Label174
        '
        Me.Label174.Height = 0.146!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 1.769449!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label174.Text = "建築基準法施行令第81条第２項第２号イに掲げる構造計算"
        Me.Label174.Top = 3.320157!
        Me.Label174.Width = 4.208!
        '
        'Label176
        '
        Me.Label176.Height = 0.146!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 1.769448!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label176.Text = "建築基準法施行令第81条第３項に掲げる構造計算"
        Me.Label176.Top = 3.546157!
        Me.Label176.Width = 4.208001!
        '
        'Label5
        '
        Me.Label5.Height = 0.146!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.899!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾊ.階数】"
        Me.Label5.Top = 1.474!
        Me.Label5.Width = 1.24!
        '
        'TextBox_建築物の高さ等_階数_地上
        '
        Me.TextBox_建築物の高さ等_階数_地上.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地上.DataField = "建築物の高さ等/階数_地上"
        Me.TextBox_建築物の高さ等_階数_地上.Height = 0.146!
        Me.TextBox_建築物の高さ等_階数_地上.Left = 2.802!
        Me.TextBox_建築物の高さ等_階数_地上.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地上.Name = "TextBox_建築物の高さ等_階数_地上"
        Me.TextBox_建築物の高さ等_階数_地上.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地上.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地上.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地上.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地上.Top = 1.474!
        Me.TextBox_建築物の高さ等_階数_地上.Width = 0.565!
        '
        'Label6
        '
        Me.Label6.Height = 0.146!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.505!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; vertical-align: top;" & _
            " ddo-char-set: 128"
        Me.Label6.Text = "地下"
        Me.Label6.Top = 1.474!
        Me.Label6.Width = 0.3959997!
        '
        'TextBox_建築物の高さ等_階数_地下
        '
        Me.TextBox_建築物の高さ等_階数_地下.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地下.DataField = "建築物の高さ等/階数_地下"
        Me.TextBox_建築物の高さ等_階数_地下.Height = 0.146!
        Me.TextBox_建築物の高さ等_階数_地下.Left = 4.039!
        Me.TextBox_建築物の高さ等_階数_地下.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地下.Name = "TextBox_建築物の高さ等_階数_地下"
        Me.TextBox_建築物の高さ等_階数_地下.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地下.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地下.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-s" & _
            "pace: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地下.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地下.Top = 1.474!
        Me.TextBox_建築物の高さ等_階数_地下.Width = 0.565!
        '
        'Label7
        '
        Me.Label7.Height = 0.146!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.139!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; vertical-align: top;" & _
            " ddo-char-set: 128"
        Me.Label7.Text = "地上"
        Me.Label7.Top = 1.474!
        Me.Label7.Width = 0.5249999!
        '
        'Label53
        '
        Me.Label53.Height = 0.146!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.899!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label53.Text = "【ﾆ.構造】"
        Me.Label53.Top = 1.622!
        Me.Label53.Width = 1.24!
        '
        'TextBox_建築物の高さ等_構造_主要
        '
        Me.TextBox_建築物の高さ等_構造_主要.CanGrow = False
        Me.TextBox_建築物の高さ等_構造_主要.DataField = "建築物の高さ等/構造_主要"
        Me.TextBox_建築物の高さ等_構造_主要.Height = 0.1459999!
        Me.TextBox_建築物の高さ等_構造_主要.Left = 2.139!
        Me.TextBox_建築物の高さ等_構造_主要.MultiLine = False
        Me.TextBox_建築物の高さ等_構造_主要.Name = "TextBox_建築物の高さ等_構造_主要"
        Me.TextBox_建築物の高さ等_構造_主要.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-spac" & _
            "e: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_構造_主要.Text = Nothing
        Me.TextBox_建築物の高さ等_構造_主要.Top = 1.622!
        Me.TextBox_建築物の高さ等_構造_主要.Width = 2.727!
        '
        'TextBox_建築物の高さ等_構造_一部
        '
        Me.TextBox_建築物の高さ等_構造_一部.CanGrow = False
        Me.TextBox_建築物の高さ等_構造_一部.DataField = "建築物の高さ等/構造_一部"
        Me.TextBox_建築物の高さ等_構造_一部.Height = 0.1459999!
        Me.TextBox_建築物の高さ等_構造_一部.Left = 5.147!
        Me.TextBox_建築物の高さ等_構造_一部.MultiLine = False
        Me.TextBox_建築物の高さ等_構造_一部.Name = "TextBox_建築物の高さ等_構造_一部"
        Me.TextBox_建築物の高さ等_構造_一部.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-spac" & _
            "e: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_構造_一部.Text = Nothing
        Me.TextBox_建築物の高さ等_構造_一部.Top = 1.622!
        Me.TextBox_建築物の高さ等_構造_一部.Width = 2.727!
        '
        'Label21
        '
        Me.Label21.Height = 0.146!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.77045!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label21.Text = "特定構造計算基準"
        Me.Label21.Top = 2.065157!
        Me.Label21.Width = 1.889!
        '
        'TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準
        '
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.CanGrow = False
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Height = 0.146!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Left = 1.605449!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.MultiLine = False
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Name = "TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Text = "□"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Top = 2.065157!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準.Width = 0.1650003!
        '
        'TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準
        '
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.CanGrow = False
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Height = 0.146!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Left = 1.604449!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.MultiLine = False
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Name = "TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Text = "□"
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Top = 2.253157!
        Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準.Width = 0.1650003!
        '
        'Label22
        '
        Me.Label22.Height = 0.146!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.770448!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label22.Text = "特定増改築構造計算基準"
        Me.Label22.Top = 2.253157!
        Me.Label22.Width = 1.889002!
        '
        'TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム
        '
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.CanGrow = False
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Height = 0.146!
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Left = 1.590897!
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.MultiLine = False
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Name = "TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム"
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Text = "□"
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Top = 4.249!
        Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム.Width = 0.1650003!
        '
        'Label16
        '
        Me.Label16.Height = 0.1459999!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.754897!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; ddo-char-set: 128"
        Me.Label16.Text = "( 大臣認定番号"
        Me.Label16.Top = 4.434999!
        Me.Label16.Width = 0.8559999!
        '
        'Label4
        '
        Me.Label4.Height = 0.146!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.755897!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label4.Text = "建築基準法第20条第１項第２号イ又は第３号イの認定を受けたプログラム"
        Me.Label4.Top = 4.249!
        Me.Label4.Width = 4.221104!
        '
        'Label8
        '
        Me.Label8.Height = 0.146!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.755897!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label8.Text = "その他のプログラム"
        Me.Label8.Top = 4.684999!
        Me.Label8.Width = 3.531!
        '
        'TextBox_構造計算に用いたプログラム_区分_その他のプログラム
        '
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.CanGrow = False
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Height = 0.146!
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Left = 1.590897!
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.MultiLine = False
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Name = "TextBox_構造計算に用いたプログラム_区分_その他のプログラム"
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Text = "□"
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Top = 4.684999!
        Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム.Width = 0.1650003!
        '
        'Label10
        '
        Me.Label10.Height = 0.146!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.664!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; ddo-char-set: 128"
        Me.Label10.Text = "("
        Me.Label10.Top = 1.474!
        Me.Label10.Width = 0.138!
        '
        'Label17
        '
        Me.Label17.Height = 0.146!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.901!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; ddo-char-set: 128"
        Me.Label17.Text = "("
        Me.Label17.Top = 1.474!
        Me.Label17.Width = 0.138!
        '
        'Label23
        '
        Me.Label23.Height = 0.146!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.367!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label23.Text = ")"
        Me.Label23.Top = 1.474!
        Me.Label23.Width = 0.138!
        '
        'Label24
        '
        Me.Label24.Height = 0.146!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.604!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label24.Text = ")"
        Me.Label24.Top = 1.474!
        Me.Label24.Width = 0.138!
        '
        'Label_建築物の高さ等_構造_造
        '
        Me.Label_建築物の高さ等_構造_造.Height = 0.1459999!
        Me.Label_建築物の高さ等_構造_造.HyperLink = Nothing
        Me.Label_建築物の高さ等_構造_造.Left = 4.581!
        Me.Label_建築物の高さ等_構造_造.Name = "Label_建築物の高さ等_構造_造"
        Me.Label_建築物の高さ等_構造_造.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label_建築物の高さ等_構造_造.Text = "造"
        Me.Label_建築物の高さ等_構造_造.Top = 1.622!
        Me.Label_建築物の高さ等_構造_造.Visible = False
        Me.Label_建築物の高さ等_構造_造.Width = 0.1560002!
        '
        'Label_建築物の高さ等_構造_一部_造
        '
        Me.Label_建築物の高さ等_構造_一部_造.Height = 0.1459999!
        Me.Label_建築物の高さ等_構造_一部_造.HyperLink = Nothing
        Me.Label_建築物の高さ等_構造_一部_造.Left = 7.719!
        Me.Label_建築物の高さ等_構造_一部_造.Name = "Label_建築物の高さ等_構造_一部_造"
        Me.Label_建築物の高さ等_構造_一部_造.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label_建築物の高さ等_構造_一部_造.Text = "造"
        Me.Label_建築物の高さ等_構造_一部_造.Top = 1.622!
        Me.Label_建築物の高さ等_構造_一部_造.Visible = False
        Me.Label_建築物の高さ等_構造_一部_造.Width = 0.1560001!
        '
        'Label25
        '
        Me.Label25.Height = 0.146!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.867103!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label25.Text = ")"
        Me.Label25.Top = 4.435002!
        Me.Label25.Width = 0.138!
        '
        'Label26
        '
        Me.Label26.Height = 0.146!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.467!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; ddo-char-set: 128"
        Me.Label26.Text = ")"
        Me.Label26.Top = 4.944003!
        Me.Label26.Width = 0.138!
        '
        'Label27
        '
        Me.Label27.Height = 0.146!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 3.658551!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; ddo-char-set: 128"
        Me.Label27.Text = "("
        Me.Label27.Top = 4.944003!
        Me.Label27.Width = 0.138!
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
        '確認申請書_建築物_第6面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" & _
                    "; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_延べ面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算に用いたプログラム_名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算に用いたプログラム_大臣認定番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_最高の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_最高の軒の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_階数_地上, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_階数_地下, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_構造_主要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物の高さ等_構造_一部, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造計算に用いたプログラム_区分_その他のプログラム, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_建築物の高さ等_構造_造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_建築物の高さ等_構造_一部_造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_延べ面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算に用いたプログラム_名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造計算に用いたプログラム_大臣認定番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_最高の高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_最高の軒の高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物独立部分別概要_建築基準法施行令第137条の2各号に定める基準の区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地上 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地下 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_構造_主要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_構造_一部 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定構造計算基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定構造計算基準又は特定増改築構造計算基準の別_特定増改築構造計算基準 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算に用いたプログラム_区分_認定を受けたプログラム As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造計算に用いたプログラム_区分_その他のプログラム As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築物の高さ等_構造_造 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_建築物の高さ等_構造_一部_造 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
