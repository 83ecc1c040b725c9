Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます、
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(建築計画概要書_第2面))
        '
        'Label163
        '
        Me.Label163.Height = 0.16!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 3.386944!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label163.Tag = ""
        Me.Label163.Text = "("
        Me.Label163.Top = 3.895118!
        Me.Label163.Width = 0.092!
        '
        'Label172
        '
        Me.Label172.Height = 0.16!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 3.297944!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 128"
        Me.Label172.Tag = ""
        Me.Label172.Text = ")"
        Me.Label172.Top = 3.895118!
        Me.Label172.Width = 0.08900028!
        '
        'Label181
        '
        Me.Label181.Height = 0.16!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 3.386944!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label181.Tag = ""
        Me.Label181.Text = "("
        Me.Label181.Top = 4.215118!
        Me.Label181.Width = 0.092!
        '
        'Label182
        '
        Me.Label182.Height = 0.16!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 3.297944!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 128"
        Me.Label182.Tag = ""
        Me.Label182.Text = ")"
        Me.Label182.Top = 4.215118!
        Me.Label182.Width = 0.08900028!
        '
        'Label24
        '
        Me.Label24.Height = 0.16!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.735882!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label24.Text = "【ﾊ.エレベーターの昇降路の部分】"
        Me.Label24.Top = 7.475706!
        Me.Label24.Width = 2.362205!
        '
        'Label29
        '
        Me.Label29.Height = 0.16!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.136937!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label29.Text = "("
        Me.Label29.Top = 7.475706!
        Me.Label29.Width = 0.125!
        '
        'Label34
        '
        Me.Label34.Height = 0.16!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 4.632221!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label34.Text = ")("
        Me.Label34.Top = 7.475706!
        Me.Label34.Width = 0.177!
        '
        'Label40
        '
        Me.Label40.Height = 0.16!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 6.180103!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label40.Text = ")("
        Me.Label40.Top = 7.475596!
        Me.Label40.Width = 0.1770001!
        '
        'Label162
        '
        Me.Label162.Height = 0.16!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 7.72774!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label162.Text = ")"
        Me.Label162.Top = 7.475596!
        Me.Label162.Width = 0.1460004!
        '
        'TextBox_延べ面積_エレベーターの昇降路の部分_申請部分
        '
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DataField = "延べ面積/エレベーターの昇降路の部分_申請部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Left = 3.262102!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Top = 7.475706!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Width = 1.370472!
        '
        'TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DataField = "延べ面積/エレベーターの昇降路の部分_申請以外の部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Left = 4.80978!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Top = 7.475706!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Width = 1.366142!
        '
        'TextBox_延べ面積_エレベーターの昇降路の部分_合計
        '
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.DataField = "延べ面積/エレベーターの昇降路の部分_合計"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Left = 6.356873!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_合計"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Top = 7.475706!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Width = 1.370472!
        '
        'Label178
        '
        Me.Label178.Height = 0.16!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 0.735882!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label178.Text = "【ｶ.老人ホーム等の部分】"
        Me.Label178.Top = 9.361721!
        Me.Label178.Width = 2.362205!
        '
        'Label183
        '
        Me.Label183.Height = 0.16!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 3.136937!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label183.Text = "("
        Me.Label183.Top = 9.361921!
        Me.Label183.Width = 0.125!
        '
        'Label184
        '
        Me.Label184.Height = 0.16!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 4.632221!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label184.Text = ")("
        Me.Label184.Top = 9.361921!
        Me.Label184.Width = 0.177!
        '
        'Label185
        '
        Me.Label185.Height = 0.16!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 6.180103!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label185.Text = ")("
        Me.Label185.Top = 9.361921!
        Me.Label185.Width = 0.1770001!
        '
        'Label190
        '
        Me.Label190.Height = 0.16!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 7.72774!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label190.Text = ")"
        Me.Label190.Top = 9.361921!
        Me.Label190.Width = 0.1460004!
        '
        'TextBox_延べ面積_老人ホームに類するものの部分_申請部分
        '
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DataField = "延べ面積/老人ホームに類するものの部分_申請部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Left = 3.262102!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_老人ホームに類するものの部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Top = 9.361921!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Width = 1.370472!
        '
        'TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分
        '
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DataField = "延べ面積/老人ホームに類するものの部分_申請以外の部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Left = 4.80978!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Top = 9.361921!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Width = 1.366142!
        '
        'TextBox_老人ホームに類するものの部分_合計
        '
        Me.TextBox_老人ホームに類するものの部分_合計.CanGrow = False
        Me.TextBox_老人ホームに類するものの部分_合計.DataField = "延べ面積/老人ホームに類するものの部分_合計"
        Me.TextBox_老人ホームに類するものの部分_合計.Height = 0.16!
        Me.TextBox_老人ホームに類するものの部分_合計.Left = 6.356873!
        Me.TextBox_老人ホームに類するものの部分_合計.MultiLine = False
        Me.TextBox_老人ホームに類するものの部分_合計.Name = "TextBox_老人ホームに類するものの部分_合計"
        Me.TextBox_老人ホームに類するものの部分_合計.OutputFormat = resources.GetString("TextBox_老人ホームに類するものの部分_合計.OutputFormat")
        Me.TextBox_老人ホームに類するものの部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_老人ホームに類するものの部分_合計.Text = Nothing
        Me.TextBox_老人ホームに類するものの部分_合計.Top = 9.361921!
        Me.TextBox_老人ホームに類するものの部分_合計.Width = 1.370472!
        '
        'Line15
        '
        Me.Line15.Height = 0!
        Me.Line15.Left = 0.5809292!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 10.4448!
        Me.Line15.Width = 7.283015!
        Me.Line15.X1 = 0.5809292!
        Me.Line15.X2 = 7.863944!
        Me.Line15.Y1 = 10.4448!
        Me.Line15.Y2 = 10.4448!
        '
        'TextBox_許可_認定等_許可_認定等_4
        '
        Me.TextBox_許可_認定等_許可_認定等_4.CanGrow = False
        Me.TextBox_許可_認定等_許可_認定等_4.Height = 0.3740157!
        Me.TextBox_許可_認定等_許可_認定等_4.Left = 0.7031497!
        Me.TextBox_許可_認定等_許可_認定等_4.Name = "TextBox_許可_認定等_許可_認定等_4"
        Me.TextBox_許可_認定等_許可_認定等_4.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.TextBox_許可_認定等_許可_認定等_4.Text = Nothing
        Me.TextBox_許可_認定等_許可_認定等_4.Top = 13.64605!
        Me.TextBox_許可_認定等_許可_認定等_4.Width = 7.138021!
        '
        'Label191
        '
        Me.Label191.Height = 0.16!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.7357087!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label191.Text = "【ﾙ.宅配ボックスの設置部分】"
        Me.Label191.Top = 8.889992!
        Me.Label191.Width = 2.362205!
        '
        'Label196
        '
        Me.Label196.Height = 0.16!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.136764!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label196.Text = "("
        Me.Label196.Top = 8.889992!
        Me.Label196.Width = 0.125!
        '
        'Label197
        '
        Me.Label197.Height = 0.16!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 4.632048!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label197.Text = ")("
        Me.Label197.Top = 8.889992!
        Me.Label197.Width = 0.177!
        '
        'Label198
        '
        Me.Label198.Height = 0.16!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 6.17993!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label198.Text = ")("
        Me.Label198.Top = 8.889992!
        Me.Label198.Width = 0.1770001!
        '
        'Label199
        '
        Me.Label199.Height = 0.16!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 7.727566!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label199.Text = ")"
        Me.Label199.Top = 8.889881!
        Me.Label199.Width = 0.1460004!
        '
        'TextBox_延べ面積_宅配ボックスの設置部分_申請部分
        '
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DataField = "延べ面積/宅配ボックスの設置部分_申請部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Left = 3.261929!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Top = 8.889992!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Width = 1.370472!
        '
        'TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分
        '
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DataField = "延べ面積/宅配ボックスの設置部分_申請以外の部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Left = 4.809607!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Top = 8.889992!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Width = 1.366142!
        '
        'TextBox_延べ面積_宅配ボックスの設置部分_合計
        '
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.DataField = "延べ面積/宅配ボックスの設置部分_合計"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Left = 6.3567!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Name = "TextBox_延べ面積_宅配ボックスの設置部分_合計"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_合計.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Top = 8.889881!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Width = 1.370472!
        '
        'Label192
        '
        Me.Label192.Height = 0.16!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.548063!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: ＭＳ ゴシック; font-size: 8.55pt; font-weight: normal; ddo-char-set:" &
    " 128"
        Me.Label192.Text = "【19.建築基準法第12条第３項の規定による検査を要する防火設備の有無】"
        Me.Label192.Top = 16.21682!
        Me.Label192.Width = 4.374804!
        '
        'TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有
        '
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.CanGrow = False
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Height = 0.16!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Left = 1.151212!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.MultiLine = False
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Name = "TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; white-space: nowrap; ddo-char-set: 12" &
    "8"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Text = "□"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Top = 16.42783!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Width = 0.2!
        '
        'Label193
        '
        Me.Label193.Height = 0.16!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 1.349213!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label193.Text = "有"
        Me.Label193.Top = 16.42783!
        Me.Label193.Width = 0.1980002!
        '
        'Label194
        '
        Me.Label194.Height = 0.16!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.010654!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label194.Text = "無"
        Me.Label194.Top = 16.42783!
        Me.Label194.Width = 0.2090001!
        '
        'TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無
        '
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.CanGrow = False
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Height = 0.16!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Left = 1.823653!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.MultiLine = False
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Name = "TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Text = "□"
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Top = 16.42783!
        Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Width = 0.2!
        '
        'Line22
        '
        Me.Line22.Height = 0!
        Me.Line22.Left = 0.548063!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 16.14948!
        Me.Line22.Width = 7.283071!
        Me.Line22.X1 = 0.548063!
        Me.Line22.X2 = 7.831134!
        Me.Line22.Y1 = 16.14948!
        Me.Line22.Y2 = 16.14948!
        '
        'Label195
        '
        Me.Label195.Height = 0.16!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.548063!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: ＭＳ ゴシック; font-size: 8.55pt; font-weight: normal; ddo-char-set:" &
    " 128"
        Me.Label195.Text = "【18.建築基準法第12条第１項の規定による調査の要否】"
        Me.Label195.Top = 15.72784!
        Me.Label195.Width = 4.374804!
        '
        'TextBox_建築基準法第12条第1項の規定による調査の要否_要
        '
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.CanGrow = False
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Height = 0.16!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Left = 1.151212!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.MultiLine = False
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Name = "TextBox_建築基準法第12条第1項の規定による調査の要否_要"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Text = "□"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Top = 15.93887!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Width = 0.2!
        '
        'Label200
        '
        Me.Label200.Height = 0.16!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 1.349245!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label200.Text = "要"
        Me.Label200.Top = 15.93887!
        Me.Label200.Width = 0.1980002!
        '
        'Label201
        '
        Me.Label201.Height = 0.16!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 2.010661!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label201.Text = "否"
        Me.Label201.Top = 15.93887!
        Me.Label201.Width = 0.2090001!
        '
        'TextBox_建築基準法第12条第1項の規定による調査の要否_否
        '
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.CanGrow = False
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Height = 0.16!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Left = 1.823653!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.MultiLine = False
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Name = "TextBox_建築基準法第12条第1項の規定による調査の要否_否"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Text = "□"
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Top = 15.93887!
        Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Width = 0.2!
        '
        'Label202
        '
        Me.Label202.Height = 0.16!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.735882!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label202.Text = "【ﾎ.認定機械室等の部分】"
        Me.Label202.Top = 7.949132!
        Me.Label202.Width = 2.362205!
        '
        'Label203
        '
        Me.Label203.Height = 0.16!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 3.136937!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label203.Text = "("
        Me.Label203.Top = 7.949132!
        Me.Label203.Width = 0.125!
        '
        'Label204
        '
        Me.Label204.Height = 0.16!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 4.632221!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label204.Text = ")("
        Me.Label204.Top = 7.949132!
        Me.Label204.Width = 0.177!
        '
        'Label205
        '
        Me.Label205.Height = 0.16!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 6.180103!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label205.Text = ")("
        Me.Label205.Top = 7.949019!
        Me.Label205.Width = 0.1770001!
        '
        'Label206
        '
        Me.Label206.Height = 0.16!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 7.72774!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label206.Text = ")"
        Me.Label206.Top = 7.949019!
        Me.Label206.Width = 0.1460004!
        '
        'TextBox_延べ面積_認定機械室等の部分_申請部分
        '
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DataField = "延べ面積/認定機械室等の部分_申請部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Left = 3.262102!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Top = 7.949132!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Width = 1.370472!
        '
        'TextBox_延べ面積_認定機械室等の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DataField = "延べ面積/認定機械室等の部分_申請以外の部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Left = 4.80978!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請以外の部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Top = 7.949132!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Width = 1.366142!
        '
        'TextBox_延べ面積_認定機械室等の部分_合計
        '
        Me.TextBox_延べ面積_認定機械室等の部分_合計.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_合計.DataField = "延べ面積/認定機械室等の部分_合計"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Left = 6.356873!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Name = "TextBox_延べ面積_認定機械室等の部分_合計"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Top = 7.949019!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Width = 1.370472!
        '
        'Label207
        '
        Me.Label207.Height = 0.16!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.7357087!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label207.Text = "【ｦ.その他の不算入部分】"
        Me.Label207.Top = 9.046761!
        Me.Label207.Width = 2.362205!
        '
        'Label208
        '
        Me.Label208.Height = 0.16!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 3.136764!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label208.Text = "("
        Me.Label208.Top = 9.046761!
        Me.Label208.Width = 0.125!
        '
        'Label209
        '
        Me.Label209.Height = 0.16!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 4.632048!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label209.Text = ")("
        Me.Label209.Top = 9.046761!
        Me.Label209.Width = 0.177!
        '
        'Label210
        '
        Me.Label210.Height = 0.16!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 6.17993!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label210.Text = ")("
        Me.Label210.Top = 9.04665!
        Me.Label210.Width = 0.1770001!
        '
        'Label211
        '
        Me.Label211.Height = 0.16!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 7.727566!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label211.Text = ")"
        Me.Label211.Top = 9.04665!
        Me.Label211.Width = 0.1460004!
        '
        'TextBox_延べ面積_その他の不算入部分_申請部分
        '
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.DataField = "延べ面積/その他の不算入部分_申請部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Left = 3.261929!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Name = "TextBox_延べ面積_その他の不算入部分_申請部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Top = 9.046761!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Width = 1.370472!
        '
        'TextBox_延べ面積_その他の不算入部分_申請以外の部分
        '
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DataField = "延べ面積/その他の不算入部分_申請以外の部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Left = 4.809607!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Name = "TextBox_延べ面積_その他の不算入部分_申請以外の部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Top = 9.046761!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Width = 1.366142!
        '
        'TextBox_延べ面積_その他の不算入部分_合計
        '
        Me.TextBox_延べ面積_その他の不算入部分_合計.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_合計.DataField = "延べ面積/その他の不算入部分_合計"
        Me.TextBox_延べ面積_その他の不算入部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_合計.Left = 6.3567!
        Me.TextBox_延べ面積_その他の不算入部分_合計.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_合計.Name = "TextBox_延べ面積_その他の不算入部分_合計"
        Me.TextBox_延べ面積_その他の不算入部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_合計.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_合計.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_合計.Top = 9.04665!
        Me.TextBox_延べ面積_その他の不算入部分_合計.Width = 1.370472!
        '
        'Label212
        '
        Me.Label212.Height = 0.16!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 0.7358268!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label212.Text = "【ｲ.建築物全体】"
        Me.Label212.Top = 6.437008!
        Me.Label212.Width = 2.30315!
        '
        'Label213
        '
        Me.Label213.Height = 0.16!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 3.137008!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label213.Text = "("
        Me.Label213.Top = 6.437008!
        Me.Label213.Width = 0.125!
        '
        'Label214
        '
        Me.Label214.Height = 0.16!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 4.632284!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label214.Text = ")("
        Me.Label214.Top = 6.436976!
        Me.Label214.Width = 0.177!
        '
        'Label215
        '
        Me.Label215.Height = 0.16!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 6.179921!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label215.Text = ")("
        Me.Label215.Top = 6.436976!
        Me.Label215.Width = 0.1770001!
        '
        'Label216
        '
        Me.Label216.Height = 0.16!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 7.727953!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; ddo-char-set: 128"
        Me.Label216.Text = ")"
        Me.Label216.Top = 6.43713!
        Me.Label216.Width = 0.1460004!
        '
        'TextBox_建築面積_建築物全体_申請部分
        '
        Me.TextBox_建築面積_建築物全体_申請部分.CanGrow = False
        Me.TextBox_建築面積_建築物全体_申請部分.DataField = "建築面積/建築物全体_申請部分"
        Me.TextBox_建築面積_建築物全体_申請部分.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_申請部分.Left = 3.261811!
        Me.TextBox_建築面積_建築物全体_申請部分.MultiLine = False
        Me.TextBox_建築面積_建築物全体_申請部分.Name = "TextBox_建築面積_建築物全体_申請部分"
        Me.TextBox_建築面積_建築物全体_申請部分.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_申請部分.OutputFormat")
        Me.TextBox_建築面積_建築物全体_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_建築面積_建築物全体_申請部分.Text = Nothing
        Me.TextBox_建築面積_建築物全体_申請部分.Top = 6.437008!
        Me.TextBox_建築面積_建築物全体_申請部分.Width = 1.370472!
        '
        'TextBox_建築面積_建築物全体_申請以外の部分
        '
        Me.TextBox_建築面積_建築物全体_申請以外の部分.CanGrow = False
        Me.TextBox_建築面積_建築物全体_申請以外の部分.DataField = "建築面積/建築物全体_申請以外の部分"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Left = 4.809843!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.MultiLine = False
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Name = "TextBox_建築面積_建築物全体_申請以外の部分"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_申請以外の部分.OutputFormat")
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Text = Nothing
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Top = 6.436976!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Width = 1.370472!
        '
        'TextBox_建築面積_建築物全体_合計
        '
        Me.TextBox_建築面積_建築物全体_合計.CanGrow = False
        Me.TextBox_建築面積_建築物全体_合計.DataField = "建築面積/建築物全体_合計"
        Me.TextBox_建築面積_建築物全体_合計.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_合計.Left = 6.357481!
        Me.TextBox_建築面積_建築物全体_合計.MultiLine = False
        Me.TextBox_建築面積_建築物全体_合計.Name = "TextBox_建築面積_建築物全体_合計"
        Me.TextBox_建築面積_建築物全体_合計.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_合計.OutputFormat")
        Me.TextBox_建築面積_建築物全体_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.55pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_建築面積_建築物全体_合計.Text = Nothing
        Me.TextBox_建築面積_建築物全体_合計.Top = 6.436976!
        Me.TextBox_建築面積_建築物全体_合計.Width = 1.370472!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"

    End Sub

End Class
End Namespace
