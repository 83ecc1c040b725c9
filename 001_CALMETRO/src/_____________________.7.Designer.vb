Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits CALMETRO.MasterControl

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextBox_延べ面積_地階の住宅の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Name = "TextBox_延べ面積_地階の住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_地階の住宅の部分_申請以外の部分
        '
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Name = "Label_延べ面積_地階の住宅の部分_申請以外の部分"
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_地階の住宅の部分_合計_表示
        '
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.Name = "Label_延べ面積_地階の住宅の部分_合計_表示"
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_地階の住宅の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_地階の住宅の部分_合計_単位
        '
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Name = "Label_延べ面積_地階の住宅の部分_合計_単位"
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_地階の住宅の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_地階の住宅の部分_申請部分
        '
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Name = "TextBox_延べ面積_地階の住宅の部分_申請部分"
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_地階の住宅の部分_申請部分
        '
        Me.Label_延べ面積_地階の住宅の部分_申請部分.AutoSize = True
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Name = "Label_延べ面積_地階の住宅の部分_申請部分"
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_地階の住宅の部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_地階の住宅の部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_地階の住宅の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_地階の住宅又は老人ホームに類するものの部分
        '
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.AutoSize = True
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.MaximumSize = New System.Drawing.Size(210, 32)
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Name = "Label_延べ面積_地階の住宅又は老人ホームに類するものの部分"
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Size = New System.Drawing.Size(200, 12)
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.TabIndex = 0
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.Text = "ﾛ．地階の住宅又は老人ホーム等の部分"
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_エレベーターの昇降路の部分
        '
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Controls.Add(Me.Label_延べ面積_エレベーターの昇降路の部分)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Location = New System.Drawing.Point(1, 76)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Name = "Panel_延べ面積_エレベーターの昇降路の部分"
        Me.Panel_延べ面積_エレベーターの昇降路の部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.TabIndex = 3
        '
        'Label_延べ面積_エレベーターの昇降路の部分_合計_表示
        '
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.Name = "Label_延べ面積_エレベーターの昇降路の部分_合計_表示"
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_エレベーターの昇降路の部分_合計_単位
        '
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Name = "Label_延べ面積_エレベーターの昇降路の部分_合計_単位"
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分
        '
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Name = "Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分"
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_エレベーターの昇降路の部分_申請部分
        '
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Name = "TextBox_延べ面積_エレベーターの昇降路の部分_申請部分"
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_エレベーターの昇降路の部分_申請部分
        '
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.AutoSize = True
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Name = "Label_延べ面積_エレベーターの昇降路の部分_申請部分"
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_エレベーターの昇降路の部分
        '
        Me.Label_延べ面積_エレベーターの昇降路の部分.AutoSize = True
        Me.Label_延べ面積_エレベーターの昇降路の部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_エレベーターの昇降路の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_エレベーターの昇降路の部分.Name = "Label_延べ面積_エレベーターの昇降路の部分"
        Me.Label_延べ面積_エレベーターの昇降路の部分.Size = New System.Drawing.Size(157, 12)
        Me.Label_延べ面積_エレベーターの昇降路の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_エレベーターの昇降路の部分.TabIndex = 0
        Me.Label_延べ面積_エレベーターの昇降路の部分.Text = "ﾊ．エレベーターの昇降路の部分"
        Me.Label_延べ面積_エレベーターの昇降路の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分
        '
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Controls.Add(Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Location = New System.Drawing.Point(1, 101)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Name = "Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分"
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Size = New System.Drawing.Size(697, 32)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.TabIndex = 4
        '
        'Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示
        '
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.Location = New System.Drawing.Point(539, 10)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.Name = "Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位
        '
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Location = New System.Drawing.Point(639, 9)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Name = "Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Location = New System.Drawing.Point(371, 6)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Name = "TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分"
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分
        '
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Location = New System.Drawing.Point(469, 9)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Name = "Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分
        '
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Location = New System.Drawing.Point(205, 6)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Name = "TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分"
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分
        '
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.AutoSize = True
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Location = New System.Drawing.Point(303, 9)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Name = "Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分
        '
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.AutoSize = True
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.MaximumSize = New System.Drawing.Size(210, 32)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Name = "Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Size = New System.Drawing.Size(200, 24)
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.TabIndex = 0
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.Text = "ﾆ．共同住宅又は老人ホーム等の共用の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    廊下等の部分"
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_容積率
        '
        Me.Panel_延べ面積_容積率.Controls.Add(Me.Button_容積率計算)
        Me.Panel_延べ面積_容積率.Controls.Add(Me.TextBox_延べ面積_容積率)
        Me.Panel_延べ面積_容積率.Controls.Add(Me.Label_延べ面積_容積率_単位)
        Me.Panel_延べ面積_容積率.Controls.Add(Me.Label_延べ面積_容積率)
        Me.Panel_延べ面積_容積率.Location = New System.Drawing.Point(1, 409)
        Me.Panel_延べ面積_容積率.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_容積率.Name = "Panel_延べ面積_容積率"
        Me.Panel_延べ面積_容積率.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_容積率.TabIndex = 16
        '
        'Button_容積率計算
        '
        Me.Button_容積率計算.Location = New System.Drawing.Point(320, 1)
        Me.Button_容積率計算.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_容積率計算.Name = "Button_容積率計算"
        Me.Button_容積率計算.Size = New System.Drawing.Size(90, 23)
        Me.Button_容積率計算.TabIndex = 1
        Me.Button_容積率計算.Text = "容積率計算"
        Me.Button_容積率計算.UseVisualStyleBackColor = True
        '
        'TextBox_延べ面積_容積率
        '
        Me.TextBox_延べ面積_容積率.DecimalDigit = 2
        Me.TextBox_延べ面積_容積率.DecimalValue = Nothing
        Me.TextBox_延べ面積_容積率.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_容積率.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_容積率.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_容積率.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_容積率.IntegerValue = Nothing
        Me.TextBox_延べ面積_容積率.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_延べ面積_容積率.MaxLength = 10
        Me.TextBox_延べ面積_容積率.MinusPermit = True
        Me.TextBox_延べ面積_容積率.MultiTextWidthB = 0
        Me.TextBox_延べ面積_容積率.Name = "TextBox_延べ面積_容積率"
        Me.TextBox_延べ面積_容積率.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_容積率.TabIndex = 0
        Me.TextBox_延べ面積_容積率.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_容積率.TrimDecimalEndZero = False
        '
        'Label_延べ面積_容積率_単位
        '
        Me.Label_延べ面積_容積率_単位.AutoSize = True
        Me.Label_延べ面積_容積率_単位.Location = New System.Drawing.Point(303, 5)
        Me.Label_延べ面積_容積率_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_容積率_単位.Name = "Label_延べ面積_容積率_単位"
        Me.Label_延べ面積_容積率_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_容積率_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_容積率_単位.TabIndex = 1
        Me.Label_延べ面積_容積率_単位.Text = "％"
        Me.Label_延べ面積_容積率_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_容積率
        '
        Me.Label_延べ面積_容積率.AutoSize = True
        Me.Label_延べ面積_容積率.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_容積率.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_容積率.Name = "Label_延べ面積_容積率"
        Me.Label_延べ面積_容積率.Size = New System.Drawing.Size(55, 12)
        Me.Label_延べ面積_容積率.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_容積率.TabIndex = 0
        Me.Label_延べ面積_容積率.Text = "ﾀ．容積率"
        Me.Label_延べ面積_容積率.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積計算
        '
        Me.Panel_延べ面積計算.Controls.Add(Me.TextBox_延べ面積_延べ面積_合計)
        Me.Panel_延べ面積計算.Controls.Add(Me.Label_延べ面積_延べ面積_合計)
        Me.Panel_延べ面積計算.Controls.Add(Me.Button_延べ面積計算)
        Me.Panel_延べ面積計算.Controls.Add(Me.Label_延べ面積_延べ面積)
        Me.Panel_延べ面積計算.Location = New System.Drawing.Point(1, 384)
        Me.Panel_延べ面積計算.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積計算.Name = "Panel_延べ面積計算"
        Me.Panel_延べ面積計算.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積計算.TabIndex = 15
        '
        'TextBox_延べ面積_延べ面積_合計
        '
        Me.TextBox_延べ面積_延べ面積_合計.DecimalDigit = 2
        Me.TextBox_延べ面積_延べ面積_合計.DecimalValue = Nothing
        Me.TextBox_延べ面積_延べ面積_合計.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_延べ面積_合計.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_延べ面積_合計.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_延べ面積_合計.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_延べ面積_合計.IntegerValue = Nothing
        Me.TextBox_延べ面積_延べ面積_合計.Location = New System.Drawing.Point(534, 3)
        Me.TextBox_延べ面積_延べ面積_合計.MaxLength = 13
        Me.TextBox_延べ面積_延べ面積_合計.MinusPermit = True
        Me.TextBox_延べ面積_延べ面積_合計.MultiTextWidthB = 0
        Me.TextBox_延べ面積_延べ面積_合計.Name = "TextBox_延べ面積_延べ面積_合計"
        Me.TextBox_延べ面積_延べ面積_合計.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_延べ面積_合計.TabIndex = 1
        Me.TextBox_延べ面積_延べ面積_合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_延べ面積_合計.TrimDecimalEndZero = False
        '
        'Label_延べ面積_延べ面積_合計
        '
        Me.Label_延べ面積_延べ面積_合計.AutoSize = True
        Me.Label_延べ面積_延べ面積_合計.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_延べ面積_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_延べ面積_合計.Name = "Label_延べ面積_延べ面積_合計"
        Me.Label_延べ面積_延べ面積_合計.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_延べ面積_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_延べ面積_合計.TabIndex = 1
        Me.Label_延べ面積_延べ面積_合計.Text = "㎡"
        Me.Label_延べ面積_延べ面積_合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_延べ面積計算
        '
        Me.Button_延べ面積計算.Location = New System.Drawing.Point(441, 1)
        Me.Button_延べ面積計算.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_延べ面積計算.Name = "Button_延べ面積計算"
        Me.Button_延べ面積計算.Size = New System.Drawing.Size(90, 23)
        Me.Button_延べ面積計算.TabIndex = 0
        Me.Button_延べ面積計算.Text = "延べ面積計算"
        Me.Button_延べ面積計算.UseVisualStyleBackColor = True
        '
        'Label_延べ面積_延べ面積
        '
        Me.Label_延べ面積_延べ面積.AutoSize = True
        Me.Label_延べ面積_延べ面積.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_延べ面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_延べ面積.Name = "Label_延べ面積_延べ面積"
        Me.Label_延べ面積_延べ面積.Size = New System.Drawing.Size(65, 12)
        Me.Label_延べ面積_延べ面積.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_延べ面積.TabIndex = 0
        Me.Label_延べ面積_延べ面積.Text = "ﾖ．延べ面積"
        Me.Label_延べ面積_延べ面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_老人ホームに類するものの部分
        '
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.Label_延べ面積_老人ホームに類するものの部分_申請部分)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Controls.Add(Me.Label_延べ面積_老人ホームに類するものの部分)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Location = New System.Drawing.Point(1, 359)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_老人ホームに類するものの部分.Name = "Panel_延べ面積_老人ホームに類するものの部分"
        Me.Panel_延べ面積_老人ホームに類するものの部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_老人ホームに類するものの部分.TabIndex = 14
        '
        'Label_延べ面積_老人ホームに類するものの部分_合計_表示
        '
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.Name = "Label_延べ面積_老人ホームに類するものの部分_合計_表示"
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_老人ホームに類するものの部分_合計_単位
        '
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Name = "Label_延べ面積_老人ホームに類するものの部分_合計_単位"
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分
        '
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_老人ホームに類するものの部分_申請以外の部分
        '
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Name = "Label_延べ面積_老人ホームに類するものの部分_申請以外の部分"
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_老人ホームに類するものの部分_申請部分
        '
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Name = "TextBox_延べ面積_老人ホームに類するものの部分_申請部分"
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_老人ホームに類するものの部分_申請部分
        '
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.AutoSize = True
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Name = "Label_延べ面積_老人ホームに類するものの部分_申請部分"
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_老人ホームに類するものの部分
        '
        Me.Label_延べ面積_老人ホームに類するものの部分.AutoSize = True
        Me.Label_延べ面積_老人ホームに類するものの部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_老人ホームに類するものの部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_老人ホームに類するものの部分.MaximumSize = New System.Drawing.Size(210, 32)
        Me.Label_延べ面積_老人ホームに類するものの部分.Name = "Label_延べ面積_老人ホームに類するものの部分"
        Me.Label_延べ面積_老人ホームに類するものの部分.Size = New System.Drawing.Size(120, 12)
        Me.Label_延べ面積_老人ホームに類するものの部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_老人ホームに類するものの部分.TabIndex = 0
        Me.Label_延べ面積_老人ホームに類するものの部分.Text = "ｶ．老人ホーム等の部分"
        Me.Label_延べ面積_老人ホームに類するものの部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_住宅の部分_申請部分
        '
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.Label_延べ面積_住宅の部分_合計_表示)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.Label_延べ面積_住宅の部分_合計_単位)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.TextBox_延べ面積_住宅の部分_申請以外の部分)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.Label_延べ面積_住宅の部分_申請以外の部分)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.TextBox_延べ面積_住宅の部分_申請部分)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.Label_延べ面積_住宅の部分_申請部分)
        Me.Panel_延べ面積_住宅の部分_申請部分.Controls.Add(Me.Label_延べ面積_住宅の部分)
        Me.Panel_延べ面積_住宅の部分_申請部分.Location = New System.Drawing.Point(1, 334)
        Me.Panel_延べ面積_住宅の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_住宅の部分_申請部分.Name = "Panel_延べ面積_住宅の部分_申請部分"
        Me.Panel_延べ面積_住宅の部分_申請部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_住宅の部分_申請部分.TabIndex = 13
        '
        'Label_延べ面積_住宅の部分_合計_表示
        '
        Me.Label_延べ面積_住宅の部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_住宅の部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_住宅の部分_合計_表示.Name = "Label_延べ面積_住宅の部分_合計_表示"
        Me.Label_延べ面積_住宅の部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_住宅の部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_住宅の部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_住宅の部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_住宅の部分_合計_単位
        '
        Me.Label_延べ面積_住宅の部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_住宅の部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_住宅の部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_住宅の部分_合計_単位.Name = "Label_延べ面積_住宅の部分_合計_単位"
        Me.Label_延べ面積_住宅の部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_住宅の部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_住宅の部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_住宅の部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_住宅の部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_住宅の部分_申請以外の部分
        '
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Name = "TextBox_延べ面積_住宅の部分_申請以外の部分"
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_住宅の部分_申請以外の部分
        '
        Me.Label_延べ面積_住宅の部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Name = "Label_延べ面積_住宅の部分_申請以外の部分"
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_住宅の部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_住宅の部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_住宅の部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_住宅の部分_申請部分
        '
        Me.TextBox_延べ面積_住宅の部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_住宅の部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_住宅の部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_住宅の部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_住宅の部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_住宅の部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_住宅の部分_申請部分.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_延べ面積_住宅の部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_住宅の部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_住宅の部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_住宅の部分_申請部分.Name = "TextBox_延べ面積_住宅の部分_申請部分"
        Me.TextBox_延べ面積_住宅の部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_住宅の部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_住宅の部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_住宅の部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_住宅の部分_申請部分
        '
        Me.Label_延べ面積_住宅の部分_申請部分.AutoSize = True
        Me.Label_延べ面積_住宅の部分_申請部分.Location = New System.Drawing.Point(303, 5)
        Me.Label_延べ面積_住宅の部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_住宅の部分_申請部分.Name = "Label_延べ面積_住宅の部分_申請部分"
        Me.Label_延べ面積_住宅の部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_住宅の部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_住宅の部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_住宅の部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_住宅の部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_住宅の部分
        '
        Me.Label_延べ面積_住宅の部分.AutoSize = True
        Me.Label_延べ面積_住宅の部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_住宅の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_住宅の部分.Name = "Label_延べ面積_住宅の部分"
        Me.Label_延べ面積_住宅の部分.Size = New System.Drawing.Size(78, 12)
        Me.Label_延べ面積_住宅の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_住宅の部分.TabIndex = 0
        Me.Label_延べ面積_住宅の部分.Text = "ﾜ．住宅の部分"
        Me.Label_延べ面積_住宅の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_宅配ボックスの設置部分
        '
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.Label_延べ面積_宅配ボックスの設置部分_申請部分)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Controls.Add(Me.Label_延べ面積_宅配ボックスの設置部分)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Location = New System.Drawing.Point(1, 284)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積_宅配ボックスの設置部分.Name = "Panel_延べ面積_宅配ボックスの設置部分"
        Me.Panel_延べ面積_宅配ボックスの設置部分.Size = New System.Drawing.Size(697, 24)
        Me.Panel_延べ面積_宅配ボックスの設置部分.TabIndex = 11
        '
        'Label_延べ面積_宅配ボックスの設置部分_合計_表示
        '
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.Location = New System.Drawing.Point(539, 6)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.Name = "Label_延べ面積_宅配ボックスの設置部分_合計_表示"
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.Size = New System.Drawing.Size(90, 12)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.TabIndex = 0
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_延べ面積_宅配ボックスの設置部分_合計_単位
        '
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.AutoSize = True
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Location = New System.Drawing.Point(639, 6)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Name = "Label_延べ面積_宅配ボックスの設置部分_合計_単位"
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.TabIndex = 1
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.Text = "㎡"
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分
        '
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalDigit = 2
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Location = New System.Drawing.Point(371, 3)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.MaxLength = 12
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.MinusPermit = True
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.TabIndex = 1
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_宅配ボックスの設置部分_申請以外の部分
        '
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.AutoSize = True
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Location = New System.Drawing.Point(469, 6)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Name = "Label_延べ面積_宅配ボックスの設置部分_申請以外の部分"
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.TabIndex = 1
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.Text = "㎡"
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_延べ面積_宅配ボックスの設置部分_申請部分
        '
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalDigit = 2
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.IntegerValue = Nothing
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.MaxLength = 12
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.MinusPermit = True
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.MultiTextWidthB = 0
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Name = "TextBox_延べ面積_宅配ボックスの設置部分_申請部分"
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Size = New System.Drawing.Size(95, 19)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.TabIndex = 0
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.TrimDecimalEndZero = False
        '
        'Label_延べ面積_宅配ボックスの設置部分_申請部分
        '
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.AutoSize = True
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Location = New System.Drawing.Point(303, 6)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Name = "Label_延べ面積_宅配ボックスの設置部分_申請部分"
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.TabIndex = 1
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.Text = "㎡"
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積_宅配ボックスの設置部分
        '
        Me.Label_延べ面積_宅配ボックスの設置部分.AutoSize = True
        Me.Label_延べ面積_宅配ボックスの設置部分.Location = New System.Drawing.Point(0, 6)
        Me.Label_延べ面積_宅配ボックスの設置部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_宅配ボックスの設置部分.Name = "Label_延べ面積_宅配ボックスの設置部分"
        Me.Label_延べ面積_宅配ボックスの設置部分.Size = New System.Drawing.Size(137, 12)
        Me.Label_延べ面積_宅配ボックスの設置部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_宅配ボックスの設置部分.TabIndex = 0
        Me.Label_延べ面積_宅配ボックスの設置部分.Text = "ﾙ．宅配ボックスの設置部分"
        Me.Label_延べ面積_宅配ボックスの設置部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積_貯水槽の設置部分
        '
        Me.Panel_延べ面積_貯水槽の設置部分.Controls.Add(Me.Label_延べ面積_貯水槽の設置部分_合計_表示)
        Me.Panel_延べ面積_貯水槽の設置部分.Controls.Add(Me.Label_延べ面積_貯水槽の設置部分_合計_単位)
        Me.Panel_延べ面積_貯水槽の設置部分.Controls.Add(Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分)
    End Sub

End Class
