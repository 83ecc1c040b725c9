Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第3面))
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.609!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label28.Text = "(2)("
        Me.Label28.Top = 3.851583!
        Me.Label28.Width = 0.344!
        '
        'TextBox_敷地面積_敷地面積2_1
        '
        Me.TextBox_敷地面積_敷地面積2_1.CanGrow = false
        Me.TextBox_敷地面積_敷地面積2_1.DataField = "敷地面積/敷地面積2_1"
        Me.TextBox_敷地面積_敷地面積2_1.Height = 0.1599998!
        Me.TextBox_敷地面積_敷地面積2_1.Left = 1.952!
        Me.TextBox_敷地面積_敷地面積2_1.MultiLine = false
        Me.TextBox_敷地面積_敷地面積2_1.Name = "TextBox_敷地面積_敷地面積2_1"
        Me.TextBox_敷地面積_敷地面積2_1.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積2_1.OutputFormat")
        Me.TextBox_敷地面積_敷地面積2_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積2_1.Text = Nothing
        Me.TextBox_敷地面積_敷地面積2_1.Top = 3.851583!
        Me.TextBox_敷地面積_敷地面積2_1.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積2_3
        '
        Me.TextBox_敷地面積_敷地面積2_3.CanGrow = false
        Me.TextBox_敷地面積_敷地面積2_3.DataField = "敷地面積/敷地面積2_3"
        Me.TextBox_敷地面積_敷地面積2_3.Height = 0.1599998!
        Me.TextBox_敷地面積_敷地面積2_3.Left = 4.870001!
        Me.TextBox_敷地面積_敷地面積2_3.MultiLine = false
        Me.TextBox_敷地面積_敷地面積2_3.Name = "TextBox_敷地面積_敷地面積2_3"
        Me.TextBox_敷地面積_敷地面積2_3.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積2_3.OutputFormat")
        Me.TextBox_敷地面積_敷地面積2_3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積2_3.Text = Nothing
        Me.TextBox_敷地面積_敷地面積2_3.Top = 3.851583!
        Me.TextBox_敷地面積_敷地面積2_3.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積2_2
        '
        Me.TextBox_敷地面積_敷地面積2_2.CanGrow = false
        Me.TextBox_敷地面積_敷地面積2_2.DataField = "敷地面積/敷地面積2_2"
        Me.TextBox_敷地面積_敷地面積2_2.Height = 0.1599998!
        Me.TextBox_敷地面積_敷地面積2_2.Left = 3.412!
        Me.TextBox_敷地面積_敷地面積2_2.MultiLine = false
        Me.TextBox_敷地面積_敷地面積2_2.Name = "TextBox_敷地面積_敷地面積2_2"
        Me.TextBox_敷地面積_敷地面積2_2.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積2_2.OutputFormat")
        Me.TextBox_敷地面積_敷地面積2_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積2_2.Text = Nothing
        Me.TextBox_敷地面積_敷地面積2_2.Top = 3.851583!
        Me.TextBox_敷地面積_敷地面積2_2.Width = 1.278!
        '
        'TextBox_敷地面積_敷地面積2_4
        '
        Me.TextBox_敷地面積_敷地面積2_4.CanGrow = false
        Me.TextBox_敷地面積_敷地面積2_4.DataField = "敷地面積/敷地面積2_4"
        Me.TextBox_敷地面積_敷地面積2_4.Height = 0.1599998!
        Me.TextBox_敷地面積_敷地面積2_4.Left = 6.329!
        Me.TextBox_敷地面積_敷地面積2_4.MultiLine = false
        Me.TextBox_敷地面積_敷地面積2_4.Name = "TextBox_敷地面積_敷地面積2_4"
        Me.TextBox_敷地面積_敷地面積2_4.OutputFormat = resources.GetString("TextBox_敷地面積_敷地面積2_4.OutputFormat")
        Me.TextBox_敷地面積_敷地面積2_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_敷地面積2_4.Text = Nothing
        Me.TextBox_敷地面積_敷地面積2_4.Top = 3.851583!
        Me.TextBox_敷地面積_敷地面積2_4.Width = 1.278!
        '
        'Label32
        '
        Me.Label32.Height = 0.1599998!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 7.607!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-style: normal; text-decoration: none;" & _
            " ddo-char-set: 128"
        Me.Label32.Text = ")"
        Me.Label32.Top = 3.851583!
        Me.Label32.Width = 0.09400035!
        '
        'Label_用途地域等_1_1
        '
        Me.Label_用途地域等_1_1.Height = 0.1600008!
        Me.Label_用途地域等_1_1.HyperLink = Nothing
        Me.Label_用途地域等_1_1.Left = 1.695!
        Me.Label_用途地域等_1_1.Name = "Label_用途地域等_1_1"
        Me.Label_用途地域等_1_1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 128"
        Me.Label_用途地域等_1_1.Text = "("
        Me.Label_用途地域等_1_1.Top = 4.011583!
        Me.Label_用途地域等_1_1.Width = 0.2570001!
        '
        'TextBox_敷地面積_用途地域等1
        '
        Me.TextBox_敷地面積_用途地域等1.DataField = "敷地面積/用途地域等1"
        Me.TextBox_敷地面積_用途地域等1.Height = 0.1600006!
        Me.TextBox_敷地面積_用途地域等1.Left = 1.952!
        Me.TextBox_敷地面積_用途地域等1.Name = "TextBox_敷地面積_用途地域等1"
        Me.TextBox_敷地面積_用途地域等1.Style = "font-family: ＭＳ 明朝; font-size: 7.4pt; text-align: left; vertical-align: middle;" & _
            " white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地面積_用途地域等1.Text = Nothing
        Me.TextBox_敷地面積_用途地域等1.Top = 4.011583!
        Me.TextBox_敷地面積_用途地域等1.Width = 1.278!
        '
        'TextBox_敷地面積_用途地域等3
        '
        Me.TextBox_敷地面積_用途地域等3.DataField = "敷地面積/用途地域等3"
        Me.TextBox_敷地面積_用途地域等3.Height = 0.1600006!
        Me.TextBox_敷地面積_用途地域等3.Left = 4.87!
        Me.TextBox_敷地面積_用途地域等3.Name = "TextBox_敷地面積_用途地域等3"
        Me.TextBox_敷地面積_用途地域等3.Style = "font-family: ＭＳ 明朝; font-size: 7.4pt; text-align: left; vertical-align: middle;" & _
            " white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地面積_用途地域等3.Text = Nothing
        Me.TextBox_敷地面積_用途地域等3.Top = 4.011583!
        Me.TextBox_敷地面積_用途地域等3.Width = 1.278!
        '
        'TextBox_敷地面積_用途地域等2
        '
        Me.TextBox_敷地面積_用途地域等2.DataField = "敷地面積/用途地域等2"
        Me.TextBox_敷地面積_用途地域等2.Height = 0.1600006!
        Me.TextBox_敷地面積_用途地域等2.Left = 3.412!
        Me.TextBox_敷地面積_用途地域等2.Name = "TextBox_敷地面積_用途地域等2"
        Me.TextBox_敷地面積_用途地域等2.Style = "font-family: ＭＳ 明朝; font-size: 7.4pt; text-align: left; vertical-align: middle;" & _
            " white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地面積_用途地域等2.Text = Nothing
        Me.TextBox_敷地面積_用途地域等2.Top = 4.011583!
        Me.TextBox_敷地面積_用途地域等2.Width = 1.278!
        '
        'TextBox_敷地面積_用途地域等4
        '
        Me.TextBox_敷地面積_用途地域等4.DataField = "敷地面積/用途地域等4"
        Me.TextBox_敷地面積_用途地域等4.Height = 0.1600006!
        Me.TextBox_敷地面積_用途地域等4.Left = 6.329!
        Me.TextBox_敷地面積_用途地域等4.Name = "TextBox_敷地面積_用途地域等4"
        Me.TextBox_敷地面積_用途地域等4.Style = "font-family: ＭＳ 明朝; font-size: 7.4pt; text-align: left; vertical-align: middle;" & _
            " white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地面積_用途地域等4.Text = Nothing
        Me.TextBox_敷地面積_用途地域等4.Top = 4.011583!
        Me.TextBox_敷地面積_用途地域等4.Width = 1.278!
        '
        'Label_用途地域等_2_4
        '
        Me.Label_用途地域等_2_4.Height = 0.1600009!
        Me.Label_用途地域等_2_4.HyperLink = Nothing
        Me.Label_用途地域等_2_4.Left = 7.607!
        Me.Label_用途地域等_2_4.Name = "Label_用途地域等_2_4"
        Me.Label_用途地域等_2_4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-style: normal; text-decoration: none;" & _
            " vertical-align: middle; ddo-char-set: 128"
        Me.Label_用途地域等_2_4.Text = ")"
        Me.Label_用途地域等_2_4.Top = 4.011583!
        Me.Label_用途地域等_2_4.Width = 0.09400035!
        '
        'TextBox_敷地面積_建築物の容積率1
        '
        Me.TextBox_敷地面積_建築物の容積率1.CanGrow = false
        Me.TextBox_敷地面積_建築物の容積率1.DataField = "敷地面積/建築物の容積率1"
        Me.TextBox_敷地面積_建築物の容積率1.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の容積率1.Left = 1.953!
        Me.TextBox_敷地面積_建築物の容積率1.MultiLine = false
        Me.TextBox_敷地面積_建築物の容積率1.Name = "TextBox_敷地面積_建築物の容積率1"
        Me.TextBox_敷地面積_建築物の容積率1.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の容積率1.OutputFormat")
        Me.TextBox_敷地面積_建築物の容積率1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の容積率1.Text = Nothing
        Me.TextBox_敷地面積_建築物の容積率1.Top = 4.331582!
        Me.TextBox_敷地面積_建築物の容積率1.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の容積率3
        '
        Me.TextBox_敷地面積_建築物の容積率3.CanGrow = false
        Me.TextBox_敷地面積_建築物の容積率3.DataField = "敷地面積/建築物の容積率3"
        Me.TextBox_敷地面積_建築物の容積率3.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の容積率3.Left = 4.871!
        Me.TextBox_敷地面積_建築物の容積率3.MultiLine = false
        Me.TextBox_敷地面積_建築物の容積率3.Name = "TextBox_敷地面積_建築物の容積率3"
        Me.TextBox_敷地面積_建築物の容積率3.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の容積率3.OutputFormat")
        Me.TextBox_敷地面積_建築物の容積率3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の容積率3.Text = Nothing
        Me.TextBox_敷地面積_建築物の容積率3.Top = 4.331582!
        Me.TextBox_敷地面積_建築物の容積率3.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の容積率2
        '
        Me.TextBox_敷地面積_建築物の容積率2.CanGrow = false
        Me.TextBox_敷地面積_建築物の容積率2.DataField = "敷地面積/建築物の容積率2"
        Me.TextBox_敷地面積_建築物の容積率2.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の容積率2.Left = 3.412!
        Me.TextBox_敷地面積_建築物の容積率2.MultiLine = false
        Me.TextBox_敷地面積_建築物の容積率2.Name = "TextBox_敷地面積_建築物の容積率2"
        Me.TextBox_敷地面積_建築物の容積率2.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の容積率2.OutputFormat")
        Me.TextBox_敷地面積_建築物の容積率2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の容積率2.Text = Nothing
        Me.TextBox_敷地面積_建築物の容積率2.Top = 4.331582!
        Me.TextBox_敷地面積_建築物の容積率2.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の容積率4
        '
        Me.TextBox_敷地面積_建築物の容積率4.CanGrow = false
        Me.TextBox_敷地面積_建築物の容積率4.DataField = "敷地面積/建築物の容積率4"
        Me.TextBox_敷地面積_建築物の容積率4.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の容積率4.Left = 6.33!
        Me.TextBox_敷地面積_建築物の容積率4.MultiLine = false
        Me.TextBox_敷地面積_建築物の容積率4.Name = "TextBox_敷地面積_建築物の容積率4"
        Me.TextBox_敷地面積_建築物の容積率4.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の容積率4.OutputFormat")
        Me.TextBox_敷地面積_建築物の容積率4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の容積率4.Text = Nothing
        Me.TextBox_敷地面積_建築物の容積率4.Top = 4.331582!
        Me.TextBox_敷地面積_建築物の容積率4.Width = 1.278!
        '
        'Label161
        '
        Me.Label161.Height = 0.1599999!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 7.608!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-style: normal; text-decoration: none;" & _
            " ddo-char-set: 128"
        Me.Label161.Text = ")"
        Me.Label161.Top = 4.331582!
        Me.Label161.Width = 0.09400035!
        '
        'Label54
        '
        Me.Label54.Height = 0.1599999!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.696!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label54.Text = "("
        Me.Label54.Top = 4.331582!
        Me.Label54.Width = 0.2570001!
        '
        'TextBox_敷地面積_建築物の建ぺい率1
        '
        Me.TextBox_敷地面積_建築物の建ぺい率1.CanGrow = false
        Me.TextBox_敷地面積_建築物の建ぺい率1.DataField = "敷地面積/建築物の建ぺい率1"
        Me.TextBox_敷地面積_建築物の建ぺい率1.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の建ぺい率1.Left = 1.953!
        Me.TextBox_敷地面積_建築物の建ぺい率1.MultiLine = false
        Me.TextBox_敷地面積_建築物の建ぺい率1.Name = "TextBox_敷地面積_建築物の建ぺい率1"
        Me.TextBox_敷地面積_建築物の建ぺい率1.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の建ぺい率1.OutputFormat")
        Me.TextBox_敷地面積_建築物の建ぺい率1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の建ぺい率1.Text = Nothing
        Me.TextBox_敷地面積_建築物の建ぺい率1.Top = 4.651584!
        Me.TextBox_敷地面積_建築物の建ぺい率1.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の建ぺい率3
        '
        Me.TextBox_敷地面積_建築物の建ぺい率3.CanGrow = false
        Me.TextBox_敷地面積_建築物の建ぺい率3.DataField = "敷地面積/建築物の建ぺい率3"
        Me.TextBox_敷地面積_建築物の建ぺい率3.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の建ぺい率3.Left = 4.871!
        Me.TextBox_敷地面積_建築物の建ぺい率3.MultiLine = false
        Me.TextBox_敷地面積_建築物の建ぺい率3.Name = "TextBox_敷地面積_建築物の建ぺい率3"
        Me.TextBox_敷地面積_建築物の建ぺい率3.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の建ぺい率3.OutputFormat")
        Me.TextBox_敷地面積_建築物の建ぺい率3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の建ぺい率3.Text = Nothing
        Me.TextBox_敷地面積_建築物の建ぺい率3.Top = 4.651584!
        Me.TextBox_敷地面積_建築物の建ぺい率3.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の建ぺい率2
        '
        Me.TextBox_敷地面積_建築物の建ぺい率2.CanGrow = false
        Me.TextBox_敷地面積_建築物の建ぺい率2.DataField = "敷地面積/建築物の建ぺい率2"
        Me.TextBox_敷地面積_建築物の建ぺい率2.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の建ぺい率2.Left = 3.412!
        Me.TextBox_敷地面積_建築物の建ぺい率2.MultiLine = false
        Me.TextBox_敷地面積_建築物の建ぺい率2.Name = "TextBox_敷地面積_建築物の建ぺい率2"
        Me.TextBox_敷地面積_建築物の建ぺい率2.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の建ぺい率2.OutputFormat")
        Me.TextBox_敷地面積_建築物の建ぺい率2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の建ぺい率2.Text = Nothing
        Me.TextBox_敷地面積_建築物の建ぺい率2.Top = 4.651584!
        Me.TextBox_敷地面積_建築物の建ぺい率2.Width = 1.278!
        '
        'TextBox_敷地面積_建築物の建ぺい率4
        '
        Me.TextBox_敷地面積_建築物の建ぺい率4.CanGrow = false
        Me.TextBox_敷地面積_建築物の建ぺい率4.DataField = "敷地面積/建築物の建ぺい率4"
        Me.TextBox_敷地面積_建築物の建ぺい率4.Height = 0.1599999!
        Me.TextBox_敷地面積_建築物の建ぺい率4.Left = 6.33!
        Me.TextBox_敷地面積_建築物の建ぺい率4.MultiLine = false
        Me.TextBox_敷地面積_建築物の建ぺい率4.Name = "TextBox_敷地面積_建築物の建ぺい率4"
        Me.TextBox_敷地面積_建築物の建ぺい率4.OutputFormat = resources.GetString("TextBox_敷地面積_建築物の建ぺい率4.OutputFormat")
        Me.TextBox_敷地面積_建築物の建ぺい率4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_敷地面積_建築物の建ぺい率4.Text = Nothing
        Me.TextBox_敷地面積_建築物の建ぺい率4.Top = 4.651584!
        Me.TextBox_敷地面積_建築物の建ぺい率4.Width = 1.278!
        '
        'Label172
        '
        Me.Label172.Height = 0.1599999!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 7.608!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; font-style: normal; text-decoration: none;" & _
            " ddo-char-set: 128"
        Me.Label172.Text = ")"
        Me.Label172.Top = 4.651585!
        Me.Label172.Width = 0.09400035!
        '
        'Label178
        '
        Me.Label178.Height = 0.1599999!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 1.696!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label178.Text = "("
        Me.Label178.Top = 4.651584!
        Me.Label178.Width = 0.2570001!
        '
        'Label83
        '
        Me.Label83.Height = 0.16!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 3.102359!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label83.Text = "("
        Me.Label83.Top = 7.636221!
        Me.Label83.Width = 0.125!
        '
        'Label109
        '
        Me.Label109.Height = 0.16!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.594693!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label109.Text = ")("
        Me.Label109.Top = 7.636221!
        Me.Label109.Width = 0.177!
        '
        'Label110
        '
        Me.Label110.Height = 0.16!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 6.140766!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label110.Text = ")("
        Me.Label110.Top = 7.636298!
        Me.Label110.Width = 0.177!
        '
        'Label111
        '
        Me.Label111.Height = 0.16!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 7.681128!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label111.Text = ")"
        Me.Label111.Top = 7.636219!
        Me.Label111.Width = 0.1460004!
        '
        'TextBox_延べ面積_建築物全体_申請部分
        '
        Me.TextBox_延べ面積_建築物全体_申請部分.CanGrow = false
        Me.TextBox_延べ面積_建築物全体_申請部分.DataField = "延べ面積/建築物全体_申請部分"
        Me.TextBox_延べ面積_建築物全体_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_建築物全体_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_建築物全体_申請部分.MultiLine = false
        Me.TextBox_延べ面積_建築物全体_申請部分.Name = "TextBox_延べ面積_建築物全体_申請部分"
        Me.TextBox_延べ面積_建築物全体_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_建築物全体_申請部分.OutputFormat")
        Me.TextBox_延べ面積_建築物全体_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_建築物全体_申請部分.Text = Nothing
        Me.TextBox_延べ面積_建築物全体_申請部分.Top = 7.636221!
        Me.TextBox_延べ面積_建築物全体_申請部分.Width = 1.352756!
        '
        'TextBox_延べ面積_建築物全体_申請以外の部分
        '
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.CanGrow = false
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.DataField = "延べ面積/建築物全体_申請以外の部分"
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.MultiLine = false
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Name = "TextBox_延べ面積_建築物全体_申請以外の部分"
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_建築物全体_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Top = 7.636221!
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Width = 1.352756!
        '
        'TextBox_延べ面積_建築物全体_合計
        '
        Me.TextBox_延べ面積_建築物全体_合計.CanGrow = false
        Me.TextBox_延べ面積_建築物全体_合計.DataField = "延べ面積/建築物全体_合計"
        Me.TextBox_延べ面積_建築物全体_合計.Height = 0.16!
        Me.TextBox_延べ面積_建築物全体_合計.Left = 6.32916!
        Me.TextBox_延べ面積_建築物全体_合計.MultiLine = false
        Me.TextBox_延べ面積_建築物全体_合計.Name = "TextBox_延べ面積_建築物全体_合計"
        Me.TextBox_延べ面積_建築物全体_合計.OutputFormat = resources.GetString("TextBox_延べ面積_建築物全体_合計.OutputFormat")
        Me.TextBox_延べ面積_建築物全体_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_建築物全体_合計.Text = Nothing
        Me.TextBox_延べ面積_建築物全体_合計.Top = 7.636219!
        Me.TextBox_延べ面積_建築物全体_合計.Width = 1.352756!
        '
        'Label115
        '
        Me.Label115.Height = 0.16!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 3.102359!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label115.Text = "("
        Me.Label115.Top = 7.796596!
        Me.Label115.Width = 0.125!
        '
        'Label116
        '
        Me.Label116.Height = 0.16!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 4.594693!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = ")("
        Me.Label116.Top = 7.796596!
        Me.Label116.Width = 0.177!
        '
        'Label117
        '
        Me.Label117.Height = 0.16!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 6.140766!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label117.Text = ")("
        Me.Label117.Top = 7.79667!
        Me.Label117.Width = 0.177!
        '
        'Label118
        '
        Me.Label118.Height = 0.16!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 7.681128!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label118.Text = ")"
        Me.Label118.Top = 7.796594!
        Me.Label118.Width = 0.1460004!
        '
        'TextBox_延べ面積_地階の住宅の部分_申請部分
        '
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.CanGrow = false
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.DataField = "延べ面積/地階の住宅の部分_申請部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Height = 0.1599998!
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Left = 3.228347!
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.MultiLine = false
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Name = "TextBox_延べ面積_地階の住宅の部分_申請部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_地階の住宅の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Top = 7.796457!
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Width = 1.352756!
        '
        'TextBox_延べ面積_地階の住宅の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.CanGrow = false
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DataField = "延べ面積/地階の住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.MultiLine = false
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Name = "TextBox_延べ面積_地階の住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_地階の住宅の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Top = 7.796596!
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Width = 1.352756!
        '
        'TextBox_延べ面積_地階の住宅の部分_合計
        '
        Me.TextBox_延べ面積_地階の住宅の部分_合計.CanGrow = false
        Me.TextBox_延べ面積_地階の住宅の部分_合計.DataField = "延べ面積/地階の住宅の部分_合計"
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_地階の住宅の部分_合計.MultiLine = false
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Name = "TextBox_延べ面積_地階の住宅の部分_合計"
        Me.TextBox_延べ面積_地階の住宅の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_地階の住宅の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Top = 7.796594!
        Me.TextBox_延べ面積_地階の住宅の部分_合計.Width = 1.352756!
        '
        'Label122
        '
        Me.Label122.Height = 0.16!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 3.102359!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label122.Text = "("
        Me.Label122.Top = 8.260921!
        Me.Label122.Width = 0.125!
        '
        'Label123
        '
        Me.Label123.Height = 0.16!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.594693!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label123.Text = ")("
        Me.Label123.Top = 8.260921!
        Me.Label123.Width = 0.177!
        '
        'Label124
        '
        Me.Label124.Height = 0.16!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 6.140766!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label124.Text = ")("
        Me.Label124.Top = 8.260994!
        Me.Label124.Width = 0.177!
        '
        'Label125
        '
        Me.Label125.Height = 0.16!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 7.681128!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label125.Text = ")"
        Me.Label125.Top = 8.260918!
        Me.Label125.Width = 0.1460004!
        '
        'TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分
        '
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.CanGrow = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.DataField = "延べ面積/共同住宅の共用の廊下等の部分_申請部分"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.MultiLine = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Name = "TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Top = 8.260921!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請部分.Width = 1.352756!
        '
        'TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.CanGrow = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.DataField = "延べ面積/共同住宅の共用の廊下等の部分_申請以外の部分"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.MultiLine = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Name = "TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Top = 8.260921!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_申請以外の部分.Width = 1.352756!
        '
        'TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計
        '
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.CanGrow = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.DataField = "延べ面積/共同住宅の共用の廊下等の部分_合計"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.MultiLine = false
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Name = "TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Top = 8.260918!
        Me.TextBox_延べ面積_共同住宅の共用の廊下等の部分_合計.Width = 1.352756!
        '
        'Label186
        '
        Me.Label186.Height = 0.16!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.102548!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label186.Text = "("
        Me.Label186.Top = 8.587854!
        Me.Label186.Width = 0.125!
        '
        'Label187
        '
        Me.Label187.Height = 0.16!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 4.594882!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label187.Text = ")("
        Me.Label187.Top = 8.587854!
        Me.Label187.Width = 0.177!
        '
        'Label188
        '
        Me.Label188.Height = 0.16!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 6.140955!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label188.Text = ")("
        Me.Label188.Top = 8.587931!
        Me.Label188.Width = 0.177!
        '
        'Label189
        '
        Me.Label189.Height = 0.16!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 7.681316!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label189.Text = ")"
        Me.Label189.Top = 8.587854!
        Me.Label189.Width = 0.1460004!
        '
        'TextBox_延べ面積_自動車車庫等の部分_申請部分
        '
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.CanGrow = false
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.DataField = "延べ面積/自動車車庫等の部分_申請部分"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Left = 3.228367!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.MultiLine = false
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Name = "TextBox_延べ面積_自動車車庫等の部分_申請部分"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_自動車車庫等の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Top = 8.587854!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Width = 1.352756!
        '
        'TextBox_延べ面積_自動車車庫等の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.CanGrow = false
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DataField = "延べ面積/自動車車庫等の部分_申請以外の部分"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Left = 4.781506!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.MultiLine = false
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Name = "TextBox_延べ面積_自動車車庫等の部分_申請以外の部分"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Top = 8.587854!
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Width = 1.352756!
        '
        'TextBox_延べ面積_自動車車庫等の部分_合計
        '
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.CanGrow = false
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.DataField = "延べ面積/自動車車庫等の部分_合計"
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Left = 6.329349!
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.MultiLine = false
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Name = "TextBox_延べ面積_自動車車庫等の部分_合計"
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_自動車車庫等の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Top = 8.587854!
        Me.TextBox_延べ面積_自動車車庫等の部分_合計.Width = 1.352756!
        '
        'Label193
        '
        Me.Label193.Height = 0.16!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 3.102359!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label193.Text = "("
        Me.Label193.Top = 9.72415!
        Me.Label193.Width = 0.125!
        '
        'Label194
        '
        Me.Label194.Height = 0.16!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.594692!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label194.Text = ")("
        Me.Label194.Top = 9.72415!
        Me.Label194.Width = 0.177!
        '
        'Label195
        '
        Me.Label195.Height = 0.16!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 6.140766!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label195.Text = ")("
        Me.Label195.Top = 9.72423!
        Me.Label195.Width = 0.177!
        '
        'Label196
        '
        Me.Label196.Height = 0.16!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 7.681128!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label196.Text = ")"
        Me.Label196.Top = 9.72415!
        Me.Label196.Width = 0.1460004!
        '
        'TextBox_延べ面積_住宅の部分_申請部分
        '
        Me.TextBox_延べ面積_住宅の部分_申請部分.CanGrow = false
        Me.TextBox_延べ面積_住宅の部分_申請部分.DataField = "延べ面積/住宅の部分_申請部分"
        Me.TextBox_延べ面積_住宅の部分_申請部分.Height = 0.16!
        Me.TextBox_延べ面積_住宅の部分_申請部分.Left = 3.228179!
        Me.TextBox_延べ面積_住宅の部分_申請部分.MultiLine = false
        Me.TextBox_延べ面積_住宅の部分_申請部分.Name = "TextBox_延べ面積_住宅の部分_申請部分"
        Me.TextBox_延べ面積_住宅の部分_申請部分.OutputFormat = resources.GetString("TextBox_延べ面積_住宅の部分_申請部分.OutputFormat")
        Me.TextBox_延べ面積_住宅の部分_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_住宅の部分_申請部分.Text = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請部分.Top = 9.72415!
        Me.TextBox_延べ面積_住宅の部分_申請部分.Width = 1.352756!
        '
        'TextBox_延べ面積_住宅の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.CanGrow = false
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.DataField = "延べ面積/住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Height = 0.16!
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Left = 4.781317!
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.MultiLine = false
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Name = "TextBox_延べ面積_住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.OutputFormat = resources.GetString("TextBox_延べ面積_住宅の部分_申請以外の部分.OutputFormat")
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Text = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Top = 9.72415!
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Width = 1.352756!
        '
        'TextBox_延べ面積_住宅の部分_合計
        '
        Me.TextBox_延べ面積_住宅の部分_合計.CanGrow = false
        Me.TextBox_延べ面積_住宅の部分_合計.DataField = "延べ面積/住宅の部分_合計"
        Me.TextBox_延べ面積_住宅の部分_合計.Height = 0.16!
        Me.TextBox_延べ面積_住宅の部分_合計.Left = 6.32916!
        Me.TextBox_延べ面積_住宅の部分_合計.MultiLine = false
        Me.TextBox_延べ面積_住宅の部分_合計.Name = "TextBox_延べ面積_住宅の部分_合計"
        Me.TextBox_延べ面積_住宅の部分_合計.OutputFormat = resources.GetString("TextBox_延べ面積_住宅の部分_合計.OutputFormat")
        Me.TextBox_延べ面積_住宅の部分_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_延べ面積_住宅の部分_合計.Text = Nothing
        Me.TextBox_延べ面積_住宅の部分_合計.Top = 9.72415!
        Me.TextBox_延べ面積_住宅の部分_合計.Width = 1.352756!
        '
        'TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日
        '
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.CanGrow = false
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Height = 0.16!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Left = 1.438583!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.MultiLine = false
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Name = "TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Text = Nothing
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Top = 16.14523!
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Width = 1.614173!
        '
        'Label19
        '
        Me.Label19.Height = 0.16!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.781506!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label19.Text = "申請以外の部分"
        Me.Label19.Top = 6.716142!
        Me.Label19.Width = 1.352756!
        '
        'Label20
        '
        Me.Label20.Height = 0.16!
        Me.Label20.HyperLink = Nothing
    End Sub

End Class
End Namespace
