Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第3面))
        Me.Label108.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 1" & _
            "28"
        Me.Label108.Text = "【19.備　　考】"
        Me.Label108.Top = 17.8471!
        Me.Label108.Width = 1.48!
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.590315!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 19.25289!
        Me.Line20.Width = 7.279528!
        Me.Line20.X1 = 0.590315!
        Me.Line20.X2 = 7.869843!
        Me.Line20.Y1 = 19.25289!
        Me.Line20.Y2 = 19.25289!
        '
        'TextBox_延べ面積_容積率
        '
        Me.TextBox_延べ面積_容積率.CanGrow = False
        Me.TextBox_延べ面積_容積率.DataField = "延べ面積/容積率"
        Me.TextBox_延べ面積_容積率.Height = 0.1599998!
        Me.TextBox_延べ面積_容積率.Left = 3.228179!
        Me.TextBox_延べ面積_容積率.MultiLine = False
        Me.TextBox_延べ面積_容積率.Name = "TextBox_延べ面積_容積率"
        Me.TextBox_延べ面積_容積率.OutputFormat = resources.GetString("TextBox_延べ面積_容積率.OutputFormat")
        Me.TextBox_延べ面積_容積率.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_延べ面積_容積率.Text = Nothing
        Me.TextBox_延べ面積_容積率.Top = 10.2121!
        Me.TextBox_延べ面積_容積率.Width = 1.352756!
        '
        'Label133
        '
        Me.Label133.Height = 0.16!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.323465!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label133.Text = "("
        Me.Label133.Top = 11.60406!
        Me.Label133.Width = 0.125!
        '
        'Label134
        '
        Me.Label134.Height = 0.16!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.814804!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label134.Text = ")("
        Me.Label134.Top = 11.6039!
        Me.Label134.Width = 0.1770001!
        '
        'TextBox_建築物の高さ等_最高の高さ_他の建築物
        '
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.DataField = "建築物の高さ等/最高の高さ_他の建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Left = 4.001418!
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Name = "TextBox_建築物の高さ等_最高の高さ_他の建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_最高の高さ_他の建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Top = 11.76406!
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Width = 1.352756!
        '
        'Label138
        '
        Me.Label138.Height = 0.16!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 3.814801!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label138.Text = ")("
        Me.Label138.Top = 11.7639!
        Me.Label138.Width = 0.1770001!
        '
        'TextBox_建築物の高さ等_最高の高さ_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DataField = "建築物の高さ等/最高の高さ_申請に係る建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Left = 2.448268!
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Name = "TextBox_建築物の高さ等_最高の高さ_申請に係る建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Top = 11.76406!
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Width = 1.352756!
        '
        'Label140
        '
        Me.Label140.Height = 0.16!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 2.323465!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label140.Text = "("
        Me.Label140.Top = 11.76406!
        Me.Label140.Width = 0.125!
        '
        'TextBox_建築物の高さ等_階数_地上_他の建築物
        '
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.DataField = "建築物の高さ等/階数_地上_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Left = 4.001418!
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Name = "TextBox_建築物の高さ等_階数_地上_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地上_他の建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Top = 11.92406!
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Width = 1.352756!
        '
        'Label141
        '
        Me.Label141.Height = 0.16!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 3.814804!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label141.Text = ")("
        Me.Label141.Top = 11.9239!
        Me.Label141.Width = 0.1770001!
        '
        'TextBox_建築物の高さ等_階数_地上_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.DataField = "建築物の高さ等/階数_地上_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Left = 2.448268!
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Name = "TextBox_建築物の高さ等_階数_地上_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地上_申請に係る建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Top = 11.92406!
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Width = 1.352756!
        '
        'Label143
        '
        Me.Label143.Height = 0.16!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 2.323465!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label143.Text = "("
        Me.Label143.Top = 11.92406!
        Me.Label143.Width = 0.125!
        '
        'TextBox_建築物の高さ等_階数_地下_他の建築物
        '
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.DataField = "建築物の高さ等/階数_地下_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Left = 4.001418!
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Name = "TextBox_建築物の高さ等_階数_地下_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地下_他の建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Top = 12.08406!
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Width = 1.352756!
        '
        'Label144
        '
        Me.Label144.Height = 0.16!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.814804!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label144.Text = ")("
        Me.Label144.Top = 12.0839!
        Me.Label144.Width = 0.1770001!
        '
        'TextBox_建築物の高さ等_階数_地下_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.CanGrow = False
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.DataField = "建築物の高さ等/階数_地下_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Height = 0.16!
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Left = 2.448268!
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.MultiLine = False
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Name = "TextBox_建築物の高さ等_階数_地下_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.OutputFormat = resources.GetString("TextBox_建築物の高さ等_階数_地下_申請に係る建築物.OutputFormat")
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Text = Nothing
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Top = 12.08406!
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Width = 1.352756!
        '
        'Label146
        '
        Me.Label146.Height = 0.16!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 2.323465!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label146.Text = "("
        Me.Label146.Top = 12.08406!
        Me.Label146.Width = 0.125!
        '
        'Label148
        '
        Me.Label148.Height = 0.16!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 1.937638!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label148.Text = "地上"
        Me.Label148.Top = 11.92398!
        Me.Label148.Width = 0.386!
        '
        'Label149
        '
        Me.Label149.Height = 0.16!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 1.937637!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label149.Text = "地下"
        Me.Label149.Top = 12.08398!
        Me.Label149.Width = 0.386!
        '
        'TextBox_建築物の高さ等_構造_主要
        '
        Me.TextBox_建築物の高さ等_構造_主要.CanGrow = False
        Me.TextBox_建築物の高さ等_構造_主要.DataField = "建築物の高さ等/構造_主要"
        Me.TextBox_建築物の高さ等_構造_主要.Height = 0.1598425!
        Me.TextBox_建築物の高さ等_構造_主要.Left = 1.60063!
        Me.TextBox_建築物の高さ等_構造_主要.MultiLine = False
        Me.TextBox_建築物の高さ等_構造_主要.Name = "TextBox_建築物の高さ等_構造_主要"
        Me.TextBox_建築物の高さ等_構造_主要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_構造_主要.Text = Nothing
        Me.TextBox_建築物の高さ等_構造_主要.Top = 12.24416!
        Me.TextBox_建築物の高さ等_構造_主要.Width = 2.977953!
        '
        'TextBox_建築物の高さ等_構造_一部
        '
        Me.TextBox_建築物の高さ等_構造_一部.CanGrow = False
        Me.TextBox_建築物の高さ等_構造_一部.DataField = "建築物の高さ等/構造_一部"
        Me.TextBox_建築物の高さ等_構造_一部.Height = 0.16!
        Me.TextBox_建築物の高さ等_構造_一部.Left = 4.895512!
        Me.TextBox_建築物の高さ等_構造_一部.MultiLine = False
        Me.TextBox_建築物の高さ等_構造_一部.Name = "TextBox_建築物の高さ等_構造_一部"
        Me.TextBox_建築物の高さ等_構造_一部.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_構造_一部.Text = Nothing
        Me.TextBox_建築物の高さ等_構造_一部.Top = 12.24416!
        Me.TextBox_建築物の高さ等_構造_一部.Width = 2.977914!
        '
        'TextBox_建築物の高さ等_特例の適用の有無_有
        '
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.CanGrow = False
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Height = 0.16!
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Left = 4.230449!
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.MultiLine = False
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Name = "TextBox_建築物の高さ等_特例の適用の有無_有"
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Text = "□"
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Top = 12.40406!
        Me.TextBox_建築物の高さ等_特例の適用の有無_有.Width = 0.2!
        '
        'Label151
        '
        Me.Label151.Height = 0.16!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.428449!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label151.Text = "有"
        Me.Label151.Top = 12.40406!
        Me.Label151.Width = 0.1980002!
        '
        'Label152
        '
        Me.Label152.Height = 0.16!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 4.999449!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label152.Text = "無"
        Me.Label152.Top = 12.40406!
        Me.Label152.Width = 0.2090001!
        '
        'TextBox_建築物の高さ等_特例の適用の有無_無
        '
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.CanGrow = False
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Height = 0.16!
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Left = 4.812449!
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.MultiLine = False
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Name = "TextBox_建築物の高さ等_特例の適用の有無_無"
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Text = "□"
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Top = 12.40406!
        Me.TextBox_建築物の高さ等_特例の適用の有無_無.Width = 0.2!
        '
        'TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用
        '
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.CanGrow = False
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Height = 0.16!
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Left = 1.920449!
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.MultiLine = False
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Name = "TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用"
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Text = "□"
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Top = 12.72406!
        Me.TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Width = 0.1980001!
        '
        'Label153
        '
        Me.Label153.Height = 0.16!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 2.118449!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label153.Text = "道路高さ制限不適用"
        Me.Label153.Top = 12.72406!
        Me.Label153.Width = 1.478!
        '
        'TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用
        '
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.CanGrow = False
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Height = 0.16!
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Left = 3.596449!
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.MultiLine = False
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Name = "TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用"
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Text = "□"
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Top = 12.72406!
        Me.TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Width = 0.1980001!
        '
        'Label154
        '
        Me.Label154.Height = 0.16!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 3.794449!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label154.Text = "隣地高さ制限不適用"
        Me.Label154.Top = 12.72406!
        Me.Label154.Width = 1.414!
        '
        'Label155
        '
        Me.Label155.Height = 0.16!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 5.406449!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label155.Text = "北側高さ制限不適用"
        Me.Label155.Top = 12.72406!
        Me.Label155.Width = 1.436!
        '
        'TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用
        '
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.CanGrow = False
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Height = 0.16!
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Left = 5.208449!
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.MultiLine = False
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Name = "TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用"
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Text = "□"
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Top = 12.72406!
        Me.TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Width = 0.1980001!
        '
        'TextBox_工事着手予定年月日
        '
        Me.TextBox_工事着手予定年月日.CanGrow = False
        Me.TextBox_工事着手予定年月日.Height = 0.16!
        Me.TextBox_工事着手予定年月日.Left = 2.122449!
        Me.TextBox_工事着手予定年月日.MultiLine = False
        Me.TextBox_工事着手予定年月日.Name = "TextBox_工事着手予定年月日"
        Me.TextBox_工事着手予定年月日.OutputFormat = resources.GetString("TextBox_工事着手予定年月日.OutputFormat")
        Me.TextBox_工事着手予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事着手予定年月日.Text = Nothing
        Me.TextBox_工事着手予定年月日.Top = 14.89706!
        Me.TextBox_工事着手予定年月日.Width = 2.0!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Left = 0.9526851!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" & _
            "-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Top = 15.61723!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Width = 0.229!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Left = 0.9526851!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" & _
            "-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Top = 15.88123!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Width = 0.2290002!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Left = 0.9525901!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" & _
            "-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Top = 16.14523!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Width = 0.2290002!
        '
        'Label156
        '
        Me.Label156.Height = 0.16!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 1.169685!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label156.Text = "回）"
        Me.Label156.Top = 15.61723!
        Me.Label156.Width = 0.2755905!
        '
        'Label157
        '
        Me.Label157.Height = 0.16!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 1.169685!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label157.Text = "回）"
        Me.Label157.Top = 15.88123!
        Me.Label157.Width = 0.2755905!
        '
        'Label158
        '
        Me.Label158.Height = 0.16!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 1.169519!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label158.Text = "回）"
        Me.Label158.Top = 16.14523!
        Me.Label158.Width = 0.2755905!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Left = 1.438583!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Top = 15.61723!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Width = 1.614173!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Left = 1.438583!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.MultiLine = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Top = 15.88123!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Width = 1.614173!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Height = 0.2640001!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Left = 3.052362!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Top = 15.61706!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Width = 4.817331!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Height = 0.2640001!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Left = 3.052362!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Top = 15.88106!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Width = 4.817331!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.CanGrow = False
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Height = 0.2640001!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Left = 3.052362!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Top = 16.14505!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Width = 4.817331!
        '
        'Label159
        '
        Me.Label159.Height = 0.1599998!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 3.052362!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label159.Text = "（特定工程）"
        Me.Label159.Top = 15.45706!
        Me.Label159.Width = 4.251969!
        '
        'TextBox_工事完了予定年月日
        '
        Me.TextBox_工事完了予定年月日.CanGrow = False
        Me.TextBox_工事完了予定年月日.Height = 0.16!
        Me.TextBox_工事完了予定年月日.Left = 2.122449!
        Me.TextBox_工事完了予定年月日.MultiLine = False
        Me.TextBox_工事完了予定年月日.Name = "TextBox_工事完了予定年月日"
        Me.TextBox_工事完了予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事完了予定年月日.Text = Nothing
        Me.TextBox_工事完了予定年月日.Top = 15.18606!
        Me.TextBox_工事完了予定年月日.Width = 2.0!
        '
        'TextBox_許可_認定等_許可_認定等_1
        '
        Me.TextBox_許可_認定等_許可_認定等_1.CanGrow = False
        Me.TextBox_許可_認定等_許可_認定等_1.Height = 0.3673849!
        Me.TextBox_許可_認定等_許可_認定等_1.Left = 0.7114491!
        Me.TextBox_許可_認定等_許可_認定等_1.Name = "TextBox_許可_認定等_許可_認定等_1"
        Me.TextBox_許可_認定等_許可_認定等_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_許可_認定等_許可_認定等_1.Text = Nothing
        Me.TextBox_許可_認定等_許可_認定等_1.Top = 13.15006!
        Me.TextBox_許可_認定等_許可_認定等_1.Width = 7.15808!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.DataField = "その他必要な事項"
        Me.TextBox_その他必要な事項.Height = 1.181102!
        Me.TextBox_その他必要な事項.Left = 1.951741!
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 16.52618!
        Me.TextBox_その他必要な事項.Width = 5.918!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.DataField = "備考/備考"
        Me.TextBox_備考.Height = 1.338583!
        Me.TextBox_備考.Left = 1.952064!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 17.8471!
        Me.TextBox_備考.Width = 5.917945!
        '
        'TextBox_主要用途_概要
        '
        Me.TextBox_主要用途_概要.CanGrow = False
        Me.TextBox_主要用途_概要.DataField = "主要用途/概要"
        Me.TextBox_主要用途_概要.Height = 0.2433071!
        Me.TextBox_主要用途_概要.Left = 2.383071!
        Me.TextBox_主要用途_概要.Name = "TextBox_主要用途_概要"
        Me.TextBox_主要用途_概要.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_主要用途_概要.Text = Nothing
        Me.TextBox_主要用途_概要.Top = 5.917323!
        Me.TextBox_主要用途_概要.Width = 5.485434!
        '
        'TextBox_延べ面積_延べ面積_合計
        '
        Me.TextBox_延べ面積_延べ面積_合計.CanGrow = False
        Me.TextBox_延べ面積_延べ面積_合計.DataField = "延べ面積/延べ面積_合計"
        Me.TextBox_延べ面積_延べ面積_合計.Height = 0.16!
        Me.TextBox_延べ面積_延べ面積_合計.Left = 3.228346!
        Me.TextBox_延べ面積_延べ面積_合計.MultiLine = False
        Me.TextBox_延べ面積_延べ面積_合計.Name = "TextBox_延べ面積_延べ面積_合計"
        Me.TextBox_延べ面積_延べ面積_合計.OutputFormat = resources.GetString("TextBox_延べ面積_延べ面積_合計.OutputFormat")
        Me.TextBox_延べ面積_延べ面積_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_延べ面積_延べ面積_合計.Text = Nothing
        Me.TextBox_延べ面積_延べ面積_合計.Top = 10.05197!
        Me.TextBox_延べ面積_延べ面積_合計.Width = 1.352756!
        '
        'Label130
        '
        Me.Label130.Height = 0.16!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.3581!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label130.Text = ")"
        Me.Label130.Top = 11.6039!
        Me.Label130.Width = 0.1460004!
        '
        'Label131
        '
        Me.Label131.Height = 0.16!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 5.3581!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label131.Text = ")"
        Me.Label131.Top = 11.7639!
        Me.Label131.Width = 0.1460004!
        '
        'Label132
        '
        Me.Label132.Height = 0.16!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 5.3581!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label132.Text = ")"
        Me.Label132.Top = 11.9239!
        Me.Label132.Width = 0.1460004!
        '
        'Label135
        '
        Me.Label135.Height = 0.16!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 5.3581!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label135.Text = ")"
        Me.Label135.Top = 12.0839!
        Me.Label135.Width = 0.1460004!
        '
        'TextBox_その他の区域_地域_地区又は街区
        '
        Me.TextBox_その他の区域_地域_地区又は街区.CanGrow = False
        Me.TextBox_その他の区域_地域_地区又は街区.DataField = "その他の区域_地域_地区又は街区"
        Me.TextBox_その他の区域_地域_地区又は街区.Height = 0.3598425!
        Me.TextBox_その他の区域_地域_地区又は街区.Left = 1.015748!
        Me.TextBox_その他の区域_地域_地区又は街区.Name = "TextBox_その他の区域_地域_地区又は街区"
        Me.TextBox_その他の区域_地域_地区又は街区.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の区域_地域_地区又は街区.Text = Nothing
        Me.TextBox_その他の区域_地域_地区又は街区.Top = 2.441079!
        Me.TextBox_その他の区域_地域_地区又は街区.Width = 6.591339!
        '
        'Label45
        '
        Me.Label45.Height = 0.16!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.102362!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label45.Text = "("
        Me.Label45.Top = 7.037795!
        Me.Label45.Width = 0.125!
        '
        'Label46
        '
        Me.Label46.Height = 0.16!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.594714!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = ")("
        Me.Label46.Top = 7.037638!
        Me.Label46.Width = 0.177!
        '
        'Label47
        '
        Me.Label47.Height = 0.16!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 6.137999!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label47.Text = ")("
        Me.Label47.Top = 7.037795!
        Me.Label47.Width = 0.177!
        '
        'Label48
        '
        Me.Label48.Height = 0.16!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 7.681317!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = ")"
        Me.Label48.Top = 7.037795!
        Me.Label48.Width = 0.1460004!
        '
        'TextBox_建築面積_建築面積_申請部分
        '
        Me.TextBox_建築面積_建築面積_申請部分.CanGrow = False
        Me.TextBox_建築面積_建築面積_申請部分.DataField = "建築面積/建築面積_申請部分"
        Me.TextBox_建築面積_建築面積_申請部分.Height = 0.16!
        Me.TextBox_建築面積_建築面積_申請部分.Left = 3.228179!
        Me.TextBox_建築面積_建築面積_申請部分.MultiLine = False
        Me.TextBox_建築面積_建築面積_申請部分.Name = "TextBox_建築面積_建築面積_申請部分"
        Me.TextBox_建築面積_建築面積_申請部分.OutputFormat = resources.GetString("TextBox_建築面積_建築面積_申請部分.OutputFormat")
        Me.TextBox_建築面積_建築面積_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築面積_建築面積_申請部分.Text = Nothing
        Me.TextBox_建築面積_建築面積_申請部分.Top = 7.037638!
        Me.TextBox_建築面積_建築面積_申請部分.Width = 1.352756!
        '
        'TextBox_建築面積_建築面積_申請以外の部分
        '
        Me.TextBox_建築面積_建築面積_申請以外の部分.CanGrow = False
        Me.TextBox_建築面積_建築面積_申請以外の部分.DataField = "建築面積/建築面積_申請以外の部分"
        Me.TextBox_建築面積_建築面積_申請以外の部分.Height = 0.16!
        Me.TextBox_建築面積_建築面積_申請以外の部分.Left = 4.779348!
        Me.TextBox_建築面積_建築面積_申請以外の部分.MultiLine = False
        Me.TextBox_建築面積_建築面積_申請以外の部分.Name = "TextBox_建築面積_建築面積_申請以外の部分"
        Me.TextBox_建築面積_建築面積_申請以外の部分.OutputFormat = resources.GetString("TextBox_建築面積_建築面積_申請以外の部分.OutputFormat")
        Me.TextBox_建築面積_建築面積_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築面積_建築面積_申請以外の部分.Text = Nothing
        Me.TextBox_建築面積_建築面積_申請以外の部分.Top = 7.037638!
        Me.TextBox_建築面積_建築面積_申請以外の部分.Width = 1.352756!
        '
        'TextBox_建築面積_建築面積_合計
        '
        Me.TextBox_建築面積_建築面積_合計.CanGrow = False
        Me.TextBox_建築面積_建築面積_合計.DataField = "建築面積/建築面積_合計"
        Me.TextBox_建築面積_建築面積_合計.Height = 0.16!
        Me.TextBox_建築面積_建築面積_合計.Left = 6.329349!
        Me.TextBox_建築面積_建築面積_合計.MultiLine = False
        Me.TextBox_建築面積_建築面積_合計.Name = "TextBox_建築面積_建築面積_合計"
        Me.TextBox_建築面積_建築面積_合計.OutputFormat = resources.GetString("TextBox_建築面積_建築面積_合計.OutputFormat")
        Me.TextBox_建築面積_建築面積_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-" & _
            "char-set: 128"
        Me.TextBox_建築面積_建築面積_合計.Text = Nothing
        Me.TextBox_建築面積_建築面積_合計.Top = 7.037638!
        Me.TextBox_建築面積_建築面積_合計.Width = 1.352756!
        '
        'Label49
        '
        Me.Label49.Height = 0.16!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 3.102359!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = "("
        Me.Label49.Top = 7.476222!
        Me.Label49.Width = 0.125!
        '
        'Label78
        '
        Me.Label78.Height = 0.16!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.594693!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label78.Text = ")("
        Me.Label78.Top = 7.476222!
        Me.Label78.Width = 0.177!
        '
        'Label79
        '
        Me.Label79.Height = 0.16!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 6.140766!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label79.Text = ")("
        Me.Label79.Top = 7.476296!
        Me.Label79.Width = 0.177!
        '
        'Label82
        '
        Me.Label82.Height = 0.16!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.681128!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label82.Text = ")"
        Me.Label82.Top = 7.47622!
        Me.Label82.Width = 0.1460004!
        '
        'Label28
        '
        Me.Label28.Height = 0.1599998!
    End Sub

End Class
End Namespace
