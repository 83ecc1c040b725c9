Namespace Reports
Partial Public Class 中間検査申請書_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(中間検査申請書_第3面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_工事種別_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.TextBox_工事種別_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_移転 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_建築設備の設置 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_大規模の修繕 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_工事種別_大規模の模様替 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事種別_建築物の区分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事種別_検査の特例に係る認証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認済証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事着手年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事完了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程_検査対象床面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_特定工程_特定工程工事終了年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.TextBox_工事種別_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_移転, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_建築設備の設置, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の修繕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の模様替, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_住居表示, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_建築物の区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事種別_検査の特例に係る認証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事着手年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程_検査対象床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更の概要, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程_特定工程工事終了年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'Detail
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.TextBox_工事種別_工事種別_新築, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Line2, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.TextBox_工事種別_工事種別_増築, Me.TextBox_工事種別_工事種別_改築, Me.TextBox_工事種別_工事種別_移転, Me.TextBox_工事種別_工事種別_建築設備の設置, Me.TextBox_工事種別_工事種別_大規模の修繕, Me.TextBox_工事種別_工事種別_大規模の模様替, Me.Line3, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Line4, Me.Label18, Me.Line5, Me.Label19, Me.Line6, Me.Label20, Me.Line7, Me.Label21, Me.Line8, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Line9, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Line10, Me.Label31, Me.Label32, Me.Label33, Me.Line11, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Line12, Me.TextBox_建築場所_設置場所又は築造場所_地名地番, Me.TextBox_建築場所_設置場所又は築造場所_住居表示, Me.Label38, Me.Label39, Me.TextBox_工事種別_建築物の区分, Me.TextBox_工事種別_検査の特例に係る認証番号, Me.TextBox_確認済証番号, Me.TextBox_確認済証交付年月日, Me.TextBox_確認済証交付者, Me.TextBox_工事着手年月日, Me.TextBox_工事完了予定年月日, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日, Me.TextBox_特定工程_特定工程, Me.TextBox_特定工程_検査対象床面積, Me.Label42, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1, Me.Label45, Me.Label46, Me.Label47, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2, Me.Label50, Me.Label51, Me.Label52, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1, Me.Label55, Me.Label56, Me.Label57, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2, Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2, Me.Label60, Me.Label61, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程, Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日, Me.Label62, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, Me.Label64, Me.Label65, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, Me.Label67, Me.Label68, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1, Me.Label70, Me.Label71, Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2, Me.Label73, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数, Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程, Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, Me.TextBox_確認以降の軽微な変更の概要_変更の概要, Me.TextBox_備考, Me.Line13, Me.TextBox_特定工程_特定工程工事終了年月日, Me.PageBreak1, Me.Line14})
        Me.Detail.Height = 11.81102!
        Me.Detail.Name = "Detail"
        'Line1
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
        'TextBox_工事種別_工事種別_新築
        Me.TextBox_工事種別_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_工事種別_新築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_新築.Left = 2.055001!
        Me.TextBox_工事種別_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_工事種別_新築.Name = "TextBox_工事種別_工事種別_新築"
        Me.TextBox_工事種別_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_工事種別_新築.Top = 1.987811!
        Me.TextBox_工事種別_工事種別_新築.Width = 0.18!
        'Label1
        Me.Label1.Height = 0.18!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第三面）"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 8.291!
        'Label2
        Me.Label2.Height = 0.18!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.7350001!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【ｲ.地名地番】"
        Me.Label2.Top = 0.772!
        Me.Label2.Width = 0.9790001!
        'Label3
        Me.Label3.Height = 0.18!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.591!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label3.Text = "申請する工事の概要"
        Me.Label3.Top = 0.36!
        Me.Label3.Width = 1.583!
        'Label4
        Me.Label4.Height = 0.18!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5905512!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label4.Text = "【1.建築場所、設置場所又は築造場所】"
        Me.Label4.Top = 0.592126!
        Me.Label4.Width = 2.427!
        'Label5
        Me.Label5.Height = 0.18!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7350006!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.住居表示】"
        Me.Label5.Top = 1.183811!
        Me.Label5.Width = 0.979!
        'Line2
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905517!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.528811!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905517!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.528811!
        Me.Line2.Y2 = 1.528811!
        'Label6
        Me.Label6.Height = 0.18!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.5905517!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label6.Text = "【2.工事種別】"
        Me.Label6.Top = 1.627811!
        Me.Label6.Width = 1.219!
        'Label7
        Me.Label7.Height = 0.18!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7350005!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ｲ.建築基準法施行令第１０条各号に掲げる建築物の区分】"
        Me.Label7.Top = 1.807811!
        Me.Label7.Width = 4.15!
        'Label8
        Me.Label8.Height = 0.18!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7350005!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "【ﾛ.工事種別】"
        Me.Label8.Top = 1.987811!
        Me.Label8.Width = 0.979!
        'Label9
        Me.Label9.Height = 0.18!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7350005!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾊ.建築基準法第６８条の２０第２項の検査の特例に係る認証番号】"
        Me.Label9.Top = 2.347811!
        Me.Label9.Width = 4.15!
        'TextBox_工事種別_工事種別_増築
        Me.TextBox_工事種別_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_工事種別_増築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_増築.Left = 3.019001!
        Me.TextBox_工事種別_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_工事種別_増築.Name = "TextBox_工事種別_工事種別_増築"
        Me.TextBox_工事種別_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_工事種別_増築.Top = 1.987811!
        Me.TextBox_工事種別_工事種別_増築.Width = 0.18!
        'TextBox_工事種別_工事種別_改築
        Me.TextBox_工事種別_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_工事種別_改築.Height = 0.18!
        Me.TextBox_工事種別_工事種別_改築.Left = 3.983001!
        Me.TextBox_工事種別_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_工事種別_改築.Name = "TextBox_工事種別_工事種別_改築"
        Me.TextBox_工事種別_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_工事種別_改築.Top = 1.987811!
        Me.TextBox_工事種別_工事種別_改築.Width = 0.18!
        'TextBox_工事種別_工事種別_移転
        Me.TextBox_工事種別_工事種別_移転.CanGrow = False
        Me.TextBox_工事種別_工事種別_移転.Height = 0.18!
        Me.TextBox_工事種別_工事種別_移転.Left = 4.947001!
        Me.TextBox_工事種別_工事種別_移転.MultiLine = False
        Me.TextBox_工事種別_工事種別_移転.Name = "TextBox_工事種別_工事種別_移転"
        Me.TextBox_工事種別_工事種別_移転.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_移転.Text = "□"
        Me.TextBox_工事種別_工事種別_移転.Top = 1.987811!
        Me.TextBox_工事種別_工事種別_移転.Width = 0.18!
        'TextBox_工事種別_工事種別_建築設備の設置
        Me.TextBox_工事種別_工事種別_建築設備の設置.CanGrow = False
        Me.TextBox_工事種別_工事種別_建築設備の設置.Height = 0.18!
        Me.TextBox_工事種別_工事種別_建築設備の設置.Left = 4.947001!
        Me.TextBox_工事種別_工事種別_建築設備の設置.MultiLine = False
        Me.TextBox_工事種別_工事種別_建築設備の設置.Name = "TextBox_工事種別_工事種別_建築設備の設置"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Text = "□"
        Me.TextBox_工事種別_工事種別_建築設備の設置.Top = 2.167811!
        Me.TextBox_工事種別_工事種別_建築設備の設置.Width = 0.18!
        'TextBox_工事種別_工事種別_大規模の修繕
        Me.TextBox_工事種別_工事種別_大規模の修繕.CanGrow = False
        Me.TextBox_工事種別_工事種別_大規模の修繕.Height = 0.18!
        Me.TextBox_工事種別_工事種別_大規模の修繕.Left = 2.055001!
        Me.TextBox_工事種別_工事種別_大規模の修繕.MultiLine = False
        Me.TextBox_工事種別_工事種別_大規模の修繕.Name = "TextBox_工事種別_工事種別_大規模の修繕"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Text = "□"
        Me.TextBox_工事種別_工事種別_大規模の修繕.Top = 2.167811!
        Me.TextBox_工事種別_工事種別_大規模の修繕.Width = 0.18!
        'TextBox_工事種別_工事種別_大規模の模様替
        Me.TextBox_工事種別_工事種別_大規模の模様替.CanGrow = False
        Me.TextBox_工事種別_工事種別_大規模の模様替.Height = 0.18!
        Me.TextBox_工事種別_工事種別_大規模の模様替.Left = 3.461003!
        Me.TextBox_工事種別_工事種別_大規模の模様替.MultiLine = False
        Me.TextBox_工事種別_工事種別_大規模の模様替.Name = "TextBox_工事種別_工事種別_大規模の模様替"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Text = "□"
        Me.TextBox_工事種別_工事種別_大規模の模様替.Top = 2.167811!
        Me.TextBox_工事種別_工事種別_大規模の模様替.Width = 0.18!
        'Line3
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5905517!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.580812!
        Me.Line3.Width = 7.283464!
        Me.Line3.X1 = 0.5905517!
        Me.Line3.X2 = 7.874016!
        Me.Line3.Y1 = 2.580812!
        Me.Line3.Y2 = 2.580812!
        'Label10
        Me.Label10.Height = 0.18!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.5905517!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label10.Text = "【3.確認済証番号】"
        Me.Label10.Top = 2.703812!
        Me.Label10.Width = 1.823!
        'Label11
        Me.Label11.Height = 0.18!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.127!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label11.Text = "移転"
        Me.Label11.Top = 1.987811!
        Me.Label11.Width = 0.7839999!
        'Label12
        Me.Label12.Height = 0.18!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.163001!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "改築"
        Me.Label12.Top = 1.987811!
        Me.Label12.Width = 0.784!
        'Label13
        Me.Label13.Height = 0.18!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.199!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "増築"
        Me.Label13.Top = 1.987811!
        Me.Label13.Width = 0.784!
        'Label14
        Me.Label14.Height = 0.18!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.235!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "新築"
        Me.Label14.Top = 1.987811!
        Me.Label14.Width = 0.784!
        'Label15
        Me.Label15.Height = 0.18!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.127!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "建築設備の設置"
        Me.Label15.Top = 2.167811!
        Me.Label15.Width = 1.107!
        'Label16
        Me.Label16.Height = 0.18!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.641001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label16.Text = "大規模の模様替"
        Me.Label16.Top = 2.167811!
        Me.Label16.Width = 1.107!
        'Label17
        Me.Label17.Height = 0.18!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.235!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "大規模の修繕"
        Me.Label17.Top = 2.167811!
        Me.Label17.Width = 1.107!
        'Line4
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.5905517!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.996811!
        Me.Line4.Width = 7.283464!
        Me.Line4.X1 = 0.5905517!
        Me.Line4.X2 = 7.874016!
        Me.Line4.Y1 = 2.996811!
        Me.Line4.Y2 = 2.996811!
        'Label18
        Me.Label18.Height = 0.18!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.591!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label18.Text = "【4.確認済証交付年月日】"
        Me.Label18.Top = 3.132!
        Me.Label18.Width = 1.823!
        'Line5
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.5905517!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.413811!
        Me.Line5.Width = 7.283464!
        Me.Line5.X1 = 0.5905517!
        Me.Line5.X2 = 7.874016!
        Me.Line5.Y1 = 3.413811!
        Me.Line5.Y2 = 3.413811!
        'Label19
        Me.Label19.Height = 0.18!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5905517!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label19.Text = "【5.確認済証交付者】"
        Me.Label19.Top = 3.498961!
        Me.Label19.Width = 1.823!
        'Line6
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.5905517!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.840811!
        Me.Line6.Width = 7.283464!
        Me.Line6.X1 = 0.5905517!
        Me.Line6.X2 = 7.874016!
        Me.Line6.Y1 = 3.840811!
        Me.Line6.Y2 = 3.840811!
        'Label20
        Me.Label20.Height = 0.18!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.5905517!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label20.Text = "【6.工事着手年月日】"
        Me.Label20.Top = 3.966311!
        Me.Label20.Width = 1.823!
        'Line7
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5905517!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.247811!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5905517!
        Me.Line7.X2 = 7.874016!
        Me.Line7.Y1 = 4.247811!
        Me.Line7.Y2 = 4.247811!
        'Label21
        Me.Label21.Height = 0.18!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.5905517!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label21.Text = "【7.工事完了予定年月日】"
        Me.Label21.Top = 4.365312!
        Me.Label21.Width = 1.823!
        'Line8
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.5905517!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.654812!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5905517!
        Me.Line8.X2 = 7.874016!
        Me.Line8.Y1 = 4.654812!
        Me.Line8.Y2 = 4.654812!
        'Label22
        Me.Label22.Height = 0.18!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.5905517!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label22.Text = "【8.特定工程】"
        Me.Label22.Top = 4.816313!
        Me.Label22.Width = 1.823!
        'Label23
        Me.Label23.Height = 0.18!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.6520007!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = "【ｲ.特定工程】"
        Me.Label23.Top = 4.996311!
        Me.Label23.Width = 1.760204!
        'Label24
        Me.Label24.Height = 0.18!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.6520007!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "【ﾛ.特定工程工事終了（予定）年月日】"
        Me.Label24.Top = 5.290552!
        Me.Label24.Width = 2.480315!
        'Label25
        Me.Label25.Height = 0.18!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.6520009!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "【ﾊ.検査対象床面積】"
        Me.Label25.Top = 5.471553!
        Me.Label25.Width = 2.480315!
        'Line9
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.5905517!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 5.707553!
        Me.Line9.Width = 7.283464!
        Me.Line9.X1 = 0.5905517!
        Me.Line9.X2 = 7.874016!
        Me.Line9.Y1 = 5.707553!
        Me.Line9.Y2 = 5.707553!
        'Label26
        Me.Label26.Height = 0.18!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.5905517!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label26.Text = "【9.今回申請以前の中間検査】"
        Me.Label26.Top = 5.801051!
        Me.Label26.Width = 2.01!
        'Label27
        Me.Label27.Height = 0.18!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.6520009!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label27.Text = "【ｲ.特定工程】"
        Me.Label27.Top = 5.981053!
        Me.Label27.Width = 0.979!
        'Label28
        Me.Label28.Height = 0.18!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.6519685!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "【ﾛ.中間検査合格証交付者】"
        Me.Label28.Top = 6.458268!
        Me.Label28.Width = 1.77!
        'Label29
        Me.Label29.Height = 0.18!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.6519685!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "【ﾊ.中間検査合格証番号】"
        Me.Label29.Top = 6.825985!
        Me.Label29.Width = 1.77!
        'Label30
        Me.Label30.Height = 0.18!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.6519685!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "【ﾆ.交付年月日】"
        Me.Label30.Top = 7.092914!
        Me.Label30.Width = 1.77!
        'Line10
        Me.Line10.Height = 0!
        Me.Line10.Left = 0.5905197!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 7.361979!
        Me.Line10.Width = 7.283464!
        Me.Line10.X1 = 0.5905197!
        Me.Line10.X2 = 7.873984!
        Me.Line10.Y1 = 7.361979!
        Me.Line10.Y2 = 7.361979!
        'Label31
        Me.Label31.Height = 0.18!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.5905197!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label31.Text = "【10.今回申請以降の中間検査】"
        Me.Label31.Top = 7.446977!
        Me.Label31.Width = 2.125!
        'Label32
        Me.Label32.Height = 0.18!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.651969!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "【ｲ.特定工程】"
        Me.Label32.Top = 7.626976!
        Me.Label32.Width = 0.979!
        'Label33
        Me.Label33.Height = 0.18!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.6519685!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label33.Text = "【ﾛ.特定工程工事終了予定年月日】"
        Me.Label33.Top = 8.133072!
        Me.Label33.Width = 1.946818!
        'Line11
        Me.Line11.Height = 0!
        Me.Line11.Left = 0.5905512!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 8.403543!
        Me.Line11.Width = 7.283463!
        Me.Line11.X1 = 0.5905512!
        Me.Line11.X2 = 7.874015!
        Me.Line11.Y1 = 8.403543!
        Me.Line11.Y2 = 8.403543!
        'Label34
        Me.Label34.Height = 0.18!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.5905512!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label34.Text = "【11.確認以降の軽微な変更の概要】"
        Me.Label34.Top = 8.720867!
        Me.Label34.Width = 2.427!
        'Label35
        Me.Label35.Height = 0.18!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.652!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ｲ.変更された設計図書の種類】"
        Me.Label35.Top = 8.900864!
        Me.Label35.Width = 2.187!
        'Label36
        Me.Label36.Height = 0.18!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.6519685!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾛ.変更の概要】"
        Me.Label36.Top = 9.525198!
        Me.Label36.Width = 1.403!
        'Label37
        Me.Label37.Height = 0.18!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.5905512!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set:" & _
            " 128"
        Me.Label37.Text = "【12.備考】"
        Me.Label37.Top = 10.92283!
        Me.Label37.Width = 1.219!
        'Line12
        Me.Line12.Height = 0!
        Me.Line12.Left = 0.5905512!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 10.85785!
        Me.Line12.Width = 7.283463!
        Me.Line12.X1 = 0.5905512!
        Me.Line12.X2 = 7.874015!
        Me.Line12.Y1 = 10.85785!
        Me.Line12.Y2 = 10.85785!
        'TextBox_建築場所_設置場所又は築造場所_地名地番
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.CanGrow = False
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Height = 0.4118111!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Left = 1.631102!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Name = "TextBox_建築場所_設置場所又は築造場所_地名地番"
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Text = Nothing
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Top = 0.7720473!
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Width = 6.242914!
        'TextBox_建築場所_設置場所又は築造場所_住居表示
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.CanGrow = False
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Height = 0.2660002!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Left = 1.631102!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Name = "TextBox_建築場所_設置場所又は築造場所_住居表示"
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Text = Nothing
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Top = 1.183858!
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Width = 6.242914!
        'Label38
        Me.Label38.Height = 0.18!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.335001!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "第"
        Me.Label38.Top = 1.807811!
        Me.Label38.Width = 0.18!
        'Label39
        Me.Label39.Height = 0.18!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 6.851575!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "号"
        Me.Label39.Top = 1.807874!
        Me.Label39.Width = 0.18!
        'TextBox_工事種別_建築物の区分
        Me.TextBox_工事種別_建築物の区分.CanGrow = False
        Me.TextBox_工事種別_建築物の区分.DataField = "工事種別/建築物の区分"
        Me.TextBox_工事種別_建築物の区分.Height = 0.18!
        Me.TextBox_工事種別_建築物の区分.Left = 5.515!
        Me.TextBox_工事種別_建築物の区分.MultiLine = False
        Me.TextBox_工事種別_建築物の区分.Name = "TextBox_工事種別_建築物の区分"
        Me.TextBox_工事種別_建築物の区分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_工事種別_建築物の区分.Text = Nothing
        Me.TextBox_工事種別_建築物の区分.Top = 1.807811!
        Me.TextBox_工事種別_建築物の区分.Width = 1.338583!
        'TextBox_工事種別_検査の特例に係る認証番号
        Me.TextBox_工事種別_検査の特例に係る認証番号.CanGrow = False
        Me.TextBox_工事種別_検査の特例に係る認証番号.DataField = "工事種別/検査の特例に係る認証番号"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Height = 0.18!
        Me.TextBox_工事種別_検査の特例に係る認証番号.Left = 5.335!
        Me.TextBox_工事種別_検査の特例に係る認証番号.MultiLine = False
        Me.TextBox_工事種別_検査の特例に係る認証番号.Name = "TextBox_工事種別_検査の特例に係る認証番号"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_工事種別_検査の特例に係る認証番号.Text = Nothing
        Me.TextBox_工事種別_検査の特例に係る認証番号.Top = 2.348!
        Me.TextBox_工事種別_検査の特例に係る認証番号.Width = 2.055!
        'TextBox_確認済証番号
        Me.TextBox_確認済証番号.CanGrow = False
        Me.TextBox_確認済証番号.DataField = "確認済証番号"
        Me.TextBox_確認済証番号.Height = 0.18!
        Me.TextBox_確認済証番号.Left = 2.179921!
        Me.TextBox_確認済証番号.MultiLine = False
        Me.TextBox_確認済証番号.Name = "TextBox_確認済証番号"
        Me.TextBox_確認済証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; " & _
            "ddo-char-set: 128"
        Me.TextBox_確認済証番号.Text = Nothing
        Me.TextBox_確認済証番号.Top = 2.703685!
        Me.TextBox_確認済証番号.Width = 5.694095!
        'TextBox_確認済証交付年月日
        Me.TextBox_確認済証交付年月日.CanGrow = False
        Me.TextBox_確認済証交付年月日.Height = 0.18!
        Me.TextBox_確認済証交付年月日.Left = 2.180369!
        Me.TextBox_確認済証交付年月日.MultiLine = False
        Me.TextBox_確認済証交付年月日.Name = "TextBox_確認済証交付年月日"
        Me.TextBox_確認済証交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付年月日.Text = Nothing
        Me.TextBox_確認済証交付年月日.Top = 3.132!
        Me.TextBox_確認済証交付年月日.Width = 1.695001!
        'TextBox_確認済証交付者
        Me.TextBox_確認済証交付者.CanGrow = False
        Me.TextBox_確認済証交付者.DataField = "確認済証交付者"
        Me.TextBox_確認済証交付者.Height = 0.2660002!
        Me.TextBox_確認済証交付者.Left = 2.179921!
        Me.TextBox_確認済証交付者.Name = "TextBox_確認済証交付者"
        Me.TextBox_確認済証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認済証交付者.Text = Nothing
        Me.TextBox_確認済証交付者.Top = 3.498961!
        Me.TextBox_確認済証交付者.Width = 5.694095!
        'TextBox_工事着手年月日
        Me.TextBox_工事着手年月日.CanGrow = False
        Me.TextBox_工事着手年月日.Height = 0.18!
        Me.TextBox_工事着手年月日.Left = 2.179921!
        Me.TextBox_工事着手年月日.MultiLine = False
        Me.TextBox_工事着手年月日.Name = "TextBox_工事着手年月日"
        Me.TextBox_工事着手年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事着手年月日.Text = Nothing
        Me.TextBox_工事着手年月日.Top = 3.965811!
        Me.TextBox_工事着手年月日.Width = 1.695001!
        'TextBox_工事完了予定年月日
        Me.TextBox_工事完了予定年月日.CanGrow = False
        Me.TextBox_工事完了予定年月日.Height = 0.18!
        Me.TextBox_工事完了予定年月日.Left = 2.179921!
        Me.TextBox_工事完了予定年月日.MultiLine = False
        Me.TextBox_工事完了予定年月日.Name = "TextBox_工事完了予定年月日"
        Me.TextBox_工事完了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事完了予定年月日.Text = Nothing
        Me.TextBox_工事完了予定年月日.Top = 4.364812!
        Me.TextBox_工事完了予定年月日.Width = 1.695001!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Height = 0.18!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Left = 2.779134!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.MultiLine = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middl" & _
            "e; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Top = 7.09252!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Width = 2.196!
        'TextBox_特定工程_特定工程
        Me.TextBox_特定工程_特定工程.CanGrow = False
        Me.TextBox_特定工程_特定工程.DataField = "特定工程/特定工程"
        Me.TextBox_特定工程_特定工程.Height = 0.2598425!
        Me.TextBox_特定工程_特定工程.Left = 2.172047!
        Me.TextBox_特定工程_特定工程.Name = "TextBox_特定工程_特定工程"
        Me.TextBox_特定工程_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 12" & _
            "8; ddo-wrap-mode: inherit"
        Me.TextBox_特定工程_特定工程.Text = Nothing
        Me.TextBox_特定工程_特定工程.Top = 4.996311!
        Me.TextBox_特定工程_特定工程.Width = 5.701969!
        'TextBox_特定工程_検査対象床面積
        Me.TextBox_特定工程_検査対象床面積.CanGrow = False
        Me.TextBox_特定工程_検査対象床面積.DataField = "特定工程/検査対象床面積"
        Me.TextBox_特定工程_検査対象床面積.Height = 0.18!
        Me.TextBox_特定工程_検査対象床面積.Left = 3.043307!
        Me.TextBox_特定工程_検査対象床面積.MultiLine = False
        Me.TextBox_特定工程_検査対象床面積.Name = "TextBox_特定工程_検査対象床面積"
        Me.TextBox_特定工程_検査対象床面積.OutputFormat = resources.GetString("TextBox_特定工程_検査対象床面積.OutputFormat")
        Me.TextBox_特定工程_検査対象床面積.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_特定工程_検査対象床面積.Text = Nothing
        Me.TextBox_特定工程_検査対象床面積.Top = 5.471052!
        Me.TextBox_特定工程_検査対象床面積.Width = 1.653543!
        'Label42
        Me.Label42.Height = 0.18!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 2.599!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label42.Text = "（"
        Me.Label42.Top = 5.800553!
        Me.Label42.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Height = 0.480315!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Left = 2.599!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Text = "（"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Top = 5.980551!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1.Width = 0.1799213!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Height = 0.3622047!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Left = 2.598968!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Text = "（"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Top = 6.458268!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1.Width = 0.18!
        'Label45
        Me.Label45.Height = 0.2204724!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.598968!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label45.Text = "（"
        Me.Label45.Top = 6.825485!
        Me.Label45.Width = 0.18!
        'Label46
        Me.Label46.Height = 0.18!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 2.598968!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label46.Text = "（"
        Me.Label46.Top = 7.092413!
        Me.Label46.Width = 0.18!
        'Label47
        Me.Label47.Height = 0.18!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.975!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label47.Text = "）"
        Me.Label47.Top = 5.800553!
        Me.Label47.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Height = 0.480315!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Left = 4.975!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Text = "）"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Top = 5.980551!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Height = 0.3622047!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Left = 4.974968!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Text = "）"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Top = 6.458268!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2.Width = 0.18!
        'Label50
        Me.Label50.Height = 0.2204724!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.974968!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label50.Text = "）"
        Me.Label50.Top = 6.825485!
        Me.Label50.Width = 0.18!
        'Label51
        Me.Label51.Height = 0.18!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 4.974968!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label51.Text = "）"
        Me.Label51.Top = 7.092413!
        Me.Label51.Width = 0.18!
        'Label52
        Me.Label52.Height = 0.18!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 5.155002!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label52.Text = "（"
        Me.Label52.Top = 5.800552!
        Me.Label52.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Height = 0.480315!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Left = 5.155002!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Text = "（"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Top = 5.980551!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Height = 0.3622047!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Left = 5.15497!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Text = "（"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Top = 6.458267!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1.Width = 0.18!
        'Label55
        Me.Label55.Height = 0.2204724!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.15497!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label55.Text = "（"
        Me.Label55.Top = 6.825484!
        Me.Label55.Width = 0.18!
        'Label56
        Me.Label56.Height = 0.18!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.15497!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label56.Text = "（"
        Me.Label56.Top = 7.092412!
        Me.Label56.Width = 0.18!
        'Label57
        Me.Label57.Height = 0.18!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 7.531001!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label57.Text = "）"
        Me.Label57.Top = 5.800552!
        Me.Label57.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Height = 0.480315!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Left = 7.531001!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Text = "）"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Top = 5.980551!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2.Width = 0.18!
        'Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Height = 0.3622047!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.HyperLink = Nothing
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Left = 7.530969!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Name = "Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Text = "）"
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Top = 6.458267!
        Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2.Width = 0.18!
        'Label60
        Me.Label60.Height = 0.2204724!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 7.530969!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label60.Text = "）"
        Me.Label60.Top = 6.825484!
        Me.Label60.Width = 0.18!
        'Label61
        Me.Label61.Height = 0.18!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 7.530969!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label61.Text = "）"
        Me.Label61.Top = 7.092412!
        Me.Label61.Width = 0.18!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Height = 0.18!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Left = 2.779001!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.MultiLine = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.OutputFormat = resources.GetString("TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.OutputFormat")
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: mid" & _
            "dle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Top = 5.801051!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Width = 2.196!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Height = 0.18!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Left = 5.335001!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.MultiLine = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.OutputFormat = resources.GetString("TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.OutputFormat")
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: mid" & _
            "dle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Top = 5.800553!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Width = 2.196!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Height = 0.18!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Left = 5.334969!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.MultiLine = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle" & _
            "; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Top = 7.092413!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Width = 2.196!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Height = 0.480315!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Left = 5.335001!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Top = 5.980551!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Width = 2.196063!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Height = 0.3622047!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Left = 5.334969!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Top = 6.458268!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Width = 2.196063!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Height = 0.2204724!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Left = 2.778969!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.OutputFormat = resources.GetString("TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.OutputFormat")
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle" & _
            "; white-space: inherit; ddo-char-set: 128; ddo-wrap-mode: char-wrap"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Top = 6.825985!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Width = 2.196063!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Height = 0.3622047!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Left = 2.778969!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Top = 6.457269!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Width = 2.196063!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.CanGrow = False
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Height = 0.480315!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Left = 2.779001!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Top = 5.981053!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Width = 2.196063!
        'TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Height = 0.2204724!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Left = 5.334969!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Name = "TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.OutputFormat = resources.GetString("TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.OutputFormat")
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle" & _
            "; white-space: inherit; ddo-char-set: 128; ddo-wrap-mode: char-wrap"
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Text = Nothing
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Top = 6.825485!
        Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Width = 2.196063!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Height = 0.18!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Left = 2.778969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.MultiLine = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle" & _
            "; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Top = 8.133572!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Width = 2.196!
        'Label62
        Me.Label62.Height = 0.18!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 2.598968!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label62.Text = "（"
        Me.Label62.Top = 7.446977!
        Me.Label62.Width = 0.18!
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Left = 2.598968!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Text = "（"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Top = 7.626976!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1.Width = 0.18!
        'Label64
        Me.Label64.Height = 0.18!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.598968!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label64.Text = "（"
        Me.Label64.Top = 8.133072!
        Me.Label64.Width = 0.18!
        'Label65
        Me.Label65.Height = 0.18!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 4.974967!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label65.Text = "）"
        Me.Label65.Top = 7.446977!
        Me.Label65.Width = 0.18!
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Left = 4.974967!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Text = "）"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Top = 7.626976!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2.Width = 0.18!
        'Label67
        Me.Label67.Height = 0.18!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 4.974966!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label67.Text = "）"
        Me.Label67.Top = 8.133072!
        Me.Label67.Width = 0.18!
        'Label68
        Me.Label68.Height = 0.18!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 5.15497!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label68.Text = "（"
        Me.Label68.Top = 7.446977!
        Me.Label68.Width = 0.18!
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Left = 5.15497!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Text = "（"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Top = 7.626976!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1.Width = 0.18!
        'Label70
        Me.Label70.Height = 0.18!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.15497!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label70.Text = "（"
        Me.Label70.Top = 8.133072!
        Me.Label70.Width = 0.18!
        'Label71
        Me.Label71.Height = 0.18!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 7.530969!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label71.Text = "）"
        Me.Label71.Top = 7.447476!
        Me.Label71.Width = 0.18!
        'Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Height = 0.480315!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.HyperLink = Nothing
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Left = 7.530969!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Name = "Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 1" & _
            "28"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Text = "）"
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Top = 7.627474!
        Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2.Width = 0.18!
        'Label73
        Me.Label73.Height = 0.18!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 7.530969!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 12" & _
            "8"
        Me.Label73.Text = "）"
        Me.Label73.Top = 8.133572!
        Me.Label73.Width = 0.18!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Height = 0.18!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Left = 5.334969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.MultiLine = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle" & _
            "; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Top = 8.133072!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Width = 2.196!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Height = 0.18!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Left = 5.334969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.MultiLine = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.OutputFormat = resources.GetString("TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.OutputFormat")
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: mid" & _
            "dle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Top = 7.446977!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Width = 2.196!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Height = 0.480315!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Left = 2.778969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Top = 7.626976!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Width = 2.196063!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Height = 0.18!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Left = 2.778969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.MultiLine = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.OutputFormat = resources.GetString("TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.OutputFormat")
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: mid" & _
            "dle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Top = 7.447477!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Width = 2.196!
        'TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.CanGrow = False
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Height = 0.480315!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Left = 5.334969!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Name = "TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; white-space: inh" & _
            "erit; ddo-char-set: 128"
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Text = Nothing
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Top = 7.626976!
        Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Width = 2.196063!
        'TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.CanGrow = False
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.DataField = "確認以降の軽微な変更の概要/変更された設計図書の種類"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Height = 0.4!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Left = 1.524016!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Name = "TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 12" & _
            "8"
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Text = Nothing
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Top = 9.083466!
        Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類.Width = 6.329921!
        'TextBox_確認以降の軽微な変更の概要_変更の概要
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.CanGrow = False
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.DataField = "確認以降の軽微な変更の概要/変更の概要"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Height = 1.082677!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Left = 1.524016!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Name = "TextBox_確認以降の軽微な変更の概要_変更の概要"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Text = Nothing
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Top = 9.701183!
        Me.TextBox_確認以降の軽微な変更の概要_変更の概要.Width = 6.329921!
        'TextBox_備考
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考"
        Me.TextBox_備考.Height = 0.4!
        Me.TextBox_備考.Left = 1.524031!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 11.10328!
        Me.TextBox_備考.Width = 6.33!
        'Line13
        Me.Line13.Height = 0!
        Me.Line13.Left = 0.5905512!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 11.5563!
        Me.Line13.Width = 7.283463!
        Me.Line13.X1 = 0.5905512!
        Me.Line13.X2 = 7.874015!
        Me.Line13.Y1 = 11.5563!
        Me.Line13.Y2 = 11.5563!
        'TextBox_特定工程_特定工程工事終了年月日
        Me.TextBox_特定工程_特定工程工事終了年月日.CanGrow = False
        Me.TextBox_特定工程_特定工程工事終了年月日.DataField = "特定工程/特定工程工事終了年月日"
        Me.TextBox_特定工程_特定工程工事終了年月日.Height = 0.18!
        Me.TextBox_特定工程_特定工程工事終了年月日.Left = 3.043307!
        Me.TextBox_特定工程_特定工程工事終了年月日.MultiLine = False
        Me.TextBox_特定工程_特定工程工事終了年月日.Name = "TextBox_特定工程_特定工程工事終了年月日"
        Me.TextBox_特定工程_特定工程工事終了年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_特定工程_特定工程工事終了年月日.Text = Nothing
        Me.TextBox_特定工程_特定工程工事終了年月日.Top = 5.290053!
        Me.TextBox_特定工程_特定工程工事終了年月日.Width = 1.653543!
        'PageBreak1
        Me.PageBreak1.Height = 0.01!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.0!, 0.01!)
        Me.PageBreak1.Top = 8.560238!
        Me.PageBreak1.Width = 6.0!
        'Line14
        Me.Line14.Height = 0!
        Me.Line14.Left = 0.5905507!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 8.643864!
        Me.Line14.Width = 7.283464!
        Me.Line14.X1 = 0.5905507!
        Me.Line14.X2 = 7.874015!
        Me.Line14.Y1 = 8.643864!
        Me.Line14.Y2 = 8.643864!
        'PageHeader
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        'Shape3
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        'PageFooter
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        'Shape4
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '中間検査申請書_第3面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_工事種別_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_移転, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_建築設備の設置, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の修繕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_工事種別_大規模の模様替, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築場所_設置場所又は築造場所_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_建築物の区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_検査の特例に係る認証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事着手年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程_検査対象床面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更された設計図書の種類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認以降の軽微な変更の概要_変更の概要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程_特定工程工事終了年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
