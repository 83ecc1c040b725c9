Partial Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Panel_建築面積_建築物全体
        '
        Me.Panel_建築面積_建築物全体.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築面積_建築物全体.TabIndex = 1
        '
        'Label_建築面積_建築物全体_合計_表示
        '
        Me.Label_建築面積_建築物全体_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_建築面積_建築物全体_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築物全体_合計_表示.Name = "Label_建築面積_建築物全体_合計_表示"
        Me.Label_建築面積_建築物全体_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_建築面積_建築物全体_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築物全体_合計_表示.TabIndex = 0
        Me.Label_建築面積_建築物全体_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_建築面積_建築物全体_合計_単位
        '
        Me.Label_建築面積_建築物全体_合計_単位.AutoSize = True
        Me.Label_建築面積_建築物全体_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_建築面積_建築物全体_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築物全体_合計_単位.Name = "Label_建築面積_建築物全体_合計_単位"
        Me.Label_建築面積_建築物全体_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築物全体_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築物全体_合計_単位.TabIndex = 0
        Me.Label_建築面積_建築物全体_合計_単位.Text = "㎡"
        Me.Label_建築面積_建築物全体_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築面積_建築物全体
        '
        Me.Label_建築面積_建築物全体.AutoSize = True
        Me.Label_建築面積_建築物全体.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築面積_建築物全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築物全体.Name = "Label_建築面積_建築物全体"
        Me.Label_建築面積_建築物全体.Size = New System.Drawing.Size(80, 12)
        Me.Label_建築面積_建築物全体.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築物全体.TabIndex = 0
        Me.Label_建築面積_建築物全体.Text = "ｲ．建築物全体"
        Me.Label_建築面積_建築物全体.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築面積_建築物全体_申請以外の部分
        '
        Me.TextBox_建築面積_建築物全体_申請以外の部分.DecimalDigit = 2
        Me.TextBox_建築面積_建築物全体_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_建築面積_建築物全体_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積_建築物全体_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積_建築物全体_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積_建築物全体_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_建築面積_建築物全体_申請以外の部分.MaxLength = 12
        Me.TextBox_建築面積_建築物全体_申請以外の部分.MinusPermit = True
        Me.TextBox_建築面積_建築物全体_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Name = "TextBox_建築面積_建築物全体_申請以外の部分"
        Me.TextBox_建築面積_建築物全体_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築面積_建築物全体_申請以外の部分.TabIndex = 2
        Me.TextBox_建築面積_建築物全体_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積_建築物全体_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_建築面積_建築物全体_申請以外の部分
        '
        Me.Label_建築面積_建築物全体_申請以外の部分.AutoSize = True
        Me.Label_建築面積_建築物全体_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_建築面積_建築物全体_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築物全体_申請以外の部分.Name = "Label_建築面積_建築物全体_申請以外の部分"
        Me.Label_建築面積_建築物全体_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築物全体_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築物全体_申請以外の部分.TabIndex = 0
        Me.Label_建築面積_建築物全体_申請以外の部分.Text = "㎡"
        Me.Label_建築面積_建築物全体_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築面積_建築物全体_申請部分
        '
        Me.TextBox_建築面積_建築物全体_申請部分.DecimalDigit = 2
        Me.TextBox_建築面積_建築物全体_申請部分.DecimalValue = Nothing
        Me.TextBox_建築面積_建築物全体_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積_建築物全体_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積_建築物全体_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積_建築物全体_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積_建築物全体_申請部分.IntegerValue = Nothing
        Me.TextBox_建築面積_建築物全体_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_建築面積_建築物全体_申請部分.MaxLength = 12
        Me.TextBox_建築面積_建築物全体_申請部分.MinusPermit = True
        Me.TextBox_建築面積_建築物全体_申請部分.MultiTextWidthB = 0
        Me.TextBox_建築面積_建築物全体_申請部分.Name = "TextBox_建築面積_建築物全体_申請部分"
        Me.TextBox_建築面積_建築物全体_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築面積_建築物全体_申請部分.TabIndex = 1
        Me.TextBox_建築面積_建築物全体_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積_建築物全体_申請部分.TrimDecimalEndZero = False
        '
        'Label_建築面積_建築物全体_申請部分
        '
        Me.Label_建築面積_建築物全体_申請部分.AutoSize = True
        Me.Label_建築面積_建築物全体_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_建築面積_建築物全体_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築物全体_申請部分.Name = "Label_建築面積_建築物全体_申請部分"
        Me.Label_建築面積_建築物全体_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築物全体_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築物全体_申請部分.TabIndex = 0
        Me.Label_建築面積_建築物全体_申請部分.Text = "㎡"
        Me.Label_建築面積_建築物全体_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築面積_見出し
        '
        Me.TableLayoutPanel_建築面積.SetColumnSpan(Me.Panel_建築面積_見出し, 5)
        Me.Panel_建築面積_見出し.Controls.Add(Me.Label_建築面積_申請部分)
        Me.Panel_建築面積_見出し.Controls.Add(Me.Label_建築面積_合計)
        Me.Panel_建築面積_見出し.Controls.Add(Me.Label_建築面積_申請以外の部分)
        Me.Panel_建築面積_見出し.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築面積_見出し.Location = New System.Drawing.Point(1, 1)
        Me.Panel_建築面積_見出し.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積_見出し.Name = "Panel_建築面積_見出し"
        Me.Panel_建築面積_見出し.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築面積_見出し.TabIndex = 0
        Me.Panel_建築面積_見出し.Tag = ""
        '
        'Label_建築面積_申請部分
        '
        Me.Label_建築面積_申請部分.AutoSize = True
        Me.Label_建築面積_申請部分.Location = New System.Drawing.Point(203, 6)
        Me.Label_建築面積_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_申請部分.Name = "Label_建築面積_申請部分"
        Me.Label_建築面積_申請部分.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築面積_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_申請部分.TabIndex = 1
        Me.Label_建築面積_申請部分.Text = "申請部分"
        Me.Label_建築面積_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築面積_合計
        '
        Me.Label_建築面積_合計.AutoSize = True
        Me.Label_建築面積_合計.Location = New System.Drawing.Point(539, 6)
        Me.Label_建築面積_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_合計.Name = "Label_建築面積_合計"
        Me.Label_建築面積_合計.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築面積_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_合計.TabIndex = 3
        Me.Label_建築面積_合計.Text = "合計"
        Me.Label_建築面積_合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築面積_申請以外の部分
        '
        Me.Label_建築面積_申請以外の部分.AutoSize = True
        Me.Label_建築面積_申請以外の部分.Location = New System.Drawing.Point(369, 6)
        Me.Label_建築面積_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_申請以外の部分.Name = "Label_建築面積_申請以外の部分"
        Me.Label_建築面積_申請以外の部分.Size = New System.Drawing.Size(87, 12)
        Me.Label_建築面積_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_申請以外の部分.TabIndex = 2
        Me.Label_建築面積_申請以外の部分.Text = "申請以外の部分"
        Me.Label_建築面積_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築面積_建ぺい率
        '
        Me.TableLayoutPanel_建築面積.SetColumnSpan(Me.Panel_建築面積_建ぺい率, 5)
        Me.Panel_建築面積_建ぺい率.Controls.Add(Me.Label_建築面積_建ぺい率)
        Me.Panel_建築面積_建ぺい率.Controls.Add(Me.Button_建ぺい率計算)
        Me.Panel_建築面積_建ぺい率.Controls.Add(Me.TextBox_建築面積_建ぺい率)
        Me.Panel_建築面積_建ぺい率.Controls.Add(Me.Label_建築面積_建ぺい率_申請部分)
        Me.Panel_建築面積_建ぺい率.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築面積_建ぺい率.Location = New System.Drawing.Point(1, 76)
        Me.Panel_建築面積_建ぺい率.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積_建ぺい率.Name = "Panel_建築面積_建ぺい率"
        Me.Panel_建築面積_建ぺい率.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築面積_建ぺい率.TabIndex = 3
        '
        'Label_建築面積_建ぺい率
        '
        Me.Label_建築面積_建ぺい率.AutoSize = True
        Me.Label_建築面積_建ぺい率.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築面積_建ぺい率.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建ぺい率.Name = "Label_建築面積_建ぺい率"
        Me.Label_建築面積_建ぺい率.Size = New System.Drawing.Size(57, 12)
        Me.Label_建築面積_建ぺい率.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建ぺい率.TabIndex = 0
        Me.Label_建築面積_建ぺい率.Text = "ﾊ．建蔽率"
        Me.Label_建築面積_建ぺい率.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_建ぺい率計算
        '
        Me.Button_建ぺい率計算.Location = New System.Drawing.Point(320, 1)
        Me.Button_建ぺい率計算.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_建ぺい率計算.Name = "Button_建ぺい率計算"
        Me.Button_建ぺい率計算.Size = New System.Drawing.Size(90, 23)
        Me.Button_建ぺい率計算.TabIndex = 2
        Me.Button_建ぺい率計算.Text = "建蔽率計算"
        Me.Button_建ぺい率計算.UseVisualStyleBackColor = True
        '
        'TextBox_建築面積_建ぺい率
        '
        Me.TextBox_建築面積_建ぺい率.DecimalDigit = 2
        Me.TextBox_建築面積_建ぺい率.DecimalValue = Nothing
        Me.TextBox_建築面積_建ぺい率.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積_建ぺい率.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積_建ぺい率.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積_建ぺい率.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積_建ぺい率.IntegerValue = Nothing
        Me.TextBox_建築面積_建ぺい率.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_建築面積_建ぺい率.MaxLength = 8
        Me.TextBox_建築面積_建ぺい率.MinusPermit = True
        Me.TextBox_建築面積_建ぺい率.MultiTextWidthB = 0
        Me.TextBox_建築面積_建ぺい率.Name = "TextBox_建築面積_建ぺい率"
        Me.TextBox_建築面積_建ぺい率.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築面積_建ぺい率.TabIndex = 1
        Me.TextBox_建築面積_建ぺい率.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積_建ぺい率.TrimDecimalEndZero = False
        '
        'Label_建築面積_建ぺい率_申請部分
        '
        Me.Label_建築面積_建ぺい率_申請部分.AutoSize = True
        Me.Label_建築面積_建ぺい率_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_建築面積_建ぺい率_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建ぺい率_申請部分.Name = "Label_建築面積_建ぺい率_申請部分"
        Me.Label_建築面積_建ぺい率_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建ぺい率_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建ぺい率_申請部分.TabIndex = 0
        Me.Label_建築面積_建ぺい率_申請部分.Text = "％"
        Me.Label_建築面積_建ぺい率_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築面積_建築面積
        '
        Me.TableLayoutPanel_建築面積.SetColumnSpan(Me.Panel_建築面積_建築面積, 5)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.Label_建築面積_建築面積_合計_表示)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.Label_建築面積_建築面積_合計_単位)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.Label_建築面積_建築面積)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.TextBox_建築面積_建築面積_申請以外の部分)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.Label_建築面積_建築面積_申請以外の部分)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.TextBox_建築面積_建築面積_申請部分)
        Me.Panel_建築面積_建築面積.Controls.Add(Me.Label_建築面積_建築面積_申請部分)
        Me.Panel_建築面積_建築面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築面積_建築面積.Location = New System.Drawing.Point(1, 51)
        Me.Panel_建築面積_建築面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積_建築面積.Name = "Panel_建築面積_建築面積"
        Me.Panel_建築面積_建築面積.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築面積_建築面積.TabIndex = 2
        '
        'Label_建築面積_建築面積_合計_表示
        '
        Me.Label_建築面積_建築面積_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_建築面積_建築面積_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築面積_合計_表示.Name = "Label_建築面積_建築面積_合計_表示"
        Me.Label_建築面積_建築面積_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_建築面積_建築面積_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築面積_合計_表示.TabIndex = 0
        Me.Label_建築面積_建築面積_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_建築面積_建築面積_合計_単位
        '
        Me.Label_建築面積_建築面積_合計_単位.AutoSize = True
        Me.Label_建築面積_建築面積_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_建築面積_建築面積_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築面積_合計_単位.Name = "Label_建築面積_建築面積_合計_単位"
        Me.Label_建築面積_建築面積_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築面積_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築面積_合計_単位.TabIndex = 0
        Me.Label_建築面積_建築面積_合計_単位.Text = "㎡"
        Me.Label_建築面積_建築面積_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築面積_建築面積
        '
        Me.Label_建築面積_建築面積.AutoSize = True
        Me.Label_建築面積_建築面積.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築面積_建築面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築面積.Name = "Label_建築面積_建築面積"
        Me.Label_建築面積_建築面積.Size = New System.Drawing.Size(199, 12)
        Me.Label_建築面積_建築面積.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築面積.TabIndex = 0
        Me.Label_建築面積_建築面積.Text = "ﾛ．建蔽率の算定の基礎となる建築面積"
        Me.Label_建築面積_建築面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築面積_建築面積_申請以外の部分
        '
        Me.TextBox_建築面積_建築面積_申請以外の部分.DecimalDigit = 2
        Me.TextBox_建築面積_建築面積_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_建築面積_建築面積_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積_建築面積_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積_建築面積_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積_建築面積_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積_建築面積_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_建築面積_建築面積_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_建築面積_建築面積_申請以外の部分.MaxLength = 12
        Me.TextBox_建築面積_建築面積_申請以外の部分.MinusPermit = True
        Me.TextBox_建築面積_建築面積_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_建築面積_建築面積_申請以外の部分.Name = "TextBox_建築面積_建築面積_申請以外の部分"
        Me.TextBox_建築面積_建築面積_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築面積_建築面積_申請以外の部分.TabIndex = 2
        Me.TextBox_建築面積_建築面積_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積_建築面積_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_建築面積_建築面積_申請以外の部分
        '
        Me.Label_建築面積_建築面積_申請以外の部分.AutoSize = True
        Me.Label_建築面積_建築面積_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_建築面積_建築面積_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築面積_申請以外の部分.Name = "Label_建築面積_建築面積_申請以外の部分"
        Me.Label_建築面積_建築面積_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築面積_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築面積_申請以外の部分.TabIndex = 0
        Me.Label_建築面積_建築面積_申請以外の部分.Text = "㎡"
        Me.Label_建築面積_建築面積_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築面積_建築面積_申請部分
        '
        Me.TextBox_建築面積_建築面積_申請部分.DecimalDigit = 2
        Me.TextBox_建築面積_建築面積_申請部分.DecimalValue = Nothing
        Me.TextBox_建築面積_建築面積_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積_建築面積_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積_建築面積_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積_建築面積_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積_建築面積_申請部分.IntegerValue = Nothing
        Me.TextBox_建築面積_建築面積_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_建築面積_建築面積_申請部分.MaxLength = 12
        Me.TextBox_建築面積_建築面積_申請部分.MinusPermit = True
        Me.TextBox_建築面積_建築面積_申請部分.MultiTextWidthB = 0
        Me.TextBox_建築面積_建築面積_申請部分.Name = "TextBox_建築面積_建築面積_申請部分"
        Me.TextBox_建築面積_建築面積_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_建築面積_建築面積_申請部分.TabIndex = 1
        Me.TextBox_建築面積_建築面積_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積_建築面積_申請部分.TrimDecimalEndZero = False
        '
        'Label_建築面積_建築面積_申請部分
        '
        Me.Label_建築面積_建築面積_申請部分.AutoSize = True
        Me.Label_建築面積_建築面積_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_建築面積_建築面積_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積_建築面積_申請部分.Name = "Label_建築面積_建築面積_申請部分"
        Me.Label_建築面積_建築面積_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積_建築面積_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積_建築面積_申請部分.TabIndex = 0
        Me.Label_建築面積_建築面積_申請部分.Text = "㎡"
        Me.Label_建築面積_建築面積_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積
        '
        Me.Label_延べ面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_延べ面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_延べ面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_延べ面積.ForeColor = System.Drawing.Color.White
        Me.Label_延べ面積.Location = New System.Drawing.Point(13, 1612)
        Me.Label_延べ面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_延べ面積.Name = "Label_延べ面積"
        Me.Label_延べ面積.Size = New System.Drawing.Size(708, 25)
        Me.Label_延べ面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_延べ面積.TabIndex = 18
        Me.Label_延べ面積.Text = "　11．延べ面積"
        Me.Label_延べ面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_延べ面積_第四面の内容を反映
        '
        Me.Button_延べ面積_第四面の内容を反映.AutoSize = True
        Me.Button_延べ面積_第四面の内容を反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_延べ面積_第四面の内容を反映.Location = New System.Drawing.Point(16, 1647)
        Me.Button_延べ面積_第四面の内容を反映.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_延べ面積_第四面の内容を反映.Name = "Button_延べ面積_第四面の内容を反映"
        Me.Button_延べ面積_第四面の内容を反映.Size = New System.Drawing.Size(118, 22)
        Me.Button_延べ面積_第四面の内容を反映.TabIndex = 11
        Me.Button_延べ面積_第四面の内容を反映.Text = "第四面の内容を反映"
        Me.Button_延べ面積_第四面の内容を反映.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_延べ面積
        '
        Me.TableLayoutPanel_延べ面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_延べ面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_延べ面積.ColumnCount = 1
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 712.0!))
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_その他の不算入部分, 0, 12)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_認定機械室等の部分, 0, 5)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_見出し, 0, 0)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_建築物全体, 0, 1)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_地階の住宅の部分, 0, 2)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_エレベーターの昇降路の部分, 0, 3)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分, 0, 4)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_容積率, 0, 16)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積計算, 0, 15)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_老人ホームに類するものの部分, 0, 14)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_住宅の部分_申請部分, 0, 13)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_宅配ボックスの設置部分, 0, 11)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_貯水槽の設置部分, 0, 10)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_自家発電設備の設置部分, 0, 9)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_蓄電池の設置部分, 0, 8)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_備蓄倉庫の部分, 0, 7)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積_自動車車庫等の部分, 0, 6)
        Me.TableLayoutPanel_延べ面積.Location = New System.Drawing.Point(16, 1679)
        Me.TableLayoutPanel_延べ面積.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_延べ面積.Name = "TableLayoutPanel_延べ面積"
        Me.TableLayoutPanel_延べ面積.RowCount = 17
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_延べ面積.Size = New System.Drawing.Size(699, 434)
        Me.TableLayoutPanel_延べ面積.TabIndex = 12
        '
        'Panel_延べ面積_その他の不算入部分
        '
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.Label_延べ面積_その他の不算入部分_合計_表示)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.Label_延べ面積_その他の不算入部分_合計_単位)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.Label_延べ面積_その他の不算入部分_申請以外の部分)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.TextBox_延べ面積_その他の不算入部分_申請部分)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.Label_延べ面積_その他の不算入部分_申請部分)
        Me.Panel_延べ面積_その他の不算入部分.Controls.Add(Me.Label_延べ面積_その他の不算入部分)
        Me.Panel_延べ面積_その他の不算入部分.Location = New System.Drawing.Point(1, 309)
        Me.Panel_延べ面積_その他の不算入部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_その他の不算入部分.Name = "Panel_延べ面積_その他の不算入部分"
        Me.Panel_延べ面積_その他の不算入部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_その他の不算入部分.TabIndex = 12
        '
        'Label_延べ面積_その他の不算入部分_合計_表示
        '
        Me.Label_延べ面積_その他の不算入部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_その他の不算入部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_その他の不算入部分_合計_表示.Name = "Label_延べ面積_その他の不算入部分_合計_表示"
        Me.Label_延べ面積_その他の不算入部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_その他の不算入部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_その他の不算入部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_その他の不算入部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_その他の不算入部分_合計_単位
        '
        Me.Label_延べ面積_その他の不算入部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Name = "Label_延べ面積_その他の不算入部分_合計_単位"
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_その他の不算入部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_その他の不算入部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_その他の不算入部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_その他の不算入部分_申請以外の部分
        '
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Name = "TextBox_延べ面積_その他の不算入部分_申請以外の部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_その他の不算入部分_申請以外の部分
        '
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Name = "Label_延べ面積_その他の不算入部分_申請以外の部分"
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_その他の不算入部分_申請部分
        '
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Name = "TextBox_延べ面積_その他の不算入部分_申請部分"
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_その他の不算入部分_申請部分
        '
        Me.Label_延べ面積_その他の不算入部分_申請部分.AutoSize = True
        Me.Label_延べ面積_その他の不算入部分_申請部分.Location = New System.Drawing.Point(303, 5)
        Me.Label_延べ面積_その他の不算入部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_その他の不算入部分_申請部分.Name = "Label_延べ面積_その他の不算入部分_申請部分"
        Me.Label_延べ面積_その他の不算入部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_その他の不算入部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_その他の不算入部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_その他の不算入部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_その他の不算入部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_その他の不算入部分
        '
        Me.Label_延べ面積_その他の不算入部分.AutoSize = True
        Me.Label_延べ面積_その他の不算入部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_その他の不算入部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_その他の不算入部分.Name = "Label_延べ面積_その他の不算入部分"
        Me.Label_延べ面積_その他の不算入部分.Size = New System.Drawing.Size(121, 12)
        Me.Label_延べ面積_その他の不算入部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_その他の不算入部分.TabIndex = 0
        Me.Label_延べ面積_その他の不算入部分.Text = "ｦ．その他の不算入部分"
        Me.Label_延べ面積_その他の不算入部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_認定機械室等の部分
        '
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.Label_延べ面積_認定機械室等の部分_合計_表示)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.Label_延べ面積_認定機械室等の部分_合計_単位)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.Label_延べ面積_認定機械室等の部分_申請以外の部分)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.TextBox_延べ面積_認定機械室等の部分_申請部分)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.Label_延べ面積_認定機械室等の部分_申請部分)
        Me.Panel_延べ面積_認定機械室等の部分.Controls.Add(Me.Label_延べ面積_認定機械室等の部分)
        Me.Panel_延べ面積_認定機械室等の部分.Location = New System.Drawing.Point(1, 134)
        Me.Panel_延べ面積_認定機械室等の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_認定機械室等の部分.Name = "Panel_延べ面積_認定機械室等の部分"
        Me.Panel_延べ面積_認定機械室等の部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_認定機械室等の部分.TabIndex = 5
        '
        'Label_延べ面積_認定機械室等の部分_合計_表示
        '
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.Name = "Label_延べ面積_認定機械室等の部分_合計_表示"
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_認定機械室等の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_認定機械室等の部分_合計_単位
        '
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Name = "Label_延べ面積_認定機械室等の部分_合計_単位"
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_認定機械室等の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_認定機械室等の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請以外の部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_認定機械室等の部分_申請以外の部分
        '
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Name = "Label_延べ面積_認定機械室等の部分_申請以外の部分"
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_認定機械室等の部分_申請部分
        '
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Name = "TextBox_延べ面積_認定機械室等の部分_申請部分"
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_認定機械室等の部分_申請部分
        '
        Me.Label_延べ面積_認定機械室等の部分_申請部分.AutoSize = True
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Location = New System.Drawing.Point(303, 5)
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Name = "Label_延べ面積_認定機械室等の部分_申請部分"
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_認定機械室等の部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_認定機械室等の部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_認定機械室等の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_認定機械室等の部分
        '
        Me.Label_延べ面積_認定機械室等の部分.AutoSize = True
        Me.Label_延べ面積_認定機械室等の部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_認定機械室等の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_認定機械室等の部分.Name = "Label_延べ面積_認定機械室等の部分"
        Me.Label_延べ面積_認定機械室等の部分.Size = New System.Drawing.Size(127, 12)
        Me.Label_延べ面積_認定機械室等の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_認定機械室等の部分.TabIndex = 0
        Me.Label_延べ面積_認定機械室等の部分.Text = "ﾎ．認定機械室等の部分"
        Me.Label_延べ面積_認定機械室等の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_見出し
        '
        Me.Panel_延べ面積_見出し.Controls.Add(Me.Label_延べ面積_申請部分)
        Me.Panel_延べ面積_見出し.Controls.Add(Me.Label_延べ面積_申請以外の部分)
        Me.Panel_延べ面積_見出し.Controls.Add(Me.Label_延べ面積_合計)
        Me.Panel_延べ面積_見出し.Location = New System.Drawing.Point(1, 1)
        Me.Panel_延べ面積_見出し.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_見出し.Name = "Panel_延べ面積_見出し"
        Me.Panel_延べ面積_見出し.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_見出し.TabIndex = 0
        Me.Panel_延べ面積_見出し.Tag = ""
        '
        'Label_延べ面積_申請部分
        '
        Me.Label_延べ面積_申請部分.AutoSize = True
        Me.Label_延べ面積_申請部分.Location = New System.Drawing.Point(203, 6)
        Me.Label_延べ面積_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_申請部分.Name = "Label_延べ面積_申請部分"
        Me.Label_延べ面積_申請部分.Size = New System.Drawing.Size(53, 12)
        Me.Label_延べ面積_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_申請部分.TabIndex = 1
        Me.Label_延べ面積_申請部分.Text = "申請部分"
        Me.Label_延べ面積_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_申請以外の部分
        '
        Me.Label_延べ面積_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_申請以外の部分.Location = New System.Drawing.Point(369, 6)
        Me.Label_延べ面積_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_申請以外の部分.Name = "Label_延べ面積_申請以外の部分"
        Me.Label_延べ面積_申請以外の部分.Size = New System.Drawing.Size(87, 12)
        Me.Label_延べ面積_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_申請以外の部分.TabIndex = 2
        Me.Label_延べ面積_申請以外の部分.Text = "申請以外の部分"
        Me.Label_延べ面積_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_合計
        '
        Me.Label_延べ面積_合計.AutoSize = True
        Me.Label_延べ面積_合計.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_合計.Name = "Label_延べ面積_合計"
        Me.Label_延べ面積_合計.Size = New System.Drawing.Size(29, 12)
        Me.Label_延べ面積_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_合計.TabIndex = 3
        Me.Label_延べ面積_合計.Text = "合計"
        Me.Label_延べ面積_合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_建築物全体
        '
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.Label_延べ面積_建築物全体_合計_表示)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.Label_延べ面積_建築物全体_合計_単位)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.TextBox_延べ面積_建築物全体_申請以外の部分)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.Label_延べ面積_建築物全体_申請以外の部分)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.TextBox_延べ面積_建築物全体_申請部分)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.Label_延べ面積_建築物全体_申請部分)
        Me.Panel_延べ面積_建築物全体.Controls.Add(Me.Label_延べ面積_建築物全体)
        Me.Panel_延べ面積_建築物全体.Location = New System.Drawing.Point(1, 26)
        Me.Panel_延べ面積_建築物全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_建築物全体.Name = "Panel_延べ面積_建築物全体"
        Me.Panel_延べ面積_建築物全体.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_建築物全体.TabIndex = 1
        '
        'Label_延べ面積_建築物全体_合計_表示
        '
        Me.Label_延べ面積_建築物全体_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_建築物全体_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_建築物全体_合計_表示.Name = "Label_延べ面積_建築物全体_合計_表示"
        Me.Label_延べ面積_建築物全体_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_建築物全体_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_建築物全体_合計_表示.TabIndex = 0
        Me.Label_延べ面積_建築物全体_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_建築物全体_合計_単位
        '
        Me.Label_延べ面積_建築物全体_合計_単位.AutoSize = True
        Me.Label_延べ面積_建築物全体_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_建築物全体_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_建築物全体_合計_単位.Name = "Label_延べ面積_建築物全体_合計_単位"
        Me.Label_延べ面積_建築物全体_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_建築物全体_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_建築物全体_合計_単位.TabIndex = 1
        Me.Label_延べ面積_建築物全体_合計_単位.Text = "㎡"
        Me.Label_延べ面積_建築物全体_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_建築物全体_申請以外の部分
        '
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Name = "TextBox_延べ面積_建築物全体_申請以外の部分"
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_建築物全体_申請以外の部分
        '
        Me.Label_延べ面積_建築物全体_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_建築物全体_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_建築物全体_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_建築物全体_申請以外の部分.Name = "Label_延べ面積_建築物全体_申請以外の部分"
        Me.Label_延べ面積_建築物全体_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_建築物全体_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_建築物全体_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_建築物全体_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_建築物全体_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_建築物全体_申請部分
        '
        Me.TextBox_延べ面積_建築物全体_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_建築物全体_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_建築物全体_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_建築物全体_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_建築物全体_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_建築物全体_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_建築物全体_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_建築物全体_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_延べ面積_建築物全体_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_建築物全体_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_建築物全体_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_建築物全体_申請部分.Name = "TextBox_延べ面積_建築物全体_申請部分"
        Me.TextBox_延べ面積_建築物全体_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_建築物全体_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_建築物全体_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_建築物全体_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_建築物全体_申請部分
        '
        Me.Label_延べ面積_建築物全体_申請部分.AutoSize = True
        Me.Label_延べ面積_建築物全体_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_延べ面積_建築物全体_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_建築物全体_申請部分.Name = "Label_延べ面積_建築物全体_申請部分"
        Me.Label_延べ面積_建築物全体_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_建築物全体_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_建築物全体_申請部分.TabIndex = 1
        Me.Label_延べ面積_建築物全体_申請部分.Text = "㎡"
        Me.Label_延べ面積_建築物全体_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_建築物全体
        '
        Me.Label_延べ面積_建築物全体.AutoSize = True
        Me.Label_延べ面積_建築物全体.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_建築物全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_建築物全体.Name = "Label_延べ面積_建築物全体"
        Me.Label_延べ面積_建築物全体.Size = New System.Drawing.Size(80, 12)
        Me.Label_延べ面積_建築物全体.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_建築物全体.TabIndex = 0
        Me.Label_延べ面積_建築物全体.Text = "ｲ．建築物全体"
        Me.Label_延べ面積_建築物全体.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_地階の住宅の部分
        '
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.Label_延べ面積_地階の住宅の部分_申請以外の部分)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.Label_延べ面積_地階の住宅の部分_合計_表示)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.Label_延べ面積_地階の住宅の部分_合計_単位)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.TextBox_延べ面積_地階の住宅の部分_申請部分)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.Label_延べ面積_地階の住宅の部分_申請部分)
        Me.Panel_延べ面積_地階の住宅の部分.Controls.Add(Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分)
        Me.Panel_延べ面積_地階の住宅の部分.Location = New System.Drawing.Point(1, 51)
        Me.Panel_延べ面積_地階の住宅の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_地階の住宅の部分.Name = "Panel_延べ面積_地階の住宅の部分"
        Me.Panel_延べ面積_地階の住宅の部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_地階の住宅の部分.TabIndex = 2
        '
        'TextBox_延べ面積_地階の住宅の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)

    End Sub

End Class
