Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 完了検査申請書_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査経過_検査経過_1_交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_1_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_1_中間検査合格証交付者_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_1_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_1_中間検査合格証交付者_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_2_特定工程_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_2_中間検査合格証交付者_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_2_特定工程_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_検査経過_検査経過_2_中間検査合格証交付者_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査経過_検査経過_1_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_2_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_2_交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_2_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_2_中間検査合格証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_1_中間検査合格証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_1_中間検査合格証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_1_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査経過_検査経過_2_中間検査合格証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_建築場所_設置場所又は築造場所_地名地番 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築場所_設置場所又は築造場所_住居表示 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_新築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_大規模の修繕 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_増築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_大規模の模様替 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_改築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_移転 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_工事種別_建築設備の設置 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_検査の特例に係る認証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_建築物の区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認済証番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認済証交付年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認済証交付者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事着手年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事完了年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査対象床面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認以降の軽微な変更の概要_変更の概要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(完了検査申請書_第3面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査経過_検査経過_1_交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_1_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_1_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_2_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_2_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査経過_検査経過_1_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_2_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_2_交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_2_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_1_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_大規模の修繕 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_大規模の模様替 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_移転 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_建築設備の設置 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_検査の特例に係る認証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_建築物の区分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事着手年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事完了年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_検査対象床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_1_交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_1_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_1_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_2_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_2_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_1_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_2_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_2_交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_2_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_1_中間検査合格証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_1_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査経過_検査経過_2_中間検査合格証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_住居表示, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の修繕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の模様替, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_移転, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_建築設備の設置, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_検査の特例に係る認証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_建築物の区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事着手年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事完了年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査対象床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更の概要, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Line2, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Line3, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Line4, Me.Label18, Me.Line5, Me.Label19, Me.Line6, Me.Label20, Me.Line7, Me.Label21, Me.Line8, Me.Label22, Me.Line9, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Line10, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Line12, Me.Label38, Me.Label39, Me.TextBox_検査経過_検査経過_1_交付年月日, Me.Label42, Me.Label_検査経過_検査経過_1_特定工程_1, Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1, Me.Label45, Me.Label46, Me.Label47, Me.Label_検査経過_検査経過_1_特定工程_2, Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2, Me.Label50, Me.Label51, Me.Label52, Me.Label_検査経過_検査経過_2_特定工程_1, Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1, Me.Label55, Me.Label56, Me.Label57, Me.Label_検査経過_検査経過_2_特定工程_2, Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2, Me.Label60, Me.Label61, Me.TextBox_検査経過_検査経過_1_回数, Me.TextBox_検査経過_検査経過_2_回数, Me.TextBox_検査経過_検査経過_2_交付年月日, Me.TextBox_検査経過_検査経過_2_特定工程, Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者, Me.TextBox_検査経過_検査経過_1_中間検査合格証番号, Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者, Me.TextBox_検査経過_検査経過_1_特定工程, Me.TextBox_検査経過_検査経過_2_中間検査合格証番号, Me.Line13, Me.TextBox_建築場所_設置場所又は築造場所_地名地番, Me.TextBox_建築場所_設置場所又は築造場所_住居表示, Me.TextBox_工事種別_工事種別_新築, Me.TextBox_工事種別_工事種別_大規模の修繕, Me.TextBox_工事種別_工事種別_増築, Me.TextBox_工事種別_工事種別_大規模の模様替, Me.TextBox_工事種別_工事種別_改築, Me.TextBox_工事種別_工事種別_移転, Me.TextBox_工事種別_工事種別_建築設備の設置, Me.TextBox_工事種別_検査の特例に係る認証番号, Me.TextBox_工事種別_建築物の区分, Me.TextBox_確認済証番号, Me.TextBox_確認済証交付年月日, Me.TextBox_確認済証交付者, Me.TextBox_工事着手年月日, Me.TextBox_工事完了年月日, Me.TextBox_検査対象床面積, Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, Me.TextBox_確認以降の軽微な変更の概要_変更の概要, Me.TextBox_備考})
        Me.Detail.Height = 9.68504!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.5401575!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.5401575!
        Me.Line1.Y2 = 0.5401575!
        '
        'Label1
        '
        Me.Label1.Height = 0.18!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第三面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.291!
        '
        'Label2
        '
        Me.Label2.Height = 0.18!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.735!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【ｲ.地名地番】"
        Me.Label2.Top = 0.772!
        Me.Label2.Width = 0.979!
        '
        'Label3
        '
        Me.Label3.Height = 0.18!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.591!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label3.Text = "申請する工事の概要"
        Me.Label3.Top = 0.36!
        Me.Label3.Width = 1.583!
        '
        'Label4
        '
        Me.Label4.Height = 0.18!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5905512!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label4.Text = "【1.建築場所、設置場所又は築造場所】"
        Me.Label4.Top = 0.592!
        Me.Label4.Width = 2.427!
        '
        'Label5
        '
        Me.Label5.Height = 0.18!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7351734!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.住居表示】"
        Me.Label5.Top = 1.183858!
        Me.Label5.Width = 0.979!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5907245!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.551858!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5907245!
        Me.Line2.X2 = 7.874189!
        Me.Line2.Y1 = 1.551858!
        Me.Line2.Y2 = 1.551858!
        '
        'Label6
        '
        Me.Label6.Height = 0.18!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.5907245!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label6.Text = "【2.工事種別】"
        Me.Label6.Top = 1.650858!
        Me.Label6.Width = 1.219!
        '
        'Label7
        '
        Me.Label7.Height = 0.18!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7351733!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ｲ.建築基準法施行令第１０条各号に掲げる建築物の区分】"
        Me.Label7.Top = 1.830858!
        Me.Label7.Width = 4.15!
        '
        'Label8
        '
        Me.Label8.Height = 0.18!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7351733!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "【ﾛ.工事種別】"
        Me.Label8.Top = 2.010859!
        Me.Label8.Width = 0.979!
        '
        'Label9
        '
        Me.Label9.Height = 0.18!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7351733!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】"
        Me.Label9.Top = 2.370858!
        Me.Label9.Width = 4.15!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5907245!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.603858!
        Me.Line3.Width = 7.283464!
        Me.Line3.X1 = 0.5907245!
        Me.Line3.X2 = 7.874189!
        Me.Line3.Y1 = 2.603858!
        Me.Line3.Y2 = 2.603858!
        '
        'Label10
        '
        Me.Label10.Height = 0.18!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.5907245!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label10.Text = "【3.確認済証番号】"
        Me.Label10.Top = 2.726858!
        Me.Label10.Width = 1.823!
        '
        'Label11
        '
        Me.Label11.Height = 0.18!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.127173!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label11.Text = "移転"
        Me.Label11.Top = 2.010859!
        Me.Label11.Width = 0.784!
        '
        'Label12
        '
        Me.Label12.Height = 0.18!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.163174!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "改築"
        Me.Label12.Top = 2.010859!
        Me.Label12.Width = 0.784!
        '
        'Label13
        '
        Me.Label13.Height = 0.18!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.199173!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "増築"
        Me.Label13.Top = 2.010859!
        Me.Label13.Width = 0.784!
        '
        'Label14
        '
        Me.Label14.Height = 0.18!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.235173!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "新築"
        Me.Label14.Top = 2.010859!
        Me.Label14.Width = 0.784!
        '
        'Label15
        '
        Me.Label15.Height = 0.18!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.127173!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "建築設備の設置"
        Me.Label15.Top = 2.190858!
        Me.Label15.Width = 1.107!
        '
        'Label16
        '
        Me.Label16.Height = 0.18!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.641173!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "大規模の模様替"
        Me.Label16.Top = 2.190858!
        Me.Label16.Width = 1.107!
        '
        'Label17
        '
        Me.Label17.Height = 0.18!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.235173!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "大規模の修繕"
        Me.Label17.Top = 2.190858!
        Me.Label17.Width = 1.107!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.5907245!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.019858!
        Me.Line4.Width = 7.283464!
        Me.Line4.X1 = 0.5907245!
        Me.Line4.X2 = 7.874189!
        Me.Line4.Y1 = 3.019858!
        Me.Line4.Y2 = 3.019858!
        '
        'Label18
        '
        Me.Label18.Height = 0.18!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.591!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label18.Text = "【4.確認済証交付年月日】"
        Me.Label18.Top = 3.145!
        Me.Label18.Width = 1.823!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.5907245!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.436858!
        Me.Line5.Width = 7.283464!
        Me.Line5.X1 = 0.5907245!
        Me.Line5.X2 = 7.874189!
        Me.Line5.Y1 = 3.436858!
        Me.Line5.Y2 = 3.436858!
        '
        'Label19
        '
        Me.Label19.Height = 0.18!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5907245!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label19.Text = "【5.確認済証交付者】"
        Me.Label19.Top = 3.511889!
        Me.Label19.Width = 1.823!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5907245!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.863858!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5907245!
        Me.Line6.X2 = 7.874189!
        Me.Line6.Y1 = 3.863858!
        Me.Line6.Y2 = 3.863858!
        '
        'Label20
        '
        Me.Label20.Height = 0.18!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.5907245!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label20.Text = "【6.工事着手年月日】"
        Me.Label20.Top = 3.989358!
        Me.Label20.Width = 1.823!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5907245!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.270858!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5907245!
        Me.Line7.X2 = 7.874189!
        Me.Line7.Y1 = 4.270858!
        Me.Line7.Y2 = 4.270858!
        '
        'Label21
        '
        Me.Label21.Height = 0.18!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.5907245!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label21.Text = "【7.工事完了（予定）年月日】"
        Me.Label21.Top = 4.388359!
        Me.Label21.Width = 1.823!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.5907245!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.677858!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5907245!
        Me.Line8.X2 = 7.874189!
        Me.Line8.Y1 = 4.677858!
        Me.Line8.Y2 = 4.677858!
        '
        'Label22
        '
        Me.Label22.Height = 0.18!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.591!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label22.Text = "【8.検査対象床面積】"
        Me.Label22.Top = 4.755!
        Me.Label22.Width = 1.823!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.5907245!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.989858!
        Me.Line9.Width = 7.283464!
        Me.Line9.X1 = 0.5907245!
        Me.Line9.X2 = 7.874189!
        Me.Line9.Y1 = 4.989858!
        Me.Line9.Y2 = 4.989858!
        '
        'Label26
        '
        Me.Label26.Height = 0.18!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.5907245!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label26.Text = "【9.検査経過】"
        Me.Label26.Top = 5.083858!
        Me.Label26.Width = 1.823!
        '
        'Label27
        '
        Me.Label27.Height = 0.18!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.6521735!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = "【ｲ.特定工程】"
        Me.Label27.Top = 5.263858!
        Me.Label27.Width = 0.979!
        '
        'Label28
        '
        Me.Label28.Height = 0.18!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.6523622!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "【ﾛ.中間検査合格証交付者】"
        Me.Label28.Top = 5.740945!
        Me.Label28.Width = 1.77!
        '
        'Label29
        '
        Me.Label29.Height = 0.18!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.6523622!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "【ﾊ.中間検査合格証番号】"
        Me.Label29.Top = 6.107481!
        Me.Label29.Width = 1.77!
        '
        'Label30
        '
        Me.Label30.Height = 0.18!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.6523622!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "【ﾆ.交付年月日】"
        Me.Label30.Top = 6.362205!
        Me.Label30.Width = 1.77!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.5909449!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 6.625591!
        Me.Line10.Width = 7.283464!
        Me.Line10.X1 = 0.5909449!
        Me.Line10.X2 = 7.874409!
        Me.Line10.Y1 = 6.625591!
        Me.Line10.Y2 = 6.625591!
        '
        'Label34
        '
        Me.Label34.Height = 0.18!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.5909449!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label34.Text = "【10.確認以降の軽微な変更の概要】"
        Me.Label34.Top = 6.67959!
        Me.Label34.Width = 2.427!
        '
        'Label35
        '
        Me.Label35.Height = 0.18!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.6523935!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ｲ.変更された設計図書の種類】"
        Me.Label35.Top = 6.859589!
        Me.Label35.Width = 2.187!
        '
        'Label36
        '
        Me.Label36.Height = 0.18!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.652189!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾛ.変更の概要】"
        Me.Label36.Top = 7.485638!
        Me.Label36.Width = 1.583!
        '
        'Label37
        '
        Me.Label37.Height = 0.18!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.5907716!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label37.Text = "【11.備考】"
        Me.Label37.Top = 8.865551!
        Me.Label37.Width = 1.823!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0.5907716!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 8.800552!
        Me.Line12.Width = 7.283463!
        Me.Line12.X1 = 0.5907716!
        Me.Line12.X2 = 7.874235!
        Me.Line12.Y1 = 8.800552!
        Me.Line12.Y2 = 8.800552!
        '
        'Label38
        '
        Me.Label38.Height = 0.18!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.335174!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "第"
        Me.Label38.Top = 1.830858!
        Me.Label38.Width = 0.18!
        '
        'Label39
        '
        Me.Label39.Height = 0.18!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.851575!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "号"
        Me.Label39.Top = 1.830709!
        Me.Label39.Width = 0.18!
        '
        'TextBox_検査経過_検査経過_1_交付年月日
        '
        Me.TextBox_検査経過_検査経過_1_交付年月日.CanGrow = False
        Me.TextBox_検査経過_検査経過_1_交付年月日.Height = 0.18!
        Me.TextBox_検査経過_検査経過_1_交付年月日.Left = 2.772441!
        Me.TextBox_検査経過_検査経過_1_交付年月日.MultiLine = False
        Me.TextBox_検査経過_検査経過_1_交付年月日.Name = "TextBox_検査経過_検査経過_1_交付年月日"
        Me.TextBox_検査経過_検査経過_1_交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_1_交付年月日.Text = Nothing
        Me.TextBox_検査経過_検査経過_1_交付年月日.Top = 6.362205!
        Me.TextBox_検査経過_検査経過_1_交付年月日.Width = 2.196!
        '
        'Label42
        '
        Me.Label42.Height = 0.18!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.592173!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label42.Text = "（"
        Me.Label42.Top = 5.083858!
        Me.Label42.Width = 0.18!
        '
        'Label_検査経過_検査経過_1_特定工程_1
        '
        Me.Label_検査経過_検査経過_1_特定工程_1.Height = 0.480315!
        Me.Label_検査経過_検査経過_1_特定工程_1.HyperLink = Nothing
        Me.Label_検査経過_検査経過_1_特定工程_1.Left = 2.592173!
        Me.Label_検査経過_検査経過_1_特定工程_1.Name = "Label_検査経過_検査経過_1_特定工程_1"
        Me.Label_検査経過_検査経過_1_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_1_特定工程_1.Text = "（"
        Me.Label_検査経過_検査経過_1_特定工程_1.Top = 5.263858!
        Me.Label_検査経過_検査経過_1_特定工程_1.Width = 0.1799213!
        '
        'Label_検査経過_検査経過_1_中間検査合格証交付者_1
        '
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Height = 0.3622047!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.HyperLink = Nothing
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Left = 2.592362!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Name = "Label_検査経過_検査経過_1_中間検査合格証交付者_1"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Text = "（"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Top = 5.740945!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1.Width = 0.1799213!
        '
        'Label45
        '
        Me.Label45.Height = 0.2204724!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.592362!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label45.Text = "（"
        Me.Label45.Top = 6.10748!
        Me.Label45.Width = 0.1799213!
        '
        'Label46
        '
        Me.Label46.Height = 0.18!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.592362!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label46.Text = "（"
        Me.Label46.Top = 6.362205!
        Me.Label46.Width = 0.18!
        '
        'Label47
        '
        Me.Label47.Height = 0.18!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.968173!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label47.Text = "）"
        Me.Label47.Top = 5.08386!
        Me.Label47.Width = 0.18!
        '
        'Label_検査経過_検査経過_1_特定工程_2
        '
        Me.Label_検査経過_検査経過_1_特定工程_2.Height = 0.480315!
        Me.Label_検査経過_検査経過_1_特定工程_2.HyperLink = Nothing
        Me.Label_検査経過_検査経過_1_特定工程_2.Left = 4.968173!
        Me.Label_検査経過_検査経過_1_特定工程_2.Name = "Label_検査経過_検査経過_1_特定工程_2"
        Me.Label_検査経過_検査経過_1_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_1_特定工程_2.Text = "）"
        Me.Label_検査経過_検査経過_1_特定工程_2.Top = 5.263859!
        Me.Label_検査経過_検査経過_1_特定工程_2.Width = 0.1799213!
        '
        'Label_検査経過_検査経過_1_中間検査合格証交付者_2
        '
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Height = 0.3622047!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.HyperLink = Nothing
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Left = 4.968362!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Name = "Label_検査経過_検査経過_1_中間検査合格証交付者_2"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Text = "）"
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Top = 5.740945!
        Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2.Width = 0.1799213!
        '
        'Label50
        '
        Me.Label50.Height = 0.2204724!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.968362!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label50.Text = "）"
        Me.Label50.Top = 6.10748!
        Me.Label50.Width = 0.1799213!
        '
        'Label51
        '
        Me.Label51.Height = 0.18!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.968362!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label51.Text = "）"
        Me.Label51.Top = 6.362205!
        Me.Label51.Width = 0.18!
        '
        'Label52
        '
        Me.Label52.Height = 0.18!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 5.148173!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label52.Text = "（"
        Me.Label52.Top = 5.08386!
        Me.Label52.Width = 0.18!
        '
        'Label_検査経過_検査経過_2_特定工程_1
        '
        Me.Label_検査経過_検査経過_2_特定工程_1.Height = 0.480315!
        Me.Label_検査経過_検査経過_2_特定工程_1.HyperLink = Nothing
        Me.Label_検査経過_検査経過_2_特定工程_1.Left = 5.148173!
        Me.Label_検査経過_検査経過_2_特定工程_1.Name = "Label_検査経過_検査経過_2_特定工程_1"
        Me.Label_検査経過_検査経過_2_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_2_特定工程_1.Text = "（"
        Me.Label_検査経過_検査経過_2_特定工程_1.Top = 5.263859!
        Me.Label_検査経過_検査経過_2_特定工程_1.Width = 0.1799213!
        '
        'Label_検査経過_検査経過_2_中間検査合格証交付者_1
        '
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Height = 0.3622047!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.HyperLink = Nothing
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Left = 5.148362!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Name = "Label_検査経過_検査経過_2_中間検査合格証交付者_1"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Text = "（"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Top = 5.740945!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1.Width = 0.1799213!
        '
        'Label55
        '
        Me.Label55.Height = 0.2204724!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.148362!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label55.Text = "（"
        Me.Label55.Top = 6.10748!
        Me.Label55.Width = 0.1799213!
        '
        'Label56
        '
        Me.Label56.Height = 0.18!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.148362!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label56.Text = "（"
        Me.Label56.Top = 6.362205!
        Me.Label56.Width = 0.18!
        '
        'Label57
        '
        Me.Label57.Height = 0.18!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 7.524174!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label57.Text = "）"
        Me.Label57.Top = 5.08386!
        Me.Label57.Width = 0.18!
        '
        'Label_検査経過_検査経過_2_特定工程_2
        '
        Me.Label_検査経過_検査経過_2_特定工程_2.Height = 0.480315!
        Me.Label_検査経過_検査経過_2_特定工程_2.HyperLink = Nothing
        Me.Label_検査経過_検査経過_2_特定工程_2.Left = 7.524174!
        Me.Label_検査経過_検査経過_2_特定工程_2.Name = "Label_検査経過_検査経過_2_特定工程_2"
        Me.Label_検査経過_検査経過_2_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_2_特定工程_2.Text = "）"
        Me.Label_検査経過_検査経過_2_特定工程_2.Top = 5.263859!
        Me.Label_検査経過_検査経過_2_特定工程_2.Width = 0.1799213!
        '
        'Label_検査経過_検査経過_2_中間検査合格証交付者_2
        '
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Height = 0.3622047!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.HyperLink = Nothing
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Left = 7.524363!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Name = "Label_検査経過_検査経過_2_中間検査合格証交付者_2"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Text = "）"
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Top = 5.740945!
        Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2.Width = 0.1799213!
        '
        'Label60
        '
        Me.Label60.Height = 0.2204724!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 7.524363!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label60.Text = "）"
        Me.Label60.Top = 6.10748!
        Me.Label60.Width = 0.1799213!
        '
        'Label61
        '
        Me.Label61.Height = 0.18!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 7.524409!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label61.Text = "）"
        Me.Label61.Top = 6.362205!
        Me.Label61.Width = 0.18!
        '
        'TextBox_検査経過_検査経過_1_回数
        '
        Me.TextBox_検査経過_検査経過_1_回数.CanGrow = False
        Me.TextBox_検査経過_検査経過_1_回数.Height = 0.18!
        Me.TextBox_検査経過_検査経過_1_回数.Left = 2.772173!
        Me.TextBox_検査経過_検査経過_1_回数.MultiLine = False
        Me.TextBox_検査経過_検査経過_1_回数.Name = "TextBox_検査経過_検査経過_1_回数"
        Me.TextBox_検査経過_検査経過_1_回数.OutputFormat = resources.GetString("TextBox_検査経過_検査経過_1_回数.OutputFormat")
        Me.TextBox_検査経過_検査経過_1_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_1_回数.Text = Nothing
        Me.TextBox_検査経過_検査経過_1_回数.Top = 5.08386!
        Me.TextBox_検査経過_検査経過_1_回数.Width = 2.196!
        '
        'TextBox_検査経過_検査経過_2_回数
        '
        Me.TextBox_検査経過_検査経過_2_回数.CanGrow = False
        Me.TextBox_検査経過_検査経過_2_回数.Height = 0.18!
        Me.TextBox_検査経過_検査経過_2_回数.Left = 5.328174!
        Me.TextBox_検査経過_検査経過_2_回数.MultiLine = False
        Me.TextBox_検査経過_検査経過_2_回数.Name = "TextBox_検査経過_検査経過_2_回数"
        Me.TextBox_検査経過_検査経過_2_回数.OutputFormat = resources.GetString("TextBox_検査経過_検査経過_2_回数.OutputFormat")
        Me.TextBox_検査経過_検査経過_2_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_2_回数.Text = Nothing
        Me.TextBox_検査経過_検査経過_2_回数.Top = 5.08386!
        Me.TextBox_検査経過_検査経過_2_回数.Width = 2.196!
        '
        'TextBox_検査経過_検査経過_2_交付年月日
        '
        Me.TextBox_検査経過_検査経過_2_交付年月日.CanGrow = False
        Me.TextBox_検査経過_検査経過_2_交付年月日.Height = 0.18!
        Me.TextBox_検査経過_検査経過_2_交付年月日.Left = 5.328347!
        Me.TextBox_検査経過_検査経過_2_交付年月日.MultiLine = False
        Me.TextBox_検査経過_検査経過_2_交付年月日.Name = "TextBox_検査経過_検査経過_2_交付年月日"
        Me.TextBox_検査経過_検査経過_2_交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_2_交付年月日.Text = Nothing
        Me.TextBox_検査経過_検査経過_2_交付年月日.Top = 6.362205!
        Me.TextBox_検査経過_検査経過_2_交付年月日.Width = 2.196!
        '
        'TextBox_検査経過_検査経過_2_特定工程
        '
        Me.TextBox_検査経過_検査経過_2_特定工程.CanGrow = False
        Me.TextBox_検査経過_検査経過_2_特定工程.Height = 0.480315!
        Me.TextBox_検査経過_検査経過_2_特定工程.Left = 5.328174!
        Me.TextBox_検査経過_検査経過_2_特定工程.Name = "TextBox_検査経過_検査経過_2_特定工程"
        Me.TextBox_検査経過_検査経過_2_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_2_特定工程.Text = Nothing
        Me.TextBox_検査経過_検査経過_2_特定工程.Top = 5.263859!
        Me.TextBox_検査経過_検査経過_2_特定工程.Width = 2.196063!
        '
        'TextBox_検査経過_検査経過_2_中間検査合格証交付者
        '
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.CanGrow = False
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Height = 0.3622047!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Left = 5.328363!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Name = "TextBox_検査経過_検査経過_2_中間検査合格証交付者"
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Text = Nothing
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Top = 5.740945!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Width = 2.196063!
        '
        'TextBox_検査経過_検査経過_1_中間検査合格証番号
        '
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.CanGrow = False
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Height = 0.2204724!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Left = 2.772362!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Name = "TextBox_検査経過_検査経過_1_中間検査合格証番号"
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.OutputFormat = resources.GetString("TextBox_検査経過_検査経過_1_中間検査合格証番号.OutputFormat")
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; white-space: inherit; ddo-char-set: 128; ddo-wrap-mode: char-wrap"
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Text = Nothing
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Top = 6.107479!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Width = 2.196063!
        '
        'TextBox_検査経過_検査経過_1_中間検査合格証交付者
        '
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.CanGrow = False
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Height = 0.3622047!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Left = 2.772362!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Name = "TextBox_検査経過_検査経過_1_中間検査合格証交付者"
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Text = Nothing
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Top = 5.740945!
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Width = 2.196063!
        '
        'TextBox_検査経過_検査経過_1_特定工程
        '
        Me.TextBox_検査経過_検査経過_1_特定工程.CanGrow = False
        Me.TextBox_検査経過_検査経過_1_特定工程.Height = 0.480315!
        Me.TextBox_検査経過_検査経過_1_特定工程.Left = 2.772173!
        Me.TextBox_検査経過_検査経過_1_特定工程.Name = "TextBox_検査経過_検査経過_1_特定工程"
        Me.TextBox_検査経過_検査経過_1_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査経過_検査経過_1_特定工程.Text = Nothing
        Me.TextBox_検査経過_検査経過_1_特定工程.Top = 5.263859!
        Me.TextBox_検査経過_検査経過_1_特定工程.Width = 2.196063!
        '
        'TextBox_検査経過_検査経過_2_中間検査合格証番号
        '
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.CanGrow = False
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Height = 0.2204724!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Left = 5.328363!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Name = "TextBox_検査経過_検査経過_2_中間検査合格証番号"
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.OutputFormat = resources.GetString("TextBox_検査経過_検査経過_2_中間検査合格証番号.OutputFormat")
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; white-space: inherit; ddo-char-set: 128; ddo-wrap-mode: char-wrap"
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Text = Nothing
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Top = 6.10748!
        Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Width = 2.196063!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.5909449!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 9.487402!
        Me.Line13.Width = 7.283464!
        Me.Line13.X1 = 0.5909449!
        Me.Line13.X2 = 7.874409!
        Me.Line13.Y1 = 9.487402!
        Me.Line13.Y2 = 9.487402!
        '
        'TextBox_建築場所_設置場所又は築造場所_地名地番
        '
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.CanGrow = False
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Height = 0.4118584!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Left = 1.714!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Name = "TextBox_建築場所_設置場所又は築造場所_地名地番"
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Text = Nothing
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Top = 0.772!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Width = 6.160017!
        '
        'TextBox_建築場所_設置場所又は築造場所_住居表示
        '
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.CanGrow = False
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Height = 0.2870001!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Left = 1.714173!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Name = "TextBox_建築場所_設置場所又は築造場所_住居表示"
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Text = Nothing
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Top = 1.183858!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Width = 6.160017!
        '
        'TextBox_工事種別_工事種別_新築
        '
        Me.TextBox_工事種別_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_工事種別_新築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_新築.Left = 2.055173!
        Me.TextBox_工事種別_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_工事種別_新築.Name = "TextBox_工事種別_工事種別_新築"
        Me.TextBox_工事種別_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_工事種別_新築.Top = 2.010859!
        Me.TextBox_工事種別_工事種別_新築.Width = 0.18!
        '
        'TextBox_工事種別_工事種別_大規模の修繕
        '
        Me.TextBox_工事種別_工事種別_大規模の修繕.CanGrow = False
        Me.TextBox_工事種別_工事種別_大規模の修繕.Height = 0.18!
        Me.TextBox_工事種別_工事種別_大規模の修繕.Left = 2.055174!
        Me.TextBox_工事種別_工事種別_大規模の修繕.MultiLine = False
        Me.TextBox_工事種別_工事種別_大規模の修繕.Name = "TextBox_工事種別_工事種別_大規模の修繕"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Text = "□"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Top = 2.190858!
        Me.TextBox_工事種別_工事種別_大規模の修繕.Width = 0.18!
        '
        'TextBox_工事種別_工事種別_増築
        '
        Me.TextBox_工事種別_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_工事種別_増築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_増築.Left = 3.019173!
        Me.TextBox_工事種別_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_工事種別_増築.Name = "TextBox_工事種別_工事種別_増築"
        Me.TextBox_工事種別_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_工事種別_増築.Top = 2.010859!
        Me.TextBox_工事種別_工事種別_増築.Width = 0.18!
        '
        'TextBox_工事種別_工事種別_大規模の模様替
        '
        Me.TextBox_工事種別_工事種別_大規模の模様替.CanGrow = False
        Me.TextBox_工事種別_工事種別_大規模の模様替.Height = 0.18!
        Me.TextBox_工事種別_工事種別_大規模の模様替.Left = 3.461175!
        Me.TextBox_工事種別_工事種別_大規模の模様替.MultiLine = False
        Me.TextBox_工事種別_工事種別_大規模の模様替.Name = "TextBox_工事種別_工事種別_大規模の模様替"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Text = "□"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Top = 2.190858!
        Me.TextBox_工事種別_工事種別_大規模の模様替.Width = 0.18!
        '
        'TextBox_工事種別_工事種別_改築
        '
        Me.TextBox_工事種別_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_工事種別_改築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_改築.Left = 3.983173!
        Me.TextBox_工事種別_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_工事種別_改築.Name = "TextBox_工事種別_工事種別_改築"
        Me.TextBox_工事種別_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_工事種別_改築.Top = 2.010859!
        Me.TextBox_工事種別_工事種別_改築.Width = 0.18!
        '
        'TextBox_工事種別_工事種別_移転
        '
        Me.TextBox_工事種別_工事種別_移転.CanGrow = False
        Me.TextBox_工事種別_工事種別_移転.Height = 0.1800001!
        Me.TextBox_工事種別_工事種別_移転.Left = 4.947173!
        Me.TextBox_工事種別_工事種別_移転.MultiLine = False
        Me.TextBox_工事種別_工事種別_移転.Name = "TextBox_工事種別_工事種別_移転"
        Me.TextBox_工事種別_工事種別_移転.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_移転.Text = "□"
        Me.TextBox_工事種別_工事種別_移転.Top = 2.010859!
        Me.TextBox_工事種別_工事種別_移転.Width = 0.1799998!
        '
        'TextBox_工事種別_工事種別_建築設備の設置
        '
        Me.TextBox_工事種別_工事種別_建築設備の設置.CanGrow = False
        Me.TextBox_工事種別_工事種別_建築設備の設置.Height = 0.18!
        Me.TextBox_工事種別_工事種別_建築設備の設置.Left = 4.947174!
        Me.TextBox_工事種別_工事種別_建築設備の設置.MultiLine = False
        Me.TextBox_工事種別_工事種別_建築設備の設置.Name = "TextBox_工事種別_工事種別_建築設備の設置"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Text = "□"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Top = 2.190858!
        Me.TextBox_工事種別_工事種別_建築設備の設置.Width = 0.18!
        '
        'TextBox_工事種別_検査の特例に係る認証番号
        '
        Me.TextBox_工事種別_検査の特例に係る認証番号.CanGrow = False
        Me.TextBox_工事種別_検査の特例に係る認証番号.DataField = "工事種別/検査の特例に係る認証番号"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Height = 0.18!
        Me.TextBox_工事種別_検査の特例に係る認証番号.Left = 5.39!
        Me.TextBox_工事種別_検査の特例に係る認証番号.MultiLine = False
        Me.TextBox_工事種別_検査の特例に係る認証番号.Name = "TextBox_工事種別_検査の特例に係る認証番号"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Text = Nothing
        Me.TextBox_工事種別_検査の特例に係る認証番号.Top = 2.371!
        Me.TextBox_工事種別_検査の特例に係る認証番号.Width = 2.0!
        '
        'TextBox_工事種別_建築物の区分
        '
        Me.TextBox_工事種別_建築物の区分.CanGrow = False
        Me.TextBox_工事種別_建築物の区分.DataField = "工事種別/建築物の区分"
        Me.TextBox_工事種別_建築物の区分.Height = 0.18!
        Me.TextBox_工事種別_建築物の区分.Left = 5.515173!
        Me.TextBox_工事種別_建築物の区分.MultiLine = False
        Me.TextBox_工事種別_建築物の区分.Name = "TextBox_工事種別_建築物の区分"
        Me.TextBox_工事種別_建築物の区分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_建築物の区分.Text = Nothing
        Me.TextBox_工事種別_建築物の区分.Top = 1.830858!
        Me.TextBox_工事種別_建築物の区分.Width = 1.338583!
        '
        'TextBox_確認済証番号
        '
        Me.TextBox_確認済証番号.CanGrow = False
        Me.TextBox_確認済証番号.DataField = "確認済証番号"
        Me.TextBox_確認済証番号.Height = 0.18!
        Me.TextBox_確認済証番号.Left = 2.283465!
        Me.TextBox_確認済証番号.MultiLine = False
        Me.TextBox_確認済証番号.Name = "TextBox_確認済証番号"
        Me.TextBox_確認済証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証番号.Text = Nothing
        Me.TextBox_確認済証番号.Top = 2.726827!
        Me.TextBox_確認済証番号.Width = 4.380001!
        '
        'TextBox_確認済証交付年月日
        '
        Me.TextBox_確認済証交付年月日.CanGrow = False
        Me.TextBox_確認済証交付年月日.Height = 0.18!
        Me.TextBox_確認済証交付年月日.Left = 2.283465!
        Me.TextBox_確認済証交付年月日.MultiLine = False
        Me.TextBox_確認済証交付年月日.Name = "TextBox_確認済証交付年月日"
        Me.TextBox_確認済証交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付年月日.Text = Nothing
        Me.TextBox_確認済証交付年月日.Top = 3.144969!
        Me.TextBox_確認済証交付年月日.Width = 1.692914!
        '
        'TextBox_確認済証交付者
        '
        Me.TextBox_確認済証交付者.CanGrow = False
        Me.TextBox_確認済証交付者.DataField = "確認済証交付者"
        Me.TextBox_確認済証交付者.Height = 0.2870001!
        Me.TextBox_確認済証交付者.Left = 2.283465!
        Me.TextBox_確認済証交付者.Name = "TextBox_確認済証交付者"
        Me.TextBox_確認済証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付者.Text = Nothing
        Me.TextBox_確認済証交付者.Top = 3.511866!
        Me.TextBox_確認済証交付者.Width = 5.618111!
        '
        'TextBox_工事着手年月日
        '
        Me.TextBox_工事着手年月日.CanGrow = False
        Me.TextBox_工事着手年月日.Height = 0.18!
        Me.TextBox_工事着手年月日.Left = 2.283465!
        Me.TextBox_工事着手年月日.MultiLine = False
        Me.TextBox_工事着手年月日.Name = "TextBox_工事着手年月日"
        Me.TextBox_工事着手年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事着手年月日.Text = Nothing
        Me.TextBox_工事着手年月日.Top = 3.988827!
        Me.TextBox_工事着手年月日.Width = 1.692914!
        '
        'TextBox_工事完了年月日
        '
        Me.TextBox_工事完了年月日.CanGrow = False
        Me.TextBox_工事完了年月日.Height = 0.18!
        Me.TextBox_工事完了年月日.Left = 2.283465!
        Me.TextBox_工事完了年月日.MultiLine = False
        Me.TextBox_工事完了年月日.Name = "TextBox_工事完了年月日"
        Me.TextBox_工事完了年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事完了年月日.Text = Nothing
        Me.TextBox_工事完了年月日.Top = 4.387827!
        Me.TextBox_工事完了年月日.Width = 1.692914!
        '
        'TextBox_検査対象床面積
        '
        Me.TextBox_検査対象床面積.CanGrow = False
        Me.TextBox_検査対象床面積.DataField = "検査対象床面積"
        Me.TextBox_検査対象床面積.Height = 0.18!
        Me.TextBox_検査対象床面積.Left = 2.283465!
        Me.TextBox_検査対象床面積.MultiLine = False
        Me.TextBox_検査対象床面積.Name = "TextBox_検査対象床面積"
        Me.TextBox_検査対象床面積.OutputFormat = resources.GetString("TextBox_検査対象床面積.OutputFormat")
        Me.TextBox_検査対象床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査対象床面積.Text = Nothing
        Me.TextBox_検査対象床面積.Top = 4.754969!
        Me.TextBox_検査対象床面積.Width = 1.692914!
        '
        'TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類
        '
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.CanGrow = False
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.DataField = "確認以降の軽微な変更の概要/変更された設計図書の種類"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Height = 0.4!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Left = 1.543921!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Name = "TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Text = Nothing
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Top = 7.037606!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Width = 6.329921!
        '
        'TextBox_確認以降の軽微な変更の概要_変更の概要
        '
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.CanGrow = False
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.DataField = "確認以降の軽微な変更の概要/変更の概要"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Height = 1.082677!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Left = 1.544047!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Name = "TextBox_確認以降の軽微な変更の概要_変更の概要"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Text = Nothing
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Top = 7.665654!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Width = 6.33!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考"
        Me.TextBox_備考.Height = 0.4!
        Me.TextBox_備考.Left = 1.544078!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 9.04604!
        Me.TextBox_備考.Width = 6.33!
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
        '完了検査申請書_第3面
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
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_1_交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_1_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_1_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_1_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_1_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_2_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_2_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_2_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_検査経過_検査経過_2_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_1_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_2_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_2_交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_2_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_1_中間検査合格証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_1_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査経過_検査経過_2_中間検査合格証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の修繕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の模様替, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_移転, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_建築設備の設置, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_検査の特例に係る認証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_建築物の区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事着手年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事完了年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査対象床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更の概要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
