Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label19
        '
        Me.Label19.Height = 0.16!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.6864496!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label19.Text = "（第"
        Me.Label19.Top = 14.41378!
        Me.Label19.Width = 0.273!
        '
        'Label100
        '
        Me.Label100.Height = 0.16!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.6864496!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label100.Text = "（第"
        Me.Label100.Top = 14.65678!
        Me.Label100.Width = 0.2729999!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Left = 0.9594493!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Top = 14.41378!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Width = 0.2283465!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Left = 0.9594493!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowra" & _
    "p; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Top = 14.65678!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Width = 0.2283465!
        '
        'Label101
        '
        Me.Label101.Height = 0.16!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 1.182677!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label101.Text = "回）"
        Me.Label101.Top = 14.41378!
        Me.Label101.Width = 0.2755905!
        '
        'Label102
        '
        Me.Label102.Height = 0.16!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.182677!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label102.Text = "回）"
        Me.Label102.Top = 14.65678!
        Me.Label102.Width = 0.2755905!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Left = 1.454331!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Top = 14.41378!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Width = 1.614173!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Left = 1.454331!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Top = 14.65669!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Width = 1.614173!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Height = 0.2430001!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Left = 3.068898!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Top = 14.41391!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Width = 4.798937!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Height = 0.2430001!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Left = 3.068898!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Top = 14.65691!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程.Width = 4.798937!
        '
        'Label106
        '
        Me.Label106.Height = 0.16!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 3.068898!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label106.Text = "（特定工程）"
        Me.Label106.Top = 14.25441!
        Me.Label106.Width = 4.251969!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0.5874016!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 16.53819!
        Me.Line15.Width = 7.283464!
        Me.Line15.X1 = 0.5874016!
        Me.Line15.X2 = 7.870866!
        Me.Line15.Y1 = 16.53819!
        Me.Line15.Y2 = 16.53819!
        '
        'TextBox_設計者_資格_建設業許可
        '
        Me.TextBox_設計者_資格_建設業許可.CanGrow = False
        Me.TextBox_設計者_資格_建設業許可.DataField = "設計者/資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_設計者_資格_建設業許可.Left = 4.086699!
        Me.TextBox_設計者_資格_建設業許可.MultiLine = False
        Me.TextBox_設計者_資格_建設業許可.Name = "TextBox_設計者_資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_資格_建設業許可.Text = Nothing
        Me.TextBox_設計者_資格_建設業許可.Top = 3.400023!
        Me.TextBox_設計者_資格_建設業許可.Width = 0.865!
        '
        'TextBox_設計者_資格_登録番号
        '
        Me.TextBox_設計者_資格_登録番号.CanGrow = False
        Me.TextBox_設計者_資格_登録番号.DataField = "設計者/資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Height = 0.1599989!
        Me.TextBox_設計者_資格_登録番号.Left = 5.477701!
        Me.TextBox_設計者_資格_登録番号.MultiLine = False
        Me.TextBox_設計者_資格_登録番号.Name = "TextBox_設計者_資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_資格_登録番号.Text = Nothing
        Me.TextBox_設計者_資格_登録番号.Top = 3.400018!
        Me.TextBox_設計者_資格_登録番号.Width = 1.343!
        '
        'Label41
        '
        Me.Label41.Height = 0.1599998!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.821702!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label41.Text = "知事登録第"
        Me.Label41.Top = 3.720016!
        Me.Label41.Width = 0.6559992!
        '
        'TextBox_設計者_建築士事務所名_建設業許可
        '
        Me.TextBox_設計者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.DataField = "設計者/建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Left = 4.086699!
        Me.TextBox_設計者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.Name = "TextBox_設計者_建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_建設業許可.Top = 3.720016!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_設計者_建築士事務所名_登録番号
        '
        Me.TextBox_設計者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_登録番号.DataField = "設計者/建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_登録番号.Left = 5.477701!
        Me.TextBox_設計者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_登録番号.Name = "TextBox_設計者_建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_登録番号.Top = 3.720024!
        Me.TextBox_設計者_建築士事務所名_登録番号.Width = 1.343!
        '
        'Label42
        '
        Me.Label42.Height = 0.1599991!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.820703!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "号"
        Me.Label42.Top = 3.720017!
        Me.Label42.Width = 0.1989999!
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1599991!
        Me.TextBox_設計者_氏名.Left = 1.994701!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 3.560018!
        Me.TextBox_設計者_氏名.Width = 5.877347!
        '
        'Label43
        '
        Me.Label43.Height = 0.1599991!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 2.662702!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "）建築士"
        Me.Label43.Top = 3.400023!
        Me.Label43.Width = 1.224!
        '
        'Label44
        '
        Me.Label44.Height = 0.1599991!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 6.820703!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label44.Text = "号"
        Me.Label44.Top = 3.400018!
        Me.Label44.Width = 0.1989999!
        '
        'Label45
        '
        Me.Label45.Height = 0.1599998!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 5.051702!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label45.Text = "登録第"
        Me.Label45.Top = 3.400023!
        Me.Label45.Width = 0.4260006!
        '
        'TextBox_設計者_資格_種別
        '
        Me.TextBox_設計者_資格_種別.CanGrow = False
        Me.TextBox_設計者_資格_種別.DataField = "設計者/資格_種別"
        Me.TextBox_設計者_資格_種別.Height = 0.1599991!
        Me.TextBox_設計者_資格_種別.Left = 2.1947!
        Me.TextBox_設計者_資格_種別.MultiLine = False
        Me.TextBox_設計者_資格_種別.Name = "TextBox_設計者_資格_種別"
        Me.TextBox_設計者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_資格_種別.Text = Nothing
        Me.TextBox_設計者_資格_種別.Top = 3.400014!
        Me.TextBox_設計者_資格_種別.Width = 0.4680002!
        '
        'Label46
        '
        Me.Label46.Height = 0.1599991!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 3.886702!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = "（"
        Me.Label46.Top = 3.400023!
        Me.Label46.Width = 0.1999998!
        '
        'Label103
        '
        Me.Label103.Height = 0.1599991!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 4.951702!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label103.Text = "）"
        Me.Label103.Top = 3.400023!
        Me.Label103.Width = 0.09999986!
        '
        'Label104
        '
        Me.Label104.Height = 0.1599991!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 2.662702!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label104.Text = "）建築士事務所"
        Me.Label104.Top = 3.720025!
        Me.Label104.Width = 1.224!
        '
        'TextBox_設計者_建築士事務所名_種別
        '
        Me.TextBox_設計者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_種別.DataField = "設計者/建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_種別.Left = 2.1947!
        Me.TextBox_設計者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_種別.Name = "TextBox_設計者_建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_種別.Top = 3.720025!
        Me.TextBox_設計者_建築士事務所名_種別.Width = 0.4679999!
        '
        'Label105
        '
        Me.Label105.Height = 0.1599991!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 3.886702!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label105.Text = "（"
        Me.Label105.Top = 3.720025!
        Me.Label105.Width = 0.1999998!
        '
        'Label111
        '
        Me.Label111.Height = 0.1599991!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 4.721703!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label111.Text = "）"
        Me.Label111.Top = 3.720016!
        Me.Label111.Width = 0.09999986!
        '
        'TextBox_その他の設計者_設計者_1_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.DataField = "その他の設計者/設計者[1]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Left = 4.085402!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_1_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Top = 5.13394!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_1_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.DataField = "その他の設計者/設計者[1]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Left = 5.476402!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Name = "TextBox_その他の設計者_設計者_1_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Top = 5.133935!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Width = 1.343!
        '
        'Label56
        '
        Me.Label56.Height = 0.1599998!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.820403!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label56.Text = "知事登録第"
        Me.Label56.Top = 5.453933!
        Me.Label56.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[1]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Left = 4.085402!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Top = 5.453933!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[1]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Left = 5.476402!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Top = 5.453934!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Width = 1.343!
        '
        'Label57
        '
        Me.Label57.Height = 0.1599991!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 6.820403!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label57.Text = "号"
        Me.Label57.Top = 5.453934!
        Me.Label57.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_1_氏名
        '
        Me.TextBox_その他の設計者_設計者_1_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_氏名.DataField = "その他の設計者/設計者[1]/氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_氏名.Left = 1.993402!
        Me.TextBox_その他の設計者_設計者_1_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_氏名.Name = "TextBox_その他の設計者_設計者_1_氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_氏名.Top = 5.29394!
        Me.TextBox_その他の設計者_設計者_1_氏名.Width = 5.881796!
        '
        'Label58
        '
        Me.Label58.Height = 0.1599991!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.661402!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label58.Text = "）建築士"
        Me.Label58.Top = 5.13394!
        Me.Label58.Width = 1.224!
        '
        'Label59
        '
        Me.Label59.Height = 0.1599991!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 6.820403!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label59.Text = "号"
        Me.Label59.Top = 5.133935!
        Me.Label59.Width = 0.1989999!
        '
        'Label60
        '
        Me.Label60.Height = 0.1599998!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 5.050401!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label60.Text = "登録第"
        Me.Label60.Top = 5.13394!
        Me.Label60.Width = 0.4260006!
        '
        'TextBox_その他の設計者_設計者_1_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_1_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.DataField = "その他の設計者/設計者[1]/資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Left = 2.193402!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Name = "TextBox_その他の設計者_設計者_1_資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Top = 5.133931!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Width = 0.4680002!
        '
        'Label112
        '
        Me.Label112.Height = 0.1599991!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 3.885402!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label112.Text = "（"
        Me.Label112.Top = 5.13394!
        Me.Label112.Width = 0.1999998!
        '
        'Label113
        '
        Me.Label113.Height = 0.1599991!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 4.950402!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label113.Text = "）"
        Me.Label113.Top = 5.13394!
        Me.Label113.Width = 0.09999986!
        '
        'Label114
        '
        Me.Label114.Height = 0.1599991!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 2.661402!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label114.Text = "）建築士事務所"
        Me.Label114.Top = 5.453942!
        Me.Label114.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.DataField = "その他の設計者/設計者[1]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Left = 2.193402!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Top = 5.453942!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Width = 0.4679999!
        '
        'Label115
        '
        Me.Label115.Height = 0.1599991!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 3.885402!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label115.Text = "（"
        Me.Label115.Top = 5.453942!
        Me.Label115.Width = 0.1999998!
        '
        'Label116
        '
        Me.Label116.Height = 0.1599991!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 4.720403!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = "）"
        Me.Label116.Top = 5.453933!
        Me.Label116.Width = 0.09999986!
        '
        'TextBox_その他の設計者_設計者_2_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.DataField = "その他の設計者/設計者[2]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Left = 4.084212!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_2_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Top = 6.709776!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.DataField = "その他の設計者/設計者[2]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Left = 5.475212!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Name = "TextBox_その他の設計者_設計者_2_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Top = 6.70977!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Width = 1.343!
        '
        'Label69
        '
        Me.Label69.Height = 0.1599998!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 4.819214!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label69.Text = "知事登録第"
        Me.Label69.Top = 7.029768!
        Me.Label69.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[2]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Left = 4.084212!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Top = 7.029768!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Left = 5.475212!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Top = 7.02977!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Width = 1.343!
        '
        'Label70
        '
        Me.Label70.Height = 0.1599991!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 6.820214!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label70.Text = "号"
        Me.Label70.Top = 7.02977!
        Me.Label70.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_2_氏名
        '
        Me.TextBox_その他の設計者_設計者_2_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_氏名.DataField = "その他の設計者/設計者[2]/氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_氏名.Left = 1.992213!
        Me.TextBox_その他の設計者_設計者_2_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_氏名.Name = "TextBox_その他の設計者_設計者_2_氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_氏名.Top = 6.86977!
        Me.TextBox_その他の設計者_設計者_2_氏名.Width = 5.879836!
        '
        'Label71
        '
        Me.Label71.Height = 0.1599991!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.660214!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label71.Text = "）建築士"
        Me.Label71.Top = 6.709776!
        Me.Label71.Width = 1.224!
        '
        'Label72
        '
        Me.Label72.Height = 0.1599991!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 6.820214!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label72.Text = "号"
        Me.Label72.Top = 6.70977!
        Me.Label72.Width = 0.1989999!
        '
        'Label73
        '
        Me.Label73.Height = 0.1599998!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 5.049213!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label73.Text = "登録第"
        Me.Label73.Top = 6.709776!
        Me.Label73.Width = 0.4260006!
        '
        'TextBox_その他の設計者_設計者_2_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.DataField = "その他の設計者/設計者[2]/資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Left = 2.192213!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Name = "TextBox_その他の設計者_設計者_2_資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Top = 6.709766!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Width = 0.4680002!
        '
        'Label74
        '
        Me.Label74.Height = 0.1599991!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.884215!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label74.Text = "（"
        Me.Label74.Top = 6.709776!
        Me.Label74.Width = 0.1999998!
        '
        'Label75
        '
        Me.Label75.Height = 0.1599991!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.949214!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label75.Text = "）"
        Me.Label75.Top = 6.709776!
        Me.Label75.Width = 0.09999986!
        '
        'Label117
        '
        Me.Label117.Height = 0.1599991!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 2.660214!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label117.Text = "）建築士事務所"
        Me.Label117.Top = 7.029778!
        Me.Label117.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.DataField = "その他の設計者/設計者[2]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Left = 2.192213!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Top = 7.029778!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Width = 0.4679999!
        '
        'Label118
        '
        Me.Label118.Height = 0.1599991!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 3.884214!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label118.Text = "（"
        Me.Label118.Top = 7.029778!
        Me.Label118.Width = 0.1999998!
        '
        'Label119
        '
        Me.Label119.Height = 0.1599991!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.719214!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label119.Text = "）"
        Me.Label119.Top = 7.029768!
        Me.Label119.Width = 0.09999986!
        '
        'TextBox_その他の設計者_設計者_3_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.DataField = "その他の設計者/設計者[3]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Left = 4.084213!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_3_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Top = 8.295594!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 5.475213!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; dd" & _
    "o-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 8.295594!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 1.343!
        '
        'Label83
        '
        Me.Label83.Height = 0.1599998!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 4.819215!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label83.Text = "知事登録第"
        Me.Label83.Top = 8.614594!
        Me.Label83.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Height = 0.1599991!
    End Sub

End Class
End Namespace
