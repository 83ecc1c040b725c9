Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_工作物_第2面_追加
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

   'レポート デザイナーで必要です。
    'メボタン外観構成を修正するときは, レポート デザイナーを使用します。
    'コード エディタを使用して行わないでください。
    'このメソッドには,レポートのレイアウト情報が格納されています。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_工作物_第2面_追加))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_種類区分コード = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_構造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_工事種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_種類名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_種類区分コード, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_構造, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_種類名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Line4, Me.Label93, Me.TextBox_番号, Me.Label94, Me.Label89, Me.TextBox_種類区分コード, Me.TextBox_高さ, Me.TextBox_構造, Me.Label91, Me.TextBox_工事種別_新築, Me.TextBox_工事種別_増築, Me.Label92, Me.TextBox_工事種別_改築, Me.Label96, Me.TextBox_工事種別_その他, Me.Label97, Me.TextBox_工事種別_工事種別_その他, Me.Label98, Me.TextBox_その他必要な事項, Me.Label2, Me.TextBox_種類名称})
        Me.Detail.Height = 1.239583!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label11
        '
        Me.Label11.Height = 0.1598425!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5905512!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label11.Text = "【6.工作物の概要】"
        Me.Label11.Top = 0.03188977!
        Me.Label11.Width = 1.125984!
        '
        'Label12
        '
        Me.Label12.Height = 0.1598425!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.7098426!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【ﾎ.その他必要な事項】"
        Me.Label12.Top = 0.9299214!
        Me.Label12.Width = 1.623!
        '
        'Label14
        '
        Me.Label14.Height = 0.1598425!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.7098426!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "【ｲ.種　　類】"
        Me.Label14.Top = 0.1917323!
        Me.Label14.Width = 1.074!
        '
        'Label15
        '
        Me.Label15.Height = 0.1598425!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.7098426!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "【ﾛ.高　　さ】"
        Me.Label15.Top = 0.4417323!
        Me.Label15.Width = 1.074!
        '
        'Label16
        '
        Me.Label16.Height = 0.1598425!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.7098426!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "【ﾊ.構　　造】"
        Me.Label16.Top = 0.6015748!
        Me.Label16.Width = 1.074!
        '
        'Label17
        '
        Me.Label17.Height = 0.1598425!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7098426!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾆ.工事種別】"
        Me.Label17.Top = 0.7570867!
        Me.Label17.Width = 1.074!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.5905513!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.182678!
        Me.Line4.Width = 7.285828!
        Me.Line4.X1 = 0.5905513!
        Me.Line4.X2 = 7.876379!
        Me.Line4.Y1 = 1.182678!
        Me.Line4.Y2 = 1.182678!
        '
        'Label93
        '
        Me.Label93.Height = 0.1598425!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 1.522835!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label93.Text = "（番号"
        Me.Label93.Top = 0.03188976!
        Me.Label93.Width = 0.3791339!
        '
        'TextBox_番号
        '
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.DataField = "番号"
        Me.TextBox_番号.Height = 0.1598425!
        Me.TextBox_番号.Left = 1.901969!
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; d" & _
            "do-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0.03188977!
        Me.TextBox_番号.Width = 0.3484251!
        '
        'Label94
        '
        Me.Label94.Height = 0.1598425!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.250394!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label94.Text = "）"
        Me.Label94.Top = 0.03188977!
        Me.Label94.Width = 0.1079998!
        '
        'Label89
        '
        Me.Label89.Height = 0.1598425!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 1.522835!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label89.Text = "（区分"
        Me.Label89.Top = 0.1917323!
        Me.Label89.Width = 0.3791339!
        '
        'TextBox_種類区分コード
        '
        Me.TextBox_種類区分コード.CanGrow = False
        Me.TextBox_種類区分コード.DataField = "種類区分コード"
        Me.TextBox_種類区分コード.Height = 0.1598425!
        Me.TextBox_種類区分コード.Left = 1.901969!
        Me.TextBox_種類区分コード.MultiLine = False
        Me.TextBox_種類区分コード.Name = "TextBox_種類区分コード"
        Me.TextBox_種類区分コード.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; d" & _
            "do-char-set: 128"
        Me.TextBox_種類区分コード.Text = Nothing
        Me.TextBox_種類区分コード.Top = 0.1917323!
        Me.TextBox_種類区分コード.Width = 0.3484251!
        '
        'TextBox_高さ
        '
        Me.TextBox_高さ.CanGrow = False
        Me.TextBox_高さ.DataField = "高さ"
        Me.TextBox_高さ.Height = 0.1598425!
        Me.TextBox_高さ.Left = 1.522835!
        Me.TextBox_高さ.MultiLine = False
        Me.TextBox_高さ.Name = "TextBox_高さ"
        Me.TextBox_高さ.OutputFormat = resources.GetString("TextBox_高さ.OutputFormat")
        Me.TextBox_高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_高さ.Text = Nothing
        Me.TextBox_高さ.Top = 0.4374016!
        Me.TextBox_高さ.Width = 1.562992!
        '
        'TextBox_構造
        '
        Me.TextBox_構造.CanGrow = False
        Me.TextBox_構造.DataField = "構造"
        Me.TextBox_構造.Height = 0.1598425!
        Me.TextBox_構造.Left = 1.522835!
        Me.TextBox_構造.MultiLine = False
        Me.TextBox_構造.Name = "TextBox_構造"
        Me.TextBox_構造.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_構造.Text = Nothing
        Me.TextBox_構造.Top = 0.5972441!
        Me.TextBox_構造.Width = 6.353544!
        '
        'Label91
        '
        Me.Label91.Height = 0.1598425!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 1.648819!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label91.Text = "新築"
        Me.Label91.Top = 0.7570867!
        Me.Label91.Width = 0.292126!
        '
        'TextBox_工事種別_新築
        '
        Me.TextBox_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_新築.Height = 0.1598425!
        Me.TextBox_工事種別_新築.Left = 1.522835!
        Me.TextBox_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_新築.Name = "TextBox_工事種別_新築"
        Me.TextBox_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_新築.Top = 0.7570867!
        Me.TextBox_工事種別_新築.Width = 0.1980001!
        '
        'TextBox_工事種別_増築
        '
        Me.TextBox_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_増築.Height = 0.1598425!
        Me.TextBox_工事種別_増築.Left = 2.012961!
        Me.TextBox_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_増築.Name = "TextBox_工事種別_増築"
        Me.TextBox_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_増築.Top = 0.7570867!
        Me.TextBox_工事種別_増築.Width = 0.1980001!
        '
        'Label92
        '
        Me.Label92.Height = 0.1598425!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.138977!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label92.Text = "増築"
        Me.Label92.Top = 0.7570867!
        Me.Label92.Width = 0.292126!
        '
        'TextBox_工事種別_改築
        '
        Me.TextBox_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_改築.Height = 0.1598425!
        Me.TextBox_工事種別_改築.Left = 2.503087!
        Me.TextBox_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_改築.Name = "TextBox_工事種別_改築"
        Me.TextBox_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_改築.Top = 0.7570867!
        Me.TextBox_工事種別_改築.Width = 0.1980001!
        '
        'Label96
        '
        Me.Label96.Height = 0.1598425!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.618898!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label96.Text = "改築"
        Me.Label96.Top = 0.7570867!
        Me.Label96.Width = 0.292126!
        '
        'TextBox_工事種別_その他
        '
        Me.TextBox_工事種別_その他.CanGrow = False
        Me.TextBox_工事種別_その他.Height = 0.1598425!
        Me.TextBox_工事種別_その他.Left = 2.993213!
        Me.TextBox_工事種別_その他.MultiLine = False
        Me.TextBox_工事種別_その他.Name = "TextBox_工事種別_その他"
        Me.TextBox_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_その他.Text = "□"
        Me.TextBox_工事種別_その他.Top = 0.7570867!
        Me.TextBox_工事種別_その他.Width = 0.1980001!
        '
        'Label97
        '
        Me.Label97.Height = 0.1598425!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.119292!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label97.Text = "その他（"
        Me.Label97.Top = 0.7570867!
        Me.Label97.Width = 0.6359999!
        '
        'TextBox_工事種別_工事種別_その他
        '
        Me.TextBox_工事種別_工事種別_その他.CanGrow = False
        Me.TextBox_工事種別_工事種別_その他.DataField = "工事種別_その他"
        Me.TextBox_工事種別_工事種別_その他.Height = 0.1598425!
        Me.TextBox_工事種別_工事種別_その他.Left = 3.670473!
        Me.TextBox_工事種別_工事種別_その他.MultiLine = False
        Me.TextBox_工事種別_工事種別_その他.Name = "TextBox_工事種別_工事種別_その他"
        Me.TextBox_工事種別_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_その他.Text = Nothing
        Me.TextBox_工事種別_工事種別_その他.Top = 0.7570867!
        Me.TextBox_工事種別_工事種別_その他.Width = 4.129528!
        '
        'Label98
        '
        Me.Label98.Height = 0.1598425!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 7.800001!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label98.Text = ")"
        Me.Label98.Top = 0.7570867!
        Me.Label98.Width = 0.1460004!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.DataField = "その他必要な事項"
        Me.TextBox_その他必要な事項.Height = 0.1598425!
        Me.TextBox_その他必要な事項.Left = 1.967323!
        Me.TextBox_その他必要な事項.MultiLine = False
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 0.9299213!
        Me.TextBox_その他必要な事項.Width = 5.909055!
        '
        'Label2
        '
        Me.Label2.Height = 0.1598425!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.265354!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "）"
        Me.Label2.Top = 0.1917323!
        Me.Label2.Width = 0.1079998!
        '
        'TextBox_種類名称
        '
        Me.TextBox_種類名称.CanGrow = False
        Me.TextBox_種類名称.DataField = "種類名称"
        Me.TextBox_種類名称.Height = 0.2468504!
        Me.TextBox_種類名称.Left = 2.387402!
        Me.TextBox_種類名称.Name = "TextBox_種類名称"
        Me.TextBox_種類名称.OutputFormat = resources.GetString("TextBox_種類名称.OutputFormat")
        Me.TextBox_種類名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo" & _
            "-char-set: 128"
        Me.TextBox_種類名称.Text = Nothing
        Me.TextBox_種類名称.Top = 0.1917323!
        Me.TextBox_種類名称.Width = 5.488976!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Shape3, Me.Label4})
        Me.PageHeader.Height = 0.5552499!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1641732!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面　追加　その-）"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 8.27!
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
        'Label4
        '
        Me.Label4.Height = 0.1641732!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.876379!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label4.Text = "別紙"
        Me.Label4.Top = 0.3937008!
        Me.Label4.Width = 1.0!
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
        Me.Shape4.Left = 7.876379!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.5905512!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.2397638!
        Me.Line6.Width = 7.285828!
        Me.Line6.X1 = 0.5905512!
        Me.Line6.X2 = 7.876379!
        Me.Line6.Y1 = 0.2397638!
        Me.Line6.Y2 = 0.2397638!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line6, Me.Label3})
        Me.GroupHeader1.Height = 0.2569444!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label3
        '
        Me.Label3.Height = 0.1598425!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label3.Text = "【複数申請する場合の工作物概要】"
        Me.Label3.Top = 0.05511811!
        Me.Label3.Width = 2.807087!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_工作物_第2面_追加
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
        Me.PrintWidth = 8.27008!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
                    "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_種類区分コード, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_種類名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_種類区分コード As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_新築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_増築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_改築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_工事種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他必要な事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_種類名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
