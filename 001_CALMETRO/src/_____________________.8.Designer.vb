Partial Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits CALMETRO.MasterControl

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'TextBox_建築物の高さ等_階数_地下_他の建築物
        '
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Location = New System.Drawing.Point(450, 43)
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.MaxLength = 2
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Name = "TextBox_建築物の高さ等_階数_地下_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.TabIndex = 3
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_階数_地下_他の建築物
        '
        Me.Label_建築物の高さ等_階数_地下_他の建築物.AutoSize = True
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Location = New System.Drawing.Point(556, 46)
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Name = "Label_建築物の高さ等_階数_地下_他の建築物"
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地下_他の建築物.TabIndex = 10
        Me.Label_建築物の高さ等_階数_地下_他の建築物.Text = "階"
        Me.Label_建築物の高さ等_階数_地下_他の建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_階数_地上_他の建築物
        '
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.DecimalDigit = 0
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Location = New System.Drawing.Point(450, 21)
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.MaxLength = 3
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Name = "TextBox_建築物の高さ等_階数_地上_他の建築物"
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.TabIndex = 1
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_階数_地上_他の建築物
        '
        Me.Label_建築物の高さ等_階数_地上_他の建築物.AutoSize = True
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Location = New System.Drawing.Point(556, 24)
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Name = "Label_建築物の高さ等_階数_地上_他の建築物"
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地上_他の建築物.TabIndex = 5
        Me.Label_建築物の高さ等_階数_地上_他の建築物.Text = "階"
        Me.Label_建築物の高さ等_階数_地上_他の建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_階数_地下_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.DecimalDigit = 0
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Location = New System.Drawing.Point(205, 43)
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.MaxLength = 2
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Name = "TextBox_建築物の高さ等_階数_地下_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.TabIndex = 2
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_階数_地下_申請に係る建築物
        '
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.AutoSize = True
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Location = New System.Drawing.Point(311, 46)
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Name = "Label_建築物の高さ等_階数_地下_申請に係る建築物"
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.TabIndex = 8
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.Text = "階"
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_階数_地上_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.DecimalDigit = 0
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Location = New System.Drawing.Point(205, 21)
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.MaxLength = 3
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Name = "TextBox_建築物の高さ等_階数_地上_申請に係る建築物"
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.TabIndex = 0
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_階数_地上_申請に係る建築物
        '
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.AutoSize = True
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Location = New System.Drawing.Point(311, 24)
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Name = "Label_建築物の高さ等_階数_地上_申請に係る建築物"
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.TabIndex = 3
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.Text = "階"
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数
        '
        Me.Label_建築物の高さ等_階数.AutoSize = True
        Me.Label_建築物の高さ等_階数.Location = New System.Drawing.Point(0, 7)
        Me.Label_建築物の高さ等_階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数.Name = "Label_建築物の高さ等_階数"
        Me.Label_建築物の高さ等_階数.Size = New System.Drawing.Size(44, 12)
        Me.Label_建築物の高さ等_階数.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数.TabIndex = 0
        Me.Label_建築物の高さ等_階数.Text = "ﾛ．階数"
        Me.Label_建築物の高さ等_階数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数_地上
        '
        Me.Label_建築物の高さ等_階数_地上.AutoSize = True
        Me.Label_建築物の高さ等_階数_地上.Location = New System.Drawing.Point(4, 24)
        Me.Label_建築物の高さ等_階数_地上.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地上.Name = "Label_建築物の高さ等_階数_地上"
        Me.Label_建築物の高さ等_階数_地上.Size = New System.Drawing.Size(45, 12)
        Me.Label_建築物の高さ等_階数_地上.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地上.TabIndex = 1
        Me.Label_建築物の高さ等_階数_地上.Text = "　　地上"
        Me.Label_建築物の高さ等_階数_地上.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数_地下
        '
        Me.Label_建築物の高さ等_階数_地下.AutoSize = True
        Me.Label_建築物の高さ等_階数_地下.Location = New System.Drawing.Point(4, 46)
        Me.Label_建築物の高さ等_階数_地下.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地下.Name = "Label_建築物の高さ等_階数_地下"
        Me.Label_建築物の高さ等_階数_地下.Size = New System.Drawing.Size(45, 12)
        Me.Label_建築物の高さ等_階数_地下.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地下.TabIndex = 6
        Me.Label_建築物の高さ等_階数_地下.Text = "　　地下"
        Me.Label_建築物の高さ等_階数_地下.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_見出し
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_見出し, 4)
        Me.Panel_建築物の高さ等_見出し.Controls.Add(Me.Label_建築物の高さ等_申請に係る建築物)
        Me.Panel_建築物の高さ等_見出し.Controls.Add(Me.Label_建築物の高さ等_他の建築物)
        Me.Panel_建築物の高さ等_見出し.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_見出し.Location = New System.Drawing.Point(1, 1)
        Me.Panel_建築物の高さ等_見出し.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_見出し.Name = "Panel_建築物の高さ等_見出し"
        Me.Panel_建築物の高さ等_見出し.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築物の高さ等_見出し.TabIndex = 0
        Me.Panel_建築物の高さ等_見出し.Tag = ""
        '
        'Label_建築物の高さ等_申請に係る建築物
        '
        Me.Label_建築物の高さ等_申請に係る建築物.AutoSize = True
        Me.Label_建築物の高さ等_申請に係る建築物.Location = New System.Drawing.Point(205, 6)
        Me.Label_建築物の高さ等_申請に係る建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_申請に係る建築物.Name = "Label_建築物の高さ等_申請に係る建築物"
        Me.Label_建築物の高さ等_申請に係る建築物.Size = New System.Drawing.Size(95, 12)
        Me.Label_建築物の高さ等_申請に係る建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_申請に係る建築物.TabIndex = 1
        Me.Label_建築物の高さ等_申請に係る建築物.Text = "申請に係る建築物"
        Me.Label_建築物の高さ等_申請に係る建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_他の建築物
        '
        Me.Label_建築物の高さ等_他の建築物.AutoSize = True
        Me.Label_建築物の高さ等_他の建築物.Location = New System.Drawing.Point(450, 6)
        Me.Label_建築物の高さ等_他の建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_他の建築物.Name = "Label_建築物の高さ等_他の建築物"
        Me.Label_建築物の高さ等_他の建築物.Size = New System.Drawing.Size(63, 12)
        Me.Label_建築物の高さ等_他の建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_他の建築物.TabIndex = 2
        Me.Label_建築物の高さ等_他の建築物.Text = "他の建築物"
        Me.Label_建築物の高さ等_他の建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_最高の高さ
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_最高の高さ, 4)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.TextBox_建築物の高さ等_最高の高さ_他の建築物)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の高さ_他の建築物)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の高さ)
        Me.Panel_建築物の高さ等_最高の高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_最高の高さ.Location = New System.Drawing.Point(1, 26)
        Me.Panel_建築物の高さ等_最高の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_最高の高さ.Name = "Panel_建築物の高さ等_最高の高さ"
        Me.Panel_建築物の高さ等_最高の高さ.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築物の高さ等_最高の高さ.TabIndex = 1
        '
        'TextBox_建築物の高さ等_最高の高さ_他の建築物
        '
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.DecimalDigit = 3
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Location = New System.Drawing.Point(450, 3)
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.MaxLength = 13
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Name = "TextBox_建築物の高さ等_最高の高さ_他の建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.TabIndex = 1
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_最高の高さ_他の建築物
        '
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.AutoSize = True
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Location = New System.Drawing.Point(556, 6)
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Name = "Label_建築物の高さ等_最高の高さ_他の建築物"
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Size = New System.Drawing.Size(16, 12)
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.TabIndex = 1
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.Text = "ｍ"
        Me.Label_建築物の高さ等_最高の高さ_他の建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_最高の高さ_申請に係る建築物
        '
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DecimalDigit = 3
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.MaxLength = 13
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.MinusPermit = True
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Name = "TextBox_建築物の高さ等_最高の高さ_申請に係る建築物"
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.TabIndex = 0
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.TrimDecimalEndZero = False
        '
        'Label_建築物の高さ等_最高の高さ_申請に係る建築物
        '
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.AutoSize = True
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Location = New System.Drawing.Point(311, 6)
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Name = "Label_建築物の高さ等_最高の高さ_申請に係る建築物"
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Size = New System.Drawing.Size(16, 12)
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.TabIndex = 1
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.Text = "ｍ"
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_最高の高さ
        '
        Me.Label_建築物の高さ等_最高の高さ.AutoSize = True
        Me.Label_建築物の高さ等_最高の高さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の高さ等_最高の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の高さ.Name = "Label_建築物の高さ等_最高の高さ"
        Me.Label_建築物の高さ等_最高の高さ.Size = New System.Drawing.Size(74, 12)
        Me.Label_建築物の高さ等_最高の高さ.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の高さ.TabIndex = 3
        Me.Label_建築物の高さ等_最高の高さ.Text = "ｲ．最高の高さ"
        Me.Label_建築物の高さ等_最高の高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_構造_一部
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_構造_一部, 4)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.Label_建築物の高さ等_構造_一部)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.ComboBox_建築物の高さ等_構造_一部)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.Label_建築物の高さ等_構造)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.ComboBox_建築物の高さ等_構造)
        Me.Panel_建築物の高さ等_構造_一部.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(1, 125)
        Me.Panel_建築物の高さ等_構造_一部.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_構造_一部.Name = "Panel_建築物の高さ等_構造_一部"
        Me.Panel_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(696, 24)
        Me.Panel_建築物の高さ等_構造_一部.TabIndex = 3
        '
        'Label_建築物の高さ等_構造_一部
        '
        Me.Label_建築物の高さ等_構造_一部.AutoSize = True
        Me.Label_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(453, 6)
        Me.Label_建築物の高さ等_構造_一部.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_構造_一部.Name = "Label_建築物の高さ等_構造_一部"
        Me.Label_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の高さ等_構造_一部.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_構造_一部.TabIndex = 1
        Me.Label_建築物の高さ等_構造_一部.Text = "一部"
        Me.Label_建築物の高さ等_構造_一部.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築物の高さ等_構造_一部
        '
        Me.ComboBox_建築物の高さ等_構造_一部.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築物の高さ等_構造_一部.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築物の高さ等_構造_一部.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築物の高さ等_構造_一部.FormattingEnabled = True
        Me.ComboBox_建築物の高さ等_構造_一部.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_建築物の高さ等_構造_一部.ListStyle = NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(485, 2)
        Me.ComboBox_建築物の高さ等_構造_一部.MaxLength = 50
        Me.ComboBox_建築物の高さ等_構造_一部.Name = "ComboBox_建築物の高さ等_構造_一部"
        Me.ComboBox_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(201, 20)
        Me.ComboBox_建築物の高さ等_構造_一部.TabIndex = 1
        '
        'Label_建築物の高さ等_構造
        '
        Me.Label_建築物の高さ等_構造.AutoSize = True
        Me.Label_建築物の高さ等_構造.Location = New System.Drawing.Point(0, 8)
        Me.Label_建築物の高さ等_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_構造.Name = "Label_建築物の高さ等_構造"
        Me.Label_建築物の高さ等_構造.Size = New System.Drawing.Size(49, 12)
        Me.Label_建築物の高さ等_構造.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_構造.TabIndex = 7
        Me.Label_建築物の高さ等_構造.Text = "ﾊ．構造"
        Me.Label_建築物の高さ等_構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築物の高さ等_構造
        '
        Me.ComboBox_建築物の高さ等_構造.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築物の高さ等_構造.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築物の高さ等_構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_建築物の高さ等_構造.FormattingEnabled = True
        Me.ComboBox_建築物の高さ等_構造.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_建築物の高さ等_構造.ListStyle = NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築物の高さ等_構造.Location = New System.Drawing.Point(205, 2)
        Me.ComboBox_建築物の高さ等_構造.MaxLength = 50
        Me.ComboBox_建築物の高さ等_構造.Name = "ComboBox_建築物の高さ等_構造"
        Me.ComboBox_建築物の高さ等_構造.Size = New System.Drawing.Size(228, 20)
        Me.ComboBox_建築物の高さ等_構造.TabIndex = 0
        '
        'Panel_確認の特例の適用の有無
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_確認の特例の適用の有無, 4)
        Me.Panel_確認の特例の適用の有無.Controls.Add(Me.RadioButton_建築物の高さ等_特例の適用_無)
        Me.Panel_確認の特例の適用の有無.Controls.Add(Me.RadioButton_建築物の高さ等_特例の適用_有)
        Me.Panel_確認の特例の適用の有無.Controls.Add(Me.Label_建築物の高さ等_特例の適用)
        Me.Panel_確認の特例の適用の有無.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認の特例の適用の有無.Location = New System.Drawing.Point(1, 150)
        Me.Panel_確認の特例の適用の有無.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認の特例の適用の有無.Name = "Panel_確認の特例の適用の有無"
        Me.Panel_確認の特例の適用の有無.Size = New System.Drawing.Size(696, 24)
        Me.Panel_確認の特例の適用の有無.TabIndex = 4
        '
        'RadioButton_建築物の高さ等_特例の適用_無
        '
        Me.RadioButton_建築物の高さ等_特例の適用_無.AutoSize = True
        Me.RadioButton_建築物の高さ等_特例の適用_無.CancelEnable = False
        Me.RadioButton_建築物の高さ等_特例の適用_無.Location = New System.Drawing.Point(539, 4)
        Me.RadioButton_建築物の高さ等_特例の適用_無.Name = "RadioButton_建築物の高さ等_特例の適用_無"
        Me.RadioButton_建築物の高さ等_特例の適用_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築物の高さ等_特例の適用_無.TabIndex = 1
        Me.RadioButton_建築物の高さ等_特例の適用_無.TabStop = True
        Me.RadioButton_建築物の高さ等_特例の適用_無.Text = "無"
        Me.RadioButton_建築物の高さ等_特例の適用_無.UseVisualStyleBackColor = True
        '
        'RadioButton_建築物の高さ等_特例の適用_有
        '
        Me.RadioButton_建築物の高さ等_特例の適用_有.AutoSize = True
        Me.RadioButton_建築物の高さ等_特例の適用_有.CancelEnable = False
        Me.RadioButton_建築物の高さ等_特例の適用_有.Location = New System.Drawing.Point(452, 4)
        Me.RadioButton_建築物の高さ等_特例の適用_有.Name = "RadioButton_建築物の高さ等_特例の適用_有"
        Me.RadioButton_建築物の高さ等_特例の適用_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築物の高さ等_特例の適用_有.TabIndex = 0
        Me.RadioButton_建築物の高さ等_特例の適用_有.TabStop = True
        Me.RadioButton_建築物の高さ等_特例の適用_有.Text = "有"
        Me.RadioButton_建築物の高さ等_特例の適用_有.UseVisualStyleBackColor = True
        '
        'Label_建築物の高さ等_特例の適用
        '
        Me.Label_建築物の高さ等_特例の適用.AutoSize = True
        Me.Label_建築物の高さ等_特例の適用.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の高さ等_特例の適用.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_特例の適用.Name = "Label_建築物の高さ等_特例の適用"
        Me.Label_建築物の高さ等_特例の適用.Size = New System.Drawing.Size(305, 12)
        Me.Label_建築物の高さ等_特例の適用.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_特例の適用.TabIndex = 10
        Me.Label_建築物の高さ等_特例の適用.Text = "ﾆ．建築基準法第56条第７項の規定による特例の適用の有無"
        Me.Label_建築物の高さ等_特例の適用.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_特例の区分
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_特例の区分, 4)
        Me.Panel_建築物の高さ等_特例の区分.Controls.Add(Me.Label_建築物の高さ等_特例の区分)
        Me.Panel_建築物の高さ等_特例の区分.Controls.Add(Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用)
        Me.Panel_建築物の高さ等_特例の区分.Controls.Add(Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用)
        Me.Panel_建築物の高さ等_特例の区分.Controls.Add(Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用)
        Me.Panel_建築物の高さ等_特例の区分.Location = New System.Drawing.Point(1, 175)
        Me.Panel_建築物の高さ等_特例の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_特例の区分.Name = "Panel_建築物の高さ等_特例の区分"
        Me.Panel_建築物の高さ等_特例の区分.Size = New System.Drawing.Size(691, 26)
        Me.Panel_建築物の高さ等_特例の区分.TabIndex = 5
        '
        'Label_建築物の高さ等_特例の区分
        '
        Me.Label_建築物の高さ等_特例の区分.AutoSize = True
        Me.Label_建築物の高さ等_特例の区分.Location = New System.Drawing.Point(0, 7)
        Me.Label_建築物の高さ等_特例の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_特例の区分.Name = "Label_建築物の高さ等_特例の区分"
        Me.Label_建築物の高さ等_特例の区分.Size = New System.Drawing.Size(171, 12)
        Me.Label_建築物の高さ等_特例の区分.Style = NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_特例の区分.TabIndex = 12
        Me.Label_建築物の高さ等_特例の区分.Text = "ﾎ．適用があるときは、特例の区分"
        Me.Label_建築物の高さ等_特例の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用
        '
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.AutoSize = True
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Location = New System.Drawing.Point(523, 5)
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Name = "CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.TabIndex = 2
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Text = "北側高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.UseVisualStyleBackColor = True
        '
        'CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用
        '
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.AutoSize = True
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Location = New System.Drawing.Point(364, 5)
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Name = "CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.TabIndex = 1
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Text = "隣地高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.UseVisualStyleBackColor = True
        '
        'CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用
        '
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.AutoSize = True
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Location = New System.Drawing.Point(205, 5)
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Name = "CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.TabIndex = 0
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Text = "道路高さ制限不適用"
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.UseVisualStyleBackColor = True
        '
        '入力フォーム_許可_認定等
        '
        Me.入力フォーム_許可_認定等.AutoSize = True
        Me.入力フォーム_許可_認定等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_許可_認定等.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_許可_認定等.InputInfo = False
        Me.入力フォーム_許可_認定等.Location = New System.Drawing.Point(13, 2502)
        Me.入力フォーム_許可_認定等.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.入力フォーム_許可_認定等.Name = "入力フォーム_許可_認定等"
        Me.入力フォーム_許可_認定等.Size = New System.Drawing.Size(711, 245)
        Me.入力フォーム_許可_認定等.TabIndex = 16
        Me.入力フォーム_許可_認定等.出力数 = 4
        '
        'TableLayoutPanel_工事着手_完了予定年月日
        '
        Me.TableLayoutPanel_工事着手_完了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事着手_完了予定年月日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnCount = 3
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事完了予定年月日, 0, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事着手予定年月日, 0, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事完了予定年月日, 2, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事着手予定年月日, 2, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Location = New System.Drawing.Point(13, 2747)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Name = "TableLayoutPanel_工事着手_完了予定年月日"
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowCount = 2
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.Size = New System.Drawing.Size(699, 54)
        Me.TableLayoutPanel_工事着手_完了予定年月日.TabIndex = 17
        '
        'Label_工事完了予定年月日
        '
        Me.Label_工事完了予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事完了予定年月日, 2)
        Me.Label_工事完了予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事完了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事完了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事完了予定年月日.Location = New System.Drawing.Point(1, 27)
        Me.Label_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事完了予定年月日.Name = "Label_工事完了予定年月日"
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(201, 26)
        Me.Label_工事完了予定年月日.Style = NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 2
        Me.Label_工事完了予定年月日.Text = "　16．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事着手予定年月日
        '
        Me.Label_工事着手予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事着手予定年月日, 2)
        Me.Label_工事着手予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事着手予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事着手予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事着手予定年月日.Location = New System.Drawing.Point(1, 1)
        Me.Label_工事着手予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事着手予定年月日.Name = "Label_工事着手予定年月日"
        Me.Label_工事着手予定年月日.Size = New System.Drawing.Size(201, 25)
        Me.Label_工事着手予定年月日.Style = NormalLabel.EnumStyle.Title
        Me.Label_工事着手予定年月日.TabIndex = 0
        Me.Label_工事着手予定年月日.Text = "　15．工事着手予定年月日"
        Me.Label_工事着手予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_工事完了予定年月日
        '
        Me.JapaneseCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(206, 30)
        Me.JapaneseCalendarControl_工事完了予定年月日.Name = "JapaneseCalendarControl_工事完了予定年月日"
        Me.JapaneseCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事完了予定年月日.TabIndex = 3
        '
        'JapaneseCalendarControl_工事着手予定年月日
        '
        Me.JapaneseCalendarControl_工事着手予定年月日.Location = New System.Drawing.Point(206, 4)
        Me.JapaneseCalendarControl_工事着手予定年月日.Name = "JapaneseCalendarControl_工事着手予定年月日"
        Me.JapaneseCalendarControl_工事着手予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事着手予定年月日.TabIndex = 1
        '
        '入力フォーム_特定工程終了予定年月日
        '
        Me.入力フォーム_特定工程終了予定年月日.AutoSize = True
        Me.入力フォーム_特定工程終了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_特定工程終了予定年月日.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_特定工程終了予定年月日.InputInfo = False
        Me.入力フォーム_特定工程終了予定年月日.Location = New System.Drawing.Point(13, 2811)
        Me.入力フォーム_特定工程終了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.入力フォーム_特定工程終了予定年月日.Name = "入力フォーム_特定工程終了予定年月日"
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = Nothing
        Me.入力フォーム_特定工程終了予定年月日.Size = New System.Drawing.Size(711, 189)
        Me.入力フォーム_特定工程終了予定年月日.TabIndex = 18
        Me.入力フォーム_特定工程終了予定年月日.出力数 = 3
        Me.入力フォーム_特定工程終了予定年月日.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_その他必要な事項.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_その他必要な事項.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_その他必要な事項.ForeColor = System.Drawing.Color.White
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(13, 3018)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(708, 25)
        Me.Label_その他必要な事項.Style = NormalLabel.EnumStyle.Title
        Me.Label_その他必要な事項.TabIndex = 0
        Me.Label_その他必要な事項.Text = "　18．その他必要な事項"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他必要な事項.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他必要な事項.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他必要な事項.Location = New System.Drawing.Point(16, 3053)
        Me.TextBox_その他必要な事項.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TextBox_その他必要な事項.MaxLength = 1000
        Me.TextBox_その他必要な事項.Multiline = True
        Me.TextBox_その他必要な事項.MultiTextWidthB = 100
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Size = New System.Drawing.Size(612, 130)
        Me.TextBox_その他必要な事項.TabIndex = 19
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 3193)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(708, 25)
        Me.Label_備考.Style = NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　19．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 3228)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 600
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(612, 82)
        Me.TextBox_備考.TabIndex = 20
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(13, 3340)
        Me.Label_変更概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_変更概要.Name = "Label_変更概要"
        Me.Label_変更概要.Size = New System.Drawing.Size(708, 25)
        Me.Label_変更概要.Style = NormalLabel.EnumStyle.Title
        Me.Label_変更概要.TabIndex = 0
        Me.Label_変更概要.Text = "　計画変更の概要"
        Me.Label_変更概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更概要
        '
        Me.TextBox_変更概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更概要.Location = New System.Drawing.Point(16, 3375)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_変更概要.MaxLength = 300
        Me.TextBox_変更概要.Multiline = True
        Me.TextBox_変更概要.MultiTextWidthB = 100
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_変更概要.TabIndex = 22
        '
        'TabPage_他の許可_認定等
        '
        Me.TabPage_他の許可_認定等.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の許可_認定等.Controls.Add(Me.入力フォーム_他の許可_認定等)
        Me.TabPage_他の許可_認定等.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の許可_認定等.Name = "TabPage_他の許可_認定等"
        Me.TabPage_他の許可_認定等.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の許可_認定等.TabIndex = 1
        Me.TabPage_他の許可_認定等.Text = "他の許可・認定等"
        '
        '入力フォーム_他の許可_認定等
        '
        Me.入力フォーム_他の許可_認定等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の許可_認定等.InputInfo = False
        Me.入力フォーム_他の許可_認定等.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の許可_認定等.Name = "入力フォーム_他の許可_認定等"
        Me.入力フォーム_他の許可_認定等.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の許可_認定等.TabIndex = 0
        Me.入力フォーム_他の許可_認定等.出力開始 = 5
        Me.入力フォーム_他の許可_認定等.出力限界 = 99
        Me.入力フォーム_他の許可_認定等.改行入力 = True
        '
        'TabPage_他の特定工程
        '
        Me.TabPage_他の特定工程.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の特定工程.Controls.Add(Me.入力フォーム_他の特定工程)
        Me.TabPage_他の特定工程.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の特定工程.Name = "TabPage_他の特定工程"
        Me.TabPage_他の特定工程.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の特定工程.TabIndex = 2
        Me.TabPage_他の特定工程.Text = "他の特定工程"
        '
        '入力フォーム_他の特定工程
        '
        Me.入力フォーム_他の特定工程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の特定工程.InputInfo = False
        Me.入力フォーム_他の特定工程.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の特定工程.Name = "入力フォーム_他の特定工程"
        Me.入力フォーム_他の特定工程.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_他の特定工程.TabIndex = 0
        Me.入力フォーム_他の特定工程.出力開始 = 4
        Me.入力フォーム_他の特定工程.出力限界 = 99
        Me.入力フォーム_他の特定工程.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_他の特定工程.特定工程マスタグループ = Nothing
        '
        '申請書作成画面_確認申請書_建築物_第三面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_建築物_第三面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_建築物及びその敷地に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.ResumeLayout(False)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.PerformLayout()
        Me.TableLayoutPanel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番_郵便番号.ResumeLayout(False)
        Me.Panel_地名地番_郵便番号.PerformLayout()
        Me.Panel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番.PerformLayout()
        Me.TableLayoutPanel_住居表示.ResumeLayout(False)
        Me.Panel_住居表示_都道府県.ResumeLayout(False)
        Me.Panel_住居表示_都道府県.PerformLayout()
        Me.Panel_住居表示_郵便番号.ResumeLayout(False)
        Me.Panel_住居表示_郵便番号.PerformLayout()
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.ResumeLayout(False)
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.PerformLayout()
        Me.Panel_防火地域.ResumeLayout(False)
        Me.Panel_防火地域.PerformLayout()
        Me.Panel_その他の区域_地域_地区又は街区.ResumeLayout(False)
        Me.TableLayoutPanel_道路.ResumeLayout(False)
        Me.Panel_道路_幅員.ResumeLayout(False)
        Me.Panel_道路_幅員.PerformLayout()
        Me.Panel_道路_敷地と接している部分の長さ.ResumeLayout(False)
        Me.Panel_道路_敷地と接している部分の長さ.PerformLayout()
        Me.TableLayoutPanel_敷地面積.ResumeLayout(False)
        Me.Panel_敷地面積_敷地面積.ResumeLayout(False)
        Me.Panel_敷地面積_敷地面積.PerformLayout()
        Me.Panel_敷地面積_用途地域等.ResumeLayout(False)
        Me.Panel_敷地面積_用途地域等.PerformLayout()
        Me.Panel_敷地面積_容積率.ResumeLayout(False)
        Me.Panel_敷地面積_容積率.PerformLayout()
        Me.Panel_敷地面積_建ぺい率.ResumeLayout(False)
        Me.Panel_敷地面積_建ぺい率.PerformLayout()
        Me.Panel_敷地面積の合計.ResumeLayout(False)
        Me.Panel_敷地面積の合計.PerformLayout()
        Me.Panel_延べ面積を除した数値.ResumeLayout(False)
        Me.Panel_延べ面積を除した数値.PerformLayout()
        Me.Panel_建築面積を除した数値.ResumeLayout(False)
        Me.Panel_建築面積を除した数値.PerformLayout()
        Me.Panel_敷地面積_備考.ResumeLayout(False)
        Me.Panel_敷地面積_備考.PerformLayout()
        Me.TableLayoutPanel_主要用途.ResumeLayout(False)
        Me.Panel_主要用途_区分.ResumeLayout(False)
        Me.Panel_主要用途_区分.PerformLayout()
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.TableLayoutPanel_建築面積.ResumeLayout(False)
        Me.Panel_建築面積_建築物全体.ResumeLayout(False)
        Me.Panel_建築面積_建築物全体.PerformLayout()
        Me.Panel_建築面積_見出し.ResumeLayout(False)
        Me.Panel_建築面積_見出し.PerformLayout()
        Me.Panel_建築面積_建ぺい率.ResumeLayout(False)
        Me.Panel_建築面積_建ぺい率.PerformLayout()
        Me.Panel_建築面積_建築面積.ResumeLayout(False)
        Me.Panel_建築面積_建築面積.PerformLayout()
        Me.TableLayoutPanel_延べ面積.ResumeLayout(False)
        Me.Panel_延べ面積_その他の不算入部分.ResumeLayout(False)
        Me.Panel_延べ面積_その他の不算入部分.PerformLayout()
        Me.Panel_延べ面積_認定機械室等の部分.ResumeLayout(False)
        Me.Panel_延べ面積_認定機械室等の部分.PerformLayout()
        Me.Panel_延べ面積_見出し.ResumeLayout(False)
        Me.Panel_延べ面積_見出し.PerformLayout()
        Me.Panel_延べ面積_建築物全体.ResumeLayout(False)
        Me.Panel_延べ面積_建築物全体.PerformLayout()
        Me.Panel_延べ面積_地階の住宅の部分.ResumeLayout(False)
        Me.Panel_延べ面積_地階の住宅の部分.PerformLayout()
        Me.Panel_延べ面積_エレベーターの昇降路の部分.ResumeLayout(False)
        Me.Panel_延べ面積_エレベーターの昇降路の部分.PerformLayout()
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.ResumeLayout(False)
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.PerformLayout()
        Me.Panel_延べ面積_容積率.ResumeLayout(False)
        Me.Panel_延べ面積_容積率.PerformLayout()
        Me.Panel_延べ面積計算.ResumeLayout(False)
        Me.Panel_延べ面積計算.PerformLayout()
        Me.Panel_延べ面積_老人ホームに類するものの部分.ResumeLayout(False)
        Me.Panel_延べ面積_老人ホームに類するものの部分.PerformLayout()
        Me.Panel_延べ面積_住宅の部分_申請部分.ResumeLayout(False)
        Me.Panel_延べ面積_住宅の部分_申請部分.PerformLayout()
        Me.Panel_延べ面積_宅配ボックスの設置部分.ResumeLayout(False)
        Me.Panel_延べ面積_宅配ボックスの設置部分.PerformLayout()
        Me.Panel_延べ面積_貯水槽の設置部分.ResumeLayout(False)
        Me.Panel_延べ面積_貯水槽の設置部分.PerformLayout()
        Me.Panel_延べ面積_自家発電設備の設置部分.ResumeLayout(False)
        Me.Panel_延べ面積_自家発電設備の設置部分.PerformLayout()
        Me.Panel_延べ面積_蓄電池の設置部分.ResumeLayout(False)
        Me.Panel_延べ面積_蓄電池の設置部分.PerformLayout()
        Me.Panel_延べ面積_備蓄倉庫の部分.ResumeLayout(False)
        Me.Panel_延べ面積_備蓄倉庫の部分.PerformLayout()
        Me.Panel_延べ面積_自動車車庫等の部分.ResumeLayout(False)
        Me.Panel_延べ面積_自動車車庫等の部分.PerformLayout()
        Me.Panel_建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数.PerformLayout()
        Me.TableLayoutPanel_建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数_申請に係る建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数_申請に係る建築物の数.PerformLayout()
        Me.Panel_建築物の数_同一敷地内の他の建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数_同一敷地内の他の建築物の数.PerformLayout()
        Me.TableLayoutPanel_建築物の高さ等.ResumeLayout(False)
        Me.Panel_建築物の高さ等_階数.ResumeLayout(False)
        Me.Panel_建築物の高さ等_階数.PerformLayout()
        Me.Panel_建築物の高さ等_見出し.ResumeLayout(False)
        Me.Panel_建築物の高さ等_見出し.PerformLayout()
        Me.Panel_建築物の高さ等_最高の高さ.ResumeLayout(False)
        Me.Panel_建築物の高さ等_最高の高さ.PerformLayout()
        Me.Panel_建築物の高さ等_構造_一部.ResumeLayout(False)
        Me.Panel_建築物の高さ等_構造_一部.PerformLayout()
        Me.Panel_確認の特例の適用の有無.ResumeLayout(False)
        Me.Panel_確認の特例の適用の有無.PerformLayout()
        Me.Panel_建築物の高さ等_特例の区分.ResumeLayout(False)
        Me.Panel_建築物の高さ等_特例の区分.PerformLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.ResumeLayout(False)
        Me.TabPage_他の許可_認定等.ResumeLayout(False)
        Me.TabPage_他の特定工程.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
