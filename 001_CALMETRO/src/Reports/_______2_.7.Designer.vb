Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築工事届_第2面))
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Chec" & _
            "k"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Top = 6.958652!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check.Width = 0.1574803!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリー" & _
            "ト造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Top = 7.161407!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check.Width = 0.1574803!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造" & _
            "_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Top = 7.350779!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check.Width = 0.1574803!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Top = 7.552352!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check.Width = 0.1574803!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロッ" & _
            "ク造_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Top = 7.752747!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check.Width = 0.1574803!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Left = 5.953544!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Text = "□"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Top = 7.95314!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check.Width = 0.1574803!
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7480316!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label17.Text = "【ﾆ.工事の予定期間】"
        Me.Label17.Top = 8.14999!
        Me.Label17.Width = 1.574803!
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.33189!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label18.Text = "（"
        Me.Label18.Top = 8.140935!
        Me.Label18.Width = 0.1480315!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[1]/工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Left = 2.491339!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Top = 8.140935!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間.Width = 1.496063!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[2]/工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Left = 4.320079!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Top = 8.140935!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間.Width = 1.496063!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[3]/工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Height = 0.1999998!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Left = 6.112599!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Top = 8.143691!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間.Width = 1.496063!
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 7.622504!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label19.Text = ")"
        Me.Label19.Top = 8.143691!
        Me.Label19.Width = 0.2!
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 5.831001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label20.Text = ")"
        Me.Label20.Top = 8.140798!
        Me.Label20.Width = 0.1255903!
        Me.Label21.Height = 0.1999998!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 5.956591!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label21.Text = "（"
        Me.Label21.Top = 8.140798!
        Me.Label21.Width = 0.1480317!
        Me.Label22.Height = 0.2!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.002362!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label22.Text = ")"
        Me.Label22.Top = 8.14251!
        Me.Label22.Width = 0.1255903!
        Me.Label23.Height = 0.1999998!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.163386!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label23.Text = "（"
        Me.Label23.Top = 8.14251!
        Me.Label23.Width = 0.1480317!
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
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
        Me.PrintWidth = 8.267716!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Blac" & _
                    "k; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_国, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_都道府県, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_市区町村, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_会社, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_会社でない団体, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_個人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_0_1000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_1000_3000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_3000_10000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_10000_100000, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_100000_x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_市街化区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_市街化調整区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_準都市計画区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事予定期間_着工予定期日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事予定期間_工事完了予定期日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_移転, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_建築工事費予定額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_新築工事の場合における敷地面積, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_居住産業併建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_国_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_会社_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_都道府県_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_市区町村_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_会社でない団体_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築主_種別_個人_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_0_1000_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_1000_3000_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_3000_10000_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_10000_100000_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資本の額又は出資の総額_100000_x_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_市街化区域_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_新築_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_増築_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_改築_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_移転_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
