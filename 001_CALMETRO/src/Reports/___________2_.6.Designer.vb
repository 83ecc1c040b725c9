Namespace Reports
Partial Public Class 確認申請書_工作物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Top = 8.376232!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Width = 0.8790007!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 5.466465!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 8.376232!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 1.504001!
        '
        'Label109
        '
        Me.Label109.Height = 0.1599998!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.810465!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label109.Text = "知事登録第"
        Me.Label109.Top = 8.696302!
        Me.Label109.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Left = 4.075464!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Top = 8.696302!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 5.466464!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 8.696302!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 1.504001!
        '
        'Label110
        '
        Me.Label110.Height = 0.1599991!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 6.970465!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label110.Text = "号"
        Me.Label110.Top = 8.696302!
        Me.Label110.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_3_氏名
        '
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 1.983465!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 8.536224!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 5.890465!
        '
        'Label111
        '
        Me.Label111.Height = 0.1599991!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.651466!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label111.Text = "）建築士"
        Me.Label111.Top = 8.376232!
        Me.Label111.Width = 1.224!
        '
        'Label112
        '
        Me.Label112.Height = 0.1599991!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 6.970466!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label112.Text = "号"
        Me.Label112.Top = 8.376232!
        Me.Label112.Width = 0.1989999!
        '
        'Label113
        '
        Me.Label113.Height = 0.1599998!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.049465!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label113.Text = "登録第"
        Me.Label113.Top = 8.376232!
        Me.Label113.Width = 0.4169993!
        '
        'TextBox_その他の設計者_設計者_3_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 2.183465!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 8.376224!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 0.4680002!
        '
        'Label114
        '
        Me.Label114.Height = 0.1599991!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 3.875466!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label114.Text = "（"
        Me.Label114.Top = 8.376232!
        Me.Label114.Width = 0.2!
        '
        'Label115
        '
        Me.Label115.Height = 0.1599991!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 4.949466!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label115.Text = "）"
        Me.Label115.Top = 8.376232!
        Me.Label115.Width = 0.1!
        '
        'Label116
        '
        Me.Label116.Height = 0.1599991!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 2.651465!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = "）建築士事務所"
        Me.Label116.Top = 8.696302!
        Me.Label116.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 2.183464!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 8.696302!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 0.468!
        '
        'Label117
        '
        Me.Label117.Height = 0.1599991!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 3.875465!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label117.Text = "（"
        Me.Label117.Top = 8.696302!
        Me.Label117.Width = 0.2!
        '
        'Label118
        '
        Me.Label118.Height = 0.1599991!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 4.710465!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label118.Text = "）"
        Me.Label118.Top = 8.696302!
        Me.Label118.Width = 0.1!
        '
        'TextBox_工作物の概要_種類名称
        '
        Me.TextBox_工作物の概要_種類名称.CanGrow = False
        Me.TextBox_工作物の概要_種類名称.DataField = "工作物の概要/種類名称"
        Me.TextBox_工作物の概要_種類名称.Height = 0.2470028!
        Me.TextBox_工作物の概要_種類名称.Left = 2.366748!
        Me.TextBox_工作物の概要_種類名称.Name = "TextBox_工作物の概要_種類名称"
        Me.TextBox_工作物の概要_種類名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo" & _
    "-char-set: 128"
        Me.TextBox_工作物の概要_種類名称.Text = Nothing
        Me.TextBox_工作物の概要_種類名称.Top = 12.37115!
        Me.TextBox_工作物の概要_種類名称.Width = 5.488976!
        '
        'Label90
        '
        Me.Label90.Height = 0.1599991!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 1.983465!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label90.Text = "（"
        Me.Label90.Top = 1.799057!
        Me.Label90.Width = 0.2!
        '
        'Label119
        '
        Me.Label119.Height = 0.1599991!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 1.983465!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label119.Text = "（"
        Me.Label119.Top = 2.119048!
        Me.Label119.Width = 0.2!
        '
        'Label120
        '
        Me.Label120.Height = 0.1599991!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 1.983551!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label120.Text = "（"
        Me.Label120.Top = 3.432443!
        Me.Label120.Width = 0.2!
        '
        'Label121
        '
        Me.Label121.Height = 0.1599991!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 1.983551!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label121.Text = "（"
        Me.Label121.Top = 3.752443!
        Me.Label121.Width = 0.2!
        '
        'Label122
        '
        Me.Label122.Height = 0.1599991!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 1.983465!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label122.Text = "（"
        Me.Label122.Top = 5.174254!
        Me.Label122.Width = 0.2!
        '
        'Label123
        '
        Me.Label123.Height = 0.1599991!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 1.983465!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label123.Text = "（"
        Me.Label123.Top = 5.494333!
        Me.Label123.Width = 0.2!
        '
        'Label124
        '
        Me.Label124.Height = 0.1599991!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 1.983465!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label124.Text = "（"
        Me.Label124.Top = 6.750238!
        Me.Label124.Width = 0.2!
        '
        'Label125
        '
        Me.Label125.Height = 0.1599991!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 1.983465!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label125.Text = "（"
        Me.Label125.Top = 7.070237!
        Me.Label125.Width = 0.2!
        '
        'Label126
        '
        Me.Label126.Height = 0.1599991!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 1.983466!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label126.Text = "（"
        Me.Label126.Top = 8.376232!
        Me.Label126.Width = 0.2!
        '
        'Label127
        '
        Me.Label127.Height = 0.1599991!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.983465!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label127.Text = "（"
        Me.Label127.Top = 8.696302!
        Me.Label127.Width = 0.2!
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
        '確認申請書_工作物_第2面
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
                    "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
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
        CType(Me.TextBox_築造主_フリガナ,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_築造主_郵便番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_築造主_住所,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_築造主_電話番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_築造主_氏名,System.ComponentModel.ISupportInitialize).EndInit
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
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label103,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label156,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label157,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label159,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label108,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_備考,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_敷地の位置_地名地番,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_敷地の位置_住居表示,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_種類区分コード,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_高さ,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_構造,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_工事種別_新築,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_工事種別_増築,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label92,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_工事種別_改築,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label96,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_工事種別_その他,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_工事種別_工事種別_その他,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label98,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_その他必要な事項,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事着手予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工事完了予定年月日,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label95,System.ComponentModel.ISupportInitialize).EndInit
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
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_設計者_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label99,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label101,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label111,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label113,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label114,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label116,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label117,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label118,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox_工作物の概要_種類名称,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label125,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
End Namespace
