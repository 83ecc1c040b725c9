Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label3.Height = 0.1599991!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.6019685!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label3.Text = "【1.築造主】"
        Me.Label3.Top = 2.310077!
        Me.Label3.Width = 0.8049999!
        '
        'Label4
        '
        Me.Label4.Height = 0.1599991!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.7066929!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
        Me.Label4.Top = 2.470077!
        Me.Label4.Width = 1.045!
        '
        'Label5
        '
        Me.Label5.Height = 0.1599991!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7062989!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.氏　　名】"
        Me.Label5.Top = 2.707083!
        Me.Label5.Width = 0.855!
        '
        'Label6
        '
        Me.Label6.Height = 0.1599991!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7066929!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾊ.郵便番号】"
        Me.Label6.Top = 2.944092!
        Me.Label6.Width = 0.855!
        '
        'Label7
        '
        Me.Label7.Height = 0.1599991!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7066929!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾆ.住　　所】"
        Me.Label7.Top = 3.104091!
        Me.Label7.Width = 0.855!
        '
        'TextBox_築造主_フリガナ
        '
        Me.TextBox_築造主_フリガナ.CanGrow = False
        Me.TextBox_築造主_フリガナ.Height = 0.2370031!
        Me.TextBox_築造主_フリガナ.Left = 1.845276!
        Me.TextBox_築造主_フリガナ.Name = "TextBox_築造主_フリガナ"
        Me.TextBox_築造主_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造主_フリガナ.Text = Nothing
        Me.TextBox_築造主_フリガナ.Top = 2.470079!
        Me.TextBox_築造主_フリガナ.Width = 6.020473!
        '
        'TextBox_築造主_郵便番号
        '
        Me.TextBox_築造主_郵便番号.CanGrow = False
        Me.TextBox_築造主_郵便番号.DataField = "築造主/郵便番号"
        Me.TextBox_築造主_郵便番号.Height = 0.1599991!
        Me.TextBox_築造主_郵便番号.Left = 1.845276!
        Me.TextBox_築造主_郵便番号.MultiLine = False
        Me.TextBox_築造主_郵便番号.Name = "TextBox_築造主_郵便番号"
        Me.TextBox_築造主_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造主_郵便番号.Text = Nothing
        Me.TextBox_築造主_郵便番号.Top = 2.944095!
        Me.TextBox_築造主_郵便番号.Width = 6.020473!
        '
        'TextBox_築造主_住所
        '
        Me.TextBox_築造主_住所.CanGrow = False
        Me.TextBox_築造主_住所.Height = 0.2370031!
        Me.TextBox_築造主_住所.Left = 1.845276!
        Me.TextBox_築造主_住所.Name = "TextBox_築造主_住所"
        Me.TextBox_築造主_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_築造主_住所.Text = Nothing
        Me.TextBox_築造主_住所.Top = 3.104094!
        Me.TextBox_築造主_住所.Width = 6.020473!
        '
        'TextBox_築造主_氏名
        '
        Me.TextBox_築造主_氏名.CanGrow = False
        Me.TextBox_築造主_氏名.Height = 0.2370031!
        Me.TextBox_築造主_氏名.Left = 1.844882!
        Me.TextBox_築造主_氏名.Name = "TextBox_築造主_氏名"
        Me.TextBox_築造主_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_築造主_氏名.Text = Nothing
        Me.TextBox_築造主_氏名.Top = 2.707087!
        Me.TextBox_築造主_氏名.Width = 6.020473!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3.404032!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 3.404032!
        Me.Line2.Y2 = 3.404032!
        '
        'Label13
        '
        Me.Label13.Height = 0.1599896!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.6019685!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label13.Text = "【4.工事施工者】"
        Me.Label13.Top = 11.65363!
        Me.Label13.Width = 1.085!
        '
        'Label20
        '
        Me.Label20.Height = 0.159999!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.7066929!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "【ﾍ.電話番号】"
        Me.Label20.Top = 4.654002!
        Me.Label20.Width = 0.855!
        '
        'Label21
        '
        Me.Label21.Height = 0.1599991!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.7066929!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = "【ﾛ.氏　　名】"
        Me.Label21.Top = 3.777008!
        Me.Label21.Width = 0.855!
        '
        'Label22
        '
        Me.Label22.Height = 0.1599991!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7066929!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "【ﾊ.建築士事務所名】"
        Me.Label22.Top = 3.937008!
        Me.Label22.Width = 1.307!
        '
        'Label23
        '
        Me.Label23.Height = 0.1599991!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.7066929!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = "【ﾆ.郵便番号】"
        Me.Label23.Top = 4.257009!
        Me.Label23.Width = 0.855!
        '
        'Label24
        '
        Me.Label24.Height = 0.1599991!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.7066929!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "【ﾎ.所 在 地】"
        Me.Label24.Top = 4.417009!
        Me.Label24.Width = 0.855!
        '
        'Label25
        '
        Me.Label25.Height = 0.159999!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.7066929!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "【ｲ.資　　格】"
        Me.Label25.Top = 3.617009!
        Me.Label25.Width = 0.855!
        '
        'TextBox_代理者_電話番号
        '
        Me.TextBox_代理者_電話番号.CanGrow = False
        Me.TextBox_代理者_電話番号.DataField = "代理者/電話番号"
        Me.TextBox_代理者_電話番号.Height = 0.1599991!
        Me.TextBox_代理者_電話番号.Left = 1.845276!
        Me.TextBox_代理者_電話番号.MultiLine = False
        Me.TextBox_代理者_電話番号.Name = "TextBox_代理者_電話番号"
        Me.TextBox_代理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_電話番号.Text = Nothing
        Me.TextBox_代理者_電話番号.Top = 4.654009!
        Me.TextBox_代理者_電話番号.Width = 6.020473!
        '
        'TextBox_代理者_所在地
        '
        Me.TextBox_代理者_所在地.CanGrow = False
        Me.TextBox_代理者_所在地.Height = 0.2370031!
        Me.TextBox_代理者_所在地.Left = 1.845277!
        Me.TextBox_代理者_所在地.Name = "TextBox_代理者_所在地"
        Me.TextBox_代理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_代理者_所在地.Text = Nothing
        Me.TextBox_代理者_所在地.Top = 4.417017!
        Me.TextBox_代理者_所在地.Width = 6.020473!
        '
        'TextBox_代理者_郵便番号
        '
        Me.TextBox_代理者_郵便番号.CanGrow = False
        Me.TextBox_代理者_郵便番号.DataField = "代理者/郵便番号"
        Me.TextBox_代理者_郵便番号.Height = 0.1599991!
        Me.TextBox_代理者_郵便番号.Left = 1.845277!
        Me.TextBox_代理者_郵便番号.MultiLine = False
        Me.TextBox_代理者_郵便番号.Name = "TextBox_代理者_郵便番号"
        Me.TextBox_代理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_郵便番号.Text = Nothing
        Me.TextBox_代理者_郵便番号.Top = 4.257019!
        Me.TextBox_代理者_郵便番号.Width = 6.020473!
        '
        'TextBox_代理者_建築士事務所名_事務所名
        '
        Me.TextBox_代理者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_事務所名.DataField = "代理者/建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_事務所名.Left = 1.845277!
        Me.TextBox_代理者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_事務所名.Name = "TextBox_代理者_建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_事務所名.Top = 4.097021!
        Me.TextBox_代理者_建築士事務所名_事務所名.Width = 6.020473!
        '
        'Label33
        '
        Me.Label33.Height = 0.1599991!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.6019685!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label33.Text = "【2.代理者】"
        Me.Label33.Top = 3.457009!
        Me.Label33.Width = 0.8049999!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5905512!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.866025!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5905512!
        Me.Line7.X2 = 7.874016!
        Me.Line7.Y1 = 4.866025!
        Me.Line7.Y2 = 4.866025!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.7066929!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = "【ﾄ.作成した設計図書】"
        Me.Label40.Top = 6.437002!
        Me.Label40.Width = 1.404!
        '
        'Label47
        '
        Me.Label47.Height = 0.1599991!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.6019685!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label47.Text = "【3.設計者】"
        Me.Label47.Top = 4.920001!
        Me.Label47.Width = 0.8049999!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.5905512!
        Me.Line8.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 6.746484!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5905512!
        Me.Line8.X2 = 7.874016!
        Me.Line8.Y1 = 6.746484!
        Me.Line8.Y2 = 6.746484!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.5905512!
        Me.Line9.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 8.483423!
        Me.Line9.Width = 7.283464!
        Me.Line9.X1 = 0.5905512!
        Me.Line9.X2 = 7.874016!
        Me.Line9.Y1 = 8.483423!
        Me.Line9.Y2 = 8.483423!
        '
        'Label62
        '
        Me.Label62.Height = 0.1599991!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.6547245!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label62.Text = "（代表となる設計者）"
        Me.Label62.Top = 5.080001!
        Me.Label62.Width = 1.307!
        '
        'Label61
        '
        Me.Label61.Height = 0.1599991!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.6547245!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label61.Text = "（その他の設計者）"
        Me.Label61.Top = 6.808584!
        Me.Label61.Width = 1.307!
        '
        'Line10
        '
        Me.Line10.Height = 0.001000404!
        Me.Line10.Left = 0.5905512!
        Me.Line10.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 10.04159!
        Me.Line10.Width = 7.283464!
        Me.Line10.X1 = 0.5905512!
        Me.Line10.X2 = 7.874016!
        Me.Line10.Y1 = 10.04159!
        Me.Line10.Y2 = 10.04259!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0.5907328!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 11.59863!
        Me.Line19.Width = 7.283465!
        Me.Line19.X1 = 0.5907328!
        Me.Line19.X2 = 7.874198!
        Me.Line19.Y1 = 11.59863!
        Me.Line19.Y2 = 11.59863!
        '
        'TextBox_設計者_作成又は確認した設計図書
        '
        Me.TextBox_設計者_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_設計者_作成又は確認した設計図書.DataField = "設計者/作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Height = 0.2432346!
        Me.TextBox_設計者_作成又は確認した設計図書.Left = 1.942513!
        Me.TextBox_設計者_作成又は確認した設計図書.Name = "TextBox_設計者_作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_設計者_作成又は確認した設計図書.Top = 6.43684!
        Me.TextBox_設計者_作成又は確認した設計図書.Width = 5.923236!
        '
        'Label34
        '
        Me.Label34.Height = 0.159999!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.7066929!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【ﾍ.電話番号】"
        Me.Label34.Top = 6.277002!
        Me.Label34.Width = 0.855!
        '
        'Label35
        '
        Me.Label35.Height = 0.1599991!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.7066929!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ﾛ.氏　　名】"
        Me.Label35.Top = 5.399996!
        Me.Label35.Width = 0.855!
        '
        'Label36
        '
        Me.Label36.Height = 0.1599991!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.7066929!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾊ.建築士事務所名】"
        Me.Label36.Top = 5.559999!
        Me.Label36.Width = 1.307!
        '
        'Label37
        '
        Me.Label37.Height = 0.1599991!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.7066929!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "【ﾆ.郵便番号】"
        Me.Label37.Top = 5.880002!
        Me.Label37.Width = 0.855!
        '
        'Label38
        '
        Me.Label38.Height = 0.1599991!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.7066929!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ﾎ.所 在 地】"
        Me.Label38.Top = 6.039999!
        Me.Label38.Width = 0.855!
        '
        'Label39
        '
        Me.Label39.Height = 0.159999!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.7066929!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "【ｲ.資　　格】"
        Me.Label39.Top = 5.239845!
        Me.Label39.Width = 0.855!
        '
        'TextBox_設計者_電話番号
        '
        Me.TextBox_設計者_電話番号.CanGrow = False
        Me.TextBox_設計者_電話番号.DataField = "設計者/電話番号"
        Me.TextBox_設計者_電話番号.Height = 0.1599989!
        Me.TextBox_設計者_電話番号.Left = 1.845276!
        Me.TextBox_設計者_電話番号.MultiLine = False
        Me.TextBox_設計者_電話番号.Name = "TextBox_設計者_電話番号"
        Me.TextBox_設計者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_電話番号.Text = Nothing
        Me.TextBox_設計者_電話番号.Top = 6.276845!
        Me.TextBox_設計者_電話番号.Width = 6.020474!
        '
        'TextBox_設計者_所在地
        '
        Me.TextBox_設計者_所在地.CanGrow = False
        Me.TextBox_設計者_所在地.Height = 0.2370031!
        Me.TextBox_設計者_所在地.Left = 1.845277!
        Me.TextBox_設計者_所在地.Name = "TextBox_設計者_所在地"
        Me.TextBox_設計者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_所在地.Text = Nothing
        Me.TextBox_設計者_所在地.Top = 6.039842!
        Me.TextBox_設計者_所在地.Width = 6.020474!
        '
        'TextBox_設計者_郵便番号
        '
        Me.TextBox_設計者_郵便番号.CanGrow = False
        Me.TextBox_設計者_郵便番号.DataField = "設計者/郵便番号"
        Me.TextBox_設計者_郵便番号.Height = 0.1599989!
        Me.TextBox_設計者_郵便番号.Left = 1.845277!
        Me.TextBox_設計者_郵便番号.MultiLine = False
        Me.TextBox_設計者_郵便番号.Name = "TextBox_設計者_郵便番号"
        Me.TextBox_設計者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_郵便番号.Text = Nothing
        Me.TextBox_設計者_郵便番号.Top = 5.879843!
        Me.TextBox_設計者_郵便番号.Width = 6.020474!
        '
        'TextBox_設計者_建築士事務所名_事務所名
        '
        Me.TextBox_設計者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_事務所名.DataField = "設計者/建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_事務所名.Left = 1.845277!
        Me.TextBox_設計者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_事務所名.Name = "TextBox_設計者_建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_事務所名.Top = 5.719844!
        Me.TextBox_設計者_建築士事務所名_事務所名.Width = 6.020474!
        '
        'Label48
        '
        Me.Label48.Height = 0.1599991!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.7066929!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "【ﾄ.作成した設計図書】"
        Me.Label48.Top = 8.165585!
        Me.Label48.Width = 1.404!
        '
        'TextBox_その他の設計者_設計者_1_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.DataField = "その他の設計者/設計者[1]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Height = 0.2432346!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Left = 1.942418!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_1_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Top = 8.165588!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Width = 5.931203!
        '
        'Label50
        '
        Me.Label50.Height = 0.159999!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.7066929!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "【ﾍ.電話番号】"
        Me.Label50.Top = 8.005583!
        Me.Label50.Width = 0.855!
        '
        'Label51
        '
        Me.Label51.Height = 0.1599991!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.7066929!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = "【ﾛ.氏　　名】"
        Me.Label51.Top = 7.128581!
        Me.Label51.Width = 0.855!
        '
        'Label52
        '
        Me.Label52.Height = 0.1599991!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.7066929!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "【ﾊ.建築士事務所名】"
        Me.Label52.Top = 7.288581!
        Me.Label52.Width = 1.307!
        '
        'Label53
        '
        Me.Label53.Height = 0.1599991!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.7066929!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = "【ﾆ.郵便番号】"
        Me.Label53.Top = 7.608583!
        Me.Label53.Width = 0.855!
        '
        'Label54
        '
        Me.Label54.Height = 0.1599991!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.7066929!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "【ﾎ.所 在 地】"
        Me.Label54.Top = 7.768585!
        Me.Label54.Width = 0.855!
        '
        'Label55
        '
        Me.Label55.Height = 0.159999!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.7066929!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label55.Text = "【ｲ.資　　格】"
        Me.Label55.Top = 6.968584!
        Me.Label55.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_1_電話番号
        '
        Me.TextBox_その他の設計者_設計者_1_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.DataField = "その他の設計者/設計者[1]/電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Left = 1.845277!
        Me.TextBox_その他の設計者_設計者_1_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.Name = "TextBox_その他の設計者_設計者_1_電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_電話番号.Top = 8.00559!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Width = 6.028347!
        '
        'TextBox_その他の設計者_設計者_1_所在地
        '
        Me.TextBox_その他の設計者_設計者_1_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_所在地.Height = 0.2370031!
        Me.TextBox_その他の設計者_設計者_1_所在地.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_1_所在地.Name = "TextBox_その他の設計者_設計者_1_所在地"
        Me.TextBox_その他の設計者_設計者_1_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_所在地.Top = 7.76859!
        Me.TextBox_その他の設計者_設計者_1_所在地.Width = 6.028347!
        '
        'TextBox_その他の設計者_設計者_1_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.DataField = "その他の設計者/設計者[1]/郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Name = "TextBox_その他の設計者_設計者_1_郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Top = 7.608592!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Width = 6.028347!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[1]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128" & _
    ""
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Top = 7.44859!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Width = 6.028347!
        '
        'Label49
        '
        Me.Label49.Height = 0.1599991!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.7066929!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = "【ﾄ.作成した設計図書】"
        Me.Label49.Top = 9.721342!
        Me.Label49.Width = 1.404!
        '
        'TextBox_その他の設計者_設計者_2_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.DataField = "その他の設計者/設計者[2]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Height = 0.2432346!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Left = 1.942608!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_2_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Top = 9.721497!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Width = 5.922935!
        '
        'Label63
        '
        Me.Label63.Height = 0.159999!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.7066929!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label63.Text = "【ﾍ.電話番号】"
        Me.Label63.Top = 9.56134!
        Me.Label63.Width = 0.855!
        '
        'Label64
        '
        Me.Label64.Height = 0.1599991!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.7066929!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "【ﾛ.氏　　名】"
        Me.Label64.Top = 8.68433!
        Me.Label64.Width = 0.855!
        '
        'Label65
        '
        Me.Label65.Height = 0.1599991!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.7066929!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "【ﾊ.建築士事務所名】"
        Me.Label65.Top = 8.844332!
        Me.Label65.Width = 1.307!
        '
        'Label66
        '
        Me.Label66.Height = 0.1599991!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.7066929!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = "【ﾆ.郵便番号】"
        Me.Label66.Top = 9.164331!
        Me.Label66.Width = 0.855!
        '
        'Label67
        '
        Me.Label67.Height = 0.1599991!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.7066929!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "【ﾎ.所 在 地】"
        Me.Label67.Top = 9.324335!
        Me.Label67.Width = 0.855!
        '
        'Label68
        '
        Me.Label68.Height = 0.159999!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.7066929!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label68.Text = "【ｲ.資　　格】"
        Me.Label68.Top = 8.524332!
        Me.Label68.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_2_電話番号
        '
        Me.TextBox_その他の設計者_設計者_2_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.DataField = "その他の設計者/設計者[2]/電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_2_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.Name = "TextBox_その他の設計者_設計者_2_電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_電話番号.Top = 9.561491!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Width = 6.020079!
        '
        'TextBox_その他の設計者_設計者_2_所在地
        '
        Me.TextBox_その他の設計者_設計者_2_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Height = 0.2370031!
        Me.TextBox_その他の設計者_設計者_2_所在地.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_2_所在地.Name = "TextBox_その他の設計者_設計者_2_所在地"
        Me.TextBox_その他の設計者_設計者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_所在地.Top = 9.324484!
        Me.TextBox_その他の設計者_設計者_2_所在地.Width = 6.020079!
        '
        'TextBox_その他の設計者_設計者_2_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.DataField = "その他の設計者/設計者[2]/郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Name = "TextBox_その他の設計者_設計者_2_郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Top = 9.164486!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Width = 6.020079!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[2]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128" & _
    ""
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Top = 9.004488!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Width = 6.020079!
        '
        'Label76
        '
        Me.Label76.Height = 0.1599991!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.7066929!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label76.Text = "【ﾄ.作成した設計図書】"
        Me.Label76.Top = 11.3026!
        Me.Label76.Width = 1.507!
        '
        'TextBox_その他の設計者_設計者_3_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.DataField = "その他の設計者/設計者[3]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Height = 0.2432346!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Left = 1.942607!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_3_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Top = 11.3026!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Width = 5.922936!
        '
        'Label77
        '
        Me.Label77.Height = 0.159999!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.7066929!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label77.Text = "【ﾍ.電話番号】"
        Me.Label77.Top = 11.1426!
        Me.Label77.Width = 0.855!
        '
        'Label78
        '
        Me.Label78.Height = 0.1599991!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.7066929!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label78.Text = "【ﾛ.氏　　名】"
        Me.Label78.Top = 10.2656!
        Me.Label78.Width = 0.855!
        '
        'Label79
        '
        Me.Label79.Height = 0.1599991!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.7066929!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label79.Text = "【ﾊ.建築士事務所名】"
        Me.Label79.Top = 10.42559!
        Me.Label79.Width = 1.307!
        '
        'Label80
        '
        Me.Label80.Height = 0.1599991!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.7066929!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label80.Text = "【ﾆ.郵便番号】"
        Me.Label80.Top = 10.74559!
        Me.Label80.Width = 0.855!
        '
        'Label81
        '
        Me.Label81.Height = 0.1599991!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.7066929!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label81.Text = "【ﾎ.所 在 地】"
        Me.Label81.Top = 10.90559!
        Me.Label81.Width = 0.855!
        '
        'Label82
        '
        Me.Label82.Height = 0.159999!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.7066929!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label82.Text = "【ｲ.資　　格】"
        Me.Label82.Top = 10.10559!
        Me.Label82.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_3_電話番号
        '
        Me.TextBox_その他の設計者_設計者_3_電話番号.CanGrow = False
    End Sub

End Class
End Namespace
