Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class 確認申請書_建築物_別紙_設備設計３第３
   Inherits GrapeCity.ActiveReports.SectionReport

   Private layoutActionCount As Integer = 0

   Public Sub New()
      MyBase.New
      Me.InitializeComponent
   End Sub

   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      MyBase.Dispose(disposing)
   End Sub

   'メモ: 以下のプロシージャはレポート デザイナで必要です。
   'レポート デザイナを使用して変更できます。
   'コード エディタを使用して変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_設備設計３第３))
      Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
      Me.TextBox_資格 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
      Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox_資格, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'Detail
      '
      Me.Detail.ColumnSpacing = 0.0!
      Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.Label13, Me.TextBox_氏名, Me.TextBox7, Me.Line3, Me.Line2, Me.TextBox_資格, Me.Label4})
      Me.Detail.Height = 0.4425197!
      Me.Detail.KeepTogether = True
      Me.Detail.Name = "Detail"
      '
      'Label12
      '
      Me.Label12.Height = 0.1598425!
      Me.Label12.HyperLink = Nothing
      Me.Label12.Left = 0.3814961!
      Me.Label12.Name = "Label12"
      Me.Label12.Style = "font-size: 8.4pt; ddo-char-set: 128"
      Me.Label12.Text = "【ｲ.氏　　名】"
      Me.Label12.Top = 0.0!
      Me.Label12.Width = 1.323!
      '
      'Label13
      '
      Me.Label13.Height = 0.1598425!
      Me.Label13.HyperLink = Nothing
      Me.Label13.Left = 0.3814961!
      Me.Label13.Name = "Label13"
      Me.Label13.Style = "font-size: 8.4pt; ddo-char-set: 128"
      Me.Label13.Text = "【ﾛ.資　　格】"
      Me.Label13.Top = 0.1598425!
      Me.Label13.Width = 1.323!
      '
      'TextBox_氏名
      '
      Me.TextBox_氏名.CanGrow = False
      Me.TextBox_氏名.DataField = "氏名"
      Me.TextBox_氏名.Height = 0.1598425!
      Me.TextBox_氏名.Left = 1.673228!
      Me.TextBox_氏名.MultiLine = False
      Me.TextBox_氏名.Name = "TextBox_氏名"
      Me.TextBox_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
      Me.TextBox_氏名.Text = Nothing
      Me.TextBox_氏名.Top = 0.0!
      Me.TextBox_氏名.Width = 5.61063!
      '
      'TextBox7
      '
      Me.TextBox7.Height = 0.1598425!
      Me.TextBox7.Left = 2.162598!
      Me.TextBox7.Name = "TextBox7"
      Me.TextBox7.Style = "font-size: 8.4pt; ddo-char-set: 128"
      Me.TextBox7.Text = "設備設計一級建築士交付第"
      Me.TextBox7.Top = 0.1598425!
      Me.TextBox7.Width = 1.781!
      '
      'Line3
      '
      Me.Line3.Height = 0.0!
      Me.Line3.Left = 0.167!
      Me.Line3.LineWeight = 1.0!
      Me.Line3.Name = "Line3"
      Me.Line3.Top = 3.1125!
      Me.Line3.Width = 5.999999!
      Me.Line3.X1 = 0.167!
      Me.Line3.X2 = 6.166999!
      Me.Line3.Y1 = 3.1125!
      Me.Line3.Y2 = 3.1125!
      '
      'Line2
      '
      Me.Line2.Height = 0.0!
      Me.Line2.Left = 0.0!
      Me.Line2.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
      Me.Line2.LineWeight = 1.0!
      Me.Line2.Name = "Line2"
      Me.Line2.Top = 0.4!
      Me.Line2.Width = 7.856!
      Me.Line2.X1 = 0.0!
      Me.Line2.X2 = 7.856!
      Me.Line2.Y1 = 0.4!
      Me.Line2.Y2 = 0.4!
      '
      'TextBox_資格
      '
      Me.TextBox_資格.CanGrow = False
      Me.TextBox_資格.DataField = "資格"
      Me.TextBox_資格.Height = 0.1598425!
      Me.TextBox_資格.Left = 3.641339!
      Me.TextBox_資格.MultiLine = False
      Me.TextBox_資格.Name = "TextBox_資格"
      Me.TextBox_資格.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
      Me.TextBox_資格.Text = Nothing
      Me.TextBox_資格.Top = 0.1598425!
      Me.TextBox_資格.Width = 1.385827!
      '
      'Label4
      '
      Me.Label4.Height = 0.1598425!
      Me.Label4.HyperLink = Nothing
      Me.Label4.Left = 5.027165!
      Me.Label4.Name = "Label4"
      Me.Label4.Style = "font-size: 8.4pt; ddo-char-set: 128"
      Me.Label4.Text = "号"
      Me.Label4.Top = 0.1598425!
      Me.Label4.Width = 0.2079997!
      '
      'PageHeader
      '
      Me.PageHeader.Height = 0.0!
      Me.PageHeader.Name = "PageHeader"
      '
      'PageFooter
      '
      Me.PageFooter.Height = 0.0!
      Me.PageFooter.Name = "PageFooter"
      '
      'GroupHeader1
      '
      Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
      Me.GroupHeader1.Height = 0.1979167!
      Me.GroupHeader1.Name = "GroupHeader1"
      '
      'Label1
      '
      Me.Label1.Height = 0.1598425!
      Me.Label1.HyperLink = Nothing
      Me.Label1.Left = 0.4645669!
      Me.Label1.Name = "Label1"
      Me.Label1.Style = "font-size: 8.4pt; ddo-char-set: 128"
      Me.Label1.Text = "建築士法第20条の３第３項の表示をした者"
      Me.Label1.Top = 0.0!
      Me.Label1.Width = 4.625197!
      '
      'GroupFooter1
      '
      Me.GroupFooter1.Height = 0.0!
      Me.GroupFooter1.Name = "GroupFooter1"
      '
      '確認申請書_建築物_別紙_設備設計３第３
      '
      Me.MasterReport = False
      Me.PageSettings.DefaultPaperSize = False
      Me.PageSettings.Margins.Bottom = 0.9!
      Me.PageSettings.Margins.Left = 0.5902778!
      Me.PageSettings.Margins.Right = 0.5902778!
      Me.PageSettings.Margins.Top = 1.1!
      Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
      Me.PageSettings.PaperHeight = 11.69291!
      Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
      Me.PageSettings.PaperWidth = 8.267716!
      Me.PrintWidth = 7.856!
      Me.Sections.Add(Me.PageHeader)
      Me.Sections.Add(Me.GroupHeader1)
      Me.Sections.Add(Me.Detail)
      Me.Sections.Add(Me.GroupFooter1)
      Me.Sections.Add(Me.PageFooter)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
            "amily: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
      CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox_資格, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

   End Sub

   Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
   Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
   Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
   Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
   Private WithEvents TextBox_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
   Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
   Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
   Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
   Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
   Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
   Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter

   Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
      If layoutActionCount < 3 Then
         Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
         layoutActionCount += 1
      End If
   End Sub
End Class
End Namespace
