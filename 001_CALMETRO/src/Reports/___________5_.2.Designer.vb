Namespace Reports
Partial Public Class 確認申請書_建築物_第5面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第5面))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label_用途別床面積_括弧10_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧7_3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧10_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧7_2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧10_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧7_5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧10_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line_用途別床面積 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_備考 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_備考 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途別床面積_用途の区分1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_柱の小径 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_横架材間の垂直距離 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_階の高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_居室の天井の高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧7_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧10_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途別床面積_用途の区分7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_用途の区分10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_具体的な用途の名称10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_用途別床面積_括弧7_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧9_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧7_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧10_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_用途別床面積_括弧8_1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_用途別床面積_床面積1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_用途別床面積_床面積10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_その他必要な事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_柱の小径, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_横架材間の垂直距離, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_階の高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_居室の天井の高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_用途の区分10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧9_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_用途別床面積_括弧8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_用途別床面積_床面積10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label58, Me.Shape3})
        Me.PageHeader.Height = 0.5520834!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label58
        '
        Me.Label58.Height = 0.154!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.0!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; ddo-char-set: 128"
        Me.Label58.Text = "（第五面）"
        Me.Label58.Top = 0.3937008!
        Me.Label58.Width = 8.27!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label_用途別床面積_括弧10_3, Me.Label_用途別床面積_括弧9_3, Me.Label_用途別床面積_括弧8_3, Me.Label_用途別床面積_括弧7_3, Me.Label_用途別床面積_括弧10_2, Me.Label_用途別床面積_括弧9_2, Me.Label_用途別床面積_括弧8_2, Me.Label_用途別床面積_括弧7_2, Me.Label_用途別床面積_括弧10_5, Me.Label_用途別床面積_括弧9_5, Me.Label_用途別床面積_括弧8_5, Me.Label_用途別床面積_括弧7_5, Me.Label_用途別床面積_括弧10_4, Me.Label64, Me.Label33, Me.Label32, Me.Label30, Me.Label31, Me.Label29, Me.Label28, Me.Label27, Me.Line1, Me.Line2, Me.Line3, Me.Label5, Me.Line4, Me.Label6, Me.Line5, Me.Label7, Me.Line6, Me.Label8, Me.Line7, Me.Label9, Me.Label10, Me.Label11, Me.Line_用途別床面積, Me.Label_その他必要な事項, Me.Label_備考, Me.Line_その他必要な事項, Me.Line_備考, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label34, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.TextBox_用途別床面積_用途の区分1, Me.TextBox_用途別床面積_用途の区分2, Me.TextBox_用途別床面積_用途の区分3, Me.TextBox_用途別床面積_用途の区分4, Me.TextBox_用途別床面積_用途の区分5, Me.TextBox_用途別床面積_用途の区分6, Me.TextBox_用途別床面積_具体的な用途の名称1, Me.TextBox_用途別床面積_具体的な用途の名称2, Me.TextBox_用途別床面積_具体的な用途の名称3, Me.TextBox_用途別床面積_具体的な用途の名称4, Me.TextBox_用途別床面積_具体的な用途の名称5, Me.TextBox_用途別床面積_具体的な用途の名称6, Me.TextBox_柱の小径, Me.TextBox_横架材間の垂直距離, Me.TextBox_階の高さ, Me.TextBox_その他必要な事項, Me.TextBox_備考, Me.Label57, Me.Label59, Me.Label60, Me.TextBox_居室の天井の高さ, Me.Label1, Me.Label3, Me.Label4, Me.Label61, Me.Label62, Me.Label63, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.Label40, Me.Label41, Me.TextBox1, Me.TextBox2, Me.Label2, Me.Label42, Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有, Me.Label191, Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無, Me.Label192, Me.Label_用途別床面積_括弧7_6, Me.Label_用途別床面積_括弧8_6, Me.Label_用途別床面積_括弧9_6, Me.Label_用途別床面積_括弧10_6, Me.TextBox_用途別床面積_用途の区分7, Me.TextBox_用途別床面積_用途の区分8, Me.TextBox_用途別床面積_用途の区分9, Me.TextBox_用途別床面積_用途の区分10, Me.TextBox_用途別床面積_具体的な用途の名称7, Me.TextBox_用途別床面積_具体的な用途の名称8, Me.TextBox_用途別床面積_具体的な用途の名称9, Me.TextBox_用途別床面積_具体的な用途の名称10, Me.Label_用途別床面積_括弧7_4, Me.Label_用途別床面積_括弧8_4, Me.Label_用途別床面積_括弧9_4, Me.Label_用途別床面積_括弧9_1, Me.Label_用途別床面積_括弧7_1, Me.Label_用途別床面積_括弧10_1, Me.Label_用途別床面積_括弧8_1, Me.Label49, Me.TextBox_用途別床面積_床面積1, Me.TextBox_用途別床面積_床面積2, Me.TextBox_用途別床面積_床面積3, Me.TextBox_用途別床面積_床面積4, Me.TextBox_用途別床面積_床面積5, Me.TextBox_用途別床面積_床面積6, Me.TextBox_用途別床面積_床面積7, Me.TextBox_用途別床面積_床面積8, Me.TextBox_用途別床面積_床面積9, Me.TextBox_用途別床面積_床面積10})
        Me.Detail.Height = 6.299212!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label_用途別床面積_括弧10_3
        '
        Me.Label_用途別床面積_括弧10_3.Height = 0.154!
        Me.Label_用途別床面積_括弧10_3.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_3.Left = 1.673622!
        Me.Label_用途別床面積_括弧10_3.Name = "Label_用途別床面積_括弧10_3"
        Me.Label_用途別床面積_括弧10_3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧10_3.Text = "（"
        Me.Label_用途別床面積_括弧10_3.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_3.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧9_3
        '
        Me.Label_用途別床面積_括弧9_3.Height = 0.154!
        Me.Label_用途別床面積_括弧9_3.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_3.Left = 1.673622!
        Me.Label_用途別床面積_括弧9_3.Name = "Label_用途別床面積_括弧9_3"
        Me.Label_用途別床面積_括弧9_3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧9_3.Text = "（"
        Me.Label_用途別床面積_括弧9_3.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_3.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧8_3
        '
        Me.Label_用途別床面積_括弧8_3.Height = 0.154!
        Me.Label_用途別床面積_括弧8_3.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_3.Left = 1.673622!
        Me.Label_用途別床面積_括弧8_3.Name = "Label_用途別床面積_括弧8_3"
        Me.Label_用途別床面積_括弧8_3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧8_3.Text = "（"
        Me.Label_用途別床面積_括弧8_3.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_3.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧7_3
        '
        Me.Label_用途別床面積_括弧7_3.Height = 0.154!
        Me.Label_用途別床面積_括弧7_3.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_3.Left = 1.673622!
        Me.Label_用途別床面積_括弧7_3.Name = "Label_用途別床面積_括弧7_3"
        Me.Label_用途別床面積_括弧7_3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧7_3.Text = "（"
        Me.Label_用途別床面積_括弧7_3.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_3.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧10_2
        '
        Me.Label_用途別床面積_括弧10_2.Height = 0.154!
        Me.Label_用途別床面積_括弧10_2.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_2.Left = 1.673063!
        Me.Label_用途別床面積_括弧10_2.Name = "Label_用途別床面積_括弧10_2"
        Me.Label_用途別床面積_括弧10_2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧10_2.Text = "）"
        Me.Label_用途別床面積_括弧10_2.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_2.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧9_2
        '
        Me.Label_用途別床面積_括弧9_2.Height = 0.154!
        Me.Label_用途別床面積_括弧9_2.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_2.Left = 1.673063!
        Me.Label_用途別床面積_括弧9_2.Name = "Label_用途別床面積_括弧9_2"
        Me.Label_用途別床面積_括弧9_2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧9_2.Text = "）"
        Me.Label_用途別床面積_括弧9_2.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_2.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧8_2
        '
        Me.Label_用途別床面積_括弧8_2.Height = 0.154!
        Me.Label_用途別床面積_括弧8_2.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_2.Left = 1.673063!
        Me.Label_用途別床面積_括弧8_2.Name = "Label_用途別床面積_括弧8_2"
        Me.Label_用途別床面積_括弧8_2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧8_2.Text = "）"
        Me.Label_用途別床面積_括弧8_2.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_2.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧7_2
        '
        Me.Label_用途別床面積_括弧7_2.Height = 0.154!
        Me.Label_用途別床面積_括弧7_2.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_2.Left = 1.673063!
        Me.Label_用途別床面積_括弧7_2.Name = "Label_用途別床面積_括弧7_2"
        Me.Label_用途別床面積_括弧7_2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧7_2.Text = "）"
        Me.Label_用途別床面積_括弧7_2.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_2.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧10_5
        '
        Me.Label_用途別床面積_括弧10_5.Height = 0.154!
        Me.Label_用途別床面積_括弧10_5.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_5.Left = 6.592127!
        Me.Label_用途別床面積_括弧10_5.Name = "Label_用途別床面積_括弧10_5"
        Me.Label_用途別床面積_括弧10_5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧10_5.Text = "（"
        Me.Label_用途別床面積_括弧10_5.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_5.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧9_5
        '
        Me.Label_用途別床面積_括弧9_5.Height = 0.154!
        Me.Label_用途別床面積_括弧9_5.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_5.Left = 6.592127!
        Me.Label_用途別床面積_括弧9_5.Name = "Label_用途別床面積_括弧9_5"
        Me.Label_用途別床面積_括弧9_5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧9_5.Text = "（"
        Me.Label_用途別床面積_括弧9_5.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_5.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧8_5
        '
        Me.Label_用途別床面積_括弧8_5.Height = 0.154!
        Me.Label_用途別床面積_括弧8_5.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_5.Left = 6.592127!
        Me.Label_用途別床面積_括弧8_5.Name = "Label_用途別床面積_括弧8_5"
        Me.Label_用途別床面積_括弧8_5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧8_5.Text = "（"
        Me.Label_用途別床面積_括弧8_5.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_5.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧7_5
        '
        Me.Label_用途別床面積_括弧7_5.Height = 0.154!
        Me.Label_用途別床面積_括弧7_5.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_5.Left = 6.592127!
        Me.Label_用途別床面積_括弧7_5.Name = "Label_用途別床面積_括弧7_5"
        Me.Label_用途別床面積_括弧7_5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧7_5.Text = "（"
        Me.Label_用途別床面積_括弧7_5.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_5.Width = 0.1880007!
        '
        'Label_用途別床面積_括弧10_4
        '
        Me.Label_用途別床面積_括弧10_4.Height = 0.154!
        Me.Label_用途別床面積_括弧10_4.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_4.Left = 6.592127!
        Me.Label_用途別床面積_括弧10_4.Name = "Label_用途別床面積_括弧10_4"
        Me.Label_用途別床面積_括弧10_4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧10_4.Text = "）"
        Me.Label_用途別床面積_括弧10_4.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_4.Width = 0.09400035!
        '
        'Label64
        '
        Me.Label64.Height = 0.1543309!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 6.592292!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label64.Text = "（"
        Me.Label64.Top = 2.389!
        Me.Label64.Width = 0.1880007!
        '
        'Label33
        '
        Me.Label33.Height = 0.154!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.673622!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label33.Text = "（"
        Me.Label33.Top = 3.709013!
        Me.Label33.Width = 0.1880007!
        '
        'Label32
        '
        Me.Label32.Height = 0.154!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 1.673622!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label32.Text = "（"
        Me.Label32.Top = 3.482769!
        Me.Label32.Width = 0.1880007!
        '
        'Label30
        '
        Me.Label30.Height = 0.154!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.673622!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label30.Text = "（"
        Me.Label30.Top = 3.24784!
        Me.Label30.Width = 0.1880007!
        '
        'Label31
        '
        Me.Label31.Height = 0.154!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 1.673622!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label31.Text = "（"
        Me.Label31.Top = 3.018659!
        Me.Label31.Width = 0.1880007!
        '
        'Label29
        '
        Me.Label29.Height = 0.154!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.673622!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label29.Text = "（"
        Me.Label29.Top = 2.792415!
        Me.Label29.Width = 0.1880007!
        '
        'Label28
        '
        Me.Label28.Height = 0.154!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.673787!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label28.Text = "（"
        Me.Label28.Top = 2.562999!
        Me.Label28.Width = 0.1880007!
        '
        'Label27
        '
        Me.Label27.Height = 0.154!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 1.673622!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label27.Text = "（"
        Me.Label27.Top = 2.388977!
        Me.Label27.Width = 0.1880007!
        '
        'Line1
        '
        Me.Line1.Height = 7.869303E-05!
        Me.Line1.Left = 0.591!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2!
        Me.Line1.Width = 7.283465!
        Me.Line1.X1 = 0.591!
        Me.Line1.X2 = 7.874465!
        Me.Line1.Y1 = 0.2!
        Me.Line1.Y2 = 0.2000787!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.591!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.46!
        Me.Line2.Width = 7.283465!
        Me.Line2.X1 = 0.591!
        Me.Line2.X2 = 7.874465!
        Me.Line2.Y1 = 0.46!
        Me.Line2.Y2 = 0.46!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.591!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.72!
        Me.Line3.Width = 7.283465!
        Me.Line3.X1 = 0.591!
        Me.Line3.X2 = 7.874465!
        Me.Line3.Y1 = 0.72!
        Me.Line3.Y2 = 0.72!
        '
        'Label5
        '
        Me.Label5.Height = 0.154!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.591!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label5.Text = "【3.柱の小径】"
        Me.Label5.Top = 0.7799993!
        Me.Label5.Width = 1.177!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.591!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.9799994!
        Me.Line4.Width = 7.283465!
        Me.Line4.X1 = 0.591!
        Me.Line4.X2 = 7.874465!
        Me.Line4.Y1 = 0.9799994!
        Me.Line4.Y2 = 0.9799994!
        '
        'Label6
        '
        Me.Label6.Height = 0.154!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.591!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label6.Text = "【4.横架材間の垂直距離】"
        Me.Label6.Top = 1.04!
        Me.Label6.Width = 1.549!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.591!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.24!
        Me.Line5.Width = 7.283465!
        Me.Line5.X1 = 0.591!
        Me.Line5.X2 = 7.874465!
        Me.Line5.Y1 = 1.24!
        Me.Line5.Y2 = 1.24!
        '
        'Label7
        '
        Me.Label7.Height = 0.154!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.591!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label7.Text = "【5.階の高さ】"
        Me.Label7.Top = 1.3!
        Me.Label7.Width = 1.083!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.591!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.5!
        Me.Line6.Width = 7.283465!
        Me.Line6.X1 = 0.591!
        Me.Line6.X2 = 7.874465!
        Me.Line6.Y1 = 1.5!
        Me.Line6.Y2 = 1.5!
        '
        'Label8
        '
        Me.Label8.Height = 0.154!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.591!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label8.Text = "【6.天井】"
        Me.Label8.Top = 1.552!
        Me.Label8.Width = 1.549!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.591!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.163!
        Me.Line7.Width = 7.283465!
        Me.Line7.X1 = 0.591!
        Me.Line7.X2 = 7.874465!
        Me.Line7.Y1 = 2.163!
        Me.Line7.Y2 = 2.163!
        '
        'Label9
        '
        Me.Label9.Height = 0.154!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.591!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label9.Text = "【7.用途別床面積】"
        Me.Label9.Top = 2.215!
        Me.Label9.Width = 1.417!
        '
        'Label10
        '
        Me.Label10.Height = 0.1539999!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.973!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label10.Text = "("
        Me.Label10.Top = 2.389!
        Me.Label10.Width = 0.0935204!
        '
        'Label11
        '
        Me.Label11.Height = 0.154!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.6395354!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label11.Text = "【ｲ.】"
        Me.Label11.Top = 2.562999!
        Me.Label11.Width = 0.4271654!
        '
        'Line_用途別床面積
        '
        Me.Line_用途別床面積.Height = 0.0!
        Me.Line_用途別床面積.Left = 0.5905512!
        Me.Line_用途別床面積.LineWeight = 1.0!
        Me.Line_用途別床面積.Name = "Line_用途別床面積"
        Me.Line_用途別床面積.Top = 4.877953!
        Me.Line_用途別床面積.Width = 7.283465!
        Me.Line_用途別床面積.X1 = 0.5905512!
        Me.Line_用途別床面積.X2 = 7.874017!
        Me.Line_用途別床面積.Y1 = 4.877953!
        Me.Line_用途別床面積.Y2 = 4.877953!
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.Height = 0.154!
        Me.Label_その他必要な事項.HyperLink = Nothing
        Me.Label_その他必要な事項.Left = 0.5905512!
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label_その他必要な事項.Text = "【8.その他必要な事項】"
        Me.Label_その他必要な事項.Top = 4.937792!
        Me.Label_その他必要な事項.Width = 1.5!
        '
        'Label_備考
        '
        Me.Label_備考.Height = 0.154!
        Me.Label_備考.HyperLink = Nothing
        Me.Label_備考.Left = 0.5905512!
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label_備考.Text = "【9.備" & Global.Microsoft.VisualBasic.ChrW(12288) & "考】"
        Me.Label_備考.Top = 5.379134!
        Me.Label_備考.Width = 1.5!
        '
        'Line_その他必要な事項
        '
        Me.Line_その他必要な事項.Height = 0.0!
        Me.Line_その他必要な事項.Left = 0.5905512!
        Me.Line_その他必要な事項.LineWeight = 1.0!
        Me.Line_その他必要な事項.Name = "Line_その他必要な事項"
        Me.Line_その他必要な事項.Top = 5.326134!
        Me.Line_その他必要な事項.Width = 7.283465!
        Me.Line_その他必要な事項.X1 = 0.5905512!
        Me.Line_その他必要な事項.X2 = 7.874017!
        Me.Line_その他必要な事項.Y1 = 5.326134!
        Me.Line_その他必要な事項.Y2 = 5.326134!
        '
        'Line_備考
        '
        Me.Line_備考.Height = 0.0!
        Me.Line_備考.Left = 0.5905512!
        Me.Line_備考.LineWeight = 1.0!
        Me.Line_備考.Name = "Line_備考"
        Me.Line_備考.Top = 6.080316!
        Me.Line_備考.Width = 7.283465!
        Me.Line_備考.X1 = 0.5905512!
        Me.Line_備考.X2 = 7.874017!
        Me.Line_備考.Y1 = 6.080316!
        Me.Line_備考.Y2 = 6.080316!
        '
        'Label12
        '
        Me.Label12.Height = 0.154!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.6395518!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label12.Text = "【ﾛ.】 "
        Me.Label12.Top = 2.792415!
        Me.Label12.Width = 0.426985!
        '
        'Label13
        '
        Me.Label13.Height = 0.154!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.6395518!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label13.Text = "【ﾆ.】"
        Me.Label13.Top = 3.24784!
        Me.Label13.Width = 0.426985!
        '
        'Label14
        '
        Me.Label14.Height = 0.154!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.6395518!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label14.Text = "【ﾍ.】"
        Me.Label14.Top = 3.709013!
        Me.Label14.Width = 0.426985!
        '
        'Label15
        '
        Me.Label15.Height = 0.154!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.6395518!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label15.Text = "【ﾊ.】"
        Me.Label15.Top = 3.018659!
        Me.Label15.Width = 0.426985!
        '
        'Label16
        '
        Me.Label16.Height = 0.154!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.6395518!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label16.Text = "【ﾎ.】"
        Me.Label16.Top = 3.482769!
        Me.Label16.Width = 0.426985!
        '
        'Label19
        '
        Me.Label19.Height = 0.154!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.066702!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label19.Text = "用途の区分"
        Me.Label19.Top = 2.389007!
        Me.Label19.Width = 0.6070862!
        '
        'Label20
        '
        Me.Label20.Height = 0.154!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.673228!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label20.Text = "）"
        Me.Label20.Top = 2.388977!
        Me.Label20.Width = 0.09400034!
        '
        'Label21
        '
        Me.Label21.Height = 0.154!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.673228!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label21.Text = "）"
        Me.Label21.Top = 2.562999!
        Me.Label21.Width = 0.09400035!
        '
        'Label22
        '
        Me.Label22.Height = 0.154!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 1.673063!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label22.Text = "）"
        Me.Label22.Top = 3.24784!
        Me.Label22.Width = 0.09400035!
        '
        'Label23
        '
        Me.Label23.Height = 0.154!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.673063!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label23.Text = "）"
        Me.Label23.Top = 2.792415!
        Me.Label23.Width = 0.09400035!
        '
        'Label24
        '
        Me.Label24.Height = 0.154!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.673063!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label24.Text = "）"
        Me.Label24.Top = 3.018659!
        Me.Label24.Width = 0.09400035!
        '
        'Label25
        '
        Me.Label25.Height = 0.154!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.673063!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label25.Text = "）"
        Me.Label25.Top = 3.482769!
        Me.Label25.Width = 0.09400035!
        '
        'Label26
        '
        Me.Label26.Height = 0.154!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.673063!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label26.Text = "）"
        Me.Label26.Top = 3.709013!
        Me.Label26.Width = 0.09400035!
        '
        'Label34
        '
        Me.Label34.Height = 0.154!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 1.828513!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label34.Text = "具体的な用途の名称"
        Me.Label34.Top = 2.389!
        Me.Label34.Width = 4.755118!
        '
        'Label50
        '
        Me.Label50.Height = 0.154!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 7.780087!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label50.Text = "）"
        Me.Label50.Top = 2.389!
        Me.Label50.Width = 0.09400035!
        '
        'Label51
        '
        Me.Label51.Height = 0.154!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 7.780087!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label51.Text = "）"
        Me.Label51.Top = 2.562999!
        Me.Label51.Width = 0.09400035!
        '
        'Label52
        '
        Me.Label52.Height = 0.154!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 7.779922!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label52.Text = "）"
        Me.Label52.Top = 2.792415!
        Me.Label52.Width = 0.09400035!
        '
        'Label53
        '
        Me.Label53.Height = 0.154!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 7.779922!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label53.Text = "）"
        Me.Label53.Top = 3.018659!
        Me.Label53.Width = 0.09400035!
        '
        'Label54
        '
        Me.Label54.Height = 0.154!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 7.779922!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label54.Text = "）"
        Me.Label54.Top = 3.24784!
        Me.Label54.Width = 0.09400035!
        '
        'Label55
        '
        Me.Label55.Height = 0.154!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 7.779922!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label55.Text = "）"
        Me.Label55.Top = 3.482769!
        Me.Label55.Width = 0.09400035!
        '
        'Label56
        '
        Me.Label56.Height = 0.154!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 7.779922!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label56.Text = "）"
        Me.Label56.Top = 3.709013!
        Me.Label56.Width = 0.09400035!
        '
        'TextBox_用途別床面積_用途の区分1
        '
        Me.TextBox_用途別床面積_用途の区分1.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分1.DataField = "用途別床面積/用途の区分1"
        Me.TextBox_用途別床面積_用途の区分1.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分1.Left = 1.066702!
        Me.TextBox_用途別床面積_用途の区分1.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分1.Name = "TextBox_用途別床面積_用途の区分1"
        Me.TextBox_用途別床面積_用途の区分1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分1.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分1.Top = 2.562999!
        Me.TextBox_用途別床面積_用途の区分1.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分2
        '
        Me.TextBox_用途別床面積_用途の区分2.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分2.DataField = "用途別床面積/用途の区分2"
        Me.TextBox_用途別床面積_用途の区分2.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分2.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分2.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分2.Name = "TextBox_用途別床面積_用途の区分2"
        Me.TextBox_用途別床面積_用途の区分2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分2.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分2.Top = 2.792415!
        Me.TextBox_用途別床面積_用途の区分2.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分3
        '
        Me.TextBox_用途別床面積_用途の区分3.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分3.DataField = "用途別床面積/用途の区分3"
        Me.TextBox_用途別床面積_用途の区分3.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分3.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分3.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分3.Name = "TextBox_用途別床面積_用途の区分3"
        Me.TextBox_用途別床面積_用途の区分3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分3.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分3.Top = 3.018659!
        Me.TextBox_用途別床面積_用途の区分3.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分4
        '
        Me.TextBox_用途別床面積_用途の区分4.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分4.DataField = "用途別床面積/用途の区分4"
        Me.TextBox_用途別床面積_用途の区分4.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分4.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分4.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分4.Name = "TextBox_用途別床面積_用途の区分4"
        Me.TextBox_用途別床面積_用途の区分4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分4.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分4.Top = 3.24784!
        Me.TextBox_用途別床面積_用途の区分4.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分5
        '
        Me.TextBox_用途別床面積_用途の区分5.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分5.DataField = "用途別床面積/用途の区分5"
        Me.TextBox_用途別床面積_用途の区分5.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分5.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分5.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分5.Name = "TextBox_用途別床面積_用途の区分5"
        Me.TextBox_用途別床面積_用途の区分5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分5.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分5.Top = 3.482769!
        Me.TextBox_用途別床面積_用途の区分5.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分6
        '
        Me.TextBox_用途別床面積_用途の区分6.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分6.DataField = "用途別床面積/用途の区分6"
        Me.TextBox_用途別床面積_用途の区分6.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分6.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分6.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分6.Name = "TextBox_用途別床面積_用途の区分6"
        Me.TextBox_用途別床面積_用途の区分6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分6.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分6.Top = 3.709013!
        Me.TextBox_用途別床面積_用途の区分6.Width = 0.6070862!
        '
        'TextBox_用途別床面積_具体的な用途の名称1
        '
        Me.TextBox_用途別床面積_具体的な用途の名称1.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称1.DataField = "用途別床面積/具体的な用途の名称1"
        Me.TextBox_用途別床面積_具体的な用途の名称1.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称1.Left = 1.828513!
        Me.TextBox_用途別床面積_具体的な用途の名称1.Name = "TextBox_用途別床面積_具体的な用途の名称1"
        Me.TextBox_用途別床面積_具体的な用途の名称1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称1.Top = 2.562999!
        Me.TextBox_用途別床面積_具体的な用途の名称1.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称2
        '
        Me.TextBox_用途別床面積_具体的な用途の名称2.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称2.DataField = "用途別床面積/具体的な用途の名称2"
        Me.TextBox_用途別床面積_具体的な用途の名称2.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称2.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称2.Name = "TextBox_用途別床面積_具体的な用途の名称2"
        Me.TextBox_用途別床面積_具体的な用途の名称2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称2.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称2.Top = 2.792415!
        Me.TextBox_用途別床面積_具体的な用途の名称2.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称3
        '
        Me.TextBox_用途別床面積_具体的な用途の名称3.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称3.DataField = "用途別床面積/具体的な用途の名称3"
        Me.TextBox_用途別床面積_具体的な用途の名称3.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称3.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称3.Name = "TextBox_用途別床面積_具体的な用途の名称3"
        Me.TextBox_用途別床面積_具体的な用途の名称3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称3.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称3.Top = 3.018659!
        Me.TextBox_用途別床面積_具体的な用途の名称3.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称4
        '
        Me.TextBox_用途別床面積_具体的な用途の名称4.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称4.DataField = "用途別床面積/具体的な用途の名称4"
        Me.TextBox_用途別床面積_具体的な用途の名称4.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称4.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称4.Name = "TextBox_用途別床面積_具体的な用途の名称4"
        Me.TextBox_用途別床面積_具体的な用途の名称4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称4.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称4.Top = 3.24784!
        Me.TextBox_用途別床面積_具体的な用途の名称4.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称5
        '
        Me.TextBox_用途別床面積_具体的な用途の名称5.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称5.DataField = "用途別床面積/具体的な用途の名称5"
        Me.TextBox_用途別床面積_具体的な用途の名称5.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称5.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称5.Name = "TextBox_用途別床面積_具体的な用途の名称5"
        Me.TextBox_用途別床面積_具体的な用途の名称5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称5.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称5.Top = 3.482769!
        Me.TextBox_用途別床面積_具体的な用途の名称5.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称6
        '
        Me.TextBox_用途別床面積_具体的な用途の名称6.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称6.DataField = "用途別床面積/具体的な用途の名称6"
        Me.TextBox_用途別床面積_具体的な用途の名称6.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称6.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称6.Name = "TextBox_用途別床面積_具体的な用途の名称6"
        Me.TextBox_用途別床面積_具体的な用途の名称6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称6.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称6.Top = 3.709013!
        Me.TextBox_用途別床面積_具体的な用途の名称6.Width = 4.755118!
        '
        'TextBox_柱の小径
        '
        Me.TextBox_柱の小径.CanGrow = False
        Me.TextBox_柱の小径.DataField = "柱の小径"
        Me.TextBox_柱の小径.Height = 0.154!
        Me.TextBox_柱の小径.Left = 2.753449!
        Me.TextBox_柱の小径.MultiLine = False
        Me.TextBox_柱の小径.Name = "TextBox_柱の小径"
        Me.TextBox_柱の小径.OutputFormat = resources.GetString("TextBox_柱の小径.OutputFormat")
        Me.TextBox_柱の小径.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_柱の小径.Text = Nothing
        Me.TextBox_柱の小径.Top = 0.78026!
        Me.TextBox_柱の小径.Width = 1.125!
        '
        'TextBox_横架材間の垂直距離
        '
        Me.TextBox_横架材間の垂直距離.CanGrow = False
        Me.TextBox_横架材間の垂直距離.DataField = "横架材間の垂直距離"
        Me.TextBox_横架材間の垂直距離.Height = 0.154!
        Me.TextBox_横架材間の垂直距離.Left = 2.753449!
        Me.TextBox_横架材間の垂直距離.MultiLine = False
        Me.TextBox_横架材間の垂直距離.Name = "TextBox_横架材間の垂直距離"
        Me.TextBox_横架材間の垂直距離.OutputFormat = resources.GetString("TextBox_横架材間の垂直距離.OutputFormat")
        Me.TextBox_横架材間の垂直距離.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_横架材間の垂直距離.Text = Nothing
        Me.TextBox_横架材間の垂直距離.Top = 1.04!
        Me.TextBox_横架材間の垂直距離.Width = 1.125!
        '
        'TextBox_階の高さ
        '
        Me.TextBox_階の高さ.CanGrow = False
        Me.TextBox_階の高さ.DataField = "階の高さ"
        Me.TextBox_階の高さ.Height = 0.154!
        Me.TextBox_階の高さ.Left = 2.753449!
        Me.TextBox_階の高さ.MultiLine = False
        Me.TextBox_階の高さ.Name = "TextBox_階の高さ"
        Me.TextBox_階の高さ.OutputFormat = resources.GetString("TextBox_階の高さ.OutputFormat")
        Me.TextBox_階の高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_階の高さ.Text = Nothing
        Me.TextBox_階の高さ.Top = 1.3!
        Me.TextBox_階の高さ.Width = 1.125!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.DataField = "その他必要な事項"
        Me.TextBox_その他必要な事項.Height = 0.3500001!
        Me.TextBox_その他必要な事項.Left = 2.205513!
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 4.937792!
        Me.TextBox_その他必要な事項.Width = 5.668504!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 0.6730003!
        Me.TextBox_備考.Left = 2.205513!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; white-space: inherit; ddo-char-set: 12" & _
    "8"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 5.379049!
        Me.TextBox_備考.Width = 5.668504!
        '
        'Label57
        '
        Me.Label57.Height = 0.154!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.591!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label57.Text = "【2.階】"
        Me.Label57.Top = 0.5199999!
        Me.Label57.Width = 1.0!
        '
        'Label59
        '
        Me.Label59.Height = 0.154!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.5914488!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label59.Text = "建築物の階別概要"
        Me.Label59.Top = 0.046!
        Me.Label59.Width = 1.5!
        '
        'Label60
        '
        Me.Label60.Height = 0.154!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.591!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ ゴシック; font-size: 8.085pt; font-weight: normal; ddo-char-set:" & _
    " 128"
        Me.Label60.Text = "【1.番" & Global.Microsoft.VisualBasic.ChrW(12288) & "号】"
        Me.Label60.Top = 0.252047!
        Me.Label60.Width = 1.0!
        '
        'TextBox_居室の天井の高さ
        '
        Me.TextBox_居室の天井の高さ.CanGrow = False
        Me.TextBox_居室の天井の高さ.DataField = "居室の天井の高さ"
        Me.TextBox_居室の天井の高さ.Height = 0.154!
        Me.TextBox_居室の天井の高さ.Left = 2.763!
        Me.TextBox_居室の天井の高さ.MultiLine = False
        Me.TextBox_居室の天井の高さ.Name = "TextBox_居室の天井の高さ"
        Me.TextBox_居室の天井の高さ.OutputFormat = resources.GetString("TextBox_居室の天井の高さ.OutputFormat")
        Me.TextBox_居室の天井の高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_居室の天井の高さ.Text = Nothing
        Me.TextBox_居室の天井の高さ.Top = 1.762!
        Me.TextBox_居室の天井の高さ.Width = 1.125!
        '
        'Label1
        '
        Me.Label1.Height = 0.1543309!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.592292!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label1.Text = "）"
        Me.Label1.Top = 2.389!
        Me.Label1.Width = 0.09400035!
        '
        'Label3
        '
        Me.Label3.Height = 0.154!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.592127!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label3.Text = "）"
        Me.Label3.Top = 2.792415!
        Me.Label3.Width = 0.09400035!
        '
        'Label4
        '
        Me.Label4.Height = 0.154!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.592127!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label4.Text = "）"
        Me.Label4.Top = 3.018659!
        Me.Label4.Width = 0.09400035!
        '
        'Label61
        '
        Me.Label61.Height = 0.154!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 6.592127!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label61.Text = "）"
        Me.Label61.Top = 3.24784!
        Me.Label61.Width = 0.09400035!
        '
        'Label62
        '
        Me.Label62.Height = 0.154!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.592127!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label62.Text = "）"
        Me.Label62.Top = 3.482769!
        Me.Label62.Width = 0.09400035!
        '
        'Label63
        '
        Me.Label63.Height = 0.154!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 6.592127!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label63.Text = "）"
        Me.Label63.Top = 3.709013!
        Me.Label63.Width = 0.09400035!
        '
        'Label65
        '
        Me.Label65.Height = 0.154!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 6.592292!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label65.Text = "（"
        Me.Label65.Top = 2.562999!
        Me.Label65.Width = 0.1880007!
        '
        'Label66
        '
        Me.Label66.Height = 0.154!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 6.592127!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label66.Text = "（"
        Me.Label66.Top = 3.482769!
        Me.Label66.Width = 0.1880007!
        '
        'Label67
        '
        Me.Label67.Height = 0.154!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 6.592127!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label67.Text = "（"
        Me.Label67.Top = 3.018659!
        Me.Label67.Width = 0.1880007!
        '
        'Label68
        '
        Me.Label68.Height = 0.154!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 6.592127!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label68.Text = "（"
        Me.Label68.Top = 2.792415!
        Me.Label68.Width = 0.1880007!
        '
        'Label69
        '
        Me.Label69.Height = 0.154!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.592127!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label69.Text = "（"
        Me.Label69.Top = 3.709013!
        Me.Label69.Width = 0.1880007!
        '
        'Label70
        '
        Me.Label70.Height = 0.154!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 6.592127!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label70.Text = "（"
        Me.Label70.Top = 3.24784!
        Me.Label70.Width = 0.1880007!
        '
        'Label35
        '
        Me.Label35.Height = 0.154!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 6.592292!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label35.Text = "）"
        Me.Label35.Top = 2.562999!
        Me.Label35.Width = 0.09400035!
        '
        'Label36
        '
        Me.Label36.Height = 0.154!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.973!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label36.Text = "（"
        Me.Label36.Top = 2.562999!
        Me.Label36.Width = 0.0935204!
        '
        'Label37
        '
        Me.Label37.Height = 0.154!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.9728351!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label37.Text = "（"
        Me.Label37.Top = 3.482769!
        Me.Label37.Width = 0.0935204!
        '
        'Label38
        '
        Me.Label38.Height = 0.154!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.9728351!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label38.Text = "（"
        Me.Label38.Top = 3.018659!
        Me.Label38.Width = 0.0935204!
        '
        'Label39
        '
        Me.Label39.Height = 0.154!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.9728351!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label39.Text = "（"
        Me.Label39.Top = 2.792415!
        Me.Label39.Width = 0.0935204!
        '
        'Label40
        '
        Me.Label40.Height = 0.154!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.9728351!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label40.Text = "（"
        Me.Label40.Top = 3.709013!
        Me.Label40.Width = 0.0935204!
        '
        'Label41
        '
        Me.Label41.Height = 0.154!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.9728351!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: top;" & _
    " ddo-char-set: 128"
        Me.Label41.Text = "（"
        Me.Label41.Top = 3.24784!
        Me.Label41.Width = 0.0935204!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "階"
        Me.TextBox1.Height = 0.154!
        Me.TextBox1.Left = 1.909449!
        Me.TextBox1.MultiLine = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox1.Text = Nothing
        Me.TextBox1.Top = 0.5202595!
        Me.TextBox1.Width = 1.969488!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "棟番号"
        Me.TextBox2.Height = 0.154!
        Me.TextBox2.Left = 2.753449!
        Me.TextBox2.MultiLine = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; white-space: nowrap;" & _
    " ddo-char-set: 128"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.2519998!
        Me.TextBox2.Width = 0.9060707!
        '
        'Label2
        '
        Me.Label2.Height = 0.154!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.65!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: midd" & _
    "le; ddo-char-set: 128"
        Me.Label2.Text = "【ｲ.居室の天井の高さ】"
        Me.Label2.Top = 1.762!
        Me.Label2.Width = 1.368!
        '
        'Label42
        '
        Me.Label42.Height = 0.154!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.6499609!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: left; vertical-align: midd" & _
    "le; ddo-char-set: 128"
        Me.Label42.Text = "【ﾛ.建築基準法施行令第39条第３項に規定する特定天井】"
        Me.Label42.Top = 1.946238!
        Me.Label42.Width = 3.092039!
        '
        'TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有
        '
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.CanGrow = False
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Height = 0.146!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Left = 3.741961!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.MultiLine = False
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Name = "TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Text = "□"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Top = 1.954238!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有.Width = 0.146!
        '
        'Label191
        '
        Me.Label191.Height = 0.146!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 3.887962!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label191.Text = "有"
        Me.Label191.Top = 1.954238!
        Me.Label191.Width = 0.146!
        '
        'TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無
        '
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.CanGrow = False
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Height = 0.146!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Left = 4.411961!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.MultiLine = False
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Name = "TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Text = "□"
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Top = 1.954238!
        Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無.Width = 0.146!
        '
        'Label192
        '
        Me.Label192.Height = 0.146!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 4.557961!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label192.Text = "無"
        Me.Label192.Top = 1.954238!
        Me.Label192.Width = 0.146!
        '
        'Label_用途別床面積_括弧7_6
        '
        Me.Label_用途別床面積_括弧7_6.Height = 0.154!
        Me.Label_用途別床面積_括弧7_6.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_6.Left = 7.779922!
        Me.Label_用途別床面積_括弧7_6.Name = "Label_用途別床面積_括弧7_6"
        Me.Label_用途別床面積_括弧7_6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧7_6.Text = "）"
        Me.Label_用途別床面積_括弧7_6.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_6.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧8_6
        '
        Me.Label_用途別床面積_括弧8_6.Height = 0.154!
        Me.Label_用途別床面積_括弧8_6.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_6.Left = 7.779922!
        Me.Label_用途別床面積_括弧8_6.Name = "Label_用途別床面積_括弧8_6"
        Me.Label_用途別床面積_括弧8_6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧8_6.Text = "）"
        Me.Label_用途別床面積_括弧8_6.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_6.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧9_6
        '
        Me.Label_用途別床面積_括弧9_6.Height = 0.154!
        Me.Label_用途別床面積_括弧9_6.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_6.Left = 7.779922!
        Me.Label_用途別床面積_括弧9_6.Name = "Label_用途別床面積_括弧9_6"
        Me.Label_用途別床面積_括弧9_6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧9_6.Text = "）"
        Me.Label_用途別床面積_括弧9_6.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_6.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧10_6
        '
        Me.Label_用途別床面積_括弧10_6.Height = 0.154!
        Me.Label_用途別床面積_括弧10_6.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_6.Left = 7.779922!
        Me.Label_用途別床面積_括弧10_6.Name = "Label_用途別床面積_括弧10_6"
        Me.Label_用途別床面積_括弧10_6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧10_6.Text = "）"
        Me.Label_用途別床面積_括弧10_6.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_6.Width = 0.09400035!
        '
        'TextBox_用途別床面積_用途の区分7
        '
        Me.TextBox_用途別床面積_用途の区分7.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分7.DataField = "用途別床面積/用途の区分7"
        Me.TextBox_用途別床面積_用途の区分7.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分7.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分7.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分7.Name = "TextBox_用途別床面積_用途の区分7"
        Me.TextBox_用途別床面積_用途の区分7.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分7.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分7.Top = 3.932479!
        Me.TextBox_用途別床面積_用途の区分7.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分8
        '
        Me.TextBox_用途別床面積_用途の区分8.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分8.DataField = "用途別床面積/用途の区分8"
        Me.TextBox_用途別床面積_用途の区分8.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分8.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分8.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分8.Name = "TextBox_用途別床面積_用途の区分8"
        Me.TextBox_用途別床面積_用途の区分8.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分8.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分8.Top = 4.161661!
        Me.TextBox_用途別床面積_用途の区分8.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分9
        '
        Me.TextBox_用途別床面積_用途の区分9.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分9.DataField = "用途別床面積/用途の区分9"
        Me.TextBox_用途別床面積_用途の区分9.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分9.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分9.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分9.Name = "TextBox_用途別床面積_用途の区分9"
        Me.TextBox_用途別床面積_用途の区分9.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分9.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分9.Top = 4.392654!
        Me.TextBox_用途別床面積_用途の区分9.Width = 0.6070862!
        '
        'TextBox_用途別床面積_用途の区分10
        '
        Me.TextBox_用途別床面積_用途の区分10.CanGrow = False
        Me.TextBox_用途別床面積_用途の区分10.DataField = "用途別床面積/用途の区分10"
        Me.TextBox_用途別床面積_用途の区分10.Height = 0.154!
        Me.TextBox_用途別床面積_用途の区分10.Left = 1.066537!
        Me.TextBox_用途別床面積_用途の区分10.MultiLine = False
        Me.TextBox_用途別床面積_用途の区分10.Name = "TextBox_用途別床面積_用途の区分10"
        Me.TextBox_用途別床面積_用途の区分10.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_用途の区分10.Text = Nothing
        Me.TextBox_用途別床面積_用途の区分10.Top = 4.622835!
        Me.TextBox_用途別床面積_用途の区分10.Width = 0.6070862!
        '
        'TextBox_用途別床面積_具体的な用途の名称7
        '
        Me.TextBox_用途別床面積_具体的な用途の名称7.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称7.DataField = "用途別床面積/具体的な用途の名称7"
        Me.TextBox_用途別床面積_具体的な用途の名称7.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称7.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称7.Name = "TextBox_用途別床面積_具体的な用途の名称7"
        Me.TextBox_用途別床面積_具体的な用途の名称7.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称7.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称7.Top = 3.932479!
        Me.TextBox_用途別床面積_具体的な用途の名称7.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称8
        '
        Me.TextBox_用途別床面積_具体的な用途の名称8.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称8.DataField = "用途別床面積/具体的な用途の名称8"
        Me.TextBox_用途別床面積_具体的な用途の名称8.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称8.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称8.Name = "TextBox_用途別床面積_具体的な用途の名称8"
        Me.TextBox_用途別床面積_具体的な用途の名称8.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称8.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称8.Top = 4.161661!
        Me.TextBox_用途別床面積_具体的な用途の名称8.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称9
        '
        Me.TextBox_用途別床面積_具体的な用途の名称9.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称9.DataField = "用途別床面積/具体的な用途の名称9"
        Me.TextBox_用途別床面積_具体的な用途の名称9.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称9.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称9.Name = "TextBox_用途別床面積_具体的な用途の名称9"
        Me.TextBox_用途別床面積_具体的な用途の名称9.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称9.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称9.Top = 4.392654!
        Me.TextBox_用途別床面積_具体的な用途の名称9.Width = 4.755118!
        '
        'TextBox_用途別床面積_具体的な用途の名称10
        '
        Me.TextBox_用途別床面積_具体的な用途の名称10.CanGrow = False
        Me.TextBox_用途別床面積_具体的な用途の名称10.DataField = "用途別床面積/具体的な用途の名称10"
        Me.TextBox_用途別床面積_具体的な用途の名称10.Height = 0.2244094!
        Me.TextBox_用途別床面積_具体的な用途の名称10.Left = 1.828348!
        Me.TextBox_用途別床面積_具体的な用途の名称10.Name = "TextBox_用途別床面積_具体的な用途の名称10"
        Me.TextBox_用途別床面積_具体的な用途の名称10.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; white-space: nowr" & _
    "ap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_具体的な用途の名称10.Text = Nothing
        Me.TextBox_用途別床面積_具体的な用途の名称10.Top = 4.622835!
        Me.TextBox_用途別床面積_具体的な用途の名称10.Width = 4.755118!
        '
        'Label_用途別床面積_括弧7_4
        '
        Me.Label_用途別床面積_括弧7_4.Height = 0.154!
        Me.Label_用途別床面積_括弧7_4.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_4.Left = 6.592127!
        Me.Label_用途別床面積_括弧7_4.Name = "Label_用途別床面積_括弧7_4"
        Me.Label_用途別床面積_括弧7_4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧7_4.Text = "）"
        Me.Label_用途別床面積_括弧7_4.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_4.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧8_4
        '
        Me.Label_用途別床面積_括弧8_4.Height = 0.154!
        Me.Label_用途別床面積_括弧8_4.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_4.Left = 6.592127!
        Me.Label_用途別床面積_括弧8_4.Name = "Label_用途別床面積_括弧8_4"
        Me.Label_用途別床面積_括弧8_4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧8_4.Text = "）"
        Me.Label_用途別床面積_括弧8_4.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_4.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧9_4
        '
        Me.Label_用途別床面積_括弧9_4.Height = 0.154!
        Me.Label_用途別床面積_括弧9_4.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_4.Left = 6.592127!
        Me.Label_用途別床面積_括弧9_4.Name = "Label_用途別床面積_括弧9_4"
        Me.Label_用途別床面積_括弧9_4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; vertical-align: top; ddo-char-set: 12" & _
    "8"
        Me.Label_用途別床面積_括弧9_4.Text = "）"
        Me.Label_用途別床面積_括弧9_4.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_4.Width = 0.09400035!
        '
        'Label_用途別床面積_括弧9_1
        '
        Me.Label_用途別床面積_括弧9_1.Height = 0.154!
        Me.Label_用途別床面積_括弧9_1.HyperLink = Nothing
        Me.Label_用途別床面積_括弧9_1.Left = 0.9728351!
        Me.Label_用途別床面積_括弧9_1.Name = "Label_用途別床面積_括弧9_1"
        Me.Label_用途別床面積_括弧9_1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧9_1.Text = "（"
        Me.Label_用途別床面積_括弧9_1.Top = 4.392654!
        Me.Label_用途別床面積_括弧9_1.Width = 0.09352042!
        '
        'Label_用途別床面積_括弧7_1
        '
        Me.Label_用途別床面積_括弧7_1.Height = 0.154!
        Me.Label_用途別床面積_括弧7_1.HyperLink = Nothing
        Me.Label_用途別床面積_括弧7_1.Left = 0.9728351!
        Me.Label_用途別床面積_括弧7_1.Name = "Label_用途別床面積_括弧7_1"
        Me.Label_用途別床面積_括弧7_1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧7_1.Text = "（"
        Me.Label_用途別床面積_括弧7_1.Top = 3.932479!
        Me.Label_用途別床面積_括弧7_1.Width = 0.09352042!
        '
        'Label_用途別床面積_括弧10_1
        '
        Me.Label_用途別床面積_括弧10_1.Height = 0.154!
        Me.Label_用途別床面積_括弧10_1.HyperLink = Nothing
        Me.Label_用途別床面積_括弧10_1.Left = 0.9728351!
        Me.Label_用途別床面積_括弧10_1.Name = "Label_用途別床面積_括弧10_1"
        Me.Label_用途別床面積_括弧10_1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧10_1.Text = "（"
        Me.Label_用途別床面積_括弧10_1.Top = 4.622835!
        Me.Label_用途別床面積_括弧10_1.Width = 0.09352042!
        '
        'Label_用途別床面積_括弧8_1
        '
        Me.Label_用途別床面積_括弧8_1.Height = 0.154!
        Me.Label_用途別床面積_括弧8_1.HyperLink = Nothing
        Me.Label_用途別床面積_括弧8_1.Left = 0.9728351!
        Me.Label_用途別床面積_括弧8_1.Name = "Label_用途別床面積_括弧8_1"
        Me.Label_用途別床面積_括弧8_1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label_用途別床面積_括弧8_1.Text = "（"
        Me.Label_用途別床面積_括弧8_1.Top = 4.161661!
        Me.Label_用途別床面積_括弧8_1.Width = 0.09352042!
        '
        'Label49
        '
        Me.Label49.Height = 0.154!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 6.686386!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: center; vertical-align: to" & _
    "p; ddo-char-set: 128"
        Me.Label49.Text = "床面積"
        Me.Label49.Top = 2.389!
        Me.Label49.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積1
        '
        Me.TextBox_用途別床面積_床面積1.CanGrow = False
        Me.TextBox_用途別床面積_床面積1.DataField = "用途別床面積/床面積1"
        Me.TextBox_用途別床面積_床面積1.Height = 0.154!
        Me.TextBox_用途別床面積_床面積1.Left = 6.686386!
        Me.TextBox_用途別床面積_床面積1.MultiLine = False
        Me.TextBox_用途別床面積_床面積1.Name = "TextBox_用途別床面積_床面積1"
        Me.TextBox_用途別床面積_床面積1.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積1.OutputFormat")
        Me.TextBox_用途別床面積_床面積1.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積1.Text = Nothing
        Me.TextBox_用途別床面積_床面積1.Top = 2.562999!
        Me.TextBox_用途別床面積_床面積1.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積2
        '
        Me.TextBox_用途別床面積_床面積2.CanGrow = False
        Me.TextBox_用途別床面積_床面積2.DataField = "用途別床面積/床面積2"
        Me.TextBox_用途別床面積_床面積2.Height = 0.154!
        Me.TextBox_用途別床面積_床面積2.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積2.MultiLine = False
        Me.TextBox_用途別床面積_床面積2.Name = "TextBox_用途別床面積_床面積2"
        Me.TextBox_用途別床面積_床面積2.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積2.OutputFormat")
        Me.TextBox_用途別床面積_床面積2.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積2.Text = Nothing
        Me.TextBox_用途別床面積_床面積2.Top = 2.792415!
        Me.TextBox_用途別床面積_床面積2.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積3
        '
        Me.TextBox_用途別床面積_床面積3.CanGrow = False
        Me.TextBox_用途別床面積_床面積3.DataField = "用途別床面積/床面積3"
        Me.TextBox_用途別床面積_床面積3.Height = 0.154!
        Me.TextBox_用途別床面積_床面積3.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積3.MultiLine = False
        Me.TextBox_用途別床面積_床面積3.Name = "TextBox_用途別床面積_床面積3"
        Me.TextBox_用途別床面積_床面積3.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積3.OutputFormat")
        Me.TextBox_用途別床面積_床面積3.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積3.Text = Nothing
        Me.TextBox_用途別床面積_床面積3.Top = 3.018659!
        Me.TextBox_用途別床面積_床面積3.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積4
        '
        Me.TextBox_用途別床面積_床面積4.CanGrow = False
        Me.TextBox_用途別床面積_床面積4.DataField = "用途別床面積/床面積4"
        Me.TextBox_用途別床面積_床面積4.Height = 0.154!
        Me.TextBox_用途別床面積_床面積4.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積4.MultiLine = False
        Me.TextBox_用途別床面積_床面積4.Name = "TextBox_用途別床面積_床面積4"
        Me.TextBox_用途別床面積_床面積4.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積4.OutputFormat")
        Me.TextBox_用途別床面積_床面積4.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積4.Text = Nothing
        Me.TextBox_用途別床面積_床面積4.Top = 3.24784!
        Me.TextBox_用途別床面積_床面積4.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積5
        '
        Me.TextBox_用途別床面積_床面積5.CanGrow = False
        Me.TextBox_用途別床面積_床面積5.DataField = "用途別床面積/床面積5"
        Me.TextBox_用途別床面積_床面積5.Height = 0.154!
        Me.TextBox_用途別床面積_床面積5.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積5.MultiLine = False
        Me.TextBox_用途別床面積_床面積5.Name = "TextBox_用途別床面積_床面積5"
        Me.TextBox_用途別床面積_床面積5.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積5.OutputFormat")
        Me.TextBox_用途別床面積_床面積5.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積5.Text = Nothing
        Me.TextBox_用途別床面積_床面積5.Top = 3.482769!
        Me.TextBox_用途別床面積_床面積5.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積6
        '
        Me.TextBox_用途別床面積_床面積6.CanGrow = False
        Me.TextBox_用途別床面積_床面積6.DataField = "用途別床面積/床面積6"
        Me.TextBox_用途別床面積_床面積6.Height = 0.154!
        Me.TextBox_用途別床面積_床面積6.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積6.MultiLine = False
        Me.TextBox_用途別床面積_床面積6.Name = "TextBox_用途別床面積_床面積6"
        Me.TextBox_用途別床面積_床面積6.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積6.OutputFormat")
        Me.TextBox_用途別床面積_床面積6.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積6.Text = Nothing
        Me.TextBox_用途別床面積_床面積6.Top = 3.709013!
        Me.TextBox_用途別床面積_床面積6.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積7
        '
        Me.TextBox_用途別床面積_床面積7.CanGrow = False
        Me.TextBox_用途別床面積_床面積7.DataField = "用途別床面積/床面積7"
        Me.TextBox_用途別床面積_床面積7.Height = 0.154!
        Me.TextBox_用途別床面積_床面積7.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積7.MultiLine = False
        Me.TextBox_用途別床面積_床面積7.Name = "TextBox_用途別床面積_床面積7"
        Me.TextBox_用途別床面積_床面積7.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積7.OutputFormat")
        Me.TextBox_用途別床面積_床面積7.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積7.Text = Nothing
        Me.TextBox_用途別床面積_床面積7.Top = 3.932479!
        Me.TextBox_用途別床面積_床面積7.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積8
        '
        Me.TextBox_用途別床面積_床面積8.CanGrow = False
        Me.TextBox_用途別床面積_床面積8.DataField = "用途別床面積/床面積8"
        Me.TextBox_用途別床面積_床面積8.Height = 0.154!
        Me.TextBox_用途別床面積_床面積8.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積8.MultiLine = False
        Me.TextBox_用途別床面積_床面積8.Name = "TextBox_用途別床面積_床面積8"
        Me.TextBox_用途別床面積_床面積8.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積8.OutputFormat")
        Me.TextBox_用途別床面積_床面積8.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積8.Text = Nothing
        Me.TextBox_用途別床面積_床面積8.Top = 4.161661!
        Me.TextBox_用途別床面積_床面積8.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積9
        '
        Me.TextBox_用途別床面積_床面積9.CanGrow = False
        Me.TextBox_用途別床面積_床面積9.DataField = "用途別床面積/床面積9"
        Me.TextBox_用途別床面積_床面積9.Height = 0.154!
        Me.TextBox_用途別床面積_床面積9.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積9.MultiLine = False
        Me.TextBox_用途別床面積_床面積9.Name = "TextBox_用途別床面積_床面積9"
        Me.TextBox_用途別床面積_床面積9.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積9.OutputFormat")
        Me.TextBox_用途別床面積_床面積9.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積9.Text = Nothing
        Me.TextBox_用途別床面積_床面積9.Top = 4.392654!
        Me.TextBox_用途別床面積_床面積9.Width = 1.093842!
        '
        'TextBox_用途別床面積_床面積10
        '
        Me.TextBox_用途別床面積_床面積10.CanGrow = False
        Me.TextBox_用途別床面積_床面積10.DataField = "用途別床面積/床面積10"
        Me.TextBox_用途別床面積_床面積10.Height = 0.154!
        Me.TextBox_用途別床面積_床面積10.Left = 6.686221!
        Me.TextBox_用途別床面積_床面積10.MultiLine = False
        Me.TextBox_用途別床面積_床面積10.Name = "TextBox_用途別床面積_床面積10"
        Me.TextBox_用途別床面積_床面積10.OutputFormat = resources.GetString("TextBox_用途別床面積_床面積10.OutputFormat")
        Me.TextBox_用途別床面積_床面積10.Style = "font-family: ＭＳ 明朝; font-size: 8.085pt; text-align: right; vertical-align: to" & _
    "p; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途別床面積_床面積10.Text = Nothing
        Me.TextBox_用途別床面積_床面積10.Top = 4.622835!
        Me.TextBox_用途別床面積_床面積10.Width = 1.093842!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        '確認申請書_建築物_第5面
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
        Me.PrintWidth = 8.27!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: norma" & _
            "l; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_その他必要な事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_柱の小径, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_横架材間の垂直距離, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_階の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他必要な事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_居室の天井の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_天井_建築基準法施工令第39条第3項に規定する特定天井_無, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_用途の区分10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_具体的な用途の名称10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧9_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧10_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_用途別床面積_括弧8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途別床面積_床面積10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
