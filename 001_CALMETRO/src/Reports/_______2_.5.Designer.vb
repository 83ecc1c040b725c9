Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築工事届_第2面))
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Left = 4.320079!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Top = 8.657933!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額.Width = 1.496063!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[3]/建築工事費予定額"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Left = 6.112599!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Top = 8.656756!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額.Width = 1.496063!
        '
        'Label107
        '
        Me.Label107.Height = 0.2!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 7.622504!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label107.Text = ")"
        Me.Label107.Top = 8.656612!
        Me.Label107.Width = 0.2!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[1]/地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Left = 2.491339!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Top = 8.968027!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数.Width = 1.496063!
        '
        'Label110
        '
        Me.Label110.Height = 0.2!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 2.33189!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label110.Text = "（"
        Me.Label110.Top = 8.968101!
        Me.Label110.Width = 0.1480315!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[2]/地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Left = 4.320079!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Top = 8.968096!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数.Width = 1.496063!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[3]/地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Left = 6.112599!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Top = 8.96692!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数.Width = 1.496063!
        '
        'Label111
        '
        Me.Label111.Height = 0.2!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 7.622504!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label111.Text = ")"
        Me.Label111.Top = 8.966776!
        Me.Label111.Width = 0.2!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[1]/地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Left = 2.491339!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Top = 9.283775!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数.Width = 1.496063!
        '
        'Label114
        '
        Me.Label114.Height = 0.2!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 2.33189!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label114.Text = "（"
        Me.Label114.Top = 9.283849!
        Me.Label114.Width = 0.1480315!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[2]/地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Left = 4.320079!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Top = 9.283987!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数.Width = 1.496063!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.DataField = "一の建築物ごとの内容/一の建築物ごとの内容[3]/地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Height = 0.2!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Left = 6.112599!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.OutputFormat = resources.GetString("TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.OutputFormat")
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Text = Nothing
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Top = 9.284673!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数.Width = 1.496063!
        '
        'Label115
        '
        Me.Label115.Height = 0.2!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.622504!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label115.Text = ")"
        Me.Label115.Top = 9.284529!
        Me.Label115.Width = 0.2!
        '
        'Label116
        '
        Me.Label116.Height = 0.3169291!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.7480316!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label116.Text = "【ﾄ.新築工事の場合に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おける地上の階数】"
        Me.Label116.Top = 8.856684!
        Me.Label116.Width = 1.574803!
        '
        'Label117
        '
        Me.Label117.Height = 0.3169291!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.7480316!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label117.Text = "【ﾁ.新築工事の場合に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　おける地下の階数】"
        Me.Label117.Top = 9.169676!
        Me.Label117.Width = 1.574803!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.5905512!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 9.557077!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5905512!
        Me.Line7.X2 = 7.874016!
        Me.Line7.Y1 = 9.557077!
        Me.Line7.Y2 = 9.557077!
        '
        'Label118
        '
        Me.Label118.Height = 0.2!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.598819!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align: left; dd" &
    "o-char-set: 128"
        Me.Label118.Text = "【7.新築工事の場合における敷地面積】"
        Me.Label118.Top = 9.624037!
        Me.Label118.Width = 2.573!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.5905512!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 9.880077!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5905512!
        Me.Line8.X2 = 7.874016!
        Me.Line8.Y1 = 9.880077!
        Me.Line8.Y2 = 9.880077!
        '
        'TextBox_新築工事の場合における敷地面積
        '
        Me.TextBox_新築工事の場合における敷地面積.CanGrow = False
        Me.TextBox_新築工事の場合における敷地面積.DataField = "新築工事の場合における敷地面積"
        Me.TextBox_新築工事の場合における敷地面積.Height = 0.2!
        Me.TextBox_新築工事の場合における敷地面積.Left = 3.171819!
        Me.TextBox_新築工事の場合における敷地面積.MultiLine = False
        Me.TextBox_新築工事の場合における敷地面積.Name = "TextBox_新築工事の場合における敷地面積"
        Me.TextBox_新築工事の場合における敷地面積.OutputFormat = resources.GetString("TextBox_新築工事の場合における敷地面積.OutputFormat")
        Me.TextBox_新築工事の場合における敷地面積.Style = "font-family: ＭＳ 明朝; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_新築工事の場合における敷地面積.Text = Nothing
        Me.TextBox_新築工事の場合における敷地面積.Top = 9.624037!
        Me.TextBox_新築工事の場合における敷地面積.Width = 1.792!
        '
        'TextBox_主要用途_主要用途_居住専用建築物
        '
        Me.TextBox_主要用途_主要用途_居住専用建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_居住専用建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_居住専用建築物.Left = 1.811456!
        Me.TextBox_主要用途_主要用途_居住専用建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_居住専用建築物.Name = "TextBox_主要用途_主要用途_居住専用建築物"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Text = "(1)"
        Me.TextBox_主要用途_主要用途_居住専用建築物.Top = 4.154798!
        Me.TextBox_主要用途_主要用途_居住専用建築物.Width = 0.3229999!
        '
        'TextBox_主要用途_主要用途_居住産業併建築物
        '
        Me.TextBox_主要用途_主要用途_居住産業併建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Left = 1.811456!
        Me.TextBox_主要用途_主要用途_居住産業併建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Name = "TextBox_主要用途_主要用途_居住産業併建築物"
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Text = "(2)"
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Top = 4.354797!
        Me.TextBox_主要用途_主要用途_居住産業併建築物.Width = 0.3229999!
        '
        'TextBox_主要用途_主要用途_産業専用建築物
        '
        Me.TextBox_主要用途_主要用途_産業専用建築物.CanGrow = False
        Me.TextBox_主要用途_主要用途_産業専用建築物.Height = 0.2!
        Me.TextBox_主要用途_主要用途_産業専用建築物.Left = 1.811456!
        Me.TextBox_主要用途_主要用途_産業専用建築物.MultiLine = False
        Me.TextBox_主要用途_主要用途_産業専用建築物.Name = "TextBox_主要用途_主要用途_産業専用建築物"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Text = "(3)"
        Me.TextBox_主要用途_主要用途_産業専用建築物.Top = 4.554796!
        Me.TextBox_主要用途_主要用途_産業専用建築物.Width = 0.3229999!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Height = 0.1999998!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Left = 2.49252!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Text = "多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Top = 6.762589!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途.Width = 0.5905512!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Height = 0.1999998!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Left = 4.326378!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Text = "多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Top = 6.762982!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途.Width = 0.5905512!
        '
        'TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途
        '
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.CanGrow = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Height = 0.1999998!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Left = 6.114961!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.MultiLine = False
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Name = "TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Text = "多用途"
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Top = 6.756289!
        Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途.Width = 0.5905512!
        '
        'Label55
        '
        Me.Label55.Height = 0.2!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.831001!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label55.Text = ")"
        Me.Label55.Top = 8.457795!
        Me.Label55.Width = 0.1255903!
        '
        'Label56
        '
        Me.Label56.Height = 0.1999998!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 5.956591!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label56.Text = "（"
        Me.Label56.Top = 8.457795!
        Me.Label56.Width = 0.1480317!
        '
        'Label52
        '
        Me.Label52.Height = 0.2!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 4!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label52.Text = ")"
        Me.Label52.Top = 5.066919!
        Me.Label52.Width = 0.1255903!
        '
        'Label57
        '
        Me.Label57.Height = 0.1999998!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.164955!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label57.Text = "（"
        Me.Label57.Top = 5.066922!
        Me.Label57.Width = 0.1480317!
        '
        'Label53
        '
        Me.Label53.Height = 0.2!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.831885!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label53.Text = ")"
        Me.Label53.Top = 5.066922!
        Me.Label53.Width = 0.1255903!
        '
        'Label121
        '
        Me.Label121.Height = 0.1999998!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 5.957396!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label121.Text = "（"
        Me.Label121.Top = 5.066922!
        Me.Label121.Width = 0.1480317!
        '
        'Label100
        '
        Me.Label100.Height = 0.2!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 4.002362!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label100.Text = ")"
        Me.Label100.Top = 9.285424!
        Me.Label100.Width = 0.1255903!
        '
        'Label105
        '
        Me.Label105.Height = 0.1999998!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 4.163386!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label105.Text = "（"
        Me.Label105.Top = 9.285424!
        Me.Label105.Width = 0.1480317!
        '
        'Label108
        '
        Me.Label108.Height = 0.2!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 4.002362!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label108.Text = ")"
        Me.Label108.Top = 8.967958!
        Me.Label108.Width = 0.1255903!
        '
        'Label112
        '
        Me.Label112.Height = 0.1999998!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 4.163386!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label112.Text = "（"
        Me.Label112.Top = 8.967958!
        Me.Label112.Width = 0.1480317!
        '
        'Label122
        '
        Me.Label122.Height = 0.2!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.002362!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label122.Text = ")"
        Me.Label122.Top = 8.657795!
        Me.Label122.Width = 0.1255903!
        '
        'Label123
        '
        Me.Label123.Height = 0.1999998!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.163386!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label123.Text = "（"
        Me.Label123.Top = 8.657795!
        Me.Label123.Width = 0.1480317!
        '
        'Label124
        '
        Me.Label124.Height = 0.2!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 4.002362!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label124.Text = ")"
        Me.Label124.Top = 8.455433!
        Me.Label124.Width = 0.1255903!
        '
        'Label125
        '
        Me.Label125.Height = 0.1999998!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 4.163386!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label125.Text = "（"
        Me.Label125.Top = 8.455433!
        Me.Label125.Width = 0.1480317!
        '
        'Label126
        '
        Me.Label126.Height = 0.2!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 5.831001!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label126.Text = ")"
        Me.Label126.Top = 8.655432!
        Me.Label126.Width = 0.1255903!
        '
        'Label127
        '
        Me.Label127.Height = 0.1999998!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 5.956591!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label127.Text = "（"
        Me.Label127.Top = 8.657795!
        Me.Label127.Width = 0.1480317!
        '
        'Label101
        '
        Me.Label101.Height = 0.2!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.831001!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label101.Text = ")"
        Me.Label101.Top = 9.283849!
        Me.Label101.Width = 0.1255903!
        '
        'Label106
        '
        Me.Label106.Height = 0.1999998!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 5.956591!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label106.Text = "（"
        Me.Label106.Top = 9.286212!
        Me.Label106.Width = 0.1480317!
        '
        'Label109
        '
        Me.Label109.Height = 0.2!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 5.831001!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label109.Text = ")"
        Me.Label109.Top = 8.966382!
        Me.Label109.Width = 0.1255903!
        '
        'Label113
        '
        Me.Label113.Height = 0.1999998!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.956591!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label113.Text = "（"
        Me.Label113.Top = 8.966385!
        Me.Label113.Width = 0.1480317!
        '
        'TextBox_建築主_種別_国_Check
        '
        Me.TextBox_建築主_種別_国_Check.CanGrow = False
        Me.TextBox_建築主_種別_国_Check.Height = 0.2!
        Me.TextBox_建築主_種別_国_Check.Left = 2.316929!
        Me.TextBox_建築主_種別_国_Check.MultiLine = False
        Me.TextBox_建築主_種別_国_Check.Name = "TextBox_建築主_種別_国_Check"
        Me.TextBox_建築主_種別_国_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_国_Check.Text = "□"
        Me.TextBox_建築主_種別_国_Check.Top = 1.259449!
        Me.TextBox_建築主_種別_国_Check.Width = 0.1574803!
        '
        'TextBox_建築主_種別_会社_Check
        '
        Me.TextBox_建築主_種別_会社_Check.CanGrow = False
        Me.TextBox_建築主_種別_会社_Check.Height = 0.2!
        Me.TextBox_建築主_種別_会社_Check.Left = 2.316929!
        Me.TextBox_建築主_種別_会社_Check.MultiLine = False
        Me.TextBox_建築主_種別_会社_Check.Name = "TextBox_建築主_種別_会社_Check"
        Me.TextBox_建築主_種別_会社_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_会社_Check.Text = "□"
        Me.TextBox_建築主_種別_会社_Check.Top = 1.459449!
        Me.TextBox_建築主_種別_会社_Check.Width = 0.1574803!
        '
        'TextBox_建築主_種別_都道府県_Check
        '
        Me.TextBox_建築主_種別_都道府県_Check.CanGrow = False
        Me.TextBox_建築主_種別_都道府県_Check.Height = 0.2!
        Me.TextBox_建築主_種別_都道府県_Check.Left = 3.580709!
        Me.TextBox_建築主_種別_都道府県_Check.MultiLine = False
        Me.TextBox_建築主_種別_都道府県_Check.Name = "TextBox_建築主_種別_都道府県_Check"
        Me.TextBox_建築主_種別_都道府県_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_都道府県_Check.Text = "□"
        Me.TextBox_建築主_種別_都道府県_Check.Top = 1.257087!
        Me.TextBox_建築主_種別_都道府県_Check.Width = 0.1574803!
        '
        'TextBox_建築主_種別_市区町村_Check
        '
        Me.TextBox_建築主_種別_市区町村_Check.CanGrow = False
        Me.TextBox_建築主_種別_市区町村_Check.Height = 0.2!
        Me.TextBox_建築主_種別_市区町村_Check.Left = 5.240945!
        Me.TextBox_建築主_種別_市区町村_Check.MultiLine = False
        Me.TextBox_建築主_種別_市区町村_Check.Name = "TextBox_建築主_種別_市区町村_Check"
        Me.TextBox_建築主_種別_市区町村_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_市区町村_Check.Text = "□"
        Me.TextBox_建築主_種別_市区町村_Check.Top = 1.255118!
        Me.TextBox_建築主_種別_市区町村_Check.Width = 0.1574803!
        '
        'TextBox_建築主_種別_会社でない団体_Check
        '
        Me.TextBox_建築主_種別_会社でない団体_Check.CanGrow = False
        Me.TextBox_建築主_種別_会社でない団体_Check.Height = 0.2!
        Me.TextBox_建築主_種別_会社でない団体_Check.Left = 3.583465!
        Me.TextBox_建築主_種別_会社でない団体_Check.MultiLine = False
        Me.TextBox_建築主_種別_会社でない団体_Check.Name = "TextBox_建築主_種別_会社でない団体_Check"
        Me.TextBox_建築主_種別_会社でない団体_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_会社でない団体_Check.Text = "□"
        Me.TextBox_建築主_種別_会社でない団体_Check.Top = 1.453937!
        Me.TextBox_建築主_種別_会社でない団体_Check.Width = 0.1574803!
        '
        'TextBox_建築主_種別_個人_Check
        '
        Me.TextBox_建築主_種別_個人_Check.CanGrow = False
        Me.TextBox_建築主_種別_個人_Check.Height = 0.2!
        Me.TextBox_建築主_種別_個人_Check.Left = 5.240945!
        Me.TextBox_建築主_種別_個人_Check.MultiLine = False
        Me.TextBox_建築主_種別_個人_Check.Name = "TextBox_建築主_種別_個人_Check"
        Me.TextBox_建築主_種別_個人_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_建築主_種別_個人_Check.Text = "□"
        Me.TextBox_建築主_種別_個人_Check.Top = 1.454724!
        Me.TextBox_建築主_種別_個人_Check.Width = 0.1574803!
        '
        'TextBox_資本の額又は出資の総額_0_1000_Check
        '
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Left = 2.79252!
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Name = "TextBox_資本の額又は出資の総額_0_1000_Check"
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Text = "□"
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Top = 1.686221!
        Me.TextBox_資本の額又は出資の総額_0_1000_Check.Width = 0.1574803!
        '
        'TextBox_資本の額又は出資の総額_1000_3000_Check
        '
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Left = 5.240945!
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Name = "TextBox_資本の額又は出資の総額_1000_3000_Check"
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Text = "□"
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Top = 1.684252!
        Me.TextBox_資本の額又は出資の総額_1000_3000_Check.Width = 0.1574803!
        '
        'TextBox_資本の額又は出資の総額_3000_10000_Check
        '
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Left = 2.793307!
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Name = "TextBox_資本の額又は出資の総額_3000_10000_Check"
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Text = "□"
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Top = 1.882283!
        Me.TextBox_資本の額又は出資の総額_3000_10000_Check.Width = 0.1574803!
        '
        'TextBox_資本の額又は出資の総額_10000_100000_Check
        '
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Left = 5.238977!
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Name = "TextBox_資本の額又は出資の総額_10000_100000_Check"
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Text = "□"
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Top = 1.881102!
        Me.TextBox_資本の額又は出資の総額_10000_100000_Check.Width = 0.1574803!
        '
        'TextBox_資本の額又は出資の総額_100000_x_Check
        '
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Left = 2.790551!
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Name = "TextBox_資本の額又は出資の総額_100000_x_Check"
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Text = "□"
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Top = 2.083858!
        Me.TextBox_資本の額又は出資の総額_100000_x_Check.Width = 0.1574803!
        '
        'TextBox_敷地の位置_都市計画_市街化区域_Check
        '
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Left = 1.816992!
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Name = "TextBox_敷地の位置_都市計画_市街化区域_Check"
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Text = "□"
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Top = 3.091661!
        Me.TextBox_敷地の位置_都市計画_市街化区域_Check.Width = 0.1574803!
        '
        'TextBox_敷地の位置_都市計画_市街化調整区域_Check
        '
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Left = 4.774472!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Name = "TextBox_敷地の位置_都市計画_市街化調整区域_Check"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap; dd" &
    "o-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Text = "□"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Top = 3.090087!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check.Width = 0.1574803!
        '
        'TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check
        '
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check.CanGrow = False

    End Sub
End Class
End Namespace
