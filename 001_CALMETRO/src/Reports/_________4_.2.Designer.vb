Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 完了検査申請書_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources1 As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(完了検査申請書_第4面))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox_確認を行った部位_材料の種類等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_照合内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_照合方法 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_照合を行った設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計図書の内容について設計者に確認した事項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_項目名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.TextBox_確認を行った部位_材料の種類等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_照合内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_照合方法, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_照合を行った設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計図書の内容について設計者に確認した事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_項目名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox_確認を行った部位_材料の種類等, Me.TextBox_照合内容, Me.TextBox_照合方法, Me.TextBox_照合を行った設計図書, Me.TextBox_設計図書の内容について設計者に確認した事項, Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容, Me.TextBox_項目名})
        Me.Detail.Height = 0.8650001!
        Me.Detail.Name = "Detail"
        '
        'TextBox_確認を行った部位_材料の種類等
        '
        Me.TextBox_確認を行った部位_材料の種類等.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_確認を行った部位_材料の種類等.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_確認を行った部位_材料の種類等.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_確認を行った部位_材料の種類等.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_確認を行った部位_材料の種類等.DataField = "確認を行った部位_材料の種類等"
        Me.TextBox_確認を行った部位_材料の種類等.Height = 0.865!
        Me.TextBox_確認を行った部位_材料の種類等.Left = 1.857664!
        Me.TextBox_確認を行った部位_材料の種類等.LineSpacing = 1.0!
        Me.TextBox_確認を行った部位_材料の種類等.Name = "TextBox_確認を行った部位_材料の種類等"
        Me.TextBox_確認を行った部位_材料の種類等.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: top; ddo-char-set: 128"
        Me.TextBox_確認を行った部位_材料の種類等.Text = Nothing
        Me.TextBox_確認を行った部位_材料の種類等.Top = 0.0!
        Me.TextBox_確認を行った部位_材料の種類等.Width = 0.793!
        '
        'TextBox_照合内容
        '
        Me.TextBox_照合内容.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合内容.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合内容.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合内容.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合内容.DataField = "照合内容"
        Me.TextBox_照合内容.Height = 0.865!
        Me.TextBox_照合内容.Left = 2.650532!
        Me.TextBox_照合内容.LineSpacing = 1.0!
        Me.TextBox_照合内容.Name = "TextBox_照合内容"
        Me.TextBox_照合内容.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: top; ddo-char-set: 128"
        Me.TextBox_照合内容.Text = Nothing
        Me.TextBox_照合内容.Top = 0.0!
        Me.TextBox_照合内容.Width = 1.264!
        '
        'TextBox_照合方法
        '
        Me.TextBox_照合方法.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合方法.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合方法.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合方法.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合方法.DataField = "照合方法"
        Me.TextBox_照合方法.Height = 0.865!
        Me.TextBox_照合方法.Left = 5.500577!
        Me.TextBox_照合方法.LineSpacing = 1.0!
        Me.TextBox_照合方法.Name = "TextBox_照合方法"
        Me.TextBox_照合方法.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: top; ddo-char-set: 128"
        Me.TextBox_照合方法.Text = Nothing
        Me.TextBox_照合方法.Top = 0.0!
        Me.TextBox_照合方法.Width = 1.254!
        '
        'TextBox_照合を行った設計図書
        '
        Me.TextBox_照合を行った設計図書.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合を行った設計図書.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合を行った設計図書.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合を行った設計図書.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合を行った設計図書.DataField = "照合を行った設計図書"
        Me.TextBox_照合を行った設計図書.Height = 0.865!
        Me.TextBox_照合を行った設計図書.Left = 3.914533!
        Me.TextBox_照合を行った設計図書.LineSpacing = 1.0!
        Me.TextBox_照合を行った設計図書.Name = "TextBox_照合を行った設計図書"
        Me.TextBox_照合を行った設計図書.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: top; ddo-char-set: 128"
        Me.TextBox_照合を行った設計図書.Text = Nothing
        Me.TextBox_照合を行った設計図書.Top = 0.0!
        Me.TextBox_照合を行った設計図書.Width = 0.793!
        '
        'TextBox_設計図書の内容について設計者に確認した事項
        '
        Me.TextBox_設計図書の内容について設計者に確認した事項.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_設計図書の内容について設計者に確認した事項.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_設計図書の内容について設計者に確認した事項.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_設計図書の内容について設計者に確認した事項.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_設計図書の内容について設計者に確認した事項.DataField = "設計図書の内容について設計者に確認した事項"
        Me.TextBox_設計図書の内容について設計者に確認した事項.Height = 0.865!
        Me.TextBox_設計図書の内容について設計者に確認した事項.Left = 4.707534!
        Me.TextBox_設計図書の内容について設計者に確認した事項.LineSpacing = 1.0!
        Me.TextBox_設計図書の内容について設計者に確認した事項.Name = "TextBox_設計図書の内容について設計者に確認した事項"
        Me.TextBox_設計図書の内容について設計者に確認した事項.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; text-align: center; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計図書の内容について設計者に確認した事項.Text = Nothing
        Me.TextBox_設計図書の内容について設計者に確認した事項.Top = 0.0!
        Me.TextBox_設計図書の内容について設計者に確認した事項.Width = 0.793!
        '
        'TextBox_照合結果_不適の場合には建築主に対して行った報告の内容
        '
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.DataField = "照合結果_不適の場合には建築主に対して行った報告の内容"
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Height = 0.865!
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Left = 6.754514!
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.LineSpacing = 1.0!
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Name = "TextBox_照合結果_不適の場合には建築主に対して行った報告の内容"
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; text-align: center; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Text = Nothing
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Top = 0.0!
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Width = 0.793!
        '
        'TextBox_項目名
        '
        Me.TextBox_項目名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_項目名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_項目名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_項目名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_項目名.DataField = "項目名"
        Me.TextBox_項目名.Height = 0.8649607!
        Me.TextBox_項目名.Left = 0.6824666!
        Me.TextBox_項目名.LineSpacing = 1.0!
        Me.TextBox_項目名.Name = "TextBox_項目名"
        Me.TextBox_項目名.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; white-space: nowrap" & _
    "; ddo-char-set: 128"
        Me.TextBox_項目名.Text = Nothing
        Me.TextBox_項目名.Top = 0.0!
        Me.TextBox_項目名.Width = 1.175197!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.59!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.39!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Line1})
        Me.GroupHeader1.Height = 1.403!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label11
        '
        Me.Label11.Height = 0.18!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 9.45pt; text-align: center; ddo-char-set: 128"
        Me.Label11.Text = "（第四面）"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 8.24!
        '
        'Label12
        '
        Me.Label12.Height = 0.18!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.682!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 9.6pt; ddo-char-set: 128"
        Me.Label12.Text = "工事監理の状況"
        Me.Label12.Top = 0.504!
        Me.Label12.Width = 1.417!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.7189999!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.6824666!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; ddo-char-set: 128"
        Me.Label13.Text = ""
        Me.Label13.Top = 0.6838583!
        Me.Label13.Width = 1.175095!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.719!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 1.857533!
        Me.Label14.LineSpacing = 1.0!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label14.Text = "確認を行った部位、材料の種類等"
        Me.Label14.Top = 0.684!
        Me.Label14.Width = 0.793!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.719!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 2.650532!
        Me.Label15.LineSpacing = 1.0!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; text-align: center; vertical-align: middle; ddo-c" & _
    "har-set: 128"
        Me.Label15.Text = "照合内容"
        Me.Label15.Top = 0.684!
        Me.Label15.Width = 1.264!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.719!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.914533!
        Me.Label16.LineSpacing = 1.0!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label16.Text = "照合を行った設計図書"
        Me.Label16.Top = 0.6840001!
        Me.Label16.Width = 0.793!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.719!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.707534!
        Me.Label17.LineSpacing = 1.0!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label17.Text = "設計図書の内容について設計者に確認した事項"
        Me.Label17.Top = 0.6840001!
        Me.Label17.Width = 0.793!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.719!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.500577!
        Me.Label18.LineSpacing = 1.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; text-align: center; vertical-align: middle; ddo-c" & _
    "har-set: 128"
        Me.Label18.Text = "照合方法"
        Me.Label18.Top = 0.6838583!
        Me.Label18.Width = 1.254!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.719!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.754514!
        Me.Label19.LineSpacing = 1.0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label19.Text = "照合結果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（不適の場合には建築主に対して行った報告の内容）"
        Me.Label19.Top = 0.6838583!
        Me.Label19.Width = 0.793!
        '
        'Line1
        '
        Me.Line1.Height = 0.7191417!
        Me.Line1.Left = 0.6824666!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.6838583!
        Me.Line1.Width = 1.185066!
        Me.Line1.X1 = 0.6824666!
        Me.Line1.X2 = 1.867533!
        Me.Line1.Y1 = 0.6838583!
        Me.Line1.Y2 = 1.403!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.TextBox_備考})
        Me.GroupFooter1.Height = 0.6201!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.6201!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.6824666!
        Me.Label4.LineSpacing = 1.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; text-align: center; text-justify: auto; vertic" & _
    "al-align: middle; ddo-char-set: 128"
        Me.Label4.Text = "備　　　　　考"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.175068!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_備考.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_備考.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_備考.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "../備考"
        Me.TextBox_備考.Height = 0.62!
        Me.TextBox_備考.Left = 1.857533!
        Me.TextBox_備考.LineSpacing = 1.0!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 7.2pt; vertical-align: middle; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 0.0!
        Me.TextBox_備考.Width = 5.7!
        '
        '完了検査申請書_第4面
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
        Me.PrintWidth = 8.24!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" & _
            "olor: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_確認を行った部位_材料の種類等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_照合内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_照合方法, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_照合を行った設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計図書の内容について設計者に確認した事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_項目名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認を行った部位_材料の種類等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_照合内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_照合方法 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_照合を行った設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計図書の内容について設計者に確認した事項 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_照合結果_不適の場合には建築主に対して行った報告の内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_項目名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
