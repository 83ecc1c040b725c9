Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは GrapeCity.ActiveReports デザイナーで必要です。
    'コード修正は ActiveReports デザイナーを使用して行ってください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第3面))
        Me.Label166.Width = 0.08900028!
        Me.Label168.Height = 0.16!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 6.238!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128"
        Me.Label168.Tag = ""
        Me.Label168.Text = "("
        Me.Label168.Top = 4.651584!
        Me.Label168.Width = 0.092!
        Me.Label169.Height = 0.16!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 6.149!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 128"
        Me.Label169.Tag = ""
        Me.Label169.Text = ")"
        Me.Label169.Top = 4.651584!
        Me.Label169.Width = 0.08900028!
        Me.Label171.Height = 0.16!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 4.779!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128" &
    ""
        Me.Label171.Tag = ""
        Me.Label171.Text = "("
        Me.Label171.Top = 4.651584!
        Me.Label171.Width = 0.092!
        Me.Label180.Height = 0.16!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.69!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 128"
        Me.Label180.Tag = ""
        Me.Label180.Text = ")"
        Me.Label180.Top = 4.651584!
        Me.Label180.Width = 0.08900028!
        Me.Label181.Height = 0.16!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 3.32!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; vertical-align: middle; ddo-char-set: 128" &
    ""
        Me.Label181.Tag = ""
        Me.Label181.Text = "("
        Me.Label181.Top = 4.651584!
        Me.Label181.Width = 0.092!
        Me.Label182.Height = 0.16!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 3.231!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: mid" &
    "dle; ddo-char-set: 128"
        Me.Label182.Tag = ""
        Me.Label182.Text = ")"
        Me.Label182.Top = 4.651584!
        Me.Label182.Width = 0.08900028!
        Me.Label34.Height = 0.1598425!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.7118111!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【ﾊ.エレベーターの昇降路の部分】"
        Me.Label34.Top = 7.952363!
        Me.Label34.Width = 2.362205!
        Me.Label43.Height = 0.16!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.102359!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "("
        Me.Label43.Top = 7.951307!
        Me.Label43.Width = 0.125!
        Me.Label183.Height = 0.16!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 4.594693!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label183.Text = ")("
        Me.Label183.Top = 7.951307!
        Me.Label183.Width = 0.177!
        Me.Label184.Height = 0.16!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 6.140766!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label184.Text = ")("
        Me.Label184.Top = 7.951389!
        Me.Label184.Width = 0.177!
        Me.Label185.Height = 0.16!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 7.681128!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label185.Text = ")"
        Me.Label185.Top = 7.951307!
        Me.Label185.Width = 0.1460004!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DataField = "延べ面積/エレベーターの昇降路の部分_申請部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Top = 7.951307!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Width = 1.352756!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DataField = "延べ面積/エレベーターの昇降路の部分_申請以外の部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" &
    " ddo-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Top = 7.951307!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Width = 1.352756!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.CanGrow = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.DataField = "延べ面積/エレベーターの昇降路の部分_合計"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.MultiLine = False
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_合計"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_エレベーターの昇降路の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; d" &
    "do-char-set: 128"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Top = 7.951307!
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_合計.Width = 1.352756!
        Me.Label190.Height = 0.1598425!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.7118111!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label190.Text = "【ｶ.老人ホーム等の部分】"
        Me.Label190.Top = 9.890976!
        Me.Label190.Width = 2.362205!
        Me.Label191.Height = 0.16!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 3.102359!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label191.Text = "("
        Me.Label191.Top = 9.891109!
        Me.Label191.Width = 0.125!
        Me.Label192.Height = 0.16!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 4.594692!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label192.Text = ")("
        Me.Label192.Top = 9.891109!
        Me.Label192.Width = 0.177!
        Me.Label197.Height = 0.16!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 6.140766!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label197.Text = ")("
        Me.Label197.Top = 9.89119!
        Me.Label197.Width = 0.177!
        Me.Label198.Height = 0.16!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 7.681128!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label198.Text = ")"
        Me.Label198.Top = 9.891109!
        Me.Label198.Width = 0.1460004!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DataField = "延べ面積/老人ホームに類するものの部分_申請部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_老人ホームに類するものの部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Top = 9.891109!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Width = 1.352756!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DataField = "延べ面積/老人ホームに類するものの部分_申請以外の部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Top = 9.891109!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Width = 1.352756!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.CanGrow = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.DataField = "延べ面積/老人ホームに類するものの部分_合計"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.MultiLine = False
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Name = "TextBox_延べ面積_老人ホームに類するものの部分_合計"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_老人ホームに類するものの部分_合計.OutputFormat")
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Text = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Top = 9.891109!
        Me.TextBox_延べ面積_老人ホームに類するものの部分_合計.Width = 1.352756!
        Me.TextBox_許可_認定等_許可_認定等_4.CanGrow = False
        Me.TextBox_許可_認定等_許可_認定等_4.Height = 0.3673849!
        Me.TextBox_許可_認定等_許可_認定等_4.Left = 0.7122049!
        Me.TextBox_許可_認定等_許可_認定等_4.Name = "TextBox_許可_認定等_許可_認定等_4"
        Me.TextBox_許可_認定等_許可_認定等_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_許可_認定等_許可_認定等_4.Text = Nothing
        Me.TextBox_許可_認定等_許可_認定等_4.Top = 14.40556!
        Me.TextBox_許可_認定等_許可_認定等_4.Width = 7.158083!
        Me.Label199.Height = 0.1598425!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.7118111!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label199.Text = "【ﾙ.宅配ボックスの設置部分】"
        Me.Label199.Top = 9.394232!
        Me.Label199.Width = 2.362205!
        Me.Label200.Height = 0.16!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 3.102359!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label200.Text = "("
        Me.Label200.Top = 9.394289!
        Me.Label200.Width = 0.125!
        Me.Label201.Height = 0.16!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 4.594692!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label201.Text = ")("
        Me.Label201.Top = 9.394365!
        Me.Label201.Width = 0.177!
        Me.Label202.Height = 0.16!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 6.140766!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label202.Text = ")("
        Me.Label202.Top = 9.394283!
        Me.Label202.Width = 0.177!
        Me.Label203.Height = 0.16!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 7.681128!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label203.Text = ")"
        Me.Label203.Top = 9.394522!
        Me.Label203.Width = 0.1460004!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DataField = "延べ面積/宅配ボックスの設置部分_申請部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Top = 9.394365!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Width = 1.352756!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DataField = "延べ面積/宅配ボックスの設置部分_申請以外の部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Top = 9.394365!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Width = 1.352756!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.CanGrow = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.DataField = "延べ面積/宅配ボックスの設置部分_合計"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.MultiLine = False
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Name = "TextBox_延べ面積_宅配ボックスの設置部分_合計"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_宅配ボックスの設置部分_合計.OutputFormat")
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Text = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Top = 9.394365!
        Me.TextBox_延べ面積_宅配ボックスの設置部分_合計.Width = 1.352756!
        Me.Label204.Height = 0.1598425!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 0.712!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label204.Text = "【ﾎ.認定機械室等の部分】"
        Me.Label204.Top = 8.425592!
        Me.Label204.Width = 2.362205!
        Me.Label205.Height = 0.16!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 3.102548!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label205.Text = "("
        Me.Label205.Top = 8.42565!
        Me.Label205.Width = 0.125!
        Me.Label206.Height = 0.16!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 4.594882!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label206.Text = ")("
        Me.Label206.Top = 8.42565!
        Me.Label206.Width = 0.177!
        Me.Label207.Height = 0.16!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 6.140955!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label207.Text = ")("
        Me.Label207.Top = 8.425728!
        Me.Label207.Width = 0.177!
        Me.Label208.Height = 0.16!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 7.681316!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label208.Text = ")"
        Me.Label208.Top = 8.42565!
        Me.Label208.Width = 0.1460004!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DataField = "延べ面積/認定機械室等の部分_申請部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Left = 3.228367!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Top = 8.42565!
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Width = 1.352756!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DataField = "延べ面積/認定機械室等の部分_申請以外の部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Left = 4.781506!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請以外の部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Top = 8.42565!
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Width = 1.352756!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.CanGrow = False
        Me.TextBox_延べ面積_認定機械室等の部分_合計.DataField = "延べ面積/認定機械室等の部分_合計"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Left = 6.329349!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.MultiLine = False
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Name = "TextBox_延べ面積_認定機械室等の部分_合計"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_認定機械室等の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Top = 8.42565!
        Me.TextBox_延べ面積_認定機械室等の部分_合計.Width = 1.352756!
        Me.Label209.Height = 0.1598425!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 0.7118111!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label209.Text = "【ｦ.その他の不算入部分】"
        Me.Label209.Top = 9.557877!
        Me.Label209.Width = 2.362205!
        Me.Label210.Height = 0.16!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 3.102359!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label210.Text = "("
        Me.Label210.Top = 9.55801!
        Me.Label210.Width = 0.125!
        Me.Label211.Height = 0.16!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 4.594692!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label211.Text = ")("
        Me.Label211.Top = 9.55801!
        Me.Label211.Width = 0.177!
        Me.Label212.Height = 0.16!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 6.140766!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label212.Text = ")("
        Me.Label212.Top = 9.558086!
        Me.Label212.Width = 0.177!
        Me.Label213.Height = 0.16!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 7.681128!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label213.Text = ")"
        Me.Label213.Top = 9.55801!
        Me.Label213.Width = 0.1460004!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.DataField = "延べ面積/その他の不算入部分_申請部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Name = "TextBox_延べ面積_その他の不算入部分_申請部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Top = 9.55801!
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Width = 1.352756!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DataField = "延べ面積/その他の不算入部分_申請以外の部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Name = "TextBox_延べ面積_その他の不算入部分_申請以外の部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Top = 9.55801!
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Width = 1.352756!
        Me.TextBox_延べ面積_その他の不算入部分_合計.CanGrow = False
        Me.TextBox_延べ面積_その他の不算入部分_合計.DataField = "延べ面積/その他の不算入部分_合計"
        Me.TextBox_延べ面積_その他の不算入部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_その他の不算入部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_その他の不算入部分_合計.MultiLine = False
        Me.TextBox_延べ面積_その他の不算入部分_合計.Name = "TextBox_延べ面積_その他の不算入部分_合計"
        Me.TextBox_延べ面積_その他の不算入部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_その他の不算入部分_合計.OutputFormat")
        Me.TextBox_延べ面積_その他の不算入部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_延べ面積_その他の不算入部分_合計.Text = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_合計.Top = 9.55801!
        Me.TextBox_延べ面積_その他の不算入部分_合計.Width = 1.352756!
        Me.Label214.Height = 0.16!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.7118111!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label214.Text = "【ｲ.建築物全体】"
        Me.Label214.Top = 6.875457!
        Me.Label214.Width = 2.362205!
        Me.Label215.Height = 0.16!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 3.102362!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label215.Text = "("
        Me.Label215.Top = 6.87559!
        Me.Label215.Width = 0.125!
        Me.Label216.Height = 0.16!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 4.594714!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label216.Text = ")("
        Me.Label216.Top = 6.875438!
        Me.Label216.Width = 0.177!
        Me.Label217.Height = 0.16!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 6.137999!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label217.Text = ")("
        Me.Label217.Top = 6.87559!
        Me.Label217.Width = 0.177!
        Me.Label218.Height = 0.16!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 7.681317!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label218.Text = ")"
        Me.Label218.Top = 6.87559!
        Me.Label218.Width = 0.1460004!
        Me.TextBox_建築面積_建築物全体_申請部分.CanGrow = False
        Me.TextBox_建築面積_建築物全体_申請部分.DataField = "建築面積/建築物全体_申請部分"
        Me.TextBox_建築面積_建築物全体_申請部分.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_申請部分.Left = 3.228179!
        Me.TextBox_建築面積_建築物全体_申請部分.MultiLine = False
        Me.TextBox_建築面積_建築物全体_申請部分.Name = "TextBox_建築面積_建築物全体_申請部分"
        Me.TextBox_建築面積_建築物全体_申請部分.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_申請部分.OutputFormat")
        Me.TextBox_建築面積_建築物全体_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_建築面積_建築物全体_申請部分.Text = Nothing
        Me.TextBox_建築面積_建築物全体_申請部分.Top = 6.875438!
        Me.TextBox_建築面積_建築物全体_申請部分.Width = 1.352756!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.CanGrow = False
        Me.TextBox_建築面積_建築物全体_申請以外の部分.DataField = "建築面積/建築物全体_申請以外の部分"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Left = 4.779348!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.MultiLine = False
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Name = "TextBox_建築面積_建築物全体_申請以外の部分"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_申請以外の部分.OutputFormat")
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Text = Nothing
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Top = 6.875438!
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Width = 1.352756!
        Me.TextBox_建築面積_建築物全体_合計.CanGrow = False
        Me.TextBox_建築面積_建築物全体_合計.DataField = "建築面積/建築物全体_合計"
        Me.TextBox_建築面積_建築物全体_合計.Height = 0.16!
        Me.TextBox_建築面積_建築物全体_合計.Left = 6.329348!
        Me.TextBox_建築面積_建築物全体_合計.MultiLine = False
        Me.TextBox_建築面積_建築物全体_合計.Name = "TextBox_建築面積_建築物全体_合計"
        Me.TextBox_建築面積_建築物全体_合計.OutputFormat = resources.GetString("TextBox_建築面積_建築物全体_合計.OutputFormat")
        Me.TextBox_建築面積_建築物全体_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; " &
    "ddo-char-set: 128"
        Me.TextBox_建築面積_建築物全体_合計.Text = Nothing
        Me.TextBox_建築面積_建築物全体_合計.Top = 6.875438!
        Me.TextBox_建築面積_建築物全体_合計.Width = 1.352756!
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        '確認申請書_建築物_第3面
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
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " &
            "color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_都市計画区域内, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_準都市計画区域内, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_防火地域_防火地域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_防火地域_準防火地域, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_防火地域_指定なし, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_道路_敷地と接している部分の長さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_道路_幅員, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地面積1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地面積1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地面積1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地面積1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積の合計1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地面積の合計2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地に建築可能な延べ面積を敷地面積で除した数値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_敷地に建築可能な建築面積を敷地面積で除した数値, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地面積_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_主要用途_区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
