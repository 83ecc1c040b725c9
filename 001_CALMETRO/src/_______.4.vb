Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'TextBox_住居表示_番地
        '
        Me.TextBox_住居表示_番地.Location = New System.Drawing.Point(205, 54)
        Me.TextBox_住居表示_番地.MaxLength = 100
        Me.TextBox_住居表示_番地.MultiTextWidthB = 0
        Me.TextBox_住居表示_番地.Name = "TextBox_住居表示_番地"
        Me.TextBox_住居表示_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_住居表示_番地.TabIndex = 3
        '
        'Label_住居表示_番地
        '
        Me.Label_住居表示_番地.AutoSize = True
        Me.Label_住居表示_番地.Location = New System.Drawing.Point(15, 57)
        Me.Label_住居表示_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_番地.Name = "Label_住居表示_番地"
        Me.Label_住居表示_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_住居表示_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_番地.TabIndex = 6
        Me.Label_住居表示_番地.Text = "番地"
        Me.Label_住居表示_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住居表示_市区郡
        '
        Me.TextBox_住居表示_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住居表示_市区郡.Location = New System.Drawing.Point(382, 4)
        Me.TextBox_住居表示_市区郡.MaxLength = 16
        Me.TextBox_住居表示_市区郡.MultiTextWidthB = 0
        Me.TextBox_住居表示_市区郡.Name = "TextBox_住居表示_市区郡"
        Me.TextBox_住居表示_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_住居表示_市区郡.TabIndex = 1
        '
        'Label_住居表示_区町村
        '
        Me.Label_住居表示_区町村.AutoSize = True
        Me.Label_住居表示_区町村.Location = New System.Drawing.Point(15, 32)
        Me.Label_住居表示_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_区町村.Name = "Label_住居表示_区町村"
        Me.Label_住居表示_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_住居表示_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_区町村.TabIndex = 4
        Me.Label_住居表示_区町村.Text = "区町村"
        Me.Label_住居表示_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_住居表示_都道府県
        '
        Me.ComboBox_住居表示_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_住居表示_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_住居表示_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_住居表示_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_住居表示_都道府県.FormattingEnabled = True
        Me.ComboBox_住居表示_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_住居表示_都道府県.Location = New System.Drawing.Point(205, 4)
        Me.ComboBox_住居表示_都道府県.Name = "ComboBox_住居表示_都道府県"
        Me.ComboBox_住居表示_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_住居表示_都道府県.TabIndex = 0
        '
        'Label_住居表示_都道府県
        '
        Me.Label_住居表示_都道府県.AutoSize = True
        Me.Label_住居表示_都道府県.Location = New System.Drawing.Point(15, 7)
        Me.Label_住居表示_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_都道府県.Name = "Label_住居表示_都道府県"
        Me.Label_住居表示_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_住居表示_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_都道府県.TabIndex = 2
        Me.Label_住居表示_都道府県.Text = "都道府県"
        Me.Label_住居表示_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住居表示_市区郡
        '
        Me.Label_住居表示_市区郡.AutoSize = True
        Me.Label_住居表示_市区郡.Location = New System.Drawing.Point(327, 7)
        Me.Label_住居表示_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_市区郡.Name = "Label_住居表示_市区郡"
        Me.Label_住居表示_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_住居表示_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_市区郡.TabIndex = 1
        Me.Label_住居表示_市区郡.Text = "市区郡"
        Me.Label_住居表示_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住居表示_郵便番号
        '
        Me.Panel_住居表示_郵便番号.Controls.Add(Me.TextBox_住居表示_郵便番号)
        Me.Panel_住居表示_郵便番号.Controls.Add(Me.Button_住居表示_住所検索)
        Me.Panel_住居表示_郵便番号.Controls.Add(Me.Label_住居表示_郵便番号)
        Me.Panel_住居表示_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住居表示_郵便番号.Name = "Panel_住居表示_郵便番号"
        Me.Panel_住居表示_郵便番号.Size = New System.Drawing.Size(697, 24)
        Me.Panel_住居表示_郵便番号.TabIndex = 0
        '
        'TextBox_住居表示_郵便番号
        '
        Me.TextBox_住居表示_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_住居表示_郵便番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_住居表示_郵便番号.Mask = "000-0000"
        Me.TextBox_住居表示_郵便番号.Name = "TextBox_住居表示_郵便番号"
        Me.TextBox_住居表示_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住居表示_郵便番号.TabIndex = 0
        '
        'Button_住居表示_住所検索
        '
        Me.Button_住居表示_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_住居表示_住所検索.Name = "Button_住居表示_住所検索"
        Me.Button_住居表示_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住居表示_住所検索.TabIndex = 1
        Me.Button_住居表示_住所検索.Text = "住所検索"
        Me.Button_住居表示_住所検索.UseVisualStyleBackColor = True
        '
        'Label_住居表示_郵便番号
        '
        Me.Label_住居表示_郵便番号.AutoSize = True
        Me.Label_住居表示_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_郵便番号.Name = "Label_住居表示_郵便番号"
        Me.Label_住居表示_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_住居表示_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_郵便番号.TabIndex = 0
        Me.Label_住居表示_郵便番号.Text = "郵便番号"
        Me.Label_住居表示_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_都市計画区域及び準都市計画区域の内外の別等
        '
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.ForeColor = System.Drawing.Color.White
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Location = New System.Drawing.Point(13, 349)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Name = "Label_都市計画区域及び準都市計画区域の内外の別等"
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Size = New System.Drawing.Size(708, 25)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.TabIndex = 2
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.Text = "　3．都市計画区域及び準都市計画区域の内外の別等"
        Me.Label_都市計画区域及び準都市計画区域の内外の別等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_都市計画区域及び準都市計画区域の内外の別等
        '
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Controls.Add(Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Location = New System.Drawing.Point(16, 384)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Name = "Panel_都市計画区域及び準都市計画区域の内外の別等"
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.Size = New System.Drawing.Size(698, 75)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.TabIndex = 2
        '
        'RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外
        '
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.AutoSize = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Location = New System.Drawing.Point(7, 53)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Name = "RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Size = New System.Drawing.Size(213, 16)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.TabIndex = 5
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.TabStop = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Text = "都市計画区域及び準都市計画区域外"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.UseVisualStyleBackColor = True
        '
        'RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内
        '
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.AutoSize = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Location = New System.Drawing.Point(7, 27)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Name = "RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.TabIndex = 4
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.TabStop = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Text = "準都市計画区域内"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.UseVisualStyleBackColor = True
        '
        'RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内
        '
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.AutoSize = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Location = New System.Drawing.Point(7, 2)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Name = "RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.TabIndex = 0
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.TabStop = True
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Text = "都市計画区域内"
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.UseVisualStyleBackColor = True
        '
        'Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2
        '
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.AutoSize = True
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Location = New System.Drawing.Point(637, 4)
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Name = "Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2"
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Size = New System.Drawing.Size(11, 12)
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.TabIndex = 5
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2.Text = "）"
        '
        'Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1
        '
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.AutoSize = True
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Location = New System.Drawing.Point(228, 5)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Name = "Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1"
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Size = New System.Drawing.Size(11, 12)
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.TabIndex = 1
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1.Text = "（"
        '
        'CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定
        '
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.AutoSize = True
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Enabled = False
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Location = New System.Drawing.Point(509, 3)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Name = "CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.TabIndex = 3
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Text = "区域区分非設定"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.UseVisualStyleBackColor = True
        '
        'CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域
        '
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.AutoSize = True
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Enabled = False
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Location = New System.Drawing.Point(375, 3)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Name = "CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.TabIndex = 2
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Text = "市街化調整区域"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.UseVisualStyleBackColor = True
        '
        'CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域
        '
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.AutoSize = True
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Enabled = False
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Location = New System.Drawing.Point(265, 3)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Name = "CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.TabIndex = 1
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Text = "市街化区域"
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.UseVisualStyleBackColor = True
        '
        'Label_防火地域
        '
        Me.Label_防火地域.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_防火地域.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_防火地域.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_防火地域.ForeColor = System.Drawing.Color.White
        Me.Label_防火地域.Location = New System.Drawing.Point(13, 469)
        Me.Label_防火地域.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_防火地域.Name = "Label_防火地域"
        Me.Label_防火地域.Size = New System.Drawing.Size(708, 25)
        Me.Label_防火地域.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_防火地域.TabIndex = 4
        Me.Label_防火地域.Text = "　4．防火地域"
        Me.Label_防火地域.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_防火地域
        '
        Me.Panel_防火地域.Controls.Add(Me.CheckBox_防火地域_指定なし)
        Me.Panel_防火地域.Controls.Add(Me.CheckBox_防火地域_準防火地域)
        Me.Panel_防火地域.Controls.Add(Me.CheckBox_防火地域_防火地域)
        Me.Panel_防火地域.Location = New System.Drawing.Point(16, 504)
        Me.Panel_防火地域.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_防火地域.Name = "Panel_防火地域"
        Me.Panel_防火地域.Size = New System.Drawing.Size(699, 26)
        Me.Panel_防火地域.TabIndex = 3
        '
        'CheckBox_防火地域_指定なし
        '
        Me.CheckBox_防火地域_指定なし.AutoSize = True
        Me.CheckBox_防火地域_指定なし.Location = New System.Drawing.Point(556, 4)
        Me.CheckBox_防火地域_指定なし.Name = "CheckBox_防火地域_指定なし"
        Me.CheckBox_防火地域_指定なし.Size = New System.Drawing.Size(67, 16)
        Me.CheckBox_防火地域_指定なし.TabIndex = 2
        Me.CheckBox_防火地域_指定なし.Text = "指定なし"
        Me.CheckBox_防火地域_指定なし.UseVisualStyleBackColor = True
        '
        'CheckBox_防火地域_準防火地域
        '
        Me.CheckBox_防火地域_準防火地域.AutoSize = True
        Me.CheckBox_防火地域_準防火地域.Location = New System.Drawing.Point(305, 4)
        Me.CheckBox_防火地域_準防火地域.Name = "CheckBox_防火地域_準防火地域"
        Me.CheckBox_防火地域_準防火地域.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_防火地域_準防火地域.TabIndex = 1
        Me.CheckBox_防火地域_準防火地域.Text = "準防火地域"
        Me.CheckBox_防火地域_準防火地域.UseVisualStyleBackColor = True
        '
        'CheckBox_防火地域_防火地域
        '
        Me.CheckBox_防火地域_防火地域.AutoSize = True
        Me.CheckBox_防火地域_防火地域.Location = New System.Drawing.Point(66, 4)
        Me.CheckBox_防火地域_防火地域.Name = "CheckBox_防火地域_防火地域"
        Me.CheckBox_防火地域_防火地域.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_防火地域_防火地域.TabIndex = 0
        Me.CheckBox_防火地域_防火地域.Text = "防火地域"
        Me.CheckBox_防火地域_防火地域.UseVisualStyleBackColor = True
        '
        'Label_その他の区域_地域_地区又は街区
        '
        Me.Label_その他の区域_地域_地区又は街区.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_その他の区域_地域_地区又は街区.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_その他の区域_地域_地区又は街区.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_その他の区域_地域_地区又は街区.ForeColor = System.Drawing.Color.White
        Me.Label_その他の区域_地域_地区又は街区.Location = New System.Drawing.Point(13, 540)
        Me.Label_その他の区域_地域_地区又は街区.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_その他の区域_地域_地区又は街区.Name = "Label_その他の区域_地域_地区又は街区"
        Me.Label_その他の区域_地域_地区又は街区.Size = New System.Drawing.Size(708, 25)
        Me.Label_その他の区域_地域_地区又は街区.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_その他の区域_地域_地区又は街区.TabIndex = 6
        Me.Label_その他の区域_地域_地区又は街区.Text = "　5．その他の区域、地域、地区又は街区"
        Me.Label_その他の区域_地域_地区又は街区.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_その他の区域_地域_地区又は街区
        '
        Me.Panel_その他の区域_地域_地区又は街区.Controls.Add(Me.Button_その他の区域_地域_地区又は街区_参照)
        Me.Panel_その他の区域_地域_地区又は街区.Controls.Add(Me.Button_その他の区域_地域_地区又は街区_登録)
        Me.Panel_その他の区域_地域_地区又は街区.Location = New System.Drawing.Point(13, 575)
        Me.Panel_その他の区域_地域_地区又は街区.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Panel_その他の区域_地域_地区又は街区.Name = "Panel_その他の区域_地域_地区又は街区"
        Me.Panel_その他の区域_地域_地区又は街区.Size = New System.Drawing.Size(679, 22)
        Me.Panel_その他の区域_地域_地区又は街区.TabIndex = 4
        '
        'Button_その他の区域_地域_地区又は街区_参照
        '
        Me.Button_その他の区域_地域_地区又は街区_参照.Location = New System.Drawing.Point(515, 0)
        Me.Button_その他の区域_地域_地区又は街区_参照.Name = "Button_その他の区域_地域_地区又は街区_参照"
        Me.Button_その他の区域_地域_地区又は街区_参照.Size = New System.Drawing.Size(75, 22)
        Me.Button_その他の区域_地域_地区又は街区_参照.TabIndex = 0
        Me.Button_その他の区域_地域_地区又は街区_参照.Text = "参照"
        Me.Button_その他の区域_地域_地区又は街区_参照.UseVisualStyleBackColor = True
        '
        'Button_その他の区域_地域_地区又は街区_登録
        '
        Me.Button_その他の区域_地域_地区又は街区_登録.Location = New System.Drawing.Point(593, 0)
        Me.Button_その他の区域_地域_地区又は街区_登録.Name = "Button_その他の区域_地域_地区又は街区_登録"
        Me.Button_その他の区域_地域_地区又は街区_登録.Size = New System.Drawing.Size(75, 22)
        Me.Button_その他の区域_地域_地区又は街区_登録.TabIndex = 1
        Me.Button_その他の区域_地域_地区又は街区_登録.Text = "登録"
        Me.Button_その他の区域_地域_地区又は街区_登録.UseVisualStyleBackColor = True
        '
        'TextBox_その他の区域_地域_地区又は街区
        '
        Me.TextBox_その他の区域_地域_地区又は街区.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他の区域_地域_地区又は街区.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他の区域_地域_地区又は街区.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他の区域_地域_地区又は街区.Location = New System.Drawing.Point(16, 607)
        Me.TextBox_その他の区域_地域_地区又は街区.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TextBox_その他の区域_地域_地区又は街区.MaxLength = 300
        Me.TextBox_その他の区域_地域_地区又は街区.Multiline = True
        Me.TextBox_その他の区域_地域_地区又は街区.MultiTextWidthB = 112
        Me.TextBox_その他の区域_地域_地区又は街区.Name = "TextBox_その他の区域_地域_地区又は街区"
        Me.TextBox_その他の区域_地域_地区又は街区.Size = New System.Drawing.Size(683, 46)
        Me.TextBox_その他の区域_地域_地区又は街区.TabIndex = 4
        Me.TextBox_その他の区域_地域_地区又は街区.Tag = ""
        '
        'Label_道路
        '
        Me.Label_道路.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_道路.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_道路.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_道路.ForeColor = System.Drawing.Color.White
        Me.Label_道路.Location = New System.Drawing.Point(13, 663)
        Me.Label_道路.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_道路.Name = "Label_道路"
        Me.Label_道路.Size = New System.Drawing.Size(708, 25)
        Me.Label_道路.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_道路.TabIndex = 8
        Me.Label_道路.Text = "　6．道路"
        Me.Label_道路.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_建築基準法第43条第1項ただし書の許可あり
        '
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.AutoSize = True
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Location = New System.Drawing.Point(23, 698)
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Margin = New System.Windows.Forms.Padding(13, 0, 3, 10)
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Name = "CheckBox_建築基準法第43条第1項ただし書の許可あり"
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Size = New System.Drawing.Size(512, 16)
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.TabIndex = 5
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Text = "建築基準法第43条第２項１号認定・２号許可あり　（14.許可・認定等に許可の内容を記入し" & _
            "て下さい）"
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_道路
        '
        Me.TableLayoutPanel_道路.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_道路.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_道路.ColumnCount = 3
        Me.TableLayoutPanel_道路.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_道路.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_道路.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_道路.Controls.Add(Me.Panel_道路_幅員, 0, 0)
        Me.TableLayoutPanel_道路.Controls.Add(Me.Panel_道路_敷地と接している部分の長さ, 0, 1)
        Me.TableLayoutPanel_道路.Location = New System.Drawing.Point(16, 724)
        Me.TableLayoutPanel_道路.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_道路.Name = "TableLayoutPanel_道路"
        Me.TableLayoutPanel_道路.RowCount = 2
        Me.TableLayoutPanel_道路.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_道路.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_道路.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_道路.Size = New System.Drawing.Size(699, 51)
        Me.TableLayoutPanel_道路.TabIndex = 6
        '
        'Panel_道路_幅員
        '
        Me.TableLayoutPanel_道路.SetColumnSpan(Me.Panel_道路_幅員, 3)
        Me.Panel_道路_幅員.Controls.Add(Me.TextBox_道路_幅員)
        Me.Panel_道路_幅員.Controls.Add(Me.Label_道路_幅員_単位)
        Me.Panel_道路_幅員.Controls.Add(Me.Label_道路_幅員)
        Me.Panel_道路_幅員.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_道路_幅員.Location = New System.Drawing.Point(1, 1)
        Me.Panel_道路_幅員.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_道路_幅員.Name = "Panel_道路_幅員"
        Me.Panel_道路_幅員.Size = New System.Drawing.Size(697, 24)
        Me.Panel_道路_幅員.TabIndex = 0
        '
        'TextBox_道路_幅員
        '
        Me.TextBox_道路_幅員.DecimalDigit = 3
        Me.TextBox_道路_幅員.DecimalValue = Nothing
        Me.TextBox_道路_幅員.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_道路_幅員.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_道路_幅員.ForeColor = System.Drawing.Color.Black
        Me.TextBox_道路_幅員.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_道路_幅員.IntegerValue = Nothing
        Me.TextBox_道路_幅員.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_道路_幅員.MaxLength = 14
        Me.TextBox_道路_幅員.MinusPermit = True
        Me.TextBox_道路_幅員.MultiTextWidthB = 0
        Me.TextBox_道路_幅員.Name = "TextBox_道路_幅員"
        Me.TextBox_道路_幅員.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_道路_幅員.TabIndex = 0
        Me.TextBox_道路_幅員.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_道路_幅員.TrimDecimalEndZero = False
        '
        'Label_道路_幅員_単位
        '
        Me.Label_道路_幅員_単位.AutoSize = True
        Me.Label_道路_幅員_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_道路_幅員_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_道路_幅員_単位.Name = "Label_道路_幅員_単位"
        Me.Label_道路_幅員_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_道路_幅員_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_道路_幅員_単位.TabIndex = 1
        Me.Label_道路_幅員_単位.Text = "ｍ"
        Me.Label_道路_幅員_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_道路_幅員
        '
        Me.Label_道路_幅員.AutoSize = True
        Me.Label_道路_幅員.Location = New System.Drawing.Point(0, 6)
        Me.Label_道路_幅員.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_道路_幅員.Name = "Label_道路_幅員"
        Me.Label_道路_幅員.Size = New System.Drawing.Size(44, 12)
        Me.Label_道路_幅員.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_道路_幅員.TabIndex = 0
        Me.Label_道路_幅員.Text = "ｲ．幅員"
        Me.Label_道路_幅員.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_道路_敷地と接している部分の長さ
        '
        Me.TableLayoutPanel_道路.SetColumnSpan(Me.Panel_道路_敷地と接している部分の長さ, 3)
        Me.Panel_道路_敷地と接している部分の長さ.Controls.Add(Me.Label_道路_敷地と接している部分の長さ)
        Me.Panel_道路_敷地と接している部分の長さ.Controls.Add(Me.TextBox_道路_敷地と接している部分の長さ)
        Me.Panel_道路_敷地と接している部分の長さ.Controls.Add(Me.Label_道路_敷地と接している部分の長さ_単位)
        Me.Panel_道路_敷地と接している部分の長さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_道路_敷地と接している部分の長さ.Location = New System.Drawing.Point(1, 26)
        Me.Panel_道路_敷地と接している部分の長さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_道路_敷地と接している部分の長さ.Name = "Panel_道路_敷地と接している部分の長さ"
        Me.Panel_道路_敷地と接している部分の長さ.Size = New System.Drawing.Size(697, 24)
        Me.Panel_道路_敷地と接している部分の長さ.TabIndex = 1
        '
        'Label_道路_敷地と接している部分の長さ
        '
        Me.Label_道路_敷地と接している部分の長さ.AutoSize = True
        Me.Label_道路_敷地と接している部分の長さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_道路_敷地と接している部分の長さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_道路_敷地と接している部分の長さ.Name = "Label_道路_敷地と接している部分の長さ"
        Me.Label_道路_敷地と接している部分の長さ.Size = New System.Drawing.Size(155, 12)
        Me.Label_道路_敷地と接している部分の長さ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_道路_敷地と接している部分の長さ.TabIndex = 2
        Me.Label_道路_敷地と接している部分の長さ.Text = "ﾛ．敷地と接している部分の長さ"
        Me.Label_道路_敷地と接している部分の長さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_道路_敷地と接している部分の長さ
        '
        Me.TextBox_道路_敷地と接している部分の長さ.DecimalDigit = 3
        Me.TextBox_道路_敷地と接している部分の長さ.DecimalValue = Nothing
        Me.TextBox_道路_敷地と接している部分の長さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_道路_敷地と接している部分の長さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_道路_敷地と接している部分の長さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_道路_敷地と接している部分の長さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_道路_敷地と接している部分の長さ.IntegerValue = Nothing
        Me.TextBox_道路_敷地と接している部分の長さ.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_道路_敷地と接している部分の長さ.MaxLength = 14
        Me.TextBox_道路_敷地と接している部分の長さ.MinusPermit = True
        Me.TextBox_道路_敷地と接している部分の長さ.MultiTextWidthB = 0
        Me.TextBox_道路_敷地と接している部分の長さ.Name = "TextBox_道路_敷地と接している部分の長さ"
        Me.TextBox_道路_敷地と接している部分の長さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_道路_敷地と接している部分の長さ.TabIndex = 0
        Me.TextBox_道路_敷地と接している部分の長さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_道路_敷地と接している部分の長さ.TrimDecimalEndZero = False
        '
        'Label_道路_敷地と接している部分の長さ_単位
        '
        Me.Label_道路_敷地と接している部分の長さ_単位.AutoSize = True
        Me.Label_道路_敷地と接している部分の長さ_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_道路_敷地と接している部分の長さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_道路_敷地と接している部分の長さ_単位.Name = "Label_道路_敷地と接している部分の長さ_単位"
        Me.Label_道路_敷地と接している部分の長さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_道路_敷地と接している部分の長さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_道路_敷地と接している部分の長さ_単位.TabIndex = 1
        Me.Label_道路_敷地と接している部分の長さ_単位.Text = "ｍ"
        Me.Label_道路_敷地と接している部分の長さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積
        '
        Me.Label_敷地面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_敷地面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_敷地面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_敷地面積.ForeColor = System.Drawing.Color.White
        Me.Label_敷地面積.Location = New System.Drawing.Point(13, 785)
        Me.Label_敷地面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_敷地面積.Name = "Label_敷地面積"
        Me.Label_敷地面積.Size = New System.Drawing.Size(708, 25)
        Me.Label_敷地面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_敷地面積.TabIndex = 10
        Me.Label_敷地面積.Text = "　7．敷地面積"
        Me.Label_敷地面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_敷地面積
        '
        Me.TableLayoutPanel_敷地面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_敷地面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_敷地面積.ColumnCount = 1
        Me.TableLayoutPanel_敷地面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 712.0!))
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積_敷地面積, 0, 0)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積_用途地域等, 0, 1)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積_容積率, 0, 2)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積_建ぺい率, 0, 3)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積の合計, 0, 4)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_延べ面積を除した数値, 0, 5)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_建築面積を除した数値, 0, 6)
        Me.TableLayoutPanel_敷地面積.Controls.Add(Me.Panel_敷地面積_備考, 0, 7)
        Me.TableLayoutPanel_敷地面積.Location = New System.Drawing.Point(16, 820)
        Me.TableLayoutPanel_敷地面積.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_敷地面積.Name = "TableLayoutPanel_敷地面積"
        Me.TableLayoutPanel_敷地面積.RowCount = 8
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_敷地面積.Size = New System.Drawing.Size(699, 465)
        Me.TableLayoutPanel_敷地面積.TabIndex = 7
        '
        'Panel_敷地面積_敷地面積
        '
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_2_4)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_2_4)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_2_3)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_2_3)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_2_2)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_2_2)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_2_1)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_2_1)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_1_4)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_1_4)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_1_3)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_1_3)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_1_2)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_1_2)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_2)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.TextBox_敷地面積_敷地面積_1_1)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_1_1)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積)
        Me.Panel_敷地面積_敷地面積.Controls.Add(Me.Label_敷地面積_敷地面積_1)
        Me.Panel_敷地面積_敷地面積.Location = New System.Drawing.Point(1, 1)
        Me.Panel_敷地面積_敷地面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積_敷地面積.Name = "Panel_敷地面積_敷地面積"
        Me.Panel_敷地面積_敷地面積.Size = New System.Drawing.Size(697, 72)
        Me.Panel_敷地面積_敷地面積.TabIndex = 0
        '
        'TextBox_敷地面積_敷地面積_2_4
        '
        Me.TextBox_敷地面積_敷地面積_2_4.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_2_4.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_2_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_2_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_2_4.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_4.Location = New System.Drawing.Point(528, 44)
        Me.TextBox_敷地面積_敷地面積_2_4.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_2_4.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_2_4.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_2_4.Name = "TextBox_敷地面積_敷地面積_2_4"
        Me.TextBox_敷地面積_敷地面積_2_4.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_2_4.TabIndex = 17
        Me.TextBox_敷地面積_敷地面積_2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_2_4.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_2_4
        '
        Me.Label_敷地面積_敷地面積_2_4.AutoSize = True
        Me.Label_敷地面積_敷地面積_2_4.Location = New System.Drawing.Point(675, 47)
        Me.Label_敷地面積_敷地面積_2_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_2_4.Name = "Label_敷地面積_敷地面積_2_4"
        Me.Label_敷地面積_敷地面積_2_4.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_2_4.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_2_4.TabIndex = 18
        Me.Label_敷地面積_敷地面積_2_4.Text = "㎡"
        Me.Label_敷地面積_敷地面積_2_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_2_3
        '
        Me.TextBox_敷地面積_敷地面積_2_3.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_2_3.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_2_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_2_3.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_3.Location = New System.Drawing.Point(359, 44)
        Me.TextBox_敷地面積_敷地面積_2_3.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_2_3.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_2_3.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_2_3.Name = "TextBox_敷地面積_敷地面積_2_3"
        Me.TextBox_敷地面積_敷地面積_2_3.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_2_3.TabIndex = 15
        Me.TextBox_敷地面積_敷地面積_2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_2_3.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_2_3
        '
        Me.Label_敷地面積_敷地面積_2_3.AutoSize = True
        Me.Label_敷地面積_敷地面積_2_3.Location = New System.Drawing.Point(506, 47)
        Me.Label_敷地面積_敷地面積_2_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_2_3.Name = "Label_敷地面積_敷地面積_2_3"
        Me.Label_敷地面積_敷地面積_2_3.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_2_3.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_2_3.TabIndex = 16
        Me.Label_敷地面積_敷地面積_2_3.Text = "㎡"
        Me.Label_敷地面積_敷地面積_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_2_2
        '
        Me.TextBox_敷地面積_敷地面積_2_2.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_2_2.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_2_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_2_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_2_2.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_2.Location = New System.Drawing.Point(190, 44)
        Me.TextBox_敷地面積_敷地面積_2_2.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_2_2.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_2_2.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_2_2.Name = "TextBox_敷地面積_敷地面積_2_2"
        Me.TextBox_敷地面積_敷地面積_2_2.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_2_2.TabIndex = 13
        Me.TextBox_敷地面積_敷地面積_2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_2_2.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_2_2
        '
        Me.Label_敷地面積_敷地面積_2_2.AutoSize = True
        Me.Label_敷地面積_敷地面積_2_2.Location = New System.Drawing.Point(337, 47)
        Me.Label_敷地面積_敷地面積_2_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_2_2.Name = "Label_敷地面積_敷地面積_2_2"
        Me.Label_敷地面積_敷地面積_2_2.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_2_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_2_2.TabIndex = 14
        Me.Label_敷地面積_敷地面積_2_2.Text = "㎡"
        Me.Label_敷地面積_敷地面積_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_2_1
        '
        Me.TextBox_敷地面積_敷地面積_2_1.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_2_1.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_2_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_2_1.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_2_1.Location = New System.Drawing.Point(21, 44)
        Me.TextBox_敷地面積_敷地面積_2_1.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_2_1.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_2_1.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_2_1.Name = "TextBox_敷地面積_敷地面積_2_1"
        Me.TextBox_敷地面積_敷地面積_2_1.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_2_1.TabIndex = 11
        Me.TextBox_敷地面積_敷地面積_2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_2_1.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_2_1
        '
        Me.Label_敷地面積_敷地面積_2_1.AutoSize = True
        Me.Label_敷地面積_敷地面積_2_1.Location = New System.Drawing.Point(168, 47)
        Me.Label_敷地面積_敷地面積_2_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_2_1.Name = "Label_敷地面積_敷地面積_2_1"
        Me.Label_敷地面積_敷地面積_2_1.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_2_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_2_1.TabIndex = 12
        Me.Label_敷地面積_敷地面積_2_1.Text = "㎡"
        Me.Label_敷地面積_敷地面積_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_1_4
        '
        Me.TextBox_敷地面積_敷地面積_1_4.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_1_4.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_1_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_1_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_1_4.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_4.Location = New System.Drawing.Point(528, 23)
        Me.TextBox_敷地面積_敷地面積_1_4.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_1_4.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_1_4.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_1_4.Name = "TextBox_敷地面積_敷地面積_1_4"
        Me.TextBox_敷地面積_敷地面積_1_4.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_1_4.TabIndex = 8
        Me.TextBox_敷地面積_敷地面積_1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_1_4.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_1_4
        '
        Me.Label_敷地面積_敷地面積_1_4.AutoSize = True
        Me.Label_敷地面積_敷地面積_1_4.Location = New System.Drawing.Point(675, 26)
        Me.Label_敷地面積_敷地面積_1_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_1_4.Name = "Label_敷地面積_敷地面積_1_4"
        Me.Label_敷地面積_敷地面積_1_4.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_1_4.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_1_4.TabIndex = 9
        Me.Label_敷地面積_敷地面積_1_4.Text = "㎡"
        Me.Label_敷地面積_敷地面積_1_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_1_3
        '
        Me.TextBox_敷地面積_敷地面積_1_3.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_1_3.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_1_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_1_3.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_3.Location = New System.Drawing.Point(359, 23)
        Me.TextBox_敷地面積_敷地面積_1_3.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_1_3.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_1_3.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_1_3.Name = "TextBox_敷地面積_敷地面積_1_3"
        Me.TextBox_敷地面積_敷地面積_1_3.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_1_3.TabIndex = 6
        Me.TextBox_敷地面積_敷地面積_1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_1_3.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_1_3
        '
        Me.Label_敷地面積_敷地面積_1_3.AutoSize = True
        Me.Label_敷地面積_敷地面積_1_3.Location = New System.Drawing.Point(506, 26)
        Me.Label_敷地面積_敷地面積_1_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_1_3.Name = "Label_敷地面積_敷地面積_1_3"
        Me.Label_敷地面積_敷地面積_1_3.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_1_3.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_1_3.TabIndex = 7
        Me.Label_敷地面積_敷地面積_1_3.Text = "㎡"
        Me.Label_敷地面積_敷地面積_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_敷地面積_1_2
        '
        Me.TextBox_敷地面積_敷地面積_1_2.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_1_2.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_1_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_1_2.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_2.Location = New System.Drawing.Point(190, 23)
        Me.TextBox_敷地面積_敷地面積_1_2.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_1_2.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_1_2.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_1_2.Name = "TextBox_敷地面積_敷地面積_1_2"
        Me.TextBox_敷地面積_敷地面積_1_2.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_1_2.TabIndex = 4
        Me.TextBox_敷地面積_敷地面積_1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_1_2.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_1_2
        '
        Me.Label_敷地面積_敷地面積_1_2.AutoSize = True
        Me.Label_敷地面積_敷地面積_1_2.Location = New System.Drawing.Point(337, 26)
        Me.Label_敷地面積_敷地面積_1_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_1_2.Name = "Label_敷地面積_敷地面積_1_2"
        Me.Label_敷地面積_敷地面積_1_2.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_敷地面積_1_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_1_2.TabIndex = 5
        Me.Label_敷地面積_敷地面積_1_2.Text = "㎡"
        Me.Label_敷地面積_敷地面積_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積_敷地面積_2
        '
        Me.Label_敷地面積_敷地面積_2.AutoSize = True
        Me.Label_敷地面積_敷地面積_2.Location = New System.Drawing.Point(4, 47)
        Me.Label_敷地面積_敷地面積_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_2.Name = "Label_敷地面積_敷地面積_2"
        Me.Label_敷地面積_敷地面積_2.Size = New System.Drawing.Size(11, 12)
        Me.Label_敷地面積_敷地面積_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_2.TabIndex = 10
        Me.Label_敷地面積_敷地面積_2.Text = "2"
        Me.Label_敷地面積_敷地面積_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_敷地面積_敷地面積_1_1
        '
        Me.TextBox_敷地面積_敷地面積_1_1.DecimalDigit = 2
        Me.TextBox_敷地面積_敷地面積_1_1.DecimalValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_敷地面積_1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_敷地面積_1_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_敷地面積_1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_敷地面積_1_1.IntegerValue = Nothing
        Me.TextBox_敷地面積_敷地面積_1_1.Location = New System.Drawing.Point(21, 23)
        Me.TextBox_敷地面積_敷地面積_1_1.MaxLength = 12
        Me.TextBox_敷地面積_敷地面積_1_1.MinusPermit = True
        Me.TextBox_敷地面積_敷地面積_1_1.MultiTextWidthB = 0
        Me.TextBox_敷地面積_敷地面積_1_1.Name = "TextBox_敷地面積_敷地面積_1_1"
        Me.TextBox_敷地面積_敷地面積_1_1.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_敷地面積_1_1.TabIndex = 2
        Me.TextBox_敷地面積_敷地面積_1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_敷地面積_1_1.TrimDecimalEndZero = False
        '
        'Label_敷地面積_敷地面積_1_1
        '
        Me.Label_敷地面積_敷地面積_1_1.AutoSize = True
        Me.Label_敷地面積_敷地面積_1_1.Location = New System.Drawing.Point(168, 26)
        Me.Label_敷地面積_敷地面積_1_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_1_1.Name = "Label_敷地面積_敷地面積_1_1"
        Me.Label_敷地面積_敷地面積_1_1.Size = New System.Drawing.Size(17, 12)
    End Sub

End Class
