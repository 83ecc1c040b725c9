Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        '----------------------------------------------------------
        'PANEL : 延べ面積_貯水槽の設置部分
        '----------------------------------------------------------
        Panel_延べ面積_貯水槽の設置部分.Controls.Add(Label_延べ面積_貯水槽の設置部分_申請以外の部分)
        Panel_延べ面積_貯水槽の設置部分.Controls.Add(TextBox_延べ面積_貯水槽の設置部分_申請部分)
        Panel_延べ面積_貯水槽の設置部分.Controls.Add(Label_延べ面積_貯水槽の設置部分_申請部分)
        Panel_延べ面積_貯水槽の設置部分.Controls.Add(Label_延べ面積_貯水槽の設置部分)
        Panel_延べ面積_貯水槽の設置部分.Location = New System.Drawing.Point(1, 259)
        Panel_延べ面積_貯水槽の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Panel_延べ面積_貯水槽の設置部分.Name = "Panel_延べ面積_貯水槽の設置部分"
        Panel_延べ面積_貯水槽の設置部分.Size = New System.Drawing.Size(697, 24)
        Panel_延べ面積_貯水槽の設置部分.TabIndex = 10
        '
        'Label_延べ面積_貯水槽の設置部分_合計_表示
        '
        Label_延べ面積_貯水槽の設置部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Label_延べ面積_貯水槽の設置部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_貯水槽の設置部分_合計_表示.Name = "Label_延べ面積_貯水槽の設置部分_合計_表示"
        Label_延べ面積_貯水槽の設置部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Label_延べ面積_貯水槽の設置部分_合計_表示.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_貯水槽の設置部分_合計_表示.TabIndex = 0
        Label_延べ面積_貯水槽の設置部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_貯水槽の設置部分_合計_単位
        '
        Label_延べ面積_貯水槽の設置部分_合計_単位.AutoSize = True
        Label_延べ面積_貯水槽の設置部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Label_延べ面積_貯水槽の設置部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_貯水槽の設置部分_合計_単位.Name = "Label_延べ面積_貯水槽の設置部分_合計_単位"
        Label_延べ面積_貯水槽の設置部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_貯水槽の設置部分_合計_単位.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_貯水槽の設置部分_合計_単位.TabIndex = 1
        Label_延べ面積_貯水槽の設置部分_合計_単位.Text = "㎡"
        Label_延べ面積_貯水槽の設置部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_貯水槽の設置部分_申請以外の部分
        '
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalDigit = 2
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue = Nothing
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.IntegerValue = Nothing
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.MaxLength = 12
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.MinusPermit = True
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.MultiTextWidthB = 0
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.Name = "TextBox_延べ面積_貯水槽の設置部分_申請以外の部分"
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.TabIndex = 1
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_貯水槽の設置部分_申請以外の部分
        '
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.AutoSize = True
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Name = "Label_延べ面積_貯水槽の設置部分_申請以外の部分"
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.TabIndex = 1
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.Text = "㎡"
        Label_延べ面積_貯水槽の設置部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_貯水槽の設置部分_申請部分
        '
        TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalDigit = 2
        TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue = Nothing
        TextBox_延べ面積_貯水槽の設置部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_貯水槽の設置部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_貯水槽の設置部分_申請部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_貯水槽の設置部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_貯水槽の設置部分_申請部分.IntegerValue = Nothing
        TextBox_延べ面積_貯水槽の設置部分_申請部分.Location = New System.Drawing.Point(205, 3)
        TextBox_延べ面積_貯水槽の設置部分_申請部分.MaxLength = 12
        TextBox_延べ面積_貯水槽の設置部分_申請部分.MinusPermit = True
        TextBox_延べ面積_貯水槽の設置部分_申請部分.MultiTextWidthB = 0
        TextBox_延べ面積_貯水槽の設置部分_申請部分.Name = "TextBox_延べ面積_貯水槽の設置部分_申請部分"
        TextBox_延べ面積_貯水槽の設置部分_申請部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_貯水槽の設置部分_申請部分.TabIndex = 0
        TextBox_延べ面積_貯水槽の設置部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_貯水槽の設置部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_貯水槽の設置部分_申請部分
        '
        Label_延べ面積_貯水槽の設置部分_申請部分.AutoSize = True
        Label_延べ面積_貯水槽の設置部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Label_延べ面積_貯水槽の設置部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_貯水槽の設置部分_申請部分.Name = "Label_延べ面積_貯水槽の設置部分_申請部分"
        Label_延べ面積_貯水槽の設置部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_貯水槽の設置部分_申請部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_貯水槽の設置部分_申請部分.TabIndex = 1
        Label_延べ面積_貯水槽の設置部分_申請部分.Text = "㎡"
        Label_延べ面積_貯水槽の設置部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_貯水槽の設置部分
        '
        Label_延べ面積_貯水槽の設置部分.AutoSize = True
        Label_延べ面積_貯水槽の設置部分.Location = New System.Drawing.Point(0, 6)
        Label_延べ面積_貯水槽の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_貯水槽の設置部分.Name = "Label_延べ面積_貯水槽の設置部分"
        Label_延べ面積_貯水槽の設置部分.Size = New System.Drawing.Size(114, 12)
        Label_延べ面積_貯水槽の設置部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_貯水槽の設置部分.TabIndex = 0
        Label_延べ面積_貯水槽の設置部分.Text = "ﾇ．貯水槽の設置部分"
        Label_延べ面積_貯水槽の設置部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL : 延べ面積_自家発電設備の設置部分
        '
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(Label_延べ面積_自家発電設備の設置部分_合計_表示)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(Label_延べ面積_自家発電設備の設置部分_合計_単位)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(Label_延べ面積_自家発電設備の設置部分_申請以外の部分)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(TextBox_延べ面積_自家発電設備の設置部分_申請部分)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(Label_延べ面積_自家発電設備の設置部分_申請部分)
        Panel_延べ面積_自家発電設備の設置部分.Controls.Add(Label_延べ面積_自家発電設備の設置部分)
        Panel_延べ面積_自家発電設備の設置部分.Location = New System.Drawing.Point(1, 234)
        Panel_延べ面積_自家発電設備の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Panel_延べ面積_自家発電設備の設置部分.Name = "Panel_延べ面積_自家発電設備の設置部分"
        Panel_延べ面積_自家発電設備の設置部分.Size = New System.Drawing.Size(697, 24)
        Panel_延べ面積_自家発電設備の設置部分.TabIndex = 9
        '
        'Label_延べ面積_自家発電設備の設置部分_合計_表示
        '
        Label_延べ面積_自家発電設備の設置部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Label_延べ面積_自家発電設備の設置部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自家発電設備の設置部分_合計_表示.Name = "Label_延べ面積_自家発電設備の設置部分_合計_表示"
        Label_延べ面積_自家発電設備の設置部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Label_延べ面積_自家発電設備の設置部分_合計_表示.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自家発電設備の設置部分_合計_表示.TabIndex = 0
        Label_延べ面積_自家発電設備の設置部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_自家発電設備の設置部分_合計_単位
        '
        Label_延べ面積_自家発電設備の設置部分_合計_単位.AutoSize = True
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Name = "Label_延べ面積_自家発電設備の設置部分_合計_単位"
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自家発電設備の設置部分_合計_単位.TabIndex = 1
        Label_延べ面積_自家発電設備の設置部分_合計_単位.Text = "㎡"
        Label_延べ面積_自家発電設備の設置部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分
        '
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalDigit = 2
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue = Nothing
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.IntegerValue = Nothing
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.MaxLength = 12
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.MinusPermit = True
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.MultiTextWidthB = 0
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.Name = "TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分"
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.TabIndex = 1
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_自家発電設備の設置部分_申請以外の部分
        '
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.AutoSize = True
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Name = "Label_延べ面積_自家発電設備の設置部分_申請以外の部分"
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.TabIndex = 1
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.Text = "㎡"
        Label_延べ面積_自家発電設備の設置部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_自家発電設備の設置部分_申請部分
        '
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalDigit = 2
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue = Nothing
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.IntegerValue = Nothing
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.Location = New System.Drawing.Point(205, 3)
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.MaxLength = 12
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.MinusPermit = True
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.MultiTextWidthB = 0
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.Name = "TextBox_延べ面積_自家発電設備の設置部分_申請部分"
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.TabIndex = 0
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_自家発電設備の設置部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_自家発電設備の設置部分_申請部分
        '
        Label_延べ面積_自家発電設備の設置部分_申請部分.AutoSize = True
        Label_延べ面積_自家発電設備の設置部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Label_延べ面積_自家発電設備の設置部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自家発電設備の設置部分_申請部分.Name = "Label_延べ面積_自家発電設備の設置部分_申請部分"
        Label_延べ面積_自家発電設備の設置部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自家発電設備の設置部分_申請部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自家発電設備の設置部分_申請部分.TabIndex = 1
        Label_延べ面積_自家発電設備の設置部分_申請部分.Text = "㎡"
        Label_延べ面積_自家発電設備の設置部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_自家発電設備の設置部分
        '
        Label_延べ面積_自家発電設備の設置部分.AutoSize = True
        Label_延べ面積_自家発電設備の設置部分.Location = New System.Drawing.Point(0, 6)
        Label_延べ面積_自家発電設備の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自家発電設備の設置部分.Name = "Label_延べ面積_自家発電設備の設置部分"
        Label_延べ面積_自家発電設備の設置部分.Size = New System.Drawing.Size(149, 12)
        Label_延べ面積_自家発電設備の設置部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自家発電設備の設置部分.TabIndex = 0
        Label_延べ面積_自家発電設備の設置部分.Text = "ﾘ．自家発電設備の設置部分"
        Label_延べ面積_自家発電設備の設置部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL : 延べ面積_蓄電池の設置部分
        '
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(Label_延べ面積_蓄電池の設置部分_合計_表示)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(Label_延べ面積_蓄電池の設置部分_合計_単位)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(TextBox_延べ面積_蓄電池の設置部分_申請以外の部分)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(Label_延べ面積_蓄電池の設置部分_申請以外の部分)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(TextBox_延べ面積_蓄電池の設置部分_申請部分)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(Label_延べ面積_蓄電池の設置部分_申請部分)
        Panel_延べ面積_蓄電池の設置部分.Controls.Add(Label_延べ面積_蓄電池の設置部分)
        Panel_延べ面積_蓄電池の設置部分.Location = New System.Drawing.Point(1, 209)
        Panel_延べ面積_蓄電池の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Panel_延べ面積_蓄電池の設置部分.Name = "Panel_延べ面積_蓄電池の設置部分"
        Panel_延べ面積_蓄電池の設置部分.Size = New System.Drawing.Size(697, 24)
        Panel_延べ面積_蓄電池の設置部分.TabIndex = 8
        '
        'Label_延べ面積_蓄電池の設置部分_合計_表示
        '
        Label_延べ面積_蓄電池の設置部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Label_延べ面積_蓄電池の設置部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_蓄電池の設置部分_合計_表示.Name = "Label_延べ面積_蓄電池の設置部分_合計_表示"
        Label_延べ面積_蓄電池の設置部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Label_延べ面積_蓄電池の設置部分_合計_表示.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_蓄電池の設置部分_合計_表示.TabIndex = 0
        Label_延べ面積_蓄電池の設置部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_蓄電池の設置部分_合計_単位
        '
        Label_延べ面積_蓄電池の設置部分_合計_単位.AutoSize = True
        Label_延べ面積_蓄電池の設置部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Label_延べ面積_蓄電池の設置部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_蓄電池の設置部分_合計_単位.Name = "Label_延べ面積_蓄電池の設置部分_合計_単位"
        Label_延べ面積_蓄電池の設置部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_蓄電池の設置部分_合計_単位.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_蓄電池の設置部分_合計_単位.TabIndex = 1
        Label_延べ面積_蓄電池の設置部分_合計_単位.Text = "㎡"
        Label_延べ面積_蓄電池の設置部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_蓄電池の設置部分_申請以外の部分
        '
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalDigit = 2
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue = Nothing
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.IntegerValue = Nothing
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.MaxLength = 12
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.MinusPermit = True
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.MultiTextWidthB = 0
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.Name = "TextBox_延べ面積_蓄電池の設置部分_申請以外の部分"
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.TabIndex = 1
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_蓄電池の設置部分_申請以外の部分
        '
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.AutoSize = True
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Name = "Label_延べ面積_蓄電池の設置部分_申請以外の部分"
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.TabIndex = 1
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.Text = "㎡"
        Label_延べ面積_蓄電池の設置部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_蓄電池の設置部分_申請部分
        '
        TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalDigit = 2
        TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue = Nothing
        TextBox_延べ面積_蓄電池の設置部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_蓄電池の設置部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_蓄電池の設置部分_申請部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_蓄電池の設置部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_蓄電池の設置部分_申請部分.IntegerValue = Nothing
        TextBox_延べ面積_蓄電池の設置部分_申請部分.Location = New System.Drawing.Point(205, 3)
        TextBox_延べ面積_蓄電池の設置部分_申請部分.MaxLength = 12
        TextBox_延べ面積_蓄電池の設置部分_申請部分.MinusPermit = True
        TextBox_延べ面積_蓄電池の設置部分_申請部分.MultiTextWidthB = 0
        TextBox_延べ面積_蓄電池の設置部分_申請部分.Name = "TextBox_延べ面積_蓄電池の設置部分_申請部分"
        TextBox_延べ面積_蓄電池の設置部分_申請部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_蓄電池の設置部分_申請部分.TabIndex = 0
        TextBox_延べ面積_蓄電池の設置部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_蓄電池の設置部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_蓄電池の設置部分_申請部分
        '
        Label_延べ面積_蓄電池の設置部分_申請部分.AutoSize = True
        Label_延べ面積_蓄電池の設置部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Label_延べ面積_蓄電池の設置部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_蓄電池の設置部分_申請部分.Name = "Label_延べ面積_蓄電池の設置部分_申請部分"
        Label_延べ面積_蓄電池の設置部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_蓄電池の設置部分_申請部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_蓄電池の設置部分_申請部分.TabIndex = 1
        Label_延べ面積_蓄電池の設置部分_申請部分.Text = "㎡"
        Label_延べ面積_蓄電池の設置部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_蓄電池の設置部分
        '
        Label_延べ面積_蓄電池の設置部分.AutoSize = True
        Label_延べ面積_蓄電池の設置部分.Location = New System.Drawing.Point(0, 6)
        Label_延べ面積_蓄電池の設置部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_蓄電池の設置部分.Name = "Label_延べ面積_蓄電池の設置部分"
        Label_延べ面積_蓄電池の設置部分.Size = New System.Drawing.Size(114, 12)
        Label_延べ面積_蓄電池の設置部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_蓄電池の設置部分.TabIndex = 0
        Label_延べ面積_蓄電池の設置部分.Text = "ﾁ．蓄電池の設置部分"
        Label_延べ面積_蓄電池の設置部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL : 延べ面積_備蓄倉庫の部分
        '
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(Label_延べ面積_備蓄倉庫の部分_合計_表示)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(Label_延べ面積_備蓄倉庫の部分_合計_単位)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(Label_延べ面積_備蓄倉庫の部分_申請以外の部分)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(TextBox_延べ面積_備蓄倉庫の部分_申請部分)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(Label_延べ面積_備蓄倉庫の部分_申請部分)
        Panel_延べ面積_備蓄倉庫の部分.Controls.Add(Label_延べ面積_備蓄倉庫の部分)
        Panel_延べ面積_備蓄倉庫の部分.Location = New System.Drawing.Point(1, 184)
        Panel_延べ面積_備蓄倉庫の部分.Margin = New System.Windows.Forms.Padding(0)
        Panel_延べ面積_備蓄倉庫の部分.Name = "Panel_延べ面積_備蓄倉庫の部分"
        Panel_延べ面積_備蓄倉庫の部分.Size = New System.Drawing.Size(697, 24)
        Panel_延べ面積_備蓄倉庫の部分.TabIndex = 7
        '
        'Label_延べ面積_備蓄倉庫の部分_合計_表示
        '
        Label_延べ面積_備蓄倉庫の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Label_延べ面積_備蓄倉庫の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_備蓄倉庫の部分_合計_表示.Name = "Label_延べ面積_備蓄倉庫の部分_合計_表示"
        Label_延べ面積_備蓄倉庫の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Label_延べ面積_備蓄倉庫の部分_合計_表示.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_備蓄倉庫の部分_合計_表示.TabIndex = 0
        Label_延べ面積_備蓄倉庫の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_備蓄倉庫の部分_合計_単位
        '
        Label_延べ面積_備蓄倉庫の部分_合計_単位.AutoSize = True
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Name = "Label_延べ面積_備蓄倉庫の部分_合計_単位"
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_備蓄倉庫の部分_合計_単位.TabIndex = 1
        Label_延べ面積_備蓄倉庫の部分_合計_単位.Text = "㎡"
        Label_延べ面積_備蓄倉庫の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分
        '
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalDigit = 2
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue = Nothing
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.IntegerValue = Nothing
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.MaxLength = 12
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.MinusPermit = True
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.MultiTextWidthB = 0
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.Name = "TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分"
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.TabIndex = 1
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_備蓄倉庫の部分_申請以外の部分
        '
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.AutoSize = True
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Name = "Label_延べ面積_備蓄倉庫の部分_申請以外の部分"
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.TabIndex = 1
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.Text = "㎡"
        Label_延べ面積_備蓄倉庫の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_備蓄倉庫の部分_申請部分
        '
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalDigit = 2
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue = Nothing
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.IntegerValue = Nothing
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.Location = New System.Drawing.Point(205, 3)
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.MaxLength = 12
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.MinusPermit = True
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.MultiTextWidthB = 0
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.Name = "TextBox_延べ面積_備蓄倉庫の部分_申請部分"
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.TabIndex = 0
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_備蓄倉庫の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_備蓄倉庫の部分_申請部分
        '
        Label_延べ面積_備蓄倉庫の部分_申請部分.AutoSize = True
        Label_延べ面積_備蓄倉庫の部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Label_延べ面積_備蓄倉庫の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_備蓄倉庫の部分_申請部分.Name = "Label_延べ面積_備蓄倉庫の部分_申請部分"
        Label_延べ面積_備蓄倉庫の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_備蓄倉庫の部分_申請部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_備蓄倉庫の部分_申請部分.TabIndex = 1
        Label_延べ面積_備蓄倉庫の部分_申請部分.Text = "㎡"
        Label_延べ面積_備蓄倉庫の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_備蓄倉庫の部分
        '
        Label_延べ面積_備蓄倉庫の部分.AutoSize = True
        Label_延べ面積_備蓄倉庫の部分.Location = New System.Drawing.Point(0, 6)
        Label_延べ面積_備蓄倉庫の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_備蓄倉庫の部分.Name = "Label_延べ面積_備蓄倉庫の部分"
        Label_延べ面積_備蓄倉庫の部分.Size = New System.Drawing.Size(101, 12)
        Label_延べ面積_備蓄倉庫の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_備蓄倉庫の部分.TabIndex = 0
        Label_延べ面積_備蓄倉庫の部分.Text = "ﾄ．備蓄倉庫の部分"
        Label_延べ面積_備蓄倉庫の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PANEL : 延べ面積_自動車車庫等の部分
        '
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(Label_延べ面積_自動車車庫等の部分_合計_表示)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(Label_延べ面積_自動車車庫等の部分_合計_単位)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(TextBox_延べ面積_自動車車庫等の部分_申請以外の部分)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(Label_延べ面積_自動車車庫等の部分_申請以外の部分)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(TextBox_延べ面積_自動車車庫等の部分_申請部分)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(Label_延べ面積_自動車車庫等の部分_申請部分)
        Panel_延べ面積_自動車車庫等の部分.Controls.Add(Label_延べ面積_自動車車庫等の部分)
        Panel_延べ面積_自動車車庫等の部分.Location = New System.Drawing.Point(1, 159)
        Panel_延べ面積_自動車車庫等の部分.Margin = New System.Windows.Forms.Padding(0)
        Panel_延べ面積_自動車車庫等の部分.Name = "Panel_延べ面積_自動車車庫等の部分"
        Panel_延べ面積_自動車車庫等の部分.Size = New System.Drawing.Size(697, 24)
        Panel_延べ面積_自動車車庫等の部分.TabIndex = 6
        '
        'Label_延べ面積_自動車車庫等の部分_合計_表示
        '
        Label_延べ面積_自動車車庫等の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Label_延べ面積_自動車車庫等の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自動車車庫等の部分_合計_表示.Name = "Label_延べ面積_自動車車庫等の部分_合計_表示"
        Label_延べ面積_自動車車庫等の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Label_延べ面積_自動車車庫等の部分_合計_表示.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自動車車庫等の部分_合計_表示.TabIndex = 0
        Label_延べ面積_自動車車庫等の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_自動車車庫等の部分_合計_単位
        '
        Label_延べ面積_自動車車庫等の部分_合計_単位.AutoSize = True
        Label_延べ面積_自動車車庫等の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Label_延べ面積_自動車車庫等の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自動車車庫等の部分_合計_単位.Name = "Label_延べ面積_自動車車庫等の部分_合計_単位"
        Label_延べ面積_自動車車庫等の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自動車車庫等の部分_合計_単位.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自動車車庫等の部分_合計_単位.TabIndex = 1
        Label_延べ面積_自動車車庫等の部分_合計_単位.Text = "㎡"
        Label_延べ面積_自動車車庫等の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_自動車車庫等の部分_申請以外の部分
        '
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalDigit = 2
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue = Nothing
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.IntegerValue = Nothing
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.MaxLength = 12
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.MinusPermit = True
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.MultiTextWidthB = 0
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Name = "TextBox_延べ面積_自動車車庫等の部分_申請以外の部分"
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.TabIndex = 1
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_自動車車庫等の部分_申請以外の部分
        '
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.AutoSize = True
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Name = "Label_延べ面積_自動車車庫等の部分_申請以外の部分"
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.TabIndex = 1
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.Text = "㎡"
        Label_延べ面積_自動車車庫等の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_自動車車庫等の部分_申請部分
        '
        TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalDigit = 2
        TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue = Nothing
        TextBox_延べ面積_自動車車庫等の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_延べ面積_自動車車庫等の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_延べ面積_自動車車庫等の部分_申請部分.ForeColor = System.Drawing.Color.Black
        TextBox_延べ面積_自動車車庫等の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_延べ面積_自動車車庫等の部分_申請部分.IntegerValue = Nothing
        TextBox_延べ面積_自動車車庫等の部分_申請部分.Location = New System.Drawing.Point(205, 2)
        TextBox_延べ面積_自動車車庫等の部分_申請部分.MaxLength = 12
        TextBox_延べ面積_自動車車庫等の部分_申請部分.MinusPermit = True
        TextBox_延べ面積_自動車車庫等の部分_申請部分.MultiTextWidthB = 0
        TextBox_延べ面積_自動車車庫等の部分_申請部分.Name = "TextBox_延べ面積_自動車車庫等の部分_申請部分"
        TextBox_延べ面積_自動車車庫等の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        TextBox_延べ面積_自動車車庫等の部分_申請部分.TabIndex = 0
        TextBox_延べ面積_自動車車庫等の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_延べ面積_自動車車庫等の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_自動車車庫等の部分_申請部分
        '
        Label_延べ面積_自動車車庫等の部分_申請部分.AutoSize = True
        Label_延べ面積_自動車車庫等の部分_申請部分.Location = New System.Drawing.Point(303, 5)
        Label_延べ面積_自動車車庫等の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自動車車庫等の部分_申請部分.Name = "Label_延べ面積_自動車車庫等の部分_申請部分"
        Label_延べ面積_自動車車庫等の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Label_延べ面積_自動車車庫等の部分_申請部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自動車車庫等の部分_申請部分.TabIndex = 1
        Label_延べ面積_自動車車庫等の部分_申請部分.Text = "㎡"
        Label_延べ面積_自動車車庫等の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_自動車車庫等の部分
        '
        Label_延べ面積_自動車車庫等の部分.AutoSize = True
        Label_延べ面積_自動車車庫等の部分.Location = New System.Drawing.Point(0, 6)
        Label_延べ面積_自動車車庫等の部分.Margin = New System.Windows.Forms.Padding(0)
        Label_延べ面積_自動車車庫等の部分.Name = "Label_延べ面積_自動車車庫等の部分"
        Label_延べ面積_自動車車庫等の部分.Size = New System.Drawing.Size(126, 12)
        Label_延べ面積_自動車車庫等の部分.Style = NormalLabel.EnumStyle.Normal
        Label_延べ面積_自動車車庫等の部分.TabIndex = 0
        Label_延べ面積_自動車車庫等の部分.Text = "ﾍ．自動車車庫等の部分"
        Label_延べ面積_自動車車庫等の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の数
        '
        Label_建築物の数.BackColor = System.Drawing.Color.SlateBlue
        Label_建築物の数.Dock = System.Windows.Forms.DockStyle.Top
        Label_建築物の数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Label_建築物の数.ForeColor = System.Drawing.Color.White
        Label_建築物の数.Location = New System.Drawing.Point(13, 2123)
        Label_建築物の数.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Label_建築物の数.Name = "Label_建築物の数"
        Label_建築物の数.Size = New System.Drawing.Size(708, 25)
        Label_建築物の数.Style = NormalLabel.EnumStyle.Title
        Label_建築物の数.TabIndex = 22
        Label_建築物の数.Text = "　12．建築物の数"
        Label_建築物の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の数
        '
        Panel_建築物の数.Controls.Add(Button_棟情報を新規作成)
        Panel_建築物の数.Controls.Add(TableLayoutPanel_建築物の数)
        Panel_建築物の数.Location = New System.Drawing.Point(16, 2158)
        Panel_建築物の数.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Panel_建築物の数.Name = "Panel_建築物の数"
        Panel_建築物の数.Size = New System.Drawing.Size(441, 55)
        Panel_建築物の数.TabIndex = 13
        '
        'Button_棟情報を新規作成
        '
        Button_棟情報を新規作成.AutoSize = True
        Button_棟情報を新規作成.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button_棟情報を新規作成.Location = New System.Drawing.Point(325, 5)
        Button_棟情報を新規作成.Margin = New System.Windows.Forms.Padding(0)
        Button_棟情報を新規作成.Name = "Button_棟情報を新規作成"
        Button_棟情報を新規作成.Size = New System.Drawing.Size(108, 22)
        Button_棟情報を新規作成.TabIndex = 1
        Button_棟情報を新規作成.Text = "第四面を新規作成"
        Button_棟情報を新規作成.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_建築物の数
        '
        TableLayoutPanel_建築物の数.AutoSize = True
        TableLayoutPanel_建築物の数.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        TableLayoutPanel_建築物の数.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        TableLayoutPanel_建築物の数.ColumnCount = 1
        TableLayoutPanel_建築物の数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 321.0!))
        TableLayoutPanel_建築物の数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel_建築物の数.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel_建築物の数.Controls.Add(Panel_建築物の数_申請に係る建築物の数, 0, 0)
        TableLayoutPanel_建築物の数.Controls.Add(Panel_建築物の数_同一敷地内の他の建築物の数, 0, 1)
        TableLayoutPanel_建築物の数.Dock = System.Windows.Forms.DockStyle.Left
        TableLayoutPanel_建築物の数.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel_建築物の数.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        TableLayoutPanel_建築物の数.Name = "TableLayoutPanel_建築物の数"
        TableLayoutPanel_建築物の数.RowCount = 2
        TableLayoutPanel_建築物の数.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の数.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の数.Size = New System.Drawing.Size(326, 55)
        TableLayoutPanel_建築物の数.TabIndex = 0
        '
        'Panel_建築物の数_申請に係る建築物の数
        '
        Panel_建築物の数_申請に係る建築物の数.Controls.Add(Label_建築物の数_申請に係る建築物の数)
        Panel_建築物の数_申請に係る建築物の数.Controls.Add(TextBox_建築物の数_申請に係る建築物の数)
        Panel_建築物の数_申請に係る建築物の数.Location = New System.Drawing.Point(1, 1)
        Panel_建築物の数_申請に係る建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Panel_建築物の数_申請に係る建築物の数.Name = "Panel_建築物の数_申請に係る建築物の数"
        Panel_建築物の数_申請に係る建築物の数.Size = New System.Drawing.Size(308, 24)
        Panel_建築物の数_申請に係る建築物の数.TabIndex = 0
        '
        'Label_建築物の数_申請に係る建築物の数
        '
        Label_建築物の数_申請に係る建築物の数.AutoSize = True
        Label_建築物の数_申請に係る建築物の数.Location = New System.Drawing.Point(0, 6)
        Label_建築物の数_申請に係る建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Label_建築物の数_申請に係る建築物の数.Name = "Label_建築物の数_申請に係る建築物の数"
        Label_建築物の数_申請に係る建築物の数.Size = New System.Drawing.Size(132, 12)
        Label_建築物の数_申請に係る建築物の数.Style = NormalLabel.EnumStyle.Normal
        Label_建築物の数_申請に係る建築物の数.TabIndex = 0
        Label_建築物の数_申請に係る建築物の数.Text = "ｲ．申請に係る建築物の数"
        Label_建築物の数_申請に係る建築物の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の数_申請に係る建築物の数
        '
        TextBox_建築物の数_申請に係る建築物の数.DecimalDigit = 0
        TextBox_建築物の数_申請に係る建築物の数.DecimalValue = Nothing
        TextBox_建築物の数_申請に係る建築物の数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_建築物の数_申請に係る建築物の数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_建築物の数_申請に係る建築物の数.ForeColor = System.Drawing.Color.Black
        TextBox_建築物の数_申請に係る建築物の数.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_建築物の数_申請に係る建築物の数.IntegerValue = Nothing
        TextBox_建築物の数_申請に係る建築物の数.Location = New System.Drawing.Point(205, 3)
        TextBox_建築物の数_申請に係る建築物の数.MaxLength = 3
        TextBox_建築物の数_申請に係る建築物の数.MinusPermit = False
        TextBox_建築物の数_申請に係る建築物の数.MultiTextWidthB = 0
        TextBox_建築物の数_申請に係る建築物の数.Name = "TextBox_建築物の数_申請に係る建築物の数"
        TextBox_建築物の数_申請に係る建築物の数.Size = New System.Drawing.Size(95, 19)
        TextBox_建築物の数_申請に係る建築物の数.TabIndex = 0
        TextBox_建築物の数_申請に係る建築物の数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_建築物の数_申請に係る建築物の数.TrimDecimalEndZero = False
        '
        'Panel_建築物の数_同一敷地内の他の建築物の数
        '
        Panel_建築物の数_同一敷地内の他の建築物の数.Controls.Add(TextBox_建築物の数_同一敷地内の他の建築物の数)
        Panel_建築物の数_同一敷地内の他の建築物の数.Controls.Add(Label_建築物の数_同一敷地内の他の建築物の数)
        Panel_建築物の数_同一敷地内の他の建築物の数.Location = New System.Drawing.Point(1, 26)
        Panel_建築物の数_同一敷地内の他の建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Panel_建築物の数_同一敷地内の他の建築物の数.Name = "Panel_建築物の数_同一敷地内の他の建築物の数"
        Panel_建築物の数_同一敷地内の他の建築物の数.Size = New System.Drawing.Size(308, 28)
        Panel_建築物の数_同一敷地内の他の建築物の数.TabIndex = 1
        '
        'TextBox_建築物の数_同一敷地内の他の建築物の数
        '
        TextBox_建築物の数_同一敷地内の他の建築物の数.DecimalDigit = 0
        TextBox_建築物の数_同一敷地内の他の建築物の数.DecimalValue = Nothing
        TextBox_建築物の数_同一敷地内の他の建築物の数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_建築物の数_同一敷地内の他の建築物の数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_建築物の数_同一敷地内の他の建築物の数.ForeColor = System.Drawing.Color.Black
        TextBox_建築物の数_同一敷地内の他の建築物の数.ImeMode = System.Windows.Forms.ImeMode.Disable
        TextBox_建築物の数_同一敷地内の他の建築物の数.IntegerValue = Nothing
        TextBox_建築物の数_同一敷地内の他の建築物の数.Location = New System.Drawing.Point(205, 5)
        TextBox_建築物の数_同一敷地内の他の建築物の数.MaxLength = 4
        TextBox_建築物の数_同一敷地内の他の建築物の数.MinusPermit = False
        TextBox_建築物の数_同一敷地内の他の建築物の数.MultiTextWidthB = 0
        TextBox_建築物の数_同一敷地内の他の建築物の数.Name = "TextBox_建築物の数_同一敷地内の他の建築物の数"
        TextBox_建築物の数_同一敷地内の他の建築物の数.Size = New System.Drawing.Size(95, 19)
        TextBox_建築物の数_同一敷地内の他の建築物の数.TabIndex = 0
        TextBox_建築物の数_同一敷地内の他の建築物の数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_建築物の数_同一敷地内の他の建築物の数.TrimDecimalEndZero = False
        '
        'Label_建築物の数_同一敷地内の他の建築物の数
        '
        Label_建築物の数_同一敷地内の他の建築物の数.AutoSize = True
        Label_建築物の数_同一敷地内の他の建築物の数.Location = New System.Drawing.Point(0, 8)
        Label_建築物の数_同一敷地内の他の建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Label_建築物の数_同一敷地内の他の建築物の数.Name = "Label_建築物の数_同一敷地内の他の建築物の数"
        Label_建築物の数_同一敷地内の他の建築物の数.Size = New System.Drawing.Size(170, 12)
        Label_建築物の数_同一敷地内の他の建築物の数.Style = NormalLabel.EnumStyle.Normal
        Label_建築物の数_同一敷地内の他の建築物の数.TabIndex = 2
        Label_建築物の数_同一敷地内の他の建築物の数.Text = "ﾛ．同一敷地内の他の建築物の数"
        Label_建築物の数_同一敷地内の他の建築物の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等
        '
        Label_建築物の高さ等.BackColor = System.Drawing.Color.SlateBlue
        Label_建築物の高さ等.Dock = System.Windows.Forms.DockStyle.Top
        Label_建築物の高さ等.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Label_建築物の高さ等.ForeColor = System.Drawing.Color.White
        Label_建築物の高さ等.Location = New System.Drawing.Point(13, 2223)
        Label_建築物の高さ等.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Label_建築物の高さ等.Name = "Label_建築物の高さ等"
        Label_建築物の高さ等.Size = New System.Drawing.Size(708, 25)
        Label_建築物の高さ等.Style = NormalLabel.EnumStyle.Title
        Label_建築物の高さ等.TabIndex = 24
        Label_建築物の高さ等.Text = "　13．建築物の高さ等"
        Label_建築物の高さ等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_建築物の高さ等_第四面の内容を反映
        '
        Button_建築物の高さ等_第四面の内容を反映.AutoSize = True
        Button_建築物の高さ等_第四面の内容を反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Button_建築物の高さ等_第四面の内容を反映.Location = New System.Drawing.Point(16, 2258)
        Button_建築物の高さ等_第四面の内容を反映.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Button_建築物の高さ等_第四面の内容を反映.Name = "Button_建築物の高さ等_第四面の内容を反映"
        Button_建築物の高さ等_第四面の内容を反映.Size = New System.Drawing.Size(118, 22)
        Button_建築物の高さ等_第四面の内容を反映.TabIndex = 14
        Button_建築物の高さ等_第四面の内容を反映.Text = "第四面の内容を反映"
        Button_建築物の高さ等_第四面の内容を反映.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_建築物の高さ等
        '
        TableLayoutPanel_建築物の高さ等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        TableLayoutPanel_建築物の高さ等.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        TableLayoutPanel_建築物の高さ等.ColumnCount = 4
        TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_建築物の高さ等_階数, 0, 2)
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_建築物の高さ等_見出し, 0, 0)
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_建築物の高さ等_最高の高さ, 0, 1)
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_建築物の高さ等_構造_一部, 0, 4)
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_確認の特例の適用の有無, 0, 5)
        TableLayoutPanel_建築物の高さ等.Controls.Add(Panel_建築物の高さ等_特例の区分, 0, 6)
        TableLayoutPanel_建築物の高さ等.Location = New System.Drawing.Point(16, 2290)
        TableLayoutPanel_建築物の高さ等.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        TableLayoutPanel_建築物の高さ等.Name = "TableLayoutPanel_建築物の高さ等"
        TableLayoutPanel_建築物の高さ等.RowCount = 7
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        TableLayoutPanel_建築物の高さ等.Size = New System.Drawing.Size(698, 202)
        TableLayoutPanel_建築物の高さ等.TabIndex = 15
        '
        'Panel_建築物の高さ等_階数
        '
        TableLayoutPanel_建築物の高さ等.SetColumnSpan(Panel_建築物の高さ等_階数, 4)
        Panel_建築物の高さ等_階数.Controls.Add(TextBox_建築物の高さ等_階数_地下_他の建築物)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地下_他の建築物)
        Panel_建築物の高さ等_階数.Controls.Add(TextBox_建築物の高さ等_階数_地上_他の建築物)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地上_他の建築物)
        Panel_建築物の高さ等_階数.Controls.Add(TextBox_建築物の高さ等_階数_地下_申請に係る建築物)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地下_申請に係る建築物)
        Panel_建築物の高さ等_階数.Controls.Add(TextBox_建築物の高さ等_階数_地上_申請に係る建築物)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地上_申請に係る建築物)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地上)
        Panel_建築物の高さ等_階数.Controls.Add(Label_建築物の高さ等_階数_地下)
        Panel_建築物の高さ等_階数.Dock = System.Windows.Forms.DockStyle.Fill
        Panel_建築物の高さ等_階数.Location = New System.Drawing.Point(1, 51)
        Panel_建築物の高さ等_階数.Margin = New System.Windows.Forms.Padding(0)
        Panel_建築物の高さ等_階数.Name = "Panel_建築物の高さ等_階数"
        TableLayoutPanel_建築物の高さ等.SetRowSpan(Panel_建築物の高さ等_階数, 2)
        Panel_建築物の高さ等_階数.Size = New System.Drawing.Size(696, 73)
        Panel_建築物の高さ等_階数.TabIndex = 2
        '
        'TextBox_建築物の高さ等_階数_地下_他の建築物
        '
        TextBox_建築物の高さ等_階数_地下_他の建築物.DecimalDigit = 0
        TextBox_建築物の高さ等_階数_地下_他の建築物.DecimalValue = Nothing
        TextBox_建築物の高さ等_階数_地下_他の建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        TextBox_建築物の高さ等_階数_地下_他の建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        TextBox_建築物の高さ等_階数_地下_他の建築物.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
