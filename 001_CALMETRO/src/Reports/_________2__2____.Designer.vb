Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 確認申請書_工作物2_第2面_追加
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途区分コード As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_高さ As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_築造面積_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_築造面積_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の数_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の数_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の数_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox_築造面積_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_用途名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_工作物2_第2面_追加))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途区分コード = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_築造面積_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_築造面積_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_築造面積_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工作物の数_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工作物の数_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工作物の数_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途区分コード, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_高さ, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造面積_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造面積_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造面積_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の数_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の数_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の数_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.Label14, Me.Label15, Me.Label17, Me.Label89, Me.TextBox_用途区分コード, Me.Label90, Me.TextBox_高さ, Me.Label91, Me.TextBox_工事種別_新築, Me.TextBox_工事種別_増築, Me.Label92, Me.TextBox_工事種別_改築, Me.Label96, Me.TextBox_工事種別_その他, Me.Label97, Me.TextBox_工事種別_工事種別_その他, Me.Label98, Me.TextBox_その他必要な事項, Me.Label16, Me.Label93, Me.Label94, Me.Label100, Me.Label101, Me.Label102, Me.Label107, Me.Label109, Me.Label110, Me.Label111, Me.TextBox_築造面積_申請部分, Me.TextBox_築造面積_申請以外の部分, Me.TextBox_築造面積_合計, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.TextBox_工作物の数_申請部分, Me.TextBox_工作物の数_申請以外の部分, Me.TextBox_工作物の数_合計, Me.Line1, Me.Label143, Me.Label144, Me.Label146, Me.TextBox_用途名称, Me.Label149, Me.TextBox_番号, Me.Label150})
        Me.Detail.Height = 1.604216!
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
        Me.Label11.Top = 0.03622048!
        Me.Label11.Width = 1.151181!
        '
        'Label12
        '
        Me.Label12.Height = 0.1598425!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.6784163!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【ﾍ.その他必要な事項】"
        Me.Label12.Top = 1.272906!
        Me.Label12.Width = 1.404!
        '
        'Label14
        '
        Me.Label14.Height = 0.1598425!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.6783465!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "【ｲ.用　　途】"
        Me.Label14.Top = 0.2003937!
        Me.Label14.Width = 0.9948819!
        '
        'Label15
        '
        Me.Label15.Height = 0.1598425!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.6783466!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "【ﾛ.高　　さ】"
        Me.Label15.Top = 0.4539371!
        Me.Label15.Width = 0.9949921!
        '
        'Label17
        '
        Me.Label17.Height = 0.1598425!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.6783466!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾊ.工事種別】"
        Me.Label17.Top = 0.6181104!
        Me.Label17.Width = 0.9949921!
        '
        'Label89
        '
        Me.Label89.Height = 0.1598425!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 1.401181!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label89.Text = "（区分"
        Me.Label89.Top = 0.2!
        Me.Label89.Width = 0.4311025!
        '
        'TextBox_用途区分コード
        '
        Me.TextBox_用途区分コード.CanGrow = False
        Me.TextBox_用途区分コード.DataField = "用途区分コード"
        Me.TextBox_用途区分コード.Height = 0.1598425!
        Me.TextBox_用途区分コード.Left = 1.733858!
        Me.TextBox_用途区分コード.MultiLine = False
        Me.TextBox_用途区分コード.Name = "TextBox_用途区分コード"
        Me.TextBox_用途区分コード.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途区分コード.Text = Nothing
        Me.TextBox_用途区分コード.Top = 0.2!
        Me.TextBox_用途区分コード.Width = 0.3551181!
        '
        'Label90
        '
        Me.Label90.Height = 0.1598425!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 2.082283!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label90.Text = "）"
        Me.Label90.Top = 0.1956693!
        Me.Label90.Width = 0.1079998!
        '
        'TextBox_高さ
        '
        Me.TextBox_高さ.CanGrow = False
        Me.TextBox_高さ.DataField = "高さ"
        Me.TextBox_高さ.Height = 0.1598425!
        Me.TextBox_高さ.Left = 1.472835!
        Me.TextBox_高さ.MultiLine = False
        Me.TextBox_高さ.Name = "TextBox_高さ"
        Me.TextBox_高さ.OutputFormat = resources.GetString("TextBox_高さ.OutputFormat")
        Me.TextBox_高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_高さ.Text = Nothing
        Me.TextBox_高さ.Top = 0.4535433!
        Me.TextBox_高さ.Width = 1.462992!
        '
        'Label91
        '
        Me.Label91.Height = 0.1598425!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 1.587008!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label91.Text = "新築"
        Me.Label91.Top = 0.6181103!
        Me.Label91.Width = 0.2919996!
        '
        'TextBox_工事種別_新築
        '
        Me.TextBox_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_新築.Height = 0.1598425!
        Me.TextBox_工事種別_新築.Left = 1.472835!
        Me.TextBox_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_新築.Name = "TextBox_工事種別_新築"
        Me.TextBox_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_新築.Top = 0.6181103!
        Me.TextBox_工事種別_新築.Width = 0.1980001!
        '
        'TextBox_工事種別_増築
        '
        Me.TextBox_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_増築.Height = 0.1598425!
        Me.TextBox_工事種別_増築.Left = 1.950834!
        Me.TextBox_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_増築.Name = "TextBox_工事種別_増築"
        Me.TextBox_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_増築.Top = 0.6181103!
        Me.TextBox_工事種別_増築.Width = 0.1980001!
        '
        'Label92
        '
        Me.Label92.Height = 0.1598425!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.077166!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label92.Text = "増築"
        Me.Label92.Top = 0.6181103!
        Me.Label92.Width = 0.2919995!
        '
        'TextBox_工事種別_改築
        '
        Me.TextBox_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_改築.Height = 0.1598425!
        Me.TextBox_工事種別_改築.Left = 2.440834!
        Me.TextBox_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_改築.Name = "TextBox_工事種別_改築"
        Me.TextBox_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_改築.Top = 0.6181103!
        Me.TextBox_工事種別_改築.Width = 0.1980001!
        '
        'Label96
        '
        Me.Label96.Height = 0.1598425!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.566929!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label96.Text = "改築"
        Me.Label96.Top = 0.6181103!
        Me.Label96.Width = 0.2919995!
        '
        'TextBox_工事種別_その他
        '
        Me.TextBox_工事種別_その他.CanGrow = False
        Me.TextBox_工事種別_その他.Height = 0.1598425!
        Me.TextBox_工事種別_その他.Left = 2.930833!
        Me.TextBox_工事種別_その他.MultiLine = False
        Me.TextBox_工事種別_その他.Name = "TextBox_工事種別_その他"
        Me.TextBox_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_その他.Text = "□"
        Me.TextBox_工事種別_その他.Top = 0.6181103!
        Me.TextBox_工事種別_その他.Width = 0.1980001!
        '
        'Label97
        '
        Me.Label97.Height = 0.1598425!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.057087!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label97.Text = "その他（"
        Me.Label97.Top = 0.6181103!
        Me.Label97.Width = 0.5530016!
        '
        'TextBox_工事種別_工事種別_その他
        '
        Me.TextBox_工事種別_工事種別_その他.CanGrow = False
        Me.TextBox_工事種別_工事種別_その他.DataField = "工事種別_その他"
        Me.TextBox_工事種別_工事種別_その他.Height = 0.1598425!
        Me.TextBox_工事種別_工事種別_その他.Left = 3.610236!
        Me.TextBox_工事種別_工事種別_その他.MultiLine = False
        Me.TextBox_工事種別_工事種別_その他.Name = "TextBox_工事種別_工事種別_その他"
        Me.TextBox_工事種別_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_その他.Text = Nothing
        Me.TextBox_工事種別_工事種別_その他.Top = 0.6181103!
        Me.TextBox_工事種別_工事種別_その他.Width = 4.228347!
        '
        'Label98
        '
        Me.Label98.Height = 0.1598425!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 7.838583!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label98.Text = ")"
        Me.Label98.Top = 0.6181102!
        Me.Label98.Width = 0.1460004!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.DataField = "その他必要な事項"
        Me.TextBox_その他必要な事項.Height = 0.1598425!
        Me.TextBox_その他必要な事項.Left = 1.89252!
        Me.TextBox_その他必要な事項.MultiLine = False
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 1.272835!
        Me.TextBox_その他必要な事項.Width = 5.981496!
        '
        'Label16
        '
        Me.Label16.Height = 0.1598425!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.675582!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "("
        Me.Label16.Top = 0.7845743!
        Me.Label16.Width = 0.125!
        '
        'Label93
        '
        Me.Label93.Height = 0.1598425!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 3.196583!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label93.Text = ")("
        Me.Label93.Top = 0.7845743!
        Me.Label93.Width = 0.177!
        '
        'Label94
        '
        Me.Label94.Height = 0.1598425!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 4.769585!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label94.Text = ")("
        Me.Label94.Top = 0.7845743!
        Me.Label94.Width = 0.1770001!
        '
        'Label100
        '
        Me.Label100.Height = 0.1598425!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 6.342586!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label100.Text = ")"
        Me.Label100.Top = 0.7845743!
        Me.Label100.Width = 0.1460004!
        '
        'Label101
        '
        Me.Label101.Height = 0.1598425!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 0.6784163!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label101.Text = "【ﾆ.築造面積】"
        Me.Label101.Top = 0.9445599!
        Me.Label101.Width = 0.9949921!
        '
        'Label102
        '
        Me.Label102.Height = 0.1598425!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.6784163!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label102.Text = "【ﾎ.工作物の数】"
        Me.Label102.Top = 1.108733!
        Me.Label102.Width = 0.995!
        '
        'Label107
        '
        Me.Label107.Height = 0.1598425!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 1.675849!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label107.Text = "("
        Me.Label107.Top = 0.9444882!
        Me.Label107.Width = 0.125!
        '
        'Label109
        '
        Me.Label109.Height = 0.1598425!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 3.19685!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label109.Text = ")("
        Me.Label109.Top = 0.9444882!
        Me.Label109.Width = 0.177!
        '
        'Label110
        '
        Me.Label110.Height = 0.1598425!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 4.769851!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label110.Text = ")("
        Me.Label110.Top = 0.9444882!
        Me.Label110.Width = 0.1770001!
        '
        'Label111
        '
        Me.Label111.Height = 0.1598425!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 6.342852!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label111.Text = ")"
        Me.Label111.Top = 0.9444882!
        Me.Label111.Width = 0.1460004!
        '
        'TextBox_築造面積_申請部分
        '
        Me.TextBox_築造面積_申請部分.CanGrow = False
        Me.TextBox_築造面積_申請部分.DataField = "築造面積_申請部分"
        Me.TextBox_築造面積_申請部分.Height = 0.1598425!
        Me.TextBox_築造面積_申請部分.Left = 1.800849!
        Me.TextBox_築造面積_申請部分.MultiLine = False
        Me.TextBox_築造面積_申請部分.Name = "TextBox_築造面積_申請部分"
        Me.TextBox_築造面積_申請部分.OutputFormat = resources.GetString("TextBox_築造面積_申請部分.OutputFormat")
        Me.TextBox_築造面積_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造面積_申請部分.Text = Nothing
        Me.TextBox_築造面積_申請部分.Top = 0.9444882!
        Me.TextBox_築造面積_申請部分.Width = 1.396001!
        '
        'TextBox_築造面積_申請以外の部分
        '
        Me.TextBox_築造面積_申請以外の部分.CanGrow = False
        Me.TextBox_築造面積_申請以外の部分.DataField = "築造面積_申請以外の部分"
        Me.TextBox_築造面積_申請以外の部分.Height = 0.1598425!
        Me.TextBox_築造面積_申請以外の部分.Left = 3.37385!
        Me.TextBox_築造面積_申請以外の部分.MultiLine = False
        Me.TextBox_築造面積_申請以外の部分.Name = "TextBox_築造面積_申請以外の部分"
        Me.TextBox_築造面積_申請以外の部分.OutputFormat = resources.GetString("TextBox_築造面積_申請以外の部分.OutputFormat")
        Me.TextBox_築造面積_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造面積_申請以外の部分.Text = Nothing
        Me.TextBox_築造面積_申請以外の部分.Top = 0.9444882!
        Me.TextBox_築造面積_申請以外の部分.Width = 1.396001!
        '
        'TextBox_築造面積_合計
        '
        Me.TextBox_築造面積_合計.CanGrow = False
        Me.TextBox_築造面積_合計.DataField = "築造面積_合計"
        Me.TextBox_築造面積_合計.Height = 0.1598425!
        Me.TextBox_築造面積_合計.Left = 4.946851!
        Me.TextBox_築造面積_合計.MultiLine = False
        Me.TextBox_築造面積_合計.Name = "TextBox_築造面積_合計"
        Me.TextBox_築造面積_合計.OutputFormat = resources.GetString("TextBox_築造面積_合計.OutputFormat")
        Me.TextBox_築造面積_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造面積_合計.Text = Nothing
        Me.TextBox_築造面積_合計.Top = 0.9444882!
        Me.TextBox_築造面積_合計.Width = 1.396001!
        '
        'Label112
        '
        Me.Label112.Height = 0.1598425!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 1.675849!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label112.Text = "("
        Me.Label112.Top = 1.108661!
        Me.Label112.Width = 0.125!
        '
        'Label113
        '
        Me.Label113.Height = 0.1598425!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 3.19685!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label113.Text = ")("
        Me.Label113.Top = 1.108661!
        Me.Label113.Width = 0.177!
        '
        'Label114
        '
        Me.Label114.Height = 0.1598425!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 4.769851!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label114.Text = ")("
        Me.Label114.Top = 1.108661!
        Me.Label114.Width = 0.1770001!
        '
        'Label115
        '
        Me.Label115.Height = 0.1598425!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 6.342852!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label115.Text = ")"
        Me.Label115.Top = 1.108661!
        Me.Label115.Width = 0.1460004!
        '
        'TextBox_工作物の数_申請部分
        '
        Me.TextBox_工作物の数_申請部分.CanGrow = False
        Me.TextBox_工作物の数_申請部分.DataField = "工作物の数_申請部分"
        Me.TextBox_工作物の数_申請部分.Height = 0.1598425!
        Me.TextBox_工作物の数_申請部分.Left = 1.800849!
        Me.TextBox_工作物の数_申請部分.MultiLine = False
        Me.TextBox_工作物の数_申請部分.Name = "TextBox_工作物の数_申請部分"
        Me.TextBox_工作物の数_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の数_申請部分.Text = Nothing
        Me.TextBox_工作物の数_申請部分.Top = 1.108661!
        Me.TextBox_工作物の数_申請部分.Width = 1.396001!
        '
        'TextBox_工作物の数_申請以外の部分
        '
        Me.TextBox_工作物の数_申請以外の部分.CanGrow = False
        Me.TextBox_工作物の数_申請以外の部分.DataField = "工作物の数_申請以外の部分"
        Me.TextBox_工作物の数_申請以外の部分.Height = 0.1598425!
        Me.TextBox_工作物の数_申請以外の部分.Left = 3.37385!
        Me.TextBox_工作物の数_申請以外の部分.MultiLine = False
        Me.TextBox_工作物の数_申請以外の部分.Name = "TextBox_工作物の数_申請以外の部分"
        Me.TextBox_工作物の数_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の数_申請以外の部分.Text = Nothing
        Me.TextBox_工作物の数_申請以外の部分.Top = 1.108661!
        Me.TextBox_工作物の数_申請以外の部分.Width = 1.396001!
        '
        'TextBox_工作物の数_合計
        '
        Me.TextBox_工作物の数_合計.CanGrow = False
        Me.TextBox_工作物の数_合計.DataField = "工作物の数_合計"
        Me.TextBox_工作物の数_合計.Height = 0.1598425!
        Me.TextBox_工作物の数_合計.Left = 4.946851!
        Me.TextBox_工作物の数_合計.MultiLine = False
        Me.TextBox_工作物の数_合計.Name = "TextBox_工作物の数_合計"
        Me.TextBox_工作物の数_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の数_合計.Text = Nothing
        Me.TextBox_工作物の数_合計.Top = 1.108661!
        Me.TextBox_工作物の数_合計.Width = 1.396001!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.590676!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.50629!
        Me.Line1.Width = 7.283465!
        Me.Line1.X1 = 0.590676!
        Me.Line1.X2 = 7.874141!
        Me.Line1.Y1 = 1.50629!
        Me.Line1.Y2 = 1.50629!
        '
        'Label143
        '
        Me.Label143.Height = 0.1598425!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 1.800582!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label143.Text = "申請部分"
        Me.Label143.Top = 0.7845743!
        Me.Label143.Width = 1.396001!
        '
        'Label144
        '
        Me.Label144.Height = 0.1598425!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.373583!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label144.Text = "申請以外の部分"
        Me.Label144.Top = 0.7845743!
        Me.Label144.Width = 1.396001!
        '
        'Label146
        '
        Me.Label146.Height = 0.1598425!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 4.946584!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label146.Text = "合計"
        Me.Label146.Top = 0.7845743!
        Me.Label146.Width = 1.396001!
        '
        'TextBox_用途名称
        '
        Me.TextBox_用途名称.CanGrow = False
        Me.TextBox_用途名称.DataField = "用途名称"
        Me.TextBox_用途名称.Height = 0.257874!
        Me.TextBox_用途名称.Left = 2.153937!
        Me.TextBox_用途名称.Name = "TextBox_用途名称"
        Me.TextBox_用途名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途名称.Text = Nothing
        Me.TextBox_用途名称.Top = 0.1956693!
        Me.TextBox_用途名称.Width = 5.720079!
        '
        'Label149
        '
        Me.Label149.Height = 0.1598425!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 1.733858!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label149.Text = "（番号"
        Me.Label149.Top = 0.03582677!
        Me.Label149.Width = 0.4311022!
        '
        'TextBox_番号
        '
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.DataField = "番号"
        Me.TextBox_番号.Height = 0.1598425!
        Me.TextBox_番号.Left = 2.069291!
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0.03582677!
        Me.TextBox_番号.Width = 0.3555124!
        '
        'Label150
        '
        Me.Label150.Height = 0.1598425!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 2.424803!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label150.Text = "）"
        Me.Label150.Top = 0.03622048!
        Me.Label150.Width = 0.1079998!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.5904567!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.2281174!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5904567!
        Me.Line6.X2 = 7.873921!
        Me.Line6.Y1 = 0.2281174!
        Me.Line6.Y2 = 0.2281174!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label3, Me.Label1})
        Me.PageHeader.Height = 0.55!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)))
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label3
        '
        Me.Label3.Height = 0.1641732!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.874016!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label3.Text = "別紙"
        Me.Label3.Top = 0.3858268!
        Me.Label3.Width = 1.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.1598425!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.184843!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面　追加　）"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 5.898032!
        '
        'Label2
        '
        Me.Label2.Height = 0.1598425!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.59!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【複数申請する場合の工作物概要】"
        Me.Label2.Top = 0.068!
        Me.Label2.Width = 2.209!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)))
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Line6})
        Me.GroupHeader1.Height = 0.3123611!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_工作物2_第2面_追加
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
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途区分コード, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_高さ, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造面積_申請部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造面積_申請以外の部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造面積_合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の数_申請部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の数_申請以外の部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の数_合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
