Partial Class 申請書作成画面_仮使用認定申請書_第二面
    Inherits MasterControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl_仮使用認定申請書_第二面 = New System.Windows.Forms.TabControl()
        Me.TabPage_建築主_設置者又は築造主等の概要 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_建築主等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_建築主 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.Label_建築確認 = New CALMETRO.NormalLabel()
        Me.FlowLayoutPanel_建築確認 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_建築確認_検査機関 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築確認更_検査機関_他機関 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築確認_検査機関_当機関 = New CALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_計画変更 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_確認済証交付者 = New System.Windows.Forms.Panel()
        Me.LinkLabel_交付者について = New System.Windows.Forms.LinkLabel()
        Me.Label_建築確認_確認済証交付者 = New CALMETRO.NormalLabel()
        Me.TextBox_建築確認_確認済証交付者_機関名 = New CALMETRO.NormalTextBox()
        Me.Panel_Base確認済証番号 = New System.Windows.Forms.Panel()
        Me.Label_建築確認_確認済証番号 = New CALMETRO.NormalLabel()
        Me.Panel_確認済証番号 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_建築確認_確認済証番号1 = New CALMETRO.NormalLabel()
        Me.TextBox_建築確認_確認済証番号 = New CALMETRO.NormalTextBox()
        Me.Label_建築確認_確認済証番号2 = New CALMETRO.NormalLabel()
        Me.Panel_確認済証交付年月日 = New System.Windows.Forms.Panel()
        Me.Label_建築確認_確認済証交付年月日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_建築確認_確認済証交付年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_敷地の位置 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_敷地の位置 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_敷地の位置_地名地番 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地の位置_地名地番_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.TextBox_敷地の位置_地名地番_市区郡 = New CALMETRO.NormalTextBox()
        Me.Button_敷地の位置_地名地番_住所検索 = New CALMETRO.AddressSearchButton()
        Me.ComboBox_敷地の位置_地名地番_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_敷地の位置_地名地番_番地 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の位置_地名地番_番地 = New CALMETRO.NormalTextBox()
        Me.Label_敷地の位置_地名地番_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の位置_地名地番_区町村 = New CALMETRO.NormalTextBox()
        Me.Label_敷地の位置_地名地番 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_区町村 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_郵便番号 = New CALMETRO.NormalLabel()
        Me.Panel_敷地の位置_住居表示 = New System.Windows.Forms.Panel()
        Me.Button_地名地番の内容を住居表示にコピー = New CALMETRO.NormalButton()
        Me.TextBox_敷地の位置_住居表示_番地 = New CALMETRO.NormalTextBox()
        Me.TextBox_敷地の位置_住居表示_市区郡 = New CALMETRO.NormalTextBox()
        Me.TextBox_敷地の位置_住居表示_区町村 = New CALMETRO.NormalTextBox()
        Me.Label_敷地の位置_住居表示_市区郡 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の位置_住居表示_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.ComboBox_敷地の位置_住居表示_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_敷地の位置_住居表示_番地 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_住居表示_区町村 = New CALMETRO.NormalLabel()
        Me.Button_敷地の位置_住居表示_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Label_敷地の位置_住居表示 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_住居表示_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_住居表示_郵便番号 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物または工作物 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_設置する建築物又は工作物 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_所在地 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_設置する建築物又は工作物_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物又は工作物_所在地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物又は工作物_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物又は工作物_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_設置する建築物又は工作物_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.Label_設置する建築物又は工作物_番地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物又は工作物_区町村 = New CALMETRO.NormalLabel()
        Me.Panel_設置する建築物又は工作物_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物又は工作物_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Label_設置する建築物または工作物_郵便番号 = New CALMETRO.NormalLabel()
        Me.Button_設置する建築物又は工作物_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Panel_設置する建築物または工作物_名称のフリガナ = New System.Windows.Forms.Panel()
        Me.Label_設置する建築物又は工作物_名称フリガナ = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物又は工作物_名称フリガナ = New CALMETRO.NormalTextBox()
        Me.Panel_設置する建築物または工作物_名称 = New System.Windows.Forms.Panel()
        Me.Label_設置する建築物又は工作物_名称 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物又は工作物_名称 = New CALMETRO.NormalTextBox()
        Me.Label_仮使用の用途 = New CALMETRO.NormalLabel()
        Me.Button_仮使用の用途選択 = New CALMETRO.NormalButton()
        Me.TextBox_仮使用の用途 = New CALMETRO.NormalTextBox()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_工事予定期間 = New System.Windows.Forms.Panel()
        Me.JapaneseCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_仮使用期間 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_仮使用期間 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_仮使用期間_Span = New CALMETRO.NormalLabel()
        Me.Panel_仮使用期間 = New System.Windows.Forms.Panel()
        Me.Label_仮使用期間_To = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_仮使用期間_From = New CALMETRO.JapaneseCalendarControl()
        Me.JapaneseCalendarControl_仮使用期間_To = New CALMETRO.JapaneseCalendarControl()
        Me.Label_仮使用期間_From = New CALMETRO.NormalLabel()
        Me.Label_申請の理由 = New CALMETRO.NormalLabel()
        Me.TextBox_申請の理由 = New CALMETRO.NormalTextBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.TabPage_他の建築主_設置者又は築造主 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の建築主 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.Label_備考_説明 = New System.Windows.Forms.Label()
        Me.Label_申請の理由_説明 = New System.Windows.Forms.Label()
        Me.TabControl_仮使用認定申請書_第二面.SuspendLayout()
        Me.TabPage_建築主_設置者又は築造主等の概要.SuspendLayout()
        Me.FlowLayoutPanel_建築主等の概要.SuspendLayout()
        Me.FlowLayoutPanel_建築確認.SuspendLayout()
        Me.Panel_建築確認_検査機関.SuspendLayout()
        Me.TableLayoutPanel_計画変更.SuspendLayout()
        Me.Panel_確認済証交付者.SuspendLayout()
        Me.Panel_Base確認済証番号.SuspendLayout()
        Me.Panel_確認済証番号.SuspendLayout()
        Me.Panel_確認済証交付年月日.SuspendLayout()
        Me.TableLayoutPanel_敷地の位置.SuspendLayout()
        Me.Panel_敷地の位置_地名地番.SuspendLayout()
        Me.Panel_敷地の位置_住居表示.SuspendLayout()
        Me.TableLayoutPanel_設置する建築物又は工作物.SuspendLayout()
        Me.Panel_所在地.SuspendLayout()
        Me.Panel_設置する建築物又は工作物_郵便番号.SuspendLayout()
        Me.Panel_設置する建築物または工作物_名称のフリガナ.SuspendLayout()
        Me.Panel_設置する建築物または工作物_名称.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel_工事予定期間.SuspendLayout()
        Me.TableLayoutPanel_仮使用期間.SuspendLayout()
        Me.Panel_仮使用期間.SuspendLayout()
        Me.TabPage_他の建築主_設置者又は築造主.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_仮使用認定申請書_第二面
        '
        Me.TabControl_仮使用認定申請書_第二面.Controls.Add(Me.TabPage_建築主_設置者又は築造主等の概要)
        Me.TabControl_仮使用認定申請書_第二面.Controls.Add(Me.TabPage_他の建築主_設置者又は築造主)
        Me.TabControl_仮使用認定申請書_第二面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_仮使用認定申請書_第二面.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_仮使用認定申請書_第二面.Name = "TabControl_仮使用認定申請書_第二面"
        Me.TabControl_仮使用認定申請書_第二面.SelectedIndex = 0
        Me.TabControl_仮使用認定申請書_第二面.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_仮使用認定申請書_第二面.TabIndex = 0
        '
        'TabPage_建築主_設置者又は築造主等の概要
        '
        Me.TabPage_建築主_設置者又は築造主等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築主_設置者又は築造主等の概要.Controls.Add(Me.FlowLayoutPanel_建築主等の概要)
        Me.TabPage_建築主_設置者又は築造主等の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_建築主_設置者又は築造主等の概要.Name = "TabPage_建築主_設置者又は築造主等の概要"
        Me.TabPage_建築主_設置者又は築造主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_建築主_設置者又は築造主等の概要.TabIndex = 0
        Me.TabPage_建築主_設置者又は築造主等の概要.Text = "建築主、設置者又は築造主等の概要"
        '
        'FlowLayoutPanel_建築主等の概要
        '
        Me.FlowLayoutPanel_建築主等の概要.AutoScroll = True
        Me.FlowLayoutPanel_建築主等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築主)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_建築確認)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.FlowLayoutPanel_建築確認)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_敷地の位置)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TableLayoutPanel_敷地の位置)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_設置する建築物または工作物)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TableLayoutPanel_設置する建築物又は工作物)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_仮使用の用途)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Button_仮使用の用途選択)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TextBox_仮使用の用途)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_工事完了予定年月日)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TableLayoutPanel2)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_仮使用期間)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TableLayoutPanel_仮使用期間)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_申請の理由)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TextBox_申請の理由)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_申請の理由_説明)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Label_備考_説明)
        Me.FlowLayoutPanel_建築主等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築主等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築主等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築主等の概要.Name = "FlowLayoutPanel_建築主等の概要"
        Me.FlowLayoutPanel_建築主等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_建築主等の概要.TabIndex = 2
        Me.FlowLayoutPanel_建築主等の概要.WrapContents = False
        '
        '入力フォーム_建築主
        '
        Me.入力フォーム_建築主.AutoSize = True
        Me.入力フォーム_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_建築主.InputInfo = False
        Me.入力フォーム_建築主.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_建築主.Name = "入力フォーム_建築主"
        Me.入力フォーム_建築主.Size = New System.Drawing.Size(717, 440)
        Me.入力フォーム_建築主.TabIndex = 1
        Me.入力フォーム_建築主.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_建築主.番号 = Nothing
        Me.入力フォーム_建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主_設置者又は築造主
        '
        '入力フォーム_代理者
        '
        Me.入力フォーム_代理者.AutoSize = True
        Me.入力フォーム_代理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_代理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_代理者.InputInfo = False
        Me.入力フォーム_代理者.Location = New System.Drawing.Point(13, 459)
        Me.入力フォーム_代理者.Name = "入力フォーム_代理者"
        Me.入力フォーム_代理者.Size = New System.Drawing.Size(717, 386)
        Me.入力フォーム_代理者.TabIndex = 2
        Me.入力フォーム_代理者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_代理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_代理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
        Me.入力フォーム_代理者.番号 = Nothing
        Me.入力フォーム_代理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.代理者
        '
        'Label_建築確認
        '
        Me.Label_建築確認.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築確認.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築確認.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築確認.ForeColor = System.Drawing.Color.White
        Me.Label_建築確認.Location = New System.Drawing.Point(13, 848)
        Me.Label_建築確認.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_建築確認.Name = "Label_建築確認"
        Me.Label_建築確認.Size = New System.Drawing.Size(717, 25)
        Me.Label_建築確認.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築確認.TabIndex = 4
        Me.Label_建築確認.Text = "　3．建築確認"
        Me.Label_建築確認.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_建築確認
        '
        Me.FlowLayoutPanel_建築確認.AutoSize = True
        Me.FlowLayoutPanel_建築確認.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築確認.Controls.Add(Me.Panel_建築確認_検査機関)
        Me.FlowLayoutPanel_建築確認.Controls.Add(Me.TableLayoutPanel_計画変更)
        Me.FlowLayoutPanel_建築確認.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel_建築確認.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築確認.Location = New System.Drawing.Point(16, 883)
        Me.FlowLayoutPanel_建築確認.Margin = New System.Windows.Forms.Padding(6, 0, 3, 23)
        Me.FlowLayoutPanel_建築確認.Name = "FlowLayoutPanel_建築確認"
        Me.FlowLayoutPanel_建築確認.Size = New System.Drawing.Size(714, 126)
        Me.FlowLayoutPanel_建築確認.TabIndex = 3
        '
        'Panel_建築確認_検査機関
        '
        Me.Panel_建築確認_検査機関.Controls.Add(Me.RadioButton_建築確認更_検査機関_他機関)
        Me.Panel_建築確認_検査機関.Controls.Add(Me.RadioButton_建築確認_検査機関_当機関)
        Me.Panel_建築確認_検査機関.Location = New System.Drawing.Point(3, 3)
        Me.Panel_建築確認_検査機関.Name = "Panel_建築確認_検査機関"
        Me.Panel_建築確認_検査機関.Size = New System.Drawing.Size(700, 20)
        Me.Panel_建築確認_検査機関.TabIndex = 0
        '
        'RadioButton_建築確認更_検査機関_他機関
        '
        Me.RadioButton_建築確認更_検査機関_他機関.AutoSize = True
        Me.RadioButton_建築確認更_検査機関_他機関.CancelEnable = False
        Me.RadioButton_建築確認更_検査機関_他機関.Location = New System.Drawing.Point(385, 3)
        Me.RadioButton_建築確認更_検査機関_他機関.Name = "RadioButton_建築確認更_検査機関_他機関"
        Me.RadioButton_建築確認更_検査機関_他機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_建築確認更_検査機関_他機関.TabIndex = 1
        Me.RadioButton_建築確認更_検査機関_他機関.Text = "確認済証を他機関から受けた"
        Me.RadioButton_建築確認更_検査機関_他機関.UseVisualStyleBackColor = True
        '
        'RadioButton_建築確認_検査機関_当機関
        '
        Me.RadioButton_建築確認_検査機関_当機関.AutoSize = True
        Me.RadioButton_建築確認_検査機関_当機関.CancelEnable = False
        Me.RadioButton_建築確認_検査機関_当機関.Location = New System.Drawing.Point(153, 3)
        Me.RadioButton_建築確認_検査機関_当機関.Name = "RadioButton_建築確認_検査機関_当機関"
        Me.RadioButton_建築確認_検査機関_当機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_建築確認_検査機関_当機関.TabIndex = 0
        Me.RadioButton_建築確認_検査機関_当機関.TabStop = True
        Me.RadioButton_建築確認_検査機関_当機関.Text = "確認済証を当機関から受けた"
        Me.RadioButton_建築確認_検査機関_当機関.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_計画変更
        '
        Me.TableLayoutPanel_計画変更.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_計画変更.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_計画変更.ColumnCount = 1
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 706.0!))
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_確認済証交付者, 0, 2)
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_Base確認済証番号, 0, 0)
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_確認済証交付年月日, 0, 1)
        Me.TableLayoutPanel_計画変更.Location = New System.Drawing.Point(3, 29)
        Me.TableLayoutPanel_計画変更.Name = "TableLayoutPanel_計画変更"
        Me.TableLayoutPanel_計画変更.RowCount = 3
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_計画変更.Size = New System.Drawing.Size(705, 94)
        Me.TableLayoutPanel_計画変更.TabIndex = 1
        '
        'Panel_確認済証交付者
        '
        Me.Panel_確認済証交付者.Controls.Add(Me.LinkLabel_交付者について)
        Me.Panel_確認済証交付者.Controls.Add(Me.Label_建築確認_確認済証交付者)
        Me.Panel_確認済証交付者.Controls.Add(Me.TextBox_建築確認_確認済証交付者_機関名)
        Me.Panel_確認済証交付者.Location = New System.Drawing.Point(1, 63)
        Me.Panel_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付者.Name = "Panel_確認済証交付者"
        Me.Panel_確認済証交付者.Size = New System.Drawing.Size(700, 30)
        Me.Panel_確認済証交付者.TabIndex = 2
        '
        'LinkLabel_交付者について
        '
        Me.LinkLabel_交付者について.AutoSize = True
        Me.LinkLabel_交付者について.Location = New System.Drawing.Point(600, 9)
        Me.LinkLabel_交付者について.Name = "LinkLabel_交付者について"
        Me.LinkLabel_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_交付者について.TabIndex = 1
        Me.LinkLabel_交付者について.TabStop = True
        Me.LinkLabel_交付者について.Text = "※交付者について"
        '
        'Label_建築確認_確認済証交付者
        '
        Me.Label_建築確認_確認済証交付者.AutoSize = True
        Me.Label_建築確認_確認済証交付者.Location = New System.Drawing.Point(1, 9)
        Me.Label_建築確認_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認_確認済証交付者.Name = "Label_建築確認_確認済証交付者"
        Me.Label_建築確認_確認済証交付者.Size = New System.Drawing.Size(105, 12)
        Me.Label_建築確認_確認済証交付者.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築確認_確認済証交付者.TabIndex = 4
        Me.Label_建築確認_確認済証交付者.Text = "ﾊ．確認済証交付者"
        Me.Label_建築確認_確認済証交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築確認_確認済証交付者_機関名
        '
        Me.TextBox_建築確認_確認済証交付者_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認_確認済証交付者_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認_確認済証交付者_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築確認_確認済証交付者_機関名.Location = New System.Drawing.Point(208, 6)
        Me.TextBox_建築確認_確認済証交付者_機関名.MaxLength = 100
        Me.TextBox_建築確認_確認済証交付者_機関名.MultiTextWidthB = 0
        Me.TextBox_建築確認_確認済証交付者_機関名.Name = "TextBox_建築確認_確認済証交付者_機関名"
        Me.TextBox_建築確認_確認済証交付者_機関名.Size = New System.Drawing.Size(380, 19)
        Me.TextBox_建築確認_確認済証交付者_機関名.TabIndex = 0
        '
        'Panel_Base確認済証番号
        '
        Me.Panel_Base確認済証番号.Controls.Add(Me.Label_建築確認_確認済証番号)
        Me.Panel_Base確認済証番号.Controls.Add(Me.Panel_確認済証番号)
        Me.Panel_Base確認済証番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_Base確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Base確認済証番号.Name = "Panel_Base確認済証番号"
        Me.Panel_Base確認済証番号.Size = New System.Drawing.Size(700, 30)
        Me.Panel_Base確認済証番号.TabIndex = 0
        '
        'Label_建築確認_確認済証番号
        '
        Me.Label_建築確認_確認済証番号.AutoSize = True
        Me.Label_建築確認_確認済証番号.Location = New System.Drawing.Point(1, 9)
        Me.Label_建築確認_確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認_確認済証番号.Name = "Label_建築確認_確認済証番号"
        Me.Label_建築確認_確認済証番号.Size = New System.Drawing.Size(92, 12)
        Me.Label_建築確認_確認済証番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築確認_確認済証番号.TabIndex = 2
        Me.Label_建築確認_確認済証番号.Text = "ｲ．確認済証番号"
        Me.Label_建築確認_確認済証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_確認済証番号
        '
        Me.Panel_確認済証番号.Controls.Add(Me.Label_建築確認_確認済証番号1)
        Me.Panel_確認済証番号.Controls.Add(Me.TextBox_建築確認_確認済証番号)
        Me.Panel_確認済証番号.Controls.Add(Me.Label_建築確認_確認済証番号2)
        Me.Panel_確認済証番号.Location = New System.Drawing.Point(208, 3)
        Me.Panel_確認済証番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_確認済証番号.Name = "Panel_確認済証番号"
        Me.Panel_確認済証番号.Size = New System.Drawing.Size(480, 24)
        Me.Panel_確認済証番号.TabIndex = 0
        Me.Panel_確認済証番号.WrapContents = False
        '
        'Label_建築確認_確認済証番号1
        '
        Me.Label_建築確認_確認済証番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_建築確認_確認済証番号1.AutoSize = True
        Me.Label_建築確認_確認済証番号1.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築確認_確認済証番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_建築確認_確認済証番号1.Name = "Label_建築確認_確認済証番号1"
        Me.Label_建築確認_確認済証番号1.Size = New System.Drawing.Size(43, 12)
        Me.Label_建築確認_確認済証番号1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築確認_確認済証番号1.TabIndex = 3
        Me.Label_建築確認_確認済証番号1.Text = "第　XYZ"
        Me.Label_建築確認_確認済証番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築確認_確認済証番号
        '
        Me.TextBox_建築確認_確認済証番号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_建築確認_確認済証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築確認_確認済証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築確認_確認済証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築確認_確認済証番号.Location = New System.Drawing.Point(46, 3)
        Me.TextBox_建築確認_確認済証番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_建築確認_確認済証番号.MaxLength = 50
        Me.TextBox_建築確認_確認済証番号.MultiTextWidthB = 0
        Me.TextBox_建築確認_確認済証番号.Name = "TextBox_建築確認_確認済証番号"
        Me.TextBox_建築確認_確認済証番号.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_建築確認_確認済証番号.TabIndex = 0
        '
        'Label_建築確認_確認済証番号2
        '
        Me.Label_建築確認_確認済証番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_建築確認_確認済証番号2.AutoSize = True
        Me.Label_建築確認_確認済証番号2.Location = New System.Drawing.Point(369, 6)
        Me.Label_建築確認_確認済証番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認_確認済証番号2.Name = "Label_建築確認_確認済証番号2"
        Me.Label_建築確認_確認済証番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築確認_確認済証番号2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築確認_確認済証番号2.TabIndex = 7
        Me.Label_建築確認_確認済証番号2.Text = "号"
        Me.Label_建築確認_確認済証番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_確認済証交付年月日
        '
        Me.Panel_確認済証交付年月日.Controls.Add(Me.Label_建築確認_確認済証交付年月日)
        Me.Panel_確認済証交付年月日.Controls.Add(Me.JapaneseCalendarControl_建築確認_確認済証交付年月日)
        Me.Panel_確認済証交付年月日.Location = New System.Drawing.Point(1, 32)
        Me.Panel_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付年月日.Name = "Panel_確認済証交付年月日"
        Me.Panel_確認済証交付年月日.Size = New System.Drawing.Size(700, 30)
        Me.Panel_確認済証交付年月日.TabIndex = 1
        '
        'Label_建築確認_確認済証交付年月日
        '
        Me.Label_建築確認_確認済証交付年月日.AutoSize = True
        Me.Label_建築確認_確認済証交付年月日.Location = New System.Drawing.Point(1, 9)
        Me.Label_建築確認_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築確認_確認済証交付年月日.Name = "Label_建築確認_確認済証交付年月日"
        Me.Label_建築確認_確認済証交付年月日.Size = New System.Drawing.Size(128, 12)
        Me.Label_建築確認_確認済証交付年月日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築確認_確認済証交付年月日.TabIndex = 3
        Me.Label_建築確認_確認済証交付年月日.Text = "ﾛ．確認済証交付年月日"
        Me.Label_建築確認_確認済証交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_建築確認_確認済証交付年月日
        '
        Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.Location = New System.Drawing.Point(208, 6)
        Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.Name = "JapaneseCalendarControl_建築確認_確認済証交付年月日"
        Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_建築確認_確認済証交付年月日.TabIndex = 0
        '
        'Label_敷地の位置
        '
        Me.Label_敷地の位置.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_敷地の位置.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_敷地の位置.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_敷地の位置.ForeColor = System.Drawing.Color.White
        Me.Label_敷地の位置.Location = New System.Drawing.Point(13, 1032)
        Me.Label_敷地の位置.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_敷地の位置.Name = "Label_敷地の位置"
        Me.Label_敷地の位置.Size = New System.Drawing.Size(717, 25)
        Me.Label_敷地の位置.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_敷地の位置.TabIndex = 85
        Me.Label_敷地の位置.Text = "　4．敷地の位置"
        Me.Label_敷地の位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_敷地の位置
        '
        Me.TableLayoutPanel_敷地の位置.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_敷地の位置.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_敷地の位置.ColumnCount = 3
        Me.TableLayoutPanel_敷地の位置.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_敷地の位置.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_敷地の位置.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_敷地の位置.Controls.Add(Me.Panel_敷地の位置_地名地番, 0, 0)
        Me.TableLayoutPanel_敷地の位置.Controls.Add(Me.Panel_敷地の位置_住居表示, 0, 4)
        Me.TableLayoutPanel_敷地の位置.Location = New System.Drawing.Point(16, 1067)
        Me.TableLayoutPanel_敷地の位置.Margin = New System.Windows.Forms.Padding(6, 0, 3, 23)
        Me.TableLayoutPanel_敷地の位置.Name = "TableLayoutPanel_敷地の位置"
        Me.TableLayoutPanel_敷地の位置.RowCount = 8
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地の位置.Size = New System.Drawing.Size(705, 251)
        Me.TableLayoutPanel_敷地の位置.TabIndex = 4
        '
        'Panel_敷地の位置_地名地番
        '
        Me.TableLayoutPanel_敷地の位置.SetColumnSpan(Me.Panel_敷地の位置_地名地番, 3)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.TextBox_敷地の位置_地名地番_郵便番号)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.TextBox_敷地の位置_地名地番_市区郡)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Button_敷地の位置_地名地番_住所検索)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.ComboBox_敷地の位置_地名地番_都道府県)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番_番地)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.TextBox_敷地の位置_地名地番_番地)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番_市区郡)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番_都道府県)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.TextBox_敷地の位置_地名地番_区町村)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番_区町村)
        Me.Panel_敷地の位置_地名地番.Controls.Add(Me.Label_敷地の位置_地名地番_郵便番号)
        Me.Panel_敷地の位置_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_地名地番.Location = New System.Drawing.Point(1, 1)
        Me.Panel_敷地の位置_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_地名地番.Name = "Panel_敷地の位置_地名地番"
        Me.TableLayoutPanel_敷地の位置.SetRowSpan(Me.Panel_敷地の位置_地名地番, 4)
        Me.Panel_敷地の位置_地名地番.Size = New System.Drawing.Size(703, 123)
        Me.Panel_敷地の位置_地名地番.TabIndex = 0
        Me.Panel_敷地の位置_地名地番.Tag = ""
        '
        'TextBox_敷地の位置_地名地番_郵便番号
        '
        Me.TextBox_敷地の位置_地名地番_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地の位置_地名地番_郵便番号.Location = New System.Drawing.Point(211, 23)
        Me.TextBox_敷地の位置_地名地番_郵便番号.Mask = "000-0000"
        Me.TextBox_敷地の位置_地名地番_郵便番号.Name = "TextBox_敷地の位置_地名地番_郵便番号"
        Me.TextBox_敷地の位置_地名地番_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_敷地の位置_地名地番_郵便番号.TabIndex = 0
        Me.TextBox_敷地の位置_地名地番_郵便番号.Tag = ""
        '
        'TextBox_敷地の位置_地名地番_市区郡
        '
        Me.TextBox_敷地の位置_地名地番_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_市区郡.Location = New System.Drawing.Point(389, 47)
        Me.TextBox_敷地の位置_地名地番_市区郡.MaxLength = 16
        Me.TextBox_敷地の位置_地名地番_市区郡.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_市区郡.Name = "TextBox_敷地の位置_地名地番_市区郡"
        Me.TextBox_敷地の位置_地名地番_市区郡.Size = New System.Drawing.Size(311, 19)
        Me.TextBox_敷地の位置_地名地番_市区郡.TabIndex = 3
        Me.TextBox_敷地の位置_地名地番_市区郡.Tag = ""
        '
        'Button_敷地の位置_地名地番_住所検索
        '
        Me.Button_敷地の位置_地名地番_住所検索.Location = New System.Drawing.Point(315, 21)
        Me.Button_敷地の位置_地名地番_住所検索.Name = "Button_敷地の位置_地名地番_住所検索"
        Me.Button_敷地の位置_地名地番_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_敷地の位置_地名地番_住所検索.TabIndex = 1
        Me.Button_敷地の位置_地名地番_住所検索.Text = "住所検索"
        Me.Button_敷地の位置_地名地番_住所検索.UseVisualStyleBackColor = True
        '
        'ComboBox_敷地の位置_地名地番_都道府県
        '
        Me.ComboBox_敷地の位置_地名地番_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地の位置_地名地番_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地の位置_地名地番_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地の位置_地名地番_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地の位置_地名地番_都道府県.FormattingEnabled = True
        Me.ComboBox_敷地の位置_地名地番_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地の位置_地名地番_都道府県.Location = New System.Drawing.Point(211, 47)
        Me.ComboBox_敷地の位置_地名地番_都道府県.Name = "ComboBox_敷地の位置_地名地番_都道府県"
        Me.ComboBox_敷地の位置_地名地番_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_敷地の位置_地名地番_都道府県.TabIndex = 2
        Me.ComboBox_敷地の位置_地名地番_都道府県.Tag = ""
        '
        'Label_敷地の位置_地名地番_番地
        '
        Me.Label_敷地の位置_地名地番_番地.AutoSize = True
        Me.Label_敷地の位置_地名地番_番地.Location = New System.Drawing.Point(44, 100)
        Me.Label_敷地の位置_地名地番_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_番地.Name = "Label_敷地の位置_地名地番_番地"
        Me.Label_敷地の位置_地名地番_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_敷地の位置_地名地番_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_番地.TabIndex = 10
        Me.Label_敷地の位置_地名地番_番地.Tag = ""
        Me.Label_敷地の位置_地名地番_番地.Text = "番地"
        Me.Label_敷地の位置_地名地番_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の位置_地名地番_番地
        '
        Me.TextBox_敷地の位置_地名地番_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_番地.Location = New System.Drawing.Point(211, 97)
        Me.TextBox_敷地の位置_地名地番_番地.MaxLength = 190
        Me.TextBox_敷地の位置_地名地番_番地.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_番地.Name = "TextBox_敷地の位置_地名地番_番地"
        Me.TextBox_敷地の位置_地名地番_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_敷地の位置_地名地番_番地.TabIndex = 5
        Me.TextBox_敷地の位置_地名地番_番地.Tag = ""
        '
        'Label_敷地の位置_地名地番_市区郡
        '
        Me.Label_敷地の位置_地名地番_市区郡.AutoSize = True
        Me.Label_敷地の位置_地名地番_市区郡.Location = New System.Drawing.Point(333, 50)
        Me.Label_敷地の位置_地名地番_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_市区郡.Name = "Label_敷地の位置_地名地番_市区郡"
        Me.Label_敷地の位置_地名地番_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_地名地番_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_市区郡.TabIndex = 6
        Me.Label_敷地の位置_地名地番_市区郡.Tag = ""
        Me.Label_敷地の位置_地名地番_市区郡.Text = "市区郡"
        Me.Label_敷地の位置_地名地番_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_都道府県
        '
        Me.Label_敷地の位置_地名地番_都道府県.AutoSize = True
        Me.Label_敷地の位置_地名地番_都道府県.Location = New System.Drawing.Point(44, 50)
        Me.Label_敷地の位置_地名地番_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_都道府県.Name = "Label_敷地の位置_地名地番_都道府県"
        Me.Label_敷地の位置_地名地番_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_地名地番_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_都道府県.TabIndex = 4
        Me.Label_敷地の位置_地名地番_都道府県.Tag = ""
        Me.Label_敷地の位置_地名地番_都道府県.Text = "都道府県"
        Me.Label_敷地の位置_地名地番_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の位置_地名地番_区町村
        '
        Me.TextBox_敷地の位置_地名地番_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_区町村.Location = New System.Drawing.Point(211, 72)
        Me.TextBox_敷地の位置_地名地番_区町村.MaxLength = 40
        Me.TextBox_敷地の位置_地名地番_区町村.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_区町村.Name = "TextBox_敷地の位置_地名地番_区町村"
        Me.TextBox_敷地の位置_地名地番_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_敷地の位置_地名地番_区町村.TabIndex = 4
        Me.TextBox_敷地の位置_地名地番_区町村.Tag = ""
        '
        'Label_敷地の位置_地名地番
        '
        Me.Label_敷地の位置_地名地番.AutoSize = True
        Me.Label_敷地の位置_地名地番.Location = New System.Drawing.Point(2, 7)
        Me.Label_敷地の位置_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番.Name = "Label_敷地の位置_地名地番"
        Me.Label_敷地の位置_地名地番.Size = New System.Drawing.Size(68, 12)
        Me.Label_敷地の位置_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番.TabIndex = 0
        Me.Label_敷地の位置_地名地番.Tag = ""
        Me.Label_敷地の位置_地名地番.Text = "ｲ．地名地番"
        Me.Label_敷地の位置_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_区町村
        '
        Me.Label_敷地の位置_地名地番_区町村.AutoSize = True
        Me.Label_敷地の位置_地名地番_区町村.Location = New System.Drawing.Point(44, 75)
        Me.Label_敷地の位置_地名地番_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_区町村.Name = "Label_敷地の位置_地名地番_区町村"
        Me.Label_敷地の位置_地名地番_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_地名地番_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_区町村.TabIndex = 8
        Me.Label_敷地の位置_地名地番_区町村.Tag = ""
        Me.Label_敷地の位置_地名地番_区町村.Text = "区町村"
        Me.Label_敷地の位置_地名地番_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_郵便番号
        '
        Me.Label_敷地の位置_地名地番_郵便番号.AutoSize = True
        Me.Label_敷地の位置_地名地番_郵便番号.Location = New System.Drawing.Point(44, 26)
        Me.Label_敷地の位置_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_郵便番号.Name = "Label_敷地の位置_地名地番_郵便番号"
        Me.Label_敷地の位置_地名地番_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_地名地番_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_郵便番号.TabIndex = 1
        Me.Label_敷地の位置_地名地番_郵便番号.Tag = ""
        Me.Label_敷地の位置_地名地番_郵便番号.Text = "郵便番号"
        Me.Label_敷地の位置_地名地番_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地の位置_住居表示
        '
        Me.TableLayoutPanel_敷地の位置.SetColumnSpan(Me.Panel_敷地の位置_住居表示, 3)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Button_地名地番の内容を住居表示にコピー)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.TextBox_敷地の位置_住居表示_番地)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.TextBox_敷地の位置_住居表示_市区郡)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.TextBox_敷地の位置_住居表示_区町村)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示_市区郡)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.TextBox_敷地の位置_住居表示_郵便番号)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.ComboBox_敷地の位置_住居表示_都道府県)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示_番地)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示_区町村)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Button_敷地の位置_住居表示_住所検索)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示_都道府県)
        Me.Panel_敷地の位置_住居表示.Controls.Add(Me.Label_敷地の位置_住居表示_郵便番号)
        Me.Panel_敷地の位置_住居表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_住居表示.Location = New System.Drawing.Point(1, 125)
        Me.Panel_敷地の位置_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_住居表示.Name = "Panel_敷地の位置_住居表示"
        Me.TableLayoutPanel_敷地の位置.SetRowSpan(Me.Panel_敷地の位置_住居表示, 4)
        Me.Panel_敷地の位置_住居表示.Size = New System.Drawing.Size(703, 125)
        Me.Panel_敷地の位置_住居表示.TabIndex = 1
        Me.Panel_敷地の位置_住居表示.Tag = ""
        '
        'Button_地名地番の内容を住居表示にコピー
        '
        Me.Button_地名地番の内容を住居表示にコピー.AutoSize = True
        Me.Button_地名地番の内容を住居表示にコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_地名地番の内容を住居表示にコピー.Location = New System.Drawing.Point(414, 21)
        Me.Button_地名地番の内容を住居表示にコピー.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_地名地番の内容を住居表示にコピー.Name = "Button_地名地番の内容を住居表示にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.Size = New System.Drawing.Size(180, 22)
        Me.Button_地名地番の内容を住居表示にコピー.TabIndex = 2
        Me.Button_地名地番の内容を住居表示にコピー.Text = "「地名地番」を「住居表示」にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.UseVisualStyleBackColor = True
        '
        'TextBox_敷地の位置_住居表示_番地
        '
        Me.TextBox_敷地の位置_住居表示_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_番地.Location = New System.Drawing.Point(211, 97)
        Me.TextBox_敷地の位置_住居表示_番地.MaxLength = 100
        Me.TextBox_敷地の位置_住居表示_番地.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_番地.Name = "TextBox_敷地の位置_住居表示_番地"
        Me.TextBox_敷地の位置_住居表示_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_敷地の位置_住居表示_番地.TabIndex = 6
        Me.TextBox_敷地の位置_住居表示_番地.Tag = ""
        '
        'TextBox_敷地の位置_住居表示_市区郡
        '
        Me.TextBox_敷地の位置_住居表示_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_市区郡.Location = New System.Drawing.Point(389, 47)
        Me.TextBox_敷地の位置_住居表示_市区郡.MaxLength = 16
        Me.TextBox_敷地の位置_住居表示_市区郡.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_市区郡.Name = "TextBox_敷地の位置_住居表示_市区郡"
        Me.TextBox_敷地の位置_住居表示_市区郡.Size = New System.Drawing.Size(311, 19)
        Me.TextBox_敷地の位置_住居表示_市区郡.TabIndex = 4
        Me.TextBox_敷地の位置_住居表示_市区郡.Tag = ""
        '
        'TextBox_敷地の位置_住居表示_区町村
        '
        Me.TextBox_敷地の位置_住居表示_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_区町村.Location = New System.Drawing.Point(211, 72)
        Me.TextBox_敷地の位置_住居表示_区町村.MaxLength = 40
        Me.TextBox_敷地の位置_住居表示_区町村.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_区町村.Name = "TextBox_敷地の位置_住居表示_区町村"
        Me.TextBox_敷地の位置_住居表示_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_敷地の位置_住居表示_区町村.TabIndex = 5
        Me.TextBox_敷地の位置_住居表示_区町村.Tag = ""
        '
        'Label_敷地の位置_住居表示_市区郡
        '
        Me.Label_敷地の位置_住居表示_市区郡.AutoSize = True
        Me.Label_敷地の位置_住居表示_市区郡.Location = New System.Drawing.Point(333, 50)
        Me.Label_敷地の位置_住居表示_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_市区郡.Name = "Label_敷地の位置_住居表示_市区郡"
        Me.Label_敷地の位置_住居表示_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_住居表示_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_市区郡.TabIndex = 6
        Me.Label_敷地の位置_住居表示_市区郡.Tag = ""
        Me.Label_敷地の位置_住居表示_市区郡.Text = "市区郡"
        Me.Label_敷地の位置_住居表示_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の位置_住居表示_郵便番号
        '
        Me.TextBox_敷地の位置_住居表示_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地の位置_住居表示_郵便番号.Location = New System.Drawing.Point(211, 23)
        Me.TextBox_敷地の位置_住居表示_郵便番号.Mask = "000-0000"
        Me.TextBox_敷地の位置_住居表示_郵便番号.Name = "TextBox_敷地の位置_住居表示_郵便番号"
        Me.TextBox_敷地の位置_住居表示_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_敷地の位置_住居表示_郵便番号.TabIndex = 0
        Me.TextBox_敷地の位置_住居表示_郵便番号.Tag = ""
        '
        'ComboBox_敷地の位置_住居表示_都道府県
        '
        Me.ComboBox_敷地の位置_住居表示_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地の位置_住居表示_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地の位置_住居表示_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地の位置_住居表示_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地の位置_住居表示_都道府県.FormattingEnabled = True
        Me.ComboBox_敷地の位置_住居表示_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地の位置_住居表示_都道府県.Location = New System.Drawing.Point(211, 47)
        Me.ComboBox_敷地の位置_住居表示_都道府県.Name = "ComboBox_敷地の位置_住居表示_都道府県"
        Me.ComboBox_敷地の位置_住居表示_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_敷地の位置_住居表示_都道府県.TabIndex = 3
        Me.ComboBox_敷地の位置_住居表示_都道府県.Tag = ""
        '
        'Label_敷地の位置_住居表示_番地
        '
        Me.Label_敷地の位置_住居表示_番地.AutoSize = True
        Me.Label_敷地の位置_住居表示_番地.Location = New System.Drawing.Point(44, 100)
        Me.Label_敷地の位置_住居表示_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_番地.Name = "Label_敷地の位置_住居表示_番地"
        Me.Label_敷地の位置_住居表示_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_敷地の位置_住居表示_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_番地.TabIndex = 10
        Me.Label_敷地の位置_住居表示_番地.Tag = ""
        Me.Label_敷地の位置_住居表示_番地.Text = "番地"
        Me.Label_敷地の位置_住居表示_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_住居表示_区町村
        '
        Me.Label_敷地の位置_住居表示_区町村.AutoSize = True
        Me.Label_敷地の位置_住居表示_区町村.Location = New System.Drawing.Point(44, 75)
        Me.Label_敷地の位置_住居表示_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_区町村.Name = "Label_敷地の位置_住居表示_区町村"
        Me.Label_敷地の位置_住居表示_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_住居表示_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_区町村.TabIndex = 8
        Me.Label_敷地の位置_住居表示_区町村.Tag = ""
        Me.Label_敷地の位置_住居表示_区町村.Text = "区町村"
        Me.Label_敷地の位置_住居表示_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_敷地の位置_住居表示_住所検索
        '
        Me.Button_敷地の位置_住居表示_住所検索.Location = New System.Drawing.Point(315, 21)
        Me.Button_敷地の位置_住居表示_住所検索.Name = "Button_敷地の位置_住居表示_住所検索"
        Me.Button_敷地の位置_住居表示_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_敷地の位置_住居表示_住所検索.TabIndex = 1
        Me.Button_敷地の位置_住居表示_住所検索.Tag = ""
        Me.Button_敷地の位置_住居表示_住所検索.Text = "住所検索"
        Me.Button_敷地の位置_住居表示_住所検索.UseVisualStyleBackColor = True
        '
        'Label_敷地の位置_住居表示
        '
        Me.Label_敷地の位置_住居表示.AutoSize = True
        Me.Label_敷地の位置_住居表示.Location = New System.Drawing.Point(2, 7)
        Me.Label_敷地の位置_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示.Name = "Label_敷地の位置_住居表示"
        Me.Label_敷地の位置_住居表示.Size = New System.Drawing.Size(68, 12)
        Me.Label_敷地の位置_住居表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示.TabIndex = 0
        Me.Label_敷地の位置_住居表示.Tag = ""
        Me.Label_敷地の位置_住居表示.Text = "ﾛ．住居表示"
        Me.Label_敷地の位置_住居表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_住居表示_都道府県
        '
        Me.Label_敷地の位置_住居表示_都道府県.AutoSize = True
        Me.Label_敷地の位置_住居表示_都道府県.Location = New System.Drawing.Point(44, 50)
        Me.Label_敷地の位置_住居表示_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_都道府県.Name = "Label_敷地の位置_住居表示_都道府県"
        Me.Label_敷地の位置_住居表示_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_住居表示_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_都道府県.TabIndex = 4
        Me.Label_敷地の位置_住居表示_都道府県.Tag = ""
        Me.Label_敷地の位置_住居表示_都道府県.Text = "都道府県"
        Me.Label_敷地の位置_住居表示_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_住居表示_郵便番号
        '
        Me.Label_敷地の位置_住居表示_郵便番号.AutoSize = True
        Me.Label_敷地の位置_住居表示_郵便番号.Location = New System.Drawing.Point(44, 26)
        Me.Label_敷地の位置_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_郵便番号.Name = "Label_敷地の位置_住居表示_郵便番号"
        Me.Label_敷地の位置_住居表示_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_住居表示_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_郵便番号.TabIndex = 1
        Me.Label_敷地の位置_住居表示_郵便番号.Tag = ""
        Me.Label_敷地の位置_住居表示_郵便番号.Text = "郵便番号"
        Me.Label_敷地の位置_住居表示_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物または工作物
        '
        Me.Label_設置する建築物または工作物.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_設置する建築物または工作物.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_設置する建築物または工作物.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設置する建築物または工作物.ForeColor = System.Drawing.Color.White
        Me.Label_設置する建築物または工作物.Location = New System.Drawing.Point(13, 1341)
        Me.Label_設置する建築物または工作物.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_設置する建築物または工作物.Name = "Label_設置する建築物または工作物"
        Me.Label_設置する建築物または工作物.Size = New System.Drawing.Size(717, 25)
        Me.Label_設置する建築物または工作物.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設置する建築物または工作物.TabIndex = 82
        Me.Label_設置する建築物または工作物.Text = "　5．設置する建築物又は工作物"
        Me.Label_設置する建築物または工作物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設置する建築物又は工作物
        '
        Me.TableLayoutPanel_設置する建築物又は工作物.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設置する建築物又は工作物.ColumnCount = 3
        Me.TableLayoutPanel_設置する建築物又は工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 504.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.Controls.Add(Me.Panel_所在地, 0, 1)
        Me.TableLayoutPanel_設置する建築物又は工作物.Controls.Add(Me.Panel_設置する建築物又は工作物_郵便番号, 0, 0)
        Me.TableLayoutPanel_設置する建築物又は工作物.Controls.Add(Me.Panel_設置する建築物または工作物_名称のフリガナ, 0, 4)
        Me.TableLayoutPanel_設置する建築物又は工作物.Controls.Add(Me.Panel_設置する建築物または工作物_名称, 0, 5)
        Me.TableLayoutPanel_設置する建築物又は工作物.Location = New System.Drawing.Point(16, 1376)
        Me.TableLayoutPanel_設置する建築物又は工作物.Margin = New System.Windows.Forms.Padding(6, 0, 3, 23)
        Me.TableLayoutPanel_設置する建築物又は工作物.Name = "TableLayoutPanel_設置する建築物又は工作物"
        Me.TableLayoutPanel_設置する建築物又は工作物.RowCount = 6
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物又は工作物.Size = New System.Drawing.Size(705, 175)
        Me.TableLayoutPanel_設置する建築物又は工作物.TabIndex = 5
        '
        'Panel_所在地
        '
        Me.TableLayoutPanel_設置する建築物又は工作物.SetColumnSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物又は工作物_所在地_市区郡)
        Me.Panel_所在地.Controls.Add(Me.ComboBox_設置する建築物又は工作物_所在地_都道府県)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物又は工作物_市区郡)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物又は工作物_所在地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物又は工作物_都道府県)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物又は工作物_所在地_区町村)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物又は工作物_所在地_番地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物又は工作物_番地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物又は工作物_区町村)
        Me.Panel_所在地.Location = New System.Drawing.Point(1, 26)
        Me.Panel_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_所在地.Name = "Panel_所在地"
        Me.TableLayoutPanel_設置する建築物又は工作物.SetRowSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Size = New System.Drawing.Size(703, 98)
        Me.Panel_所在地.TabIndex = 1
        Me.Panel_所在地.Tag = ""
        '
        'TextBox_設置する建築物又は工作物_所在地_市区郡
        '
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Location = New System.Drawing.Point(388, 25)
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.MaxLength = 16
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Name = "TextBox_設置する建築物又は工作物_所在地_市区郡"
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Size = New System.Drawing.Size(312, 19)
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.TabIndex = 1
        Me.TextBox_設置する建築物又は工作物_所在地_市区郡.Tag = ""
        '
        'ComboBox_設置する建築物又は工作物_所在地_都道府県
        '
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Location = New System.Drawing.Point(211, 25)
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Name = "ComboBox_設置する建築物又は工作物_所在地_都道府県"
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.TabIndex = 0
        Me.ComboBox_設置する建築物又は工作物_所在地_都道府県.Tag = ""
        '
        'Label_設置する建築物又は工作物_市区郡
        '
        Me.Label_設置する建築物又は工作物_市区郡.AutoSize = True
        Me.Label_設置する建築物又は工作物_市区郡.Location = New System.Drawing.Point(333, 28)
        Me.Label_設置する建築物又は工作物_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_市区郡.Name = "Label_設置する建築物又は工作物_市区郡"
        Me.Label_設置する建築物又は工作物_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物又は工作物_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_市区郡.TabIndex = 0
        Me.Label_設置する建築物又は工作物_市区郡.Tag = ""
        Me.Label_設置する建築物又は工作物_市区郡.Text = "市区郡"
        Me.Label_設置する建築物又は工作物_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物又は工作物_所在地
        '
        Me.Label_設置する建築物又は工作物_所在地.AutoSize = True
        Me.Label_設置する建築物又は工作物_所在地.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物又は工作物_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_所在地.Name = "Label_設置する建築物又は工作物_所在地"
        Me.Label_設置する建築物又は工作物_所在地.Size = New System.Drawing.Size(56, 12)
        Me.Label_設置する建築物又は工作物_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_所在地.TabIndex = 0
        Me.Label_設置する建築物又は工作物_所在地.Tag = ""
        Me.Label_設置する建築物又は工作物_所在地.Text = "ｲ．所在地"
        Me.Label_設置する建築物又は工作物_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物又は工作物_都道府県
        '
        Me.Label_設置する建築物又は工作物_都道府県.AutoSize = True
        Me.Label_設置する建築物又は工作物_都道府県.Location = New System.Drawing.Point(40, 28)
        Me.Label_設置する建築物又は工作物_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_都道府県.Name = "Label_設置する建築物又は工作物_都道府県"
        Me.Label_設置する建築物又は工作物_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物又は工作物_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_都道府県.TabIndex = 0
        Me.Label_設置する建築物又は工作物_都道府県.Tag = ""
        Me.Label_設置する建築物又は工作物_都道府県.Text = "都道府県"
        Me.Label_設置する建築物又は工作物_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物又は工作物_所在地_区町村
        '
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.Location = New System.Drawing.Point(211, 50)
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.MaxLength = 40
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.Name = "TextBox_設置する建築物又は工作物_所在地_区町村"
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.TabIndex = 2
        Me.TextBox_設置する建築物又は工作物_所在地_区町村.Tag = ""
        '
        'TextBox_設置する建築物又は工作物_所在地_番地
        '
        Me.TextBox_設置する建築物又は工作物_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物又は工作物_所在地_番地.Location = New System.Drawing.Point(211, 75)
        Me.TextBox_設置する建築物又は工作物_所在地_番地.MaxLength = 100
        Me.TextBox_設置する建築物又は工作物_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_設置する建築物又は工作物_所在地_番地.Name = "TextBox_設置する建築物又は工作物_所在地_番地"
        Me.TextBox_設置する建築物又は工作物_所在地_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_設置する建築物又は工作物_所在地_番地.TabIndex = 3
        Me.TextBox_設置する建築物又は工作物_所在地_番地.Tag = ""
        '
        'Label_設置する建築物又は工作物_番地
        '
        Me.Label_設置する建築物又は工作物_番地.AutoSize = True
        Me.Label_設置する建築物又は工作物_番地.Location = New System.Drawing.Point(40, 78)
        Me.Label_設置する建築物又は工作物_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_番地.Name = "Label_設置する建築物又は工作物_番地"
        Me.Label_設置する建築物又は工作物_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_設置する建築物又は工作物_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_番地.TabIndex = 0
        Me.Label_設置する建築物又は工作物_番地.Tag = ""
        Me.Label_設置する建築物又は工作物_番地.Text = "番地"
        Me.Label_設置する建築物又は工作物_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物又は工作物_区町村
        '
        Me.Label_設置する建築物又は工作物_区町村.AutoSize = True
        Me.Label_設置する建築物又は工作物_区町村.Location = New System.Drawing.Point(40, 53)
        Me.Label_設置する建築物又は工作物_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_区町村.Name = "Label_設置する建築物又は工作物_区町村"
        Me.Label_設置する建築物又は工作物_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物又は工作物_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_区町村.TabIndex = 0
        Me.Label_設置する建築物又は工作物_区町村.Tag = ""
        Me.Label_設置する建築物又は工作物_区町村.Text = "区町村"
        Me.Label_設置する建築物又は工作物_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_設置する建築物又は工作物_郵便番号
        '
        Me.TableLayoutPanel_設置する建築物又は工作物.SetColumnSpan(Me.Panel_設置する建築物又は工作物_郵便番号, 3)
        Me.Panel_設置する建築物又は工作物_郵便番号.Controls.Add(Me.TextBox_設置する建築物又は工作物_郵便番号)
        Me.Panel_設置する建築物又は工作物_郵便番号.Controls.Add(Me.Label_設置する建築物または工作物_郵便番号)
        Me.Panel_設置する建築物又は工作物_郵便番号.Controls.Add(Me.Button_設置する建築物又は工作物_住所検索)
        Me.Panel_設置する建築物又は工作物_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_設置する建築物又は工作物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物又は工作物_郵便番号.Name = "Panel_設置する建築物又は工作物_郵便番号"
        Me.Panel_設置する建築物又は工作物_郵便番号.Size = New System.Drawing.Size(703, 24)
        Me.Panel_設置する建築物又は工作物_郵便番号.TabIndex = 0
        Me.Panel_設置する建築物又は工作物_郵便番号.Tag = ""
        '
        'TextBox_設置する建築物又は工作物_郵便番号
        '
        Me.TextBox_設置する建築物又は工作物_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_設置する建築物又は工作物_郵便番号.Location = New System.Drawing.Point(211, 3)
        Me.TextBox_設置する建築物又は工作物_郵便番号.Mask = "000-0000"
        Me.TextBox_設置する建築物又は工作物_郵便番号.Name = "TextBox_設置する建築物又は工作物_郵便番号"
        Me.TextBox_設置する建築物又は工作物_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_設置する建築物又は工作物_郵便番号.TabIndex = 0
        Me.TextBox_設置する建築物又は工作物_郵便番号.Tag = ""
        '
        'Label_設置する建築物または工作物_郵便番号
        '
        Me.Label_設置する建築物または工作物_郵便番号.AutoSize = True
        Me.Label_設置する建築物または工作物_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_設置する建築物または工作物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_郵便番号.Name = "Label_設置する建築物または工作物_郵便番号"
        Me.Label_設置する建築物または工作物_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物または工作物_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_郵便番号.TabIndex = 0
        Me.Label_設置する建築物または工作物_郵便番号.Tag = ""
        Me.Label_設置する建築物または工作物_郵便番号.Text = "郵便番号"
        Me.Label_設置する建築物または工作物_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_設置する建築物又は工作物_住所検索
        '
        Me.Button_設置する建築物又は工作物_住所検索.Location = New System.Drawing.Point(313, 1)
        Me.Button_設置する建築物又は工作物_住所検索.Name = "Button_設置する建築物又は工作物_住所検索"
        Me.Button_設置する建築物又は工作物_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_設置する建築物又は工作物_住所検索.TabIndex = 1
        Me.Button_設置する建築物又は工作物_住所検索.Text = "住所検索"
        Me.Button_設置する建築物又は工作物_住所検索.UseVisualStyleBackColor = True
        '
        'Panel_設置する建築物または工作物_名称のフリガナ
        '
        Me.TableLayoutPanel_設置する建築物又は工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_名称のフリガナ, 3)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Controls.Add(Me.Label_設置する建築物又は工作物_名称フリガナ)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Controls.Add(Me.TextBox_設置する建築物又は工作物_名称フリガナ)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Location = New System.Drawing.Point(1, 125)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Name = "Panel_設置する建築物または工作物_名称のフリガナ"
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Size = New System.Drawing.Size(703, 24)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.TabIndex = 2
        '
        'Label_設置する建築物又は工作物_名称フリガナ
        '
        Me.Label_設置する建築物又は工作物_名称フリガナ.AutoSize = True
        Me.Label_設置する建築物又は工作物_名称フリガナ.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物又は工作物_名称フリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_名称フリガナ.Name = "Label_設置する建築物又は工作物_名称フリガナ"
        Me.Label_設置する建築物又は工作物_名称フリガナ.Size = New System.Drawing.Size(89, 12)
        Me.Label_設置する建築物又は工作物_名称フリガナ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_名称フリガナ.TabIndex = 0
        Me.Label_設置する建築物又は工作物_名称フリガナ.Tag = ""
        Me.Label_設置する建築物又は工作物_名称フリガナ.Text = "ﾛ．名称のフリガナ"
        Me.Label_設置する建築物又は工作物_名称フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物又は工作物_名称フリガナ
        '
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.Location = New System.Drawing.Point(211, 2)
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.MaxLength = 100
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.MultiTextWidthB = 0
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.Name = "TextBox_設置する建築物又は工作物_名称フリガナ"
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.TabIndex = 0
        Me.TextBox_設置する建築物又は工作物_名称フリガナ.Tag = ""
        '
        'Panel_設置する建築物または工作物_名称
        '
        Me.TableLayoutPanel_設置する建築物又は工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_名称, 3)
        Me.Panel_設置する建築物または工作物_名称.Controls.Add(Me.Label_設置する建築物又は工作物_名称)
        Me.Panel_設置する建築物または工作物_名称.Controls.Add(Me.TextBox_設置する建築物又は工作物_名称)
        Me.Panel_設置する建築物または工作物_名称.Location = New System.Drawing.Point(1, 150)
        Me.Panel_設置する建築物または工作物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_名称.Name = "Panel_設置する建築物または工作物_名称"
        Me.Panel_設置する建築物または工作物_名称.Size = New System.Drawing.Size(703, 24)
        Me.Panel_設置する建築物または工作物_名称.TabIndex = 3
        '
        'Label_設置する建築物又は工作物_名称
        '
        Me.Label_設置する建築物又は工作物_名称.AutoSize = True
        Me.Label_設置する建築物又は工作物_名称.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物又は工作物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物又は工作物_名称.Name = "Label_設置する建築物又は工作物_名称"
        Me.Label_設置する建築物又は工作物_名称.Size = New System.Drawing.Size(45, 12)
        Me.Label_設置する建築物又は工作物_名称.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物又は工作物_名称.TabIndex = 7
        Me.Label_設置する建築物又は工作物_名称.Tag = ""
        Me.Label_設置する建築物又は工作物_名称.Text = "ﾊ．名称"
        Me.Label_設置する建築物又は工作物_名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物又は工作物_名称
        '
        Me.TextBox_設置する建築物又は工作物_名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物又は工作物_名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物又は工作物_名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物又は工作物_名称.Location = New System.Drawing.Point(211, 3)
        Me.TextBox_設置する建築物又は工作物_名称.MaxLength = 100
        Me.TextBox_設置する建築物又は工作物_名称.MultiTextWidthB = 0
        Me.TextBox_設置する建築物又は工作物_名称.Name = "TextBox_設置する建築物又は工作物_名称"
        Me.TextBox_設置する建築物又は工作物_名称.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_設置する建築物又は工作物_名称.TabIndex = 0
        Me.TextBox_設置する建築物又は工作物_名称.Tag = ""
        '
        'Label_仮使用の用途
        '
        Me.Label_仮使用の用途.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_仮使用の用途.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_仮使用の用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_仮使用の用途.ForeColor = System.Drawing.Color.White
        Me.Label_仮使用の用途.Location = New System.Drawing.Point(13, 1574)
        Me.Label_仮使用の用途.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_仮使用の用途.Name = "Label_仮使用の用途"
        Me.Label_仮使用の用途.Size = New System.Drawing.Size(717, 25)
        Me.Label_仮使用の用途.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_仮使用の用途.TabIndex = 89
        Me.Label_仮使用の用途.Text = "　6．仮使用の用途"
        Me.Label_仮使用の用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_仮使用の用途選択
        '
        Me.Button_仮使用の用途選択.Location = New System.Drawing.Point(16, 1609)
        Me.Button_仮使用の用途選択.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_仮使用の用途選択.Name = "Button_仮使用の用途選択"
        Me.Button_仮使用の用途選択.Size = New System.Drawing.Size(122, 23)
        Me.Button_仮使用の用途選択.TabIndex = 6
        Me.Button_仮使用の用途選択.Text = "仮使用の用途選択"
        Me.Button_仮使用の用途選択.UseVisualStyleBackColor = True
        '
        'TextBox_仮使用の用途
        '
        Me.TextBox_仮使用の用途.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_仮使用の用途.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_仮使用の用途.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_仮使用の用途.Location = New System.Drawing.Point(16, 1642)
        Me.TextBox_仮使用の用途.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TextBox_仮使用の用途.MaxLength = 100
        Me.TextBox_仮使用の用途.MultiTextWidthB = 0
        Me.TextBox_仮使用の用途.Name = "TextBox_仮使用の用途"
        Me.TextBox_仮使用の用途.Size = New System.Drawing.Size(609, 19)
        Me.TextBox_仮使用の用途.TabIndex = 7
        Me.TextBox_仮使用の用途.Tag = ""
        '
        'Label_工事完了予定年月日
        '
        Me.Label_工事完了予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事完了予定年月日.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事完了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事完了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事完了予定年月日.Location = New System.Drawing.Point(13, 1671)
        Me.Label_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_工事完了予定年月日.Name = "Label_工事完了予定年月日"
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(717, 25)
        Me.Label_工事完了予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 91
        Me.Label_工事完了予定年月日.Text = "　7．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel_工事予定期間, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(13, 1706)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(642, 26)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'Panel_工事予定期間
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel_工事予定期間, 2)
        Me.Panel_工事予定期間.Controls.Add(Me.JapaneseCalendarControl_工事完了予定年月日)
        Me.Panel_工事予定期間.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事予定期間.Location = New System.Drawing.Point(0, 0)
        Me.Panel_工事予定期間.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事予定期間.Name = "Panel_工事予定期間"
        Me.Panel_工事予定期間.Size = New System.Drawing.Size(544, 26)
        Me.Panel_工事予定期間.TabIndex = 3
        Me.Panel_工事予定期間.Tag = ""
        '
        'JapaneseCalendarControl_工事完了予定年月日
        '
        Me.JapaneseCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(3, 3)
        Me.JapaneseCalendarControl_工事完了予定年月日.Name = "JapaneseCalendarControl_工事完了予定年月日"
        Me.JapaneseCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(238, 19)
        Me.JapaneseCalendarControl_工事完了予定年月日.TabIndex = 0
        '
        'Label_仮使用期間
        '
        Me.Label_仮使用期間.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_仮使用期間.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_仮使用期間.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_仮使用期間.ForeColor = System.Drawing.Color.White
        Me.Label_仮使用期間.Location = New System.Drawing.Point(13, 1742)
        Me.Label_仮使用期間.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_仮使用期間.Name = "Label_仮使用期間"
        Me.Label_仮使用期間.Size = New System.Drawing.Size(717, 25)
        Me.Label_仮使用期間.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_仮使用期間.TabIndex = 87
        Me.Label_仮使用期間.Text = "　8．仮使用期間"
        Me.Label_仮使用期間.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_仮使用期間
        '
        Me.TableLayoutPanel_仮使用期間.ColumnCount = 3
        Me.TableLayoutPanel_仮使用期間.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.5!))
        Me.TableLayoutPanel_仮使用期間.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.5!))
        Me.TableLayoutPanel_仮使用期間.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel_仮使用期間.Controls.Add(Me.Label_仮使用期間_Span, 2, 0)
        Me.TableLayoutPanel_仮使用期間.Controls.Add(Me.Panel_仮使用期間, 0, 0)
        Me.TableLayoutPanel_仮使用期間.Location = New System.Drawing.Point(13, 1777)
        Me.TableLayoutPanel_仮使用期間.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_仮使用期間.Name = "TableLayoutPanel_仮使用期間"
        Me.TableLayoutPanel_仮使用期間.RowCount = 1
        Me.TableLayoutPanel_仮使用期間.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_仮使用期間.Size = New System.Drawing.Size(642, 26)
        Me.TableLayoutPanel_仮使用期間.TabIndex = 9
        '
        'Label_仮使用期間_Span
        '
        Me.Label_仮使用期間_Span.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_仮使用期間_Span.Location = New System.Drawing.Point(544, 0)
        Me.Label_仮使用期間_Span.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_仮使用期間_Span.Name = "Label_仮使用期間_Span"
        Me.Label_仮使用期間_Span.Size = New System.Drawing.Size(98, 26)
        Me.Label_仮使用期間_Span.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_仮使用期間_Span.TabIndex = 4
        Me.Label_仮使用期間_Span.Tag = ""
        Me.Label_仮使用期間_Span.Text = "　　年　　月間"
        Me.Label_仮使用期間_Span.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_仮使用期間
        '
        Me.TableLayoutPanel_仮使用期間.SetColumnSpan(Me.Panel_仮使用期間, 2)
        Me.Panel_仮使用期間.Controls.Add(Me.Label_仮使用期間_To)
        Me.Panel_仮使用期間.Controls.Add(Me.JapaneseCalendarControl_仮使用期間_From)
        Me.Panel_仮使用期間.Controls.Add(Me.JapaneseCalendarControl_仮使用期間_To)
        Me.Panel_仮使用期間.Controls.Add(Me.Label_仮使用期間_From)
        Me.Panel_仮使用期間.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_仮使用期間.Location = New System.Drawing.Point(0, 0)
        Me.Panel_仮使用期間.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_仮使用期間.Name = "Panel_仮使用期間"
        Me.Panel_仮使用期間.Size = New System.Drawing.Size(544, 26)
        Me.Panel_仮使用期間.TabIndex = 3
        Me.Panel_仮使用期間.Tag = ""
        '
        'Label_仮使用期間_To
        '
        Me.Label_仮使用期間_To.AutoSize = True
        Me.Label_仮使用期間_To.Location = New System.Drawing.Point(511, 6)
        Me.Label_仮使用期間_To.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_仮使用期間_To.Name = "Label_仮使用期間_To"
        Me.Label_仮使用期間_To.Size = New System.Drawing.Size(24, 12)
        Me.Label_仮使用期間_To.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_仮使用期間_To.TabIndex = 13
        Me.Label_仮使用期間_To.Tag = ""
        Me.Label_仮使用期間_To.Text = "まで"
        Me.Label_仮使用期間_To.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_仮使用期間_From
        '
        Me.JapaneseCalendarControl_仮使用期間_From.Location = New System.Drawing.Point(3, 3)
        Me.JapaneseCalendarControl_仮使用期間_From.Name = "JapaneseCalendarControl_仮使用期間_From"
        Me.JapaneseCalendarControl_仮使用期間_From.Size = New System.Drawing.Size(238, 19)
        Me.JapaneseCalendarControl_仮使用期間_From.TabIndex = 0
        '
        'JapaneseCalendarControl_仮使用期間_To
        '
        Me.JapaneseCalendarControl_仮使用期間_To.Location = New System.Drawing.Point(270, 3)
        Me.JapaneseCalendarControl_仮使用期間_To.Name = "JapaneseCalendarControl_仮使用期間_To"
        Me.JapaneseCalendarControl_仮使用期間_To.Size = New System.Drawing.Size(238, 19)
        Me.JapaneseCalendarControl_仮使用期間_To.TabIndex = 1
        '
        'Label_仮使用期間_From
        '
        Me.Label_仮使用期間_From.AutoSize = True
        Me.Label_仮使用期間_From.Location = New System.Drawing.Point(244, 6)
        Me.Label_仮使用期間_From.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_仮使用期間_From.Name = "Label_仮使用期間_From"
        Me.Label_仮使用期間_From.Size = New System.Drawing.Size(23, 12)
        Me.Label_仮使用期間_From.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_仮使用期間_From.TabIndex = 13
        Me.Label_仮使用期間_From.Tag = ""
        Me.Label_仮使用期間_From.Text = "から"
        Me.Label_仮使用期間_From.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_申請の理由
        '
        Me.Label_申請の理由.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_申請の理由.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_申請の理由.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請の理由.ForeColor = System.Drawing.Color.White
        Me.Label_申請の理由.Location = New System.Drawing.Point(13, 1813)
        Me.Label_申請の理由.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_申請の理由.Name = "Label_申請の理由"
        Me.Label_申請の理由.Size = New System.Drawing.Size(717, 25)
        Me.Label_申請の理由.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請の理由.TabIndex = 0
        Me.Label_申請の理由.Text = "　9．申請の理由"
        Me.Label_申請の理由.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_申請の理由
        '
        Me.TextBox_申請の理由.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請の理由.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申請の理由.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_申請の理由.Location = New System.Drawing.Point(16, 1848)
        Me.TextBox_申請の理由.Margin = New System.Windows.Forms.Padding(6, 0, 3, 3)
        Me.TextBox_申請の理由.MaxLength = 0
        Me.TextBox_申請の理由.Multiline = True
        Me.TextBox_申請の理由.MultiTextWidthB = 100
        Me.TextBox_申請の理由.Name = "TextBox_申請の理由"
        Me.TextBox_申請の理由.Size = New System.Drawing.Size(612, 69)
        Me.TextBox_申請の理由.TabIndex = 10
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 1942)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(717, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　10．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 1977)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 3)
        Me.TextBox_備考.MaxLength = 0
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_備考.TabIndex = 11
        '
        'TabPage_他の建築主_設置者又は築造主
        '
        Me.TabPage_他の建築主_設置者又は築造主.Controls.Add(Me.入力フォーム_他の建築主)
        Me.TabPage_他の建築主_設置者又は築造主.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の建築主_設置者又は築造主.Name = "TabPage_他の建築主_設置者又は築造主"
        Me.TabPage_他の建築主_設置者又は築造主.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の建築主_設置者又は築造主.TabIndex = 1
        Me.TabPage_他の建築主_設置者又は築造主.Text = "他の建築主、設置者又は築造主"
        Me.TabPage_他の建築主_設置者又は築造主.UseVisualStyleBackColor = True
        '
        '入力フォーム_他の建築主
        '
        Me.入力フォーム_他の建築主.BackColor = System.Drawing.SystemColors.Control
        Me.入力フォーム_他の建築主.ClearVisible = True
        Me.入力フォーム_他の建築主.CurrentIndex = 0
        Me.入力フォーム_他の建築主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の建築主.EndNumber = 99
        Me.入力フォーム_他の建築主.FormName = "他の建築主、設置者又は築造主"
        Me.入力フォーム_他の建築主.IndexCount = 10
        Me.入力フォーム_他の建築主.IndexSize = 10
        Me.入力フォーム_他の建築主.InputInfo = False
        Me.入力フォーム_他の建築主.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の建築主.Name = "入力フォーム_他の建築主"
        Me.入力フォーム_他の建築主.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の建築主.StartNumber = 2
        Me.入力フォーム_他の建築主.TabIndex = 0
        Me.入力フォーム_他の建築主.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_他の建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主_設置者又は築造主
        '
        'Label_備考_説明
        '
        Me.Label_備考_説明.AutoSize = True
        Me.Label_備考_説明.Location = New System.Drawing.Point(13, 2026)
        Me.Label_備考_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 30)
        Me.Label_備考_説明.Name = "Label_備考_説明"
        Me.Label_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_備考_説明.TabIndex = 0
        Me.Label_備考_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_申請の理由_説明
        '
        Me.Label_申請の理由_説明.AutoSize = True
        Me.Label_申請の理由_説明.Location = New System.Drawing.Point(13, 1920)
        Me.Label_申請の理由_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_申請の理由_説明.Name = "Label_申請の理由_説明"
        Me.Label_申請の理由_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_申請の理由_説明.TabIndex = 0
        Me.Label_申請の理由_説明.Text = "※ 最大5行、全角250文字まで。超過した入力は印刷されないことがあります。"
        '
        '申請書作成画面_仮使用認定申請書_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl_仮使用認定申請書_第二面)
        Me.Name = "申請書作成画面_仮使用認定申請書_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_仮使用認定申請書_第二面.ResumeLayout(False)
        Me.TabPage_建築主_設置者又は築造主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.PerformLayout()
        Me.FlowLayoutPanel_建築確認.ResumeLayout(False)
        Me.Panel_建築確認_検査機関.ResumeLayout(False)
        Me.Panel_建築確認_検査機関.PerformLayout()
        Me.TableLayoutPanel_計画変更.ResumeLayout(False)
        Me.Panel_確認済証交付者.ResumeLayout(False)
        Me.Panel_確認済証交付者.PerformLayout()
        Me.Panel_Base確認済証番号.ResumeLayout(False)
        Me.Panel_Base確認済証番号.PerformLayout()
        Me.Panel_確認済証番号.ResumeLayout(False)
        Me.Panel_確認済証番号.PerformLayout()
        Me.Panel_確認済証交付年月日.ResumeLayout(False)
        Me.Panel_確認済証交付年月日.PerformLayout()
        Me.TableLayoutPanel_敷地の位置.ResumeLayout(False)
        Me.Panel_敷地の位置_地名地番.ResumeLayout(False)
        Me.Panel_敷地の位置_地名地番.PerformLayout()
        Me.Panel_敷地の位置_住居表示.ResumeLayout(False)
        Me.Panel_敷地の位置_住居表示.PerformLayout()
        Me.TableLayoutPanel_設置する建築物又は工作物.ResumeLayout(False)
        Me.Panel_所在地.ResumeLayout(False)
        Me.Panel_所在地.PerformLayout()
        Me.Panel_設置する建築物又は工作物_郵便番号.ResumeLayout(False)
        Me.Panel_設置する建築物又は工作物_郵便番号.PerformLayout()
        Me.Panel_設置する建築物または工作物_名称のフリガナ.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.PerformLayout()
        Me.Panel_設置する建築物または工作物_名称.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_名称.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel_工事予定期間.ResumeLayout(False)
        Me.TableLayoutPanel_仮使用期間.ResumeLayout(False)
        Me.Panel_仮使用期間.ResumeLayout(False)
        Me.Panel_仮使用期間.PerformLayout()
        Me.TabPage_他の建築主_設置者又は築造主.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
