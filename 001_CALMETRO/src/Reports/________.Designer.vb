Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 建築工事届_別紙
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '注意: 以下のプロシージャは、レポート デザイナーで必要です。
    'レポート デザイナーを使用して変更できます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築工事届_別紙))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事部分の床面積の合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築工事費予定額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_地上の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_地下の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途_多用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_事務所等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_物品販売業 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_工場_作業場 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_倉庫 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_学校 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_病院_診療所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_木造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄骨造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_コンクリートブロック造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_事務所等_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_物品販売業_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_工場_作業場_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_倉庫_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_学校_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_病院_診療所_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途_多用途_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_木造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_鉄骨造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事部分の構造_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事の予定期間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築工事費予定額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_地上の階数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_地下の階数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_多用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_事務所等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_物品販売業, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_工場_作業場, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_倉庫, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_学校, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_病院_診療所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_事務所等_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_物品販売業_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_工場_作業場_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_倉庫_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_学校_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_病院_診療所_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途_多用途_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事の予定期間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnCount = 4
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label51, Me.TextBox_番号, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label99, Me.TextBox_工事部分の床面積の合計, Me.Label104, Me.TextBox_建築工事費予定額, Me.TextBox_地上の階数, Me.Label110, Me.TextBox_地下の階数, Me.Label114, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.TextBox_用途_多用途, Me.TextBox_用途_事務所等, Me.TextBox_用途_物品販売業, Me.TextBox_用途_工場_作業場, Me.TextBox_用途_倉庫, Me.TextBox_用途_学校, Me.TextBox_用途_病院_診療所, Me.TextBox_用途_その他, Me.TextBox_工事部分の構造_木造, Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造, Me.TextBox_工事部分の構造_鉄筋コンクリート造, Me.TextBox_工事部分の構造_鉄骨造, Me.TextBox_工事部分の構造_コンクリートブロック造, Me.TextBox_工事部分の構造_その他, Me.TextBox_用途_事務所等_Check, Me.TextBox_用途_物品販売業_Check, Me.TextBox_用途_工場_作業場_Check, Me.TextBox_用途_倉庫_Check, Me.TextBox_用途_学校_Check, Me.TextBox_用途_病院_診療所_Check, Me.TextBox_用途_その他_Check, Me.TextBox_用途_多用途_Check, Me.TextBox_工事部分の構造_木造_Check, Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check, Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check, Me.TextBox_工事部分の構造_鉄骨造_Check, Me.TextBox_工事部分の構造_コンクリートブロック造_Check, Me.TextBox_工事部分の構造_その他_Check, Me.Label8, Me.TextBox_工事の予定期間, Me.Label9})
        Me.Detail.Height = 4.9!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label51
        '
        Me.Label51.Height = 0.2!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label51.Text = "（"
        Me.Label51.Top = 0!
        Me.Label51.Width = 0.2!
        '
        'TextBox_番号
        '
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.DataField = "番号"
        Me.TextBox_番号.Height = 0.2!
        Me.TextBox_番号.Left = 0.2007874!
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0!
        Me.TextBox_番号.Width = 1.396063!
        '
        'Label58
        '
        Me.Label58.Height = 0.2!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.5236221!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label58.Text = "事務所等"
        Me.Label58.Top = 0.1992126!
        Me.Label58.Width = 1.135!
        '
        'Label59
        '
        Me.Label59.Height = 0.3169998!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.5236221!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label59.Text = "物品販売業を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "営む店舗等"
        Me.Label59.Top = 0.3992126!
        Me.Label59.Width = 1.135!
        '
        'Label60
        '
        Me.Label60.Height = 0.2!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.5236221!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label60.Text = "工場,作業場"
        Me.Label60.Top = 0.7122047!
        Me.Label60.Width = 1.135!
        '
        'Label61
        '
        Me.Label61.Height = 0.2!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.5236221!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label61.Text = "倉庫"
        Me.Label61.Top = 0.9082678!
        Me.Label61.Width = 1.135!
        '
        'Label62
        '
        Me.Label62.Height = 0.2!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.5236221!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label62.Text = "学校"
        Me.Label62.Top = 1.108269!
        Me.Label62.Width = 1.135!
        '
        'Label63
        '
        Me.Label63.Height = 0.2!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.5236221!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label63.Text = "病院,診療所"
        Me.Label63.Top = 1.304331!
        Me.Label63.Width = 1.135!
        '
        'Label64
        '
        Me.Label64.Height = 0.2!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.5236221!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label64.Text = "その他"
        Me.Label64.Top = 1.504333!
        Me.Label64.Width = 1.135!
        '
        'Label80
        '
        Me.Label80.Height = 0.2!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.5236221!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label80.Text = "木造"
        Me.Label80.Top = 1.897244!
        Me.Label80.Width = 1.135!
        '
        'Label81
        '
        Me.Label81.Height = 0.2!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.5236221!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label81.Text = "鉄骨鉄筋ｺﾝｸﾘｰﾄ造"
        Me.Label81.Top = 2.097245!
        Me.Label81.Width = 1.229!
        '
        'Label82
        '
        Me.Label82.Height = 0.2!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.5236221!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label82.Text = "鉄筋ｺﾝｸﾘｰﾄ造"
        Me.Label82.Top = 2.293307!
        Me.Label82.Width = 1.135!
        '
        'Label83
        '
        Me.Label83.Height = 0.2!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.5236221!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label83.Text = "鉄骨造"
        Me.Label83.Top = 2.493306!
        Me.Label83.Width = 1.135!
        '
        'Label84
        '
        Me.Label84.Height = 0.2!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.5236221!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label84.Text = "ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ造"
        Me.Label84.Top = 2.68937!
        Me.Label84.Width = 1.135!
        '
        'Label85
        '
        Me.Label85.Height = 0.2!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.5236221!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label85.Text = "その他"
        Me.Label85.Top = 2.889371!
        Me.Label85.Width = 1.135!
        '
        'Label99
        '
        Me.Label99.Height = 0.2!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label99.Text = "（"
        Me.Label99.Top = 3.399213!
        Me.Label99.Width = 0.2!
        '
        'TextBox_工事部分の床面積の合計
        '
        Me.TextBox_工事部分の床面積の合計.CanGrow = False
        Me.TextBox_工事部分の床面積の合計.DataField = "工事部分の床面積の合計"
        Me.TextBox_工事部分の床面積の合計.Height = 0.2!
        Me.TextBox_工事部分の床面積の合計.Left = 0.2007874!
        Me.TextBox_工事部分の床面積の合計.MultiLine = False
        Me.TextBox_工事部分の床面積の合計.Name = "TextBox_工事部分の床面積の合計"
        Me.TextBox_工事部分の床面積の合計.OutputFormat = resources.GetString("TextBox_工事部分の床面積の合計.OutputFormat")
        Me.TextBox_工事部分の床面積の合計.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の床面積の合計.Text = Nothing
        Me.TextBox_工事部分の床面積の合計.Top = 3.399606!
        Me.TextBox_工事部分の床面積の合計.Width = 1.396063!
        '
        'Label104
        '
        Me.Label104.Height = 0.2!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label104.Text = "（"
        Me.Label104.Top = 3.59567!
        Me.Label104.Width = 0.2!
        '
        'TextBox_建築工事費予定額
        '
        Me.TextBox_建築工事費予定額.CanGrow = False
        Me.TextBox_建築工事費予定額.DataField = "建築工事費予定額"
        Me.TextBox_建築工事費予定額.Height = 0.2!
        Me.TextBox_建築工事費予定額.Left = 0.2007874!
        Me.TextBox_建築工事費予定額.MultiLine = False
        Me.TextBox_建築工事費予定額.Name = "TextBox_建築工事費予定額"
        Me.TextBox_建築工事費予定額.OutputFormat = resources.GetString("TextBox_建築工事費予定額.OutputFormat")
        Me.TextBox_建築工事費予定額.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築工事費予定額.Text = Nothing
        Me.TextBox_建築工事費予定額.Top = 3.59567!
        Me.TextBox_建築工事費予定額.Width = 1.396063!
        '
        'TextBox_地上の階数
        '
        Me.TextBox_地上の階数.CanGrow = False
        Me.TextBox_地上の階数.DataField = "地上の階数"
        Me.TextBox_地上の階数.Height = 0.2!
        Me.TextBox_地上の階数.Left = 0.2007874!
        Me.TextBox_地上の階数.MultiLine = False
        Me.TextBox_地上の階数.Name = "TextBox_地上の階数"
        Me.TextBox_地上の階数.OutputFormat = resources.GetString("TextBox_地上の階数.OutputFormat")
        Me.TextBox_地上の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_地上の階数.Text = Nothing
        Me.TextBox_地上の階数.Top = 3.903151!
        Me.TextBox_地上の階数.Width = 1.396063!
        '
        'Label110
        '
        Me.Label110.Height = 0.2!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 0!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label110.Text = "（"
        Me.Label110.Top = 3.90315!
        Me.Label110.Width = 0.2!
        '
        'TextBox_地下の階数
        '
        Me.TextBox_地下の階数.CanGrow = False
        Me.TextBox_地下の階数.DataField = "地下の階数"
        Me.TextBox_地下の階数.Height = 0.2!
        Me.TextBox_地下の階数.Left = 0.2007874!
        Me.TextBox_地下の階数.MultiLine = False
        Me.TextBox_地下の階数.Name = "TextBox_地下の階数"
        Me.TextBox_地下の階数.OutputFormat = resources.GetString("TextBox_地下の階数.OutputFormat")
        Me.TextBox_地下の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_地下の階数.Text = Nothing
        Me.TextBox_地下の階数.Top = 4.21693!
        Me.TextBox_地下の階数.Width = 1.396063!
        '
        'Label114
        '
        Me.Label114.Height = 0.2!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label114.Text = "（"
        Me.Label114.Top = 4.216929!
        Me.Label114.Width = 0.2!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.598425!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label3.Text = "）"
        Me.Label3.Top = 0!
        Me.Label3.Width = 0.2!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.598425!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label4.Text = "）"
        Me.Label4.Top = 3.399607!
        Me.Label4.Width = 0.1480945!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 1.598425!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label5.Text = "）"
        Me.Label5.Top = 3.59567!
        Me.Label5.Width = 0.1480945!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.598425!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label6.Text = "）"
        Me.Label6.Top = 3.903151!
        Me.Label6.Width = 0.1480945!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.598425!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label7.Text = "）"
        Me.Label7.Top = 4.21693!
        Me.Label7.Width = 0.1480945!
        '
        'TextBox_用途_多用途
        '
        Me.TextBox_用途_多用途.CanGrow = False
        Me.TextBox_用途_多用途.Height = 0.2!
        Me.TextBox_用途_多用途.Left = 0.2007874!
        Me.TextBox_用途_多用途.MultiLine = False
        Me.TextBox_用途_多用途.Name = "TextBox_用途_多用途"
        Me.TextBox_用途_多用途.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_多用途.Text = "多用途"
        Me.TextBox_用途_多用途.Top = 1.702362!
        Me.TextBox_用途_多用途.Width = 0.5905512!
        '
        'TextBox_用途_事務所等
        '
        Me.TextBox_用途_事務所等.CanGrow = False
        Me.TextBox_用途_事務所等.Height = 0.2!
        Me.TextBox_用途_事務所等.Left = 0.2007874!
        Me.TextBox_用途_事務所等.MultiLine = False
        Me.TextBox_用途_事務所等.Name = "TextBox_用途_事務所等"
        Me.TextBox_用途_事務所等.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_事務所等.Text = "(1)"
        Me.TextBox_用途_事務所等.Top = 0.1992129!
        Me.TextBox_用途_事務所等.Width = 0.3229999!
        '
        'TextBox_用途_物品販売業
        '
        Me.TextBox_用途_物品販売業.CanGrow = False
        Me.TextBox_用途_物品販売業.Height = 0.2!
        Me.TextBox_用途_物品販売業.Left = 0.2007874!
        Me.TextBox_用途_物品販売業.MultiLine = False
        Me.TextBox_用途_物品販売業.Name = "TextBox_用途_物品販売業"
        Me.TextBox_用途_物品販売業.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_物品販売業.Text = "(2)"
        Me.TextBox_用途_物品販売業.Top = 0.399213!
        Me.TextBox_用途_物品販売業.Width = 0.3229999!
        '
        'TextBox_用途_工場_作業場
        '
        Me.TextBox_用途_工場_作業場.CanGrow = False
        Me.TextBox_用途_工場_作業場.Height = 0.2!
        Me.TextBox_用途_工場_作業場.Left = 0.2007874!
        Me.TextBox_用途_工場_作業場.MultiLine = False
        Me.TextBox_用途_工場_作業場.Name = "TextBox_用途_工場_作業場"
        Me.TextBox_用途_工場_作業場.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_工場_作業場.Text = "(3)"
        Me.TextBox_用途_工場_作業場.Top = 0.7122061!
        Me.TextBox_用途_工場_作業場.Width = 0.3229999!
        '
        'TextBox_用途_倉庫
        '
        Me.TextBox_用途_倉庫.CanGrow = False
        Me.TextBox_用途_倉庫.Height = 0.2!
        Me.TextBox_用途_倉庫.Left = 0.2007874!
        Me.TextBox_用途_倉庫.MultiLine = False
        Me.TextBox_用途_倉庫.Name = "TextBox_用途_倉庫"
        Me.TextBox_用途_倉庫.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_倉庫.Text = "(4)"
        Me.TextBox_用途_倉庫.Top = 0.9082687!
        Me.TextBox_用途_倉庫.Width = 0.3229999!
        '
        'TextBox_用途_学校
        '
        Me.TextBox_用途_学校.CanGrow = False
        Me.TextBox_用途_学校.Height = 0.2!
        Me.TextBox_用途_学校.Left = 0.2007874!
        Me.TextBox_用途_学校.MultiLine = False
        Me.TextBox_用途_学校.Name = "TextBox_用途_学校"
        Me.TextBox_用途_学校.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_学校.Text = "(5)"
        Me.TextBox_用途_学校.Top = 1.108269!
        Me.TextBox_用途_学校.Width = 0.3229999!
        '
        'TextBox_用途_病院_診療所
        '
        Me.TextBox_用途_病院_診療所.CanGrow = False
        Me.TextBox_用途_病院_診療所.Height = 0.2!
        Me.TextBox_用途_病院_診療所.Left = 0.2007874!
        Me.TextBox_用途_病院_診療所.MultiLine = False
        Me.TextBox_用途_病院_診療所.Name = "TextBox_用途_病院_診療所"
        Me.TextBox_用途_病院_診療所.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_病院_診療所.Text = "(6)"
        Me.TextBox_用途_病院_診療所.Top = 1.304333!
        Me.TextBox_用途_病院_診療所.Width = 0.3229999!
        '
        'TextBox_用途_その他
        '
        Me.TextBox_用途_その他.CanGrow = False
        Me.TextBox_用途_その他.Height = 0.1999998!
        Me.TextBox_用途_その他.Left = 0.2007874!
        Me.TextBox_用途_その他.MultiLine = False
        Me.TextBox_用途_その他.Name = "TextBox_用途_その他"
        Me.TextBox_用途_その他.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_その他.Text = "(9)"
        Me.TextBox_用途_その他.Top = 1.504333!
        Me.TextBox_用途_その他.Width = 0.323!
        '
        'TextBox_工事部分の構造_木造
        '
        Me.TextBox_工事部分の構造_木造.CanGrow = False
        Me.TextBox_工事部分の構造_木造.Height = 0.2!
        Me.TextBox_工事部分の構造_木造.Left = 0.2007874!
        Me.TextBox_工事部分の構造_木造.MultiLine = False
        Me.TextBox_工事部分の構造_木造.Name = "TextBox_工事部分の構造_木造"
        Me.TextBox_工事部分の構造_木造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_木造.Text = "(1)"
        Me.TextBox_工事部分の構造_木造.Top = 1.897245!
        Me.TextBox_工事部分の構造_木造.Width = 0.3229999!
        '
        'TextBox_工事部分の構造_鉄骨鉄筋コンクリート造
        '
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.CanGrow = False
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Left = 0.2007874!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.MultiLine = False
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Name = "TextBox_工事部分の構造_鉄骨鉄筋コンクリート造"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Text = "(2)"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Top = 2.097245!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造.Width = 0.3229999!
        '
        'TextBox_工事部分の構造_鉄筋コンクリート造
        '
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.CanGrow = False
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Left = 0.2007874!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.MultiLine = False
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Name = "TextBox_工事部分の構造_鉄筋コンクリート造"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Text = "(3)"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Top = 2.293307!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造.Width = 0.3229999!
        '
        'TextBox_工事部分の構造_鉄骨造
        '
        Me.TextBox_工事部分の構造_鉄骨造.CanGrow = False
        Me.TextBox_工事部分の構造_鉄骨造.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄骨造.Left = 0.2007874!
        Me.TextBox_工事部分の構造_鉄骨造.MultiLine = False
        Me.TextBox_工事部分の構造_鉄骨造.Name = "TextBox_工事部分の構造_鉄骨造"
        Me.TextBox_工事部分の構造_鉄骨造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄骨造.Text = "(4)"
        Me.TextBox_工事部分の構造_鉄骨造.Top = 2.493307!
        Me.TextBox_工事部分の構造_鉄骨造.Width = 0.3229999!
        '
        'TextBox_工事部分の構造_コンクリートブロック造
        '
        Me.TextBox_工事部分の構造_コンクリートブロック造.CanGrow = False
        Me.TextBox_工事部分の構造_コンクリートブロック造.Height = 0.2!
        Me.TextBox_工事部分の構造_コンクリートブロック造.Left = 0.2007874!
        Me.TextBox_工事部分の構造_コンクリートブロック造.MultiLine = False
        Me.TextBox_工事部分の構造_コンクリートブロック造.Name = "TextBox_工事部分の構造_コンクリートブロック造"
        Me.TextBox_工事部分の構造_コンクリートブロック造.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_コンクリートブロック造.Text = "(5)"
        Me.TextBox_工事部分の構造_コンクリートブロック造.Top = 2.689371!
        Me.TextBox_工事部分の構造_コンクリートブロック造.Width = 0.3229999!
        '
        'TextBox_工事部分の構造_その他
        '
        Me.TextBox_工事部分の構造_その他.CanGrow = False
        Me.TextBox_工事部分の構造_その他.Height = 0.2!
        Me.TextBox_工事部分の構造_その他.Left = 0.2007874!
        Me.TextBox_工事部分の構造_その他.MultiLine = False
        Me.TextBox_工事部分の構造_その他.Name = "TextBox_工事部分の構造_その他"
        Me.TextBox_工事部分の構造_その他.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事部分の構造_その他.Text = "(6)"
        Me.TextBox_工事部分の構造_その他.Top = 2.889371!
        Me.TextBox_工事部分の構造_その他.Width = 0.3229999!
        '
        'TextBox_用途_事務所等_Check
        '
        Me.TextBox_用途_事務所等_Check.CanGrow = False
        Me.TextBox_用途_事務所等_Check.Height = 0.2!
        Me.TextBox_用途_事務所等_Check.Left = 0.03937008!
        Me.TextBox_用途_事務所等_Check.MultiLine = False
        Me.TextBox_用途_事務所等_Check.Name = "TextBox_用途_事務所等_Check"
        Me.TextBox_用途_事務所等_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_事務所等_Check.Text = "□"
        Me.TextBox_用途_事務所等_Check.Top = 0.1952756!
        Me.TextBox_用途_事務所等_Check.Width = 0.1574803!
        '
        'TextBox_用途_物品販売業_Check
        '
        Me.TextBox_用途_物品販売業_Check.CanGrow = False
        Me.TextBox_用途_物品販売業_Check.Height = 0.2!
        Me.TextBox_用途_物品販売業_Check.Left = 0.03937008!
        Me.TextBox_用途_物品販売業_Check.MultiLine = False
        Me.TextBox_用途_物品販売業_Check.Name = "TextBox_用途_物品販売業_Check"
        Me.TextBox_用途_物品販売業_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_物品販売業_Check.Text = "□"
        Me.TextBox_用途_物品販売業_Check.Top = 0.3968504!
        Me.TextBox_用途_物品販売業_Check.Width = 0.1574803!
        '
        'TextBox_用途_工場_作業場_Check
        '
        Me.TextBox_用途_工場_作業場_Check.CanGrow = False
        Me.TextBox_用途_工場_作業場_Check.Height = 0.2!
        Me.TextBox_用途_工場_作業場_Check.Left = 0.03937008!
        Me.TextBox_用途_工場_作業場_Check.MultiLine = False
        Me.TextBox_用途_工場_作業場_Check.Name = "TextBox_用途_工場_作業場_Check"
        Me.TextBox_用途_工場_作業場_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_工場_作業場_Check.Text = "□"
        Me.TextBox_用途_工場_作業場_Check.Top = 0.7129922!
        Me.TextBox_用途_工場_作業場_Check.Width = 0.1574803!
        '
        'TextBox_用途_倉庫_Check
        '
        Me.TextBox_用途_倉庫_Check.CanGrow = False
        Me.TextBox_用途_倉庫_Check.Height = 0.2!
        Me.TextBox_用途_倉庫_Check.Left = 0.03937008!
        Me.TextBox_用途_倉庫_Check.MultiLine = False
        Me.TextBox_用途_倉庫_Check.Name = "TextBox_用途_倉庫_Check"
        Me.TextBox_用途_倉庫_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_倉庫_Check.Text = "□"
        Me.TextBox_用途_倉庫_Check.Top = 0.9062993!
        Me.TextBox_用途_倉庫_Check.Width = 0.1574803!
        '
        'TextBox_用途_学校_Check
        '
        Me.TextBox_用途_学校_Check.CanGrow = False
        Me.TextBox_用途_学校_Check.Height = 0.2!
        Me.TextBox_用途_学校_Check.Left = 0.03937008!
        Me.TextBox_用途_学校_Check.MultiLine = False
        Me.TextBox_用途_学校_Check.Name = "TextBox_用途_学校_Check"
        Me.TextBox_用途_学校_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_学校_Check.Text = "□"
        Me.TextBox_用途_学校_Check.Top = 1.102362!
        Me.TextBox_用途_学校_Check.Width = 0.1574803!
        '
        'TextBox_用途_病院_診療所_Check
        '
        Me.TextBox_用途_病院_診療所_Check.CanGrow = False
        Me.TextBox_用途_病院_診療所_Check.Height = 0.2!
        Me.TextBox_用途_病院_診療所_Check.Left = 0.03937008!
        Me.TextBox_用途_病院_診療所_Check.MultiLine = False
        Me.TextBox_用途_病院_診療所_Check.Name = "TextBox_用途_病院_診療所_Check"
        Me.TextBox_用途_病院_診療所_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_病院_診療所_Check.Text = "□"
        Me.TextBox_用途_病院_診療所_Check.Top = 1.300394!
        Me.TextBox_用途_病院_診療所_Check.Width = 0.1574803!
        '
        'TextBox_用途_その他_Check
        '
        Me.TextBox_用途_その他_Check.CanGrow = False
        Me.TextBox_用途_その他_Check.Height = 0.2!
        Me.TextBox_用途_その他_Check.Left = 0.03937008!
        Me.TextBox_用途_その他_Check.MultiLine = False
        Me.TextBox_用途_その他_Check.Name = "TextBox_用途_その他_Check"
        Me.TextBox_用途_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_その他_Check.Text = "□"
        Me.TextBox_用途_その他_Check.Top = 1.49685!
        Me.TextBox_用途_その他_Check.Width = 0.1574803!
        '
        'TextBox_用途_多用途_Check
        '
        Me.TextBox_用途_多用途_Check.CanGrow = False
        Me.TextBox_用途_多用途_Check.Height = 0.2!
        Me.TextBox_用途_多用途_Check.Left = 0.03937008!
        Me.TextBox_用途_多用途_Check.MultiLine = False
        Me.TextBox_用途_多用途_Check.Name = "TextBox_用途_多用途_Check"
        Me.TextBox_用途_多用途_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_用途_多用途_Check.Text = "□"
        Me.TextBox_用途_多用途_Check.Top = 1.697638!
        Me.TextBox_用途_多用途_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_木造_Check
        '
        Me.TextBox_工事部分の構造_木造_Check.CanGrow = False
        Me.TextBox_工事部分の構造_木造_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_木造_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_木造_Check.MultiLine = False
        Me.TextBox_工事部分の構造_木造_Check.Name = "TextBox_工事部分の構造_木造_Check"
        Me.TextBox_工事部分の構造_木造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_木造_Check.Text = "□"
        Me.TextBox_工事部分の構造_木造_Check.Top = 1.900788!
        Me.TextBox_工事部分の構造_木造_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check
        '
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Name = "TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Top = 2.093701!
        Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_鉄筋コンクリート造_Check
        '
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Name = "TextBox_工事部分の構造_鉄筋コンクリート造_Check"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Top = 2.29567!
        Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_鉄骨造_Check
        '
        Me.TextBox_工事部分の構造_鉄骨造_Check.CanGrow = False
        Me.TextBox_工事部分の構造_鉄骨造_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_鉄骨造_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_鉄骨造_Check.MultiLine = False
        Me.TextBox_工事部分の構造_鉄骨造_Check.Name = "TextBox_工事部分の構造_鉄骨造_Check"
        Me.TextBox_工事部分の構造_鉄骨造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_鉄骨造_Check.Text = "□"
        Me.TextBox_工事部分の構造_鉄骨造_Check.Top = 2.486614!
        Me.TextBox_工事部分の構造_鉄骨造_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_コンクリートブロック造_Check
        '
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.CanGrow = False
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.MultiLine = False
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Name = "TextBox_工事部分の構造_コンクリートブロック造_Check"
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Text = "□"
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Top = 2.684646!
        Me.TextBox_工事部分の構造_コンクリートブロック造_Check.Width = 0.1574803!
        '
        'TextBox_工事部分の構造_その他_Check
        '
        Me.TextBox_工事部分の構造_その他_Check.CanGrow = False
        Me.TextBox_工事部分の構造_その他_Check.Height = 0.2!
        Me.TextBox_工事部分の構造_その他_Check.Left = 0.03937008!
        Me.TextBox_工事部分の構造_その他_Check.MultiLine = False
        Me.TextBox_工事部分の構造_その他_Check.Name = "TextBox_工事部分の構造_その他_Check"
        Me.TextBox_工事部分の構造_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_工事部分の構造_その他_Check.Text = "□"
        Me.TextBox_工事部分の構造_その他_Check.Top = 2.888977!
        Me.TextBox_工事部分の構造_その他_Check.Width = 0.1574803!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label8.Text = "（"
        Me.Label8.Top = 3.084646!
        Me.Label8.Width = 0.2!
        '
        'TextBox_工事の予定期間
        '
        Me.TextBox_工事の予定期間.CanGrow = False
        Me.TextBox_工事の予定期間.DataField = "工事の予定期間"
        Me.TextBox_工事の予定期間.Height = 0.2!
        Me.TextBox_工事の予定期間.Left = 0.2007874!
        Me.TextBox_工事の予定期間.MultiLine = False
        Me.TextBox_工事の予定期間.Name = "TextBox_工事の予定期間"
        Me.TextBox_工事の予定期間.OutputFormat = resources.GetString("TextBox_工事の予定期間.OutputFormat")
        Me.TextBox_工事の予定期間.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事の予定期間.Text = Nothing
        Me.TextBox_工事の予定期間.Top = 3.084647!
        Me.TextBox_工事の予定期間.Width = 1.396063!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.598425!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label9.Text = "）"
        Me.Label9.Top = 3.084647!
        Me.Label9.Width = 0.1480945!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.8555118!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.8555118!
        Me.Line1.Y2 = 0.8555118!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.282677!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面）"
        Me.Label1.Top = 0.5937008!
        Me.Label1.Width = 1.344!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.529922!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; ddo-char-set: 128"
        Me.Label2.Text = "別紙"
        Me.Label2.Top = 0.3937008!
        Me.Label2.Width = 1.344!
        '
        'Label48
        '
        Me.Label48.Height = 0.2!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.5906777!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: lef" &
    "t; ddo-char-set: 128"
        Me.Label48.Text = "【6.一の建築物ごとの内容】"
        Me.Label48.Top = 0.9077007!
        Me.Label48.Width = 1.864!
        '
        'Label49
        '
        Me.Label49.Height = 0.2!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.5905512!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label49.Text = "【ｲ.番号】"
        Me.Label49.Top = 0!
        Me.Label49.Width = 0.75!
        '
        'Label50
        '
        Me.Label50.Height = 0.2!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.5905512!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label50.Text = "【ﾛ.用途】"
        Me.Label50.Top = 0.1999998!
        Me.Label50.Width = 0.75!
        '
        'Label79
        '
        Me.Label79.Height = 0.2!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.5905512!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label79.Text = "【ﾊ.工事部分の構造】"
        Me.Label79.Top = 1.897638!
        Me.Label79.Width = 1.573!
        '
        'Label98
        '
        Me.Label98.Height = 0.3169998!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.5905512!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label98.Text = "【ﾎ.工事部分の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　床面積の合計】"
        Me.Label98.Top = 3.286221!
        Me.Label98.Width = 1.573!
        '
        'Label103
        '
        Me.Label103.Height = 0.2!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.5905512!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label103.Text = "【ﾍ.建築工事費予定額】"
        Me.Label103.Top = 3.59567!
        Me.Label103.Width = 1.573!
        '
        'Label116
        '
        Me.Label116.Height = 0.3169291!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.5905512!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label116.Text = "【ﾄ.新築工事の場合に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おける地上の階数】"
        Me.Label116.Top = 3.79467!
        Me.Label116.Width = 1.572835!
        '
        'Label117
        '
        Me.Label117.Height = 0.3169291!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.5905512!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label117.Text = "【ﾁ.新築工事の場合に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おける地下の階数】"
        Me.Label117.Top = 4.105906!
        Me.Label117.Width = 1.572835!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.Label48, Me.Shape3})
        Me.PageHeader.Height = 1.348!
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
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label117, Me.Label50, Me.Label79, Me.Label98, Me.Label103, Me.Label116, Me.Label49, Me.Label17})
        Me.GroupHeader1.Height = 4.9!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnColumn
        '
        'Label17
        '
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.5905512!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label17.Text = "【ﾆ.工事の予定期間】"
        Me.Label17.Top = 3.084646!
        Me.Label17.Width = 1.574803!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '建築工事届_別紙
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
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築工事費予定額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_地上の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_地下の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_多用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_事務所等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_物品販売業, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_工場_作業場, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_倉庫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_学校, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_病院_診療所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_事務所等_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_物品販売業_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_工場_作業場_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_倉庫_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_学校_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_病院_診療所_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_多用途_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事の予定期間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事部分の床面積の合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築工事費予定額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_地上の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_地下の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途_多用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_事務所等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_物品販売業 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_工場_作業場 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_倉庫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_学校 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_病院_診療所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_木造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄骨鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄骨造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_コンクリートブロック造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途_事務所等_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_物品販売業_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_工場_作業場_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_倉庫_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_学校_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_病院_診療所_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_用途_多用途_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_木造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄骨鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_鉄骨造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_コンクリートブロック造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事部分の構造_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事の予定期間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
