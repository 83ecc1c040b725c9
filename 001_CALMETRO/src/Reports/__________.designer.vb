Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label170.Width = 0.2!
        Me.Label171.Height = 0.1599991!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 1.845276!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label171.Text = "（"
        Me.Label171.Top = 7.288583!
        Me.Label171.Width = 0.2!
        Me.Label172.Height = 0.1599991!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 1.845276!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label172.Text = "（"
        Me.Label172.Top = 8.52449!
        Me.Label172.Width = 0.2!
        Me.Label173.Height = 0.1599991!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 1.845276!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label173.Text = "（"
        Me.Label173.Top = 8.844494!
        Me.Label173.Width = 0.2!
        Me.Label174.Height = 0.1599991!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 1.845276!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label174.Text = "（"
        Me.Label174.Top = 10.10559!
        Me.Label174.Width = 0.2!
        Me.Label182.Height = 0.1599991!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 1.845276!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label182.Text = "（"
        Me.Label182.Top = 10.42559!
        Me.Label182.Width = 0.2!
        Me.Label183.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Height = 0.35!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 5.740158!
        Me.Label183.LineSpacing = 9.0!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: midd" & _
            "le; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label183.Text = "　　　　　 年　　　 月　　　 日"
        Me.Label183.Top = 0.7661418!
        Me.Label183.Width = 1.979528!
        Me.TextBox_許可等_許可等_2.CanGrow = False
        Me.TextBox_許可等_許可等_2.Height = 0.3716758!
        Me.TextBox_許可等_許可等_2.Left = 0.8208806!
        Me.TextBox_許可等_許可等_2.Name = "TextBox_許可等_許可等_2"
        Me.TextBox_許可等_許可等_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_許可等_許可等_2.Text = Nothing
        Me.TextBox_許可等_許可等_2.Top = 17.43759!
        Me.TextBox_許可等_許可等_2.Width = 7.063047!
        Me.Label136.Height = 0.1599894!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 7.07126!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label136.Text = "）"
        Me.Label136.Top = 15.08858!
        Me.Label136.Width = 0.1079998!
        Me.TextBox_確認済証番号_日付_元号.Height = 0.35!
        Me.TextBox_確認済証番号_日付_元号.Left = 5.821!
        Me.TextBox_確認済証番号_日付_元号.Name = "TextBox_確認済証番号_日付_元号"
        Me.TextBox_確認済証番号_日付_元号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle;" & _
            " ddo-char-set: 128"
        Me.TextBox_確認済証番号_日付_元号.Text = Nothing
        Me.TextBox_確認済証番号_日付_元号.Top = 0.766!
        Me.TextBox_確認済証番号_日付_元号.Width = 0.4122046!
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_余白上})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        Me.Shape_余白上.Height = 0.3937007!
        Me.Shape_余白上.Left = 0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905511!
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_余白下})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        Me.Shape_余白下.Height = 0.3937007!
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = -7.450581E-09!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937007!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt;" & _
                    " color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_営業所名_営業所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_営業所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事施工者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_許可等_許可等_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事着手予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_用途地域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_その他の区域又は地区, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_用途区分コード, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_工事種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_その他必要な事項, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_申請部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_申請以外の部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_申請部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工作物の概要_2_用途名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_許可等_許可等_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_確認済証番号_日付_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
