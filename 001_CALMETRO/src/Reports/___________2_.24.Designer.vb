Imports System.ComponentModel
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Left = 4.084213!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-" &
    "char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Top = 8.614594!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Width = 0.6350007!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 5.475213!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-" &
    "char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 8.614594!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 1.343!
        Me.Label84.Height = 0.1599991!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 6.820214!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label84.Text = "号"
        Me.Label84.Top = 8.614594!
        Me.Label84.Width = 0.1989999!
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 1.992214!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 8.454595!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 5.879835!
        Me.Label85.Height = 0.1599991!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 2.660213!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label85.Text = "）建築士"
        Me.Label85.Top = 8.295594!
        Me.Label85.Width = 1.224!
        Me.Label86.Height = 0.1599991!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.820214!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label86.Text = "号"
        Me.Label86.Top = 8.295594!
        Me.Label86.Width = 0.1989999!
        Me.Label87.Height = 0.1599998!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.049213!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label87.Text = "登録第"
        Me.Label87.Top = 8.295594!
        Me.Label87.Width = 0.4260006!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 2.192213!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-" &
    "char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 8.295594!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 0.4680002!
        Me.Label88.Height = 0.1599991!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.884213!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label88.Text = "（"
        Me.Label88.Top = 8.295594!
        Me.Label88.Width = 0.1999998!
        Me.Label120.Height = 0.1599991!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 4.949213!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label120.Text = "）"
        Me.Label120.Top = 8.295594!
        Me.Label120.Width = 0.09999986!
        Me.Label121.Height = 0.1599991!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.660213!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label121.Text = "）建築士事務所"
        Me.Label121.Top = 8.614604!
        Me.Label121.Width = 1.224!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 2.192213!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-" &
    "char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 8.614604!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 0.4679999!
        Me.Label122.Height = 0.1599991!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 3.884213!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label122.Text = "（"
        Me.Label122.Top = 8.614604!
        Me.Label122.Width = 0.1999998!
        Me.Label123.Height = 0.1599991!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.719214!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label123.Text = "）"
        Me.Label123.Top = 8.614594!
        Me.Label123.Width = 0.09999986!
        Me.Label95.Height = 0.1599991!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 1.992213!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label95.Text = "（"
        Me.Label95.Top = 8.614594!
        Me.Label95.Width = 0.1999998!
        Me.Label96.Height = 0.1599991!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 1.992213!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label96.Text = "（"
        Me.Label96.Top = 8.295594!
        Me.Label96.Width = 0.1999998!
        Me.Label97.Height = 0.1599991!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 1.992213!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label97.Text = "（"
        Me.Label97.Top = 7.029778!
        Me.Label97.Width = 0.1999998!
        Me.Label124.Height = 0.1599991!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 1.992213!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label124.Text = "（"
        Me.Label124.Top = 6.709776!
        Me.Label124.Width = 0.1999998!
        Me.Label125.Height = 0.1599991!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 1.993402!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label125.Text = "（"
        Me.Label125.Top = 5.453942!
        Me.Label125.Width = 0.1999998!
        Me.Label126.Height = 0.1599991!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 1.993402!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label126.Text = "（"
        Me.Label126.Top = 5.13394!
        Me.Label126.Width = 0.1999998!
        Me.Label127.Height = 0.1599991!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.994701!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label127.Text = "（"
        Me.Label127.Top = 3.721024!
        Me.Label127.Width = 0.1999998!
        Me.Label128.Height = 0.1599991!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 1.994701!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label128.Text = "（"
        Me.Label128.Top = 3.401024!
        Me.Label128.Width = 0.1999998!
        Me.Label129.Height = 0.1599991!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 1.99352!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label129.Text = "（"
        Me.Label129.Top = 2.087797!
        Me.Label129.Width = 0.1999998!
        Me.Label130.Height = 0.1599991!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 1.99352!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label130.Text = "（"
        Me.Label130.Top = 1.766797!
        Me.Label130.Width = 0.1999998!
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, System.Nullable(Of Single)), Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置者_フリガナ,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置者_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置者_住所,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置者_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置者_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_建築士事務所名_事務所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label209,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label210,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_代理者_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label211,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label212,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_作成又は確認した設計図書,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_建築士事務所名_事務所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label77,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label80,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label196,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label199,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label200,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_営業所名_営業所名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label202,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_営業所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_営業所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label203,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事施工者_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label241,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label242,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label243,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置する建築物または工作物_用途,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置する建築物または工作物_名称,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置する建築物または工作物_名称のフリガナ,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設置する建築物または工作物_所在地,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_最大定員,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_積載荷重,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_用途,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_その他必要な事項_認証番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_定格速度,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label92,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_昇降機の概要_番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事着手予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label98,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事完了予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label99,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_備考,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label101,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label103,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label111,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label113,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label114,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label116,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label117,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label118,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label95,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label96,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label129,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label130,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
End Namespace
