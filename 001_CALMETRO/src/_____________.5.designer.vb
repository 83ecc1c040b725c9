Partial Class 申請書データ読込ダイアログ
    Inherits CALMETRO.MasterDialog

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label_申請書区分 = New CALMETRO.NormalLabel()
        Me.Label_区分_表示 = New CALMETRO.NormalLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_他物件選択 = New System.Windows.Forms.TabPage()
        Me.SearchDataGridView = New CALMETRO.NormalDataGridView()
        Me.物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.最終更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerchButton = New CALMETRO.NormalButton()
        Me.TextBox_市区郡 = New CALMETRO.NormalTextBox()
        Me.HousingLabel = New CALMETRO.NormalLabel()
        Me.Address2Label = New CALMETRO.NormalLabel()
        Me.TextBox_物件名 = New CALMETRO.NormalTextBox()
        Me.Address1Label = New CALMETRO.NormalLabel()
        Me.ConstructionLabel = New CALMETRO.NormalLabel()
        Me.ComboBox_都道府県 = New CALMETRO.NormalComboBox()
        Me.TextBox_建築主名 = New CALMETRO.NormalTextBox()
        Me.AddressLabel = New CALMETRO.NormalLabel()
        Me.RepresentationNormalLabel = New CALMETRO.NormalLabel()
        Me.TextBox_設計者名 = New CALMETRO.NormalTextBox()
        Me.TextBox_代理者名 = New CALMETRO.NormalTextBox()
        Me.DesignLabel = New CALMETRO.NormalLabel()
        Me.TabPage_省エネ計画書物件選択 = New System.Windows.Forms.TabPage()
        Me.Label_省エネ計画書物件選択_説明 = New CALMETRO.NormalLabel()
        Me.SearchEnergySavingDataGridView = New CALMETRO.NormalDataGridView()
        Me.省エネ物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.省エネ建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.省エネ地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.省エネ選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.省エネ更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.省エネ物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchEnergySavingButton = New CALMETRO.NormalButton()
        Me.TextBox_省エネ市区郡 = New CALMETRO.NormalTextBox()
        Me.NormalLabel1 = New CALMETRO.NormalLabel()
        Me.NormalLabel2 = New CALMETRO.NormalLabel()
        Me.TextBox_省エネ物件名 = New CALMETRO.NormalTextBox()
        Me.NormalLabel3 = New CALMETRO.NormalLabel()
        Me.NormalLabel4 = New CALMETRO.NormalLabel()
        Me.ComboBox_省エネ都道府県 = New CALMETRO.NormalComboBox()
        Me.TextBox_省エネ建築主名 = New CALMETRO.NormalTextBox()
        Me.NormalLabel5 = New CALMETRO.NormalLabel()
        Me.NormalLabel6 = New CALMETRO.NormalLabel()
        Me.TextBox_省エネ設計者名 = New CALMETRO.NormalTextBox()
        Me.TextBox_省エネ代理者名 = New CALMETRO.NormalTextBox()
        Me.NormalLabel7 = New CALMETRO.NormalLabel()
        Me.TabPage_申請ファイル読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_申請ファイル読込 = New CALMETRO.NormalButton()
        Me.TextBox_申請ファイル読込 = New CALMETRO.NormalTextBox()
        Me.FileOpenButton_申請ファイル読込 = New CALMETRO.FileOpenButton()
        Me.Label_申請ファイル読込 = New CALMETRO.NormalLabel()
        Me.TabPage_エクスポートファイル読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_エクスポートファイル読込 = New CALMETRO.NormalButton()
        Me.TextBox_エクスポートファイル読込 = New CALMETRO.NormalTextBox()
        Me.FileOpenButton_エクスポートファイル読込 = New CALMETRO.FileOpenButton()
        Me.Label_エクスポートファイル読込 = New CALMETRO.NormalLabel()
        Me.TabPage_申プロデータ読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_申プロデータ読込 = New CALMETRO.NormalButton()
        Me.TextBox_申プロデータ読込 = New CALMETRO.NormalTextBox()
        Me.FileOpenButton_申プロデータ読込 = New CALMETRO.FileOpenButton()
        Me.Label_申プロデータ読込 = New CALMETRO.NormalLabel()
        Me.TabPage_性能評価物件読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_性能評価申請ファイル = New CALMETRO.NormalButton()
        Me.FileOpenButton_性能評価申請ファイル = New CALMETRO.FileOpenButton()
        Me.TextBox_性能評価申請ファイル = New CALMETRO.NormalTextBox()
        Me.Label_性能評価申請ファイル = New CALMETRO.NormalLabel()
        Me.TabPage_EXCEL読込 = New System.Windows.Forms.TabPage()
        Me.TakingButton_EXCEL読込 = New CALMETRO.NormalButton()
        Me.TextBox_EXCEL読込 = New CALMETRO.NormalTextBox()
        Me.FileOpenButton_EXCEL読込 = New CALMETRO.FileOpenButton()
        Me.Label_EXCEL読込 = New CALMETRO.NormalLabel()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.Label_申請書_表示 = New CALMETRO.NormalLabel()
        Me.Label_申請書種別 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_区分_種別表示 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl.SuspendLayout()
        Me.TabPage_他物件選択.SuspendLayout()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_省エネ計画書物件選択.SuspendLayout()
        CType(Me.SearchEnergySavingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_申請ファイル読込.SuspendLayout()
        Me.TabPage_エクスポートファイル読込.SuspendLayout()
        Me.TabPage_申プロデータ読込.SuspendLayout()
        Me.TabPage_性能評価物件読込.SuspendLayout()
        Me.TabPage_EXCEL読込.SuspendLayout()
        Me.TableLayoutPanel_区分_種別表示.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_申請書区分
        '
        Me.Label_申請書区分.AutoSize = True
        Me.Label_申請書区分.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_申請書区分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_申請書区分.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請書区分.ForeColor = System.Drawing.Color.White
        Me.Label_申請書区分.Location = New System.Drawing.Point(0, 0)
        Me.Label_申請書区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書区分.Name = "Label_申請書区分"
        Me.Label_申請書区分.Size = New System.Drawing.Size(70, 23)
        Me.Label_申請書区分.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請書区分.TabIndex = 0
        Me.Label_申請書区分.Text = "  区分"
        Me.Label_申請書区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_区分_表示
        '
        Me.Label_区分_表示.AutoSize = True
        Me.Label_区分_表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_区分_表示.Location = New System.Drawing.Point(70, 0)
        Me.Label_区分_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_区分_表示.Name = "Label_区分_表示"
        Me.Label_区分_表示.Size = New System.Drawing.Size(530, 23)
        Me.Label_区分_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_区分_表示.TabIndex = 1
        Me.Label_区分_表示.Text = "区分の表示"
        Me.Label_区分_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_他物件選択)
        Me.TabControl.Controls.Add(Me.TabPage_省エネ計画書物件選択)
        Me.TabControl.Controls.Add(Me.TabPage_申請ファイル読込)
        Me.TabControl.Controls.Add(Me.TabPage_エクスポートファイル読込)
        Me.TabControl.Controls.Add(Me.TabPage_申プロデータ読込)
        Me.TabControl.Controls.Add(Me.TabPage_性能評価物件読込)
        Me.TabControl.Controls.Add(Me.TabPage_EXCEL読込)
        Me.TabControl.Location = New System.Drawing.Point(12, 63)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(615, 400)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_他物件選択
        '
        Me.TabPage_他物件選択.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_他物件選択.Controls.Add(Me.SearchDataGridView)
        Me.TabPage_他物件選択.Controls.Add(Me.SerchButton)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_市区郡)
        Me.TabPage_他物件選択.Controls.Add(Me.HousingLabel)
        Me.TabPage_他物件選択.Controls.Add(Me.Address2Label)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_物件名)
        Me.TabPage_他物件選択.Controls.Add(Me.Address1Label)
        Me.TabPage_他物件選択.Controls.Add(Me.ConstructionLabel)
        Me.TabPage_他物件選択.Controls.Add(Me.ComboBox_都道府県)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_建築主名)
        Me.TabPage_他物件選択.Controls.Add(Me.AddressLabel)
        Me.TabPage_他物件選択.Controls.Add(Me.RepresentationNormalLabel)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_設計者名)
        Me.TabPage_他物件選択.Controls.Add(Me.TextBox_代理者名)
        Me.TabPage_他物件選択.Controls.Add(Me.DesignLabel)
        Me.TabPage_他物件選択.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_他物件選択.Name = "TabPage_他物件選択"
        Me.TabPage_他物件選択.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_他物件選択.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_他物件選択.TabIndex = 0
        Me.TabPage_他物件選択.Text = "他物件選択"
        Me.TabPage_他物件選択.UseVisualStyleBackColor = True
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = False
        Me.SearchDataGridView.AllowUserToDeleteRows = False
        Me.SearchDataGridView.AllowUserToResizeRows = False
        Me.SearchDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件名, Me.建築主名, Me.地名地番, Me.選択, Me.最終更新日, Me.物件ID, Me.申請書ID})
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(16, 170)
        Me.SearchDataGridView.MultiSelect = False
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = True
        Me.SearchDataGridView.RowHeadersVisible = False
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(575, 190)
        Me.SearchDataGridView.TabIndex = 7
        '
        '物件名
        '
        Me.物件名.DataPropertyName = "物件名"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.物件名.DefaultCellStyle = DataGridViewCellStyle2
        Me.物件名.HeaderText = "物件名"
        Me.物件名.Name = "物件名"
        Me.物件名.ReadOnly = True
        Me.物件名.Width = 220
        '
        '建築主名
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.建築主名.DefaultCellStyle = DataGridViewCellStyle8
        Me.建築主名.HeaderText = "建築主名"
        Me.建築主名.Name = "建築主名"
        Me.建築主名.ReadOnly = True
        Me.建築主名.Width = 130
        '
        '地名地番
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.地名地番.DefaultCellStyle = DataGridViewCellStyle9
        Me.地名地番.HeaderText = "地名地番"
        Me.地名地番.Name = "地名地番"
        Me.地名地番.ReadOnly = True
        Me.地名地番.Width = 150
        '
        '選択
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.選択.DefaultCellStyle = DataGridViewCellStyle10
        Me.選択.HeaderText = ""
        Me.選択.Name = "選択"
        Me.選択.ReadOnly = True
        Me.選択.Text = "選択"
        Me.選択.Width = 50
        '
        '最終更新日
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.最終更新日.DefaultCellStyle = DataGridViewCellStyle11
        Me.最終更新日.HeaderText = "最終更新日"
        Me.最終更新日.Name = "最終更新日"
        Me.最終更新日.ReadOnly = True
        Me.最終更新日.Visible = False
        '
        '物件ID
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.物件ID.DefaultCellStyle = DataGridViewCellStyle3
        Me.物件ID.HeaderText = "物件ID"
        Me.物件ID.Name = "物件ID"
        Me.物件ID.ReadOnly = True
        Me.物件ID.Visible = False
        '
        '申請書ID
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.申請書ID.DefaultCellStyle = DataGridViewCellStyle4
        Me.申請書ID.HeaderText = "申請書ID"
        Me.申請書ID.Name = "申請書ID"
        Me.申請書ID.ReadOnly = True
        Me.申請書ID.Visible = False
        '
        'SerchButton
        '
        Me.SerchButton.Location = New System.Drawing.Point(418, 136)
        Me.SerchButton.Name = "SerchButton"
        Me.SerchButton.Size = New System.Drawing.Size(75, 23)
        Me.SerchButton.TabIndex = 6
        Me.SerchButton.Text = "検索"
        Me.SerchButton.UseVisualStyleBackColor = True
        '
        'TextBox_市区郡
        '
        Me.TextBox_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_市区郡.Location = New System.Drawing.Point(188, 139)
        Me.TextBox_市区郡.MultiTextWidthB = 0
        Me.TextBox_市区郡.Name = "TextBox_市区郡"
        Me.TextBox_市区郡.Size = New System.Drawing.Size(213, 19)
        Me.TextBox_市区郡.TabIndex = 5
        '
        'HousingLabel
        '
        Me.HousingLabel.AutoSize = True
        Me.HousingLabel.Location = New System.Drawing.Point(18, 17)
        Me.HousingLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.HousingLabel.Name = "HousingLabel"
        Me.HousingLabel.Size = New System.Drawing.Size(41, 12)
        Me.HousingLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.HousingLabel.TabIndex = 0
        Me.HousingLabel.Text = "物件名"
        '
        'Address2Label
        '
        Me.Address2Label.AutoSize = True
        Me.Address2Label.Location = New System.Drawing.Point(108, 142)
        Me.Address2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Address2Label.Name = "Address2Label"
        Me.Address2Label.Size = New System.Drawing.Size(41, 12)
        Me.Address2Label.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Address2Label.TabIndex = 11
        Me.Address2Label.Text = "市区郡"
        '
        'TextBox_物件名
        '
        Me.TextBox_物件名.BackColor = System.Drawing.Color.White
        Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件名.Location = New System.Drawing.Point(106, 14)
        Me.TextBox_物件名.MultiTextWidthB = 0
        Me.TextBox_物件名.Name = "TextBox_物件名"
        Me.TextBox_物件名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_物件名.TabIndex = 0
        '
        'Address1Label
        '
        Me.Address1Label.AutoSize = True
        Me.Address1Label.Location = New System.Drawing.Point(108, 117)
        Me.Address1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Address1Label.Name = "Address1Label"
        Me.Address1Label.Size = New System.Drawing.Size(53, 12)
        Me.Address1Label.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Address1Label.TabIndex = 9
        Me.Address1Label.Text = "都道府県"
        '
        'ConstructionLabel
        '
        Me.ConstructionLabel.AutoSize = True
        Me.ConstructionLabel.Location = New System.Drawing.Point(18, 42)
        Me.ConstructionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ConstructionLabel.Name = "ConstructionLabel"
        Me.ConstructionLabel.Size = New System.Drawing.Size(53, 12)
        Me.ConstructionLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.ConstructionLabel.TabIndex = 2
        Me.ConstructionLabel.Text = "建築主名"
        '
        'ComboBox_都道府県
        '
        Me.ComboBox_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_都道府県.FormattingEnabled = True
        Me.ComboBox_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_都道府県.Location = New System.Drawing.Point(188, 114)
        Me.ComboBox_都道府県.Name = "ComboBox_都道府県"
        Me.ComboBox_都道府県.Size = New System.Drawing.Size(213, 20)
        Me.ComboBox_都道府県.TabIndex = 4
        '
        'TextBox_建築主名
        '
        Me.TextBox_建築主名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築主名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築主名.Location = New System.Drawing.Point(106, 39)
        Me.TextBox_建築主名.MultiTextWidthB = 0
        Me.TextBox_建築主名.Name = "TextBox_建築主名"
        Me.TextBox_建築主名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_建築主名.TabIndex = 1
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(18, 117)
        Me.AddressLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(29, 12)
        Me.AddressLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.AddressLabel.TabIndex = 8
        Me.AddressLabel.Text = "住所"
        '
        'RepresentationNormalLabel
        '
        Me.RepresentationNormalLabel.AccessibleDescription = "Representation"
        Me.RepresentationNormalLabel.AutoSize = True
        Me.RepresentationNormalLabel.Location = New System.Drawing.Point(18, 67)
        Me.RepresentationNormalLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.RepresentationNormalLabel.Name = "RepresentationNormalLabel"
        Me.RepresentationNormalLabel.Size = New System.Drawing.Size(53, 12)
        Me.RepresentationNormalLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.RepresentationNormalLabel.TabIndex = 4
        Me.RepresentationNormalLabel.Text = "代理者名"
        Me.RepresentationNormalLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_設計者名
        '
        Me.TextBox_設計者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者名.Location = New System.Drawing.Point(106, 89)
        Me.TextBox_設計者名.MultiTextWidthB = 0
        Me.TextBox_設計者名.Name = "TextBox_設計者名"
        Me.TextBox_設計者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_設計者名.TabIndex = 3
        '
        'TextBox_代理者名
        '
        Me.TextBox_代理者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_代理者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_代理者名.Location = New System.Drawing.Point(106, 64)
        Me.TextBox_代理者名.MultiTextWidthB = 0
        Me.TextBox_代理者名.Name = "TextBox_代理者名"
        Me.TextBox_代理者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_代理者名.TabIndex = 2
        '
        'DesignLabel
        '
        Me.DesignLabel.AutoSize = True
        Me.DesignLabel.Location = New System.Drawing.Point(18, 92)
        Me.DesignLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.DesignLabel.Name = "DesignLabel"
        Me.DesignLabel.Size = New System.Drawing.Size(53, 12)
        Me.DesignLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.DesignLabel.TabIndex = 6
        Me.DesignLabel.Text = "設計者名"
        '
        'TabPage_省エネ計画書物件選択
        '
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.Label_省エネ計画書物件選択_説明)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.SearchEnergySavingDataGridView)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.SearchEnergySavingButton)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.TextBox_省エネ市区郡)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel1)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel2)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.TextBox_省エネ物件名)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel3)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel4)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.ComboBox_省エネ都道府県)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.TextBox_省エネ建築主名)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel5)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel6)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.TextBox_省エネ設計者名)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.TextBox_省エネ代理者名)
        Me.TabPage_省エネ計画書物件選択.Controls.Add(Me.NormalLabel7)
        Me.TabPage_省エネ計画書物件選択.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_省エネ計画書物件選択.Name = "TabPage_省エネ計画書物件選択"
        Me.TabPage_省エネ計画書物件選択.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_省エネ計画書物件選択.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_省エネ計画書物件選択.TabIndex = 5
        Me.TabPage_省エネ計画書物件選択.Text = "省エネ計画書物件選択"
        Me.TabPage_省エネ計画書物件選択.UseVisualStyleBackColor = True
        '
        'Label_省エネ計画書物件選択_説明
        '
        Me.Label_省エネ計画書物件選択_説明.AutoSize = True
        Me.Label_省エネ計画書物件選択_説明.Location = New System.Drawing.Point(18, 13)
        Me.Label_省エネ計画書物件選択_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_省エネ計画書物件選択_説明.Name = "Label_省エネ計画書物件選択_説明"
        Me.Label_省エネ計画書物件選択_説明.Size = New System.Drawing.Size(418, 12)
        Me.Label_省エネ計画書物件選択_説明.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_省エネ計画書物件選択_説明.TabIndex = 27
        Me.Label_省エネ計画書物件選択_説明.Text = "お使いのPC内に保存されている省エネ計画書作成ツールの物件データを読み込みます。"
        '
        'SearchEnergySavingDataGridView
        '
        Me.SearchEnergySavingDataGridView.AllowUserToAddRows = False
        Me.SearchEnergySavingDataGridView.AllowUserToDeleteRows = False
        Me.SearchEnergySavingDataGridView.AllowUserToResizeRows = False
        Me.SearchEnergySavingDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchEnergySavingDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.SearchEnergySavingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchEnergySavingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.省エネ物件名, Me.省エネ建築主名, Me.省エネ地名地番, Me.省エネ選択, Me.省エネ更新日, Me.省エネ物件ID})
        Me.SearchEnergySavingDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchEnergySavingDataGridView.Location = New System.Drawing.Point(16, 199)
        Me.SearchEnergySavingDataGridView.MultiSelect = False
        Me.SearchEnergySavingDataGridView.Name = "SearchEnergySavingDataGridView"
        Me.SearchEnergySavingDataGridView.RowHeadersVisible = False
        Me.SearchEnergySavingDataGridView.RowTemplate.Height = 21
        Me.SearchEnergySavingDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchEnergySavingDataGridView.Size = New System.Drawing.Size(575, 165)
        Me.SearchEnergySavingDataGridView.TabIndex = 23
        '
        '省エネ物件名
        '
        Me.省エネ物件名.DataPropertyName = "物件名"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.省エネ物件名.DefaultCellStyle = DataGridViewCellStyle13
        Me.省エネ物件名.HeaderText = "物件名"
        Me.省エネ物件名.Name = "省エネ物件名"
        Me.省エネ物件名.Width = 220
        '
        '省エネ建築主名
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.省エネ建築主名.DefaultCellStyle = DataGridViewCellStyle14
        Me.省エネ建築主名.HeaderText = "建築主名"
        Me.省エネ建築主名.Name = "省エネ建築主名"
        Me.省エネ建築主名.Width = 130
        '
        '省エネ地名地番
        '
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.省エネ地名地番.DefaultCellStyle = DataGridViewCellStyle15
        Me.省エネ地名地番.HeaderText = "地名地番"
        Me.省エネ地名地番.Name = "省エネ地名地番"
        Me.省エネ地名地番.Width = 150
        '
        '省エネ選択
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.省エネ選択.DefaultCellStyle = DataGridViewCellStyle7
        Me.省エネ選択.HeaderText = ""
        Me.省エネ選択.Name = "省エネ選択"
        Me.省エネ選択.Text = "選択"
        Me.省エネ選択.Width = 50
        '
        '省エネ更新日
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.省エネ更新日.DefaultCellStyle = DataGridViewCellStyle5
        Me.省エネ更新日.HeaderText = "最終更新日"
        Me.省エネ更新日.Name = "省エネ更新日"
        Me.省エネ更新日.ReadOnly = True
        Me.省エネ更新日.Visible = False
        '
        '省エネ物件ID
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.省エネ物件ID.DefaultCellStyle = DataGridViewCellStyle6
        Me.省エネ物件ID.HeaderText = "物件ID"
        Me.省エネ物件ID.Name = "省エネ物件ID"
        Me.省エネ物件ID.ReadOnly = True
        Me.省エネ物件ID.Visible = False
        '
        'SearchEnergySavingButton
        '
        Me.SearchEnergySavingButton.Location = New System.Drawing.Point(418, 169)
        Me.SearchEnergySavingButton.Name = "SearchEnergySavingButton"
        Me.SearchEnergySavingButton.Size = New System.Drawing.Size(75, 23)
        Me.SearchEnergySavingButton.TabIndex = 21
        Me.SearchEnergySavingButton.Text = "検索"
        Me.SearchEnergySavingButton.UseVisualStyleBackColor = True
        '
        'TextBox_省エネ市区郡
        '
        Me.TextBox_省エネ市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_省エネ市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_省エネ市区郡.Location = New System.Drawing.Point(188, 171)
        Me.TextBox_省エネ市区郡.MultiTextWidthB = 0
        Me.TextBox_省エネ市区郡.Name = "TextBox_省エネ市区郡"
        Me.TextBox_省エネ市区郡.Size = New System.Drawing.Size(213, 19)
        Me.TextBox_省エネ市区郡.TabIndex = 20
        '
        'NormalLabel1
        '
        Me.NormalLabel1.AutoSize = True
        Me.NormalLabel1.Location = New System.Drawing.Point(18, 41)
        Me.NormalLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel1.Name = "NormalLabel1"
        Me.NormalLabel1.Size = New System.Drawing.Size(41, 12)
        Me.NormalLabel1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel1.TabIndex = 12
        Me.NormalLabel1.Text = "物件名"
        '
        'NormalLabel2
        '
        Me.NormalLabel2.AutoSize = True
        Me.NormalLabel2.Location = New System.Drawing.Point(108, 174)
        Me.NormalLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel2.Name = "NormalLabel2"
        Me.NormalLabel2.Size = New System.Drawing.Size(41, 12)
        Me.NormalLabel2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel2.TabIndex = 26
        Me.NormalLabel2.Text = "市区郡"
        '
        'TextBox_省エネ物件名
        '
        Me.TextBox_省エネ物件名.BackColor = System.Drawing.Color.White
        Me.TextBox_省エネ物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_省エネ物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_省エネ物件名.Location = New System.Drawing.Point(106, 38)
        Me.TextBox_省エネ物件名.MultiTextWidthB = 0
        Me.TextBox_省エネ物件名.Name = "TextBox_省エネ物件名"
        Me.TextBox_省エネ物件名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_省エネ物件名.TabIndex = 13
        '
        'NormalLabel3
        '
        Me.NormalLabel3.AutoSize = True
        Me.NormalLabel3.Location = New System.Drawing.Point(108, 148)
        Me.NormalLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel3.Name = "NormalLabel3"
        Me.NormalLabel3.Size = New System.Drawing.Size(53, 12)
        Me.NormalLabel3.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel3.TabIndex = 25
        Me.NormalLabel3.Text = "都道府県"
        '
        'NormalLabel4
        '
        Me.NormalLabel4.AutoSize = True
        Me.NormalLabel4.Location = New System.Drawing.Point(18, 68)
        Me.NormalLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel4.Name = "NormalLabel4"
        Me.NormalLabel4.Size = New System.Drawing.Size(53, 12)
        Me.NormalLabel4.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel4.TabIndex = 15
        Me.NormalLabel4.Text = "建築主名"
        '
        'ComboBox_省エネ都道府県
        '
        Me.ComboBox_省エネ都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_省エネ都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_省エネ都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_省エネ都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_省エネ都道府県.FormattingEnabled = True
        Me.ComboBox_省エネ都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_省エネ都道府県.Location = New System.Drawing.Point(188, 145)
        Me.ComboBox_省エネ都道府県.Name = "ComboBox_省エネ都道府県"
        Me.ComboBox_省エネ都道府県.Size = New System.Drawing.Size(213, 20)
        Me.ComboBox_省エネ都道府県.TabIndex = 18
        '
        'TextBox_省エネ建築主名
        '
        Me.TextBox_省エネ建築主名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_省エネ建築主名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_省エネ建築主名.Location = New System.Drawing.Point(106, 65)
        Me.TextBox_省エネ建築主名.MultiTextWidthB = 0
        Me.TextBox_省エネ建築主名.Name = "TextBox_省エネ建築主名"
        Me.TextBox_省エネ建築主名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_省エネ建築主名.TabIndex = 14
        '
        'NormalLabel5
        '
        Me.NormalLabel5.AutoSize = True
        Me.NormalLabel5.Location = New System.Drawing.Point(18, 148)
        Me.NormalLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel5.Name = "NormalLabel5"
        Me.NormalLabel5.Size = New System.Drawing.Size(29, 12)
        Me.NormalLabel5.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel5.TabIndex = 24
        Me.NormalLabel5.Text = "住所"
        '
        'NormalLabel6
        '
        Me.NormalLabel6.AccessibleDescription = "Representation"
        Me.NormalLabel6.AutoSize = True
        Me.NormalLabel6.Location = New System.Drawing.Point(18, 95)
        Me.NormalLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel6.Name = "NormalLabel6"
        Me.NormalLabel6.Size = New System.Drawing.Size(53, 12)
        Me.NormalLabel6.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel6.TabIndex = 19
        Me.NormalLabel6.Text = "代理者名"
        Me.NormalLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_省エネ設計者名
        '
        Me.TextBox_省エネ設計者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_省エネ設計者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_省エネ設計者名.Location = New System.Drawing.Point(106, 118)
        Me.TextBox_省エネ設計者名.MultiTextWidthB = 0
        Me.TextBox_省エネ設計者名.Name = "TextBox_省エネ設計者名"
        Me.TextBox_省エネ設計者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_省エネ設計者名.TabIndex = 17
        '
        'TextBox_省エネ代理者名
        '
        Me.TextBox_省エネ代理者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_省エネ代理者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_省エネ代理者名.Location = New System.Drawing.Point(106, 92)
        Me.TextBox_省エネ代理者名.MultiTextWidthB = 0
        Me.TextBox_省エネ代理者名.Name = "TextBox_省エネ代理者名"
        Me.TextBox_省エネ代理者名.Size = New System.Drawing.Size(295, 19)
        Me.TextBox_省エネ代理者名.TabIndex = 16
        '
        'NormalLabel7
        '
        Me.NormalLabel7.AutoSize = True
        Me.NormalLabel7.Location = New System.Drawing.Point(18, 121)
        Me.NormalLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel7.Name = "NormalLabel7"
        Me.NormalLabel7.Size = New System.Drawing.Size(53, 12)
        Me.NormalLabel7.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel7.TabIndex = 22
        Me.NormalLabel7.Text = "設計者名"
        '
        'TabPage_申請ファイル読込
        '
        Me.TabPage_申請ファイル読込.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_申請ファイル読込.Controls.Add(Me.TakingButton_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.TextBox_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.FileOpenButton_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Controls.Add(Me.Label_申請ファイル読込)
        Me.TabPage_申請ファイル読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_申請ファイル読込.Name = "TabPage_申請ファイル読込"
        Me.TabPage_申請ファイル読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_申請ファイル読込.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_申請ファイル読込.TabIndex = 3
        Me.TabPage_申請ファイル読込.Text = "申請ファイル読込"
        Me.TabPage_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'TakingButton_申請ファイル読込
        '
        Me.TakingButton_申請ファイル読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_申請ファイル読込.Name = "TakingButton_申請ファイル読込"
        Me.TakingButton_申請ファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_申請ファイル読込.TabIndex = 2
        Me.TakingButton_申請ファイル読込.Tag = ""
        Me.TakingButton_申請ファイル読込.Text = "取込"
        Me.TakingButton_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'TextBox_申請ファイル読込
        '
        Me.TextBox_申請ファイル読込.BackColor = System.Drawing.Color.White
        Me.TextBox_申請ファイル読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請ファイル読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申請ファイル読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_申請ファイル読込.MultiTextWidthB = 0
        Me.TextBox_申請ファイル読込.Name = "TextBox_申請ファイル読込"
        Me.TextBox_申請ファイル読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_申請ファイル読込.TabIndex = 0
        Me.TextBox_申請ファイル読込.Tag = ""
        '
        'FileOpenButton_申請ファイル読込
        '
        Me.FileOpenButton_申請ファイル読込.Filter = Nothing
        Me.FileOpenButton_申請ファイル読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_申請ファイル読込.Name = "FileOpenButton_申請ファイル読込"
        Me.FileOpenButton_申請ファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_申請ファイル読込.TabIndex = 1
        Me.FileOpenButton_申請ファイル読込.Tag = ""
        Me.FileOpenButton_申請ファイル読込.Text = "参照"
        Me.FileOpenButton_申請ファイル読込.Title = Nothing
        Me.FileOpenButton_申請ファイル読込.UseVisualStyleBackColor = True
        '
        'Label_申請ファイル読込
        '
        Me.Label_申請ファイル読込.AutoSize = True
        Me.Label_申請ファイル読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請ファイル読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_申請ファイル読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請ファイル読込.Name = "Label_申請ファイル読込"
        Me.Label_申請ファイル読込.Size = New System.Drawing.Size(87, 12)
        Me.Label_申請ファイル読込.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請ファイル読込.TabIndex = 0
        Me.Label_申請ファイル読込.Tag = ""
        Me.Label_申請ファイル読込.Text = "申請ファイル読込"
        '
        'TabPage_エクスポートファイル読込
        '
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.TakingButton_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.TextBox_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.FileOpenButton_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Controls.Add(Me.Label_エクスポートファイル読込)
        Me.TabPage_エクスポートファイル読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_エクスポートファイル読込.Name = "TabPage_エクスポートファイル読込"
        Me.TabPage_エクスポートファイル読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_エクスポートファイル読込.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_エクスポートファイル読込.TabIndex = 4
        Me.TabPage_エクスポートファイル読込.Text = "エクスポートファイル読込"
        Me.TabPage_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'TakingButton_エクスポートファイル読込
        '
        Me.TakingButton_エクスポートファイル読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_エクスポートファイル読込.Name = "TakingButton_エクスポートファイル読込"
        Me.TakingButton_エクスポートファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_エクスポートファイル読込.TabIndex = 3
        Me.TakingButton_エクスポートファイル読込.Tag = ""
        Me.TakingButton_エクスポートファイル読込.Text = "取込"
        Me.TakingButton_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'TextBox_エクスポートファイル読込
        '
        Me.TextBox_エクスポートファイル読込.BackColor = System.Drawing.Color.White
        Me.TextBox_エクスポートファイル読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_エクスポートファイル読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_エクスポートファイル読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_エクスポートファイル読込.MultiTextWidthB = 0
        Me.TextBox_エクスポートファイル読込.Name = "TextBox_エクスポートファイル読込"
        Me.TextBox_エクスポートファイル読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_エクスポートファイル読込.TabIndex = 1
        Me.TextBox_エクスポートファイル読込.Tag = ""
        '
        'FileOpenButton_エクスポートファイル読込
        '
        Me.FileOpenButton_エクスポートファイル読込.Filter = Nothing
        Me.FileOpenButton_エクスポートファイル読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_エクスポートファイル読込.Name = "FileOpenButton_エクスポートファイル読込"
        Me.FileOpenButton_エクスポートファイル読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_エクスポートファイル読込.TabIndex = 2
        Me.FileOpenButton_エクスポートファイル読込.Tag = ""
        Me.FileOpenButton_エクスポートファイル読込.Text = "参照"
        Me.FileOpenButton_エクスポートファイル読込.Title = Nothing
        Me.FileOpenButton_エクスポートファイル読込.UseVisualStyleBackColor = True
        '
        'Label_エクスポートファイル読込
        '
        Me.Label_エクスポートファイル読込.AutoSize = True
        Me.Label_エクスポートファイル読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_エクスポートファイル読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_エクスポートファイル読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_エクスポートファイル読込.Name = "Label_エクスポートファイル読込"
        Me.Label_エクスポートファイル読込.Size = New System.Drawing.Size(117, 12)
        Me.Label_エクスポートファイル読込.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_エクスポートファイル読込.TabIndex = 0
        Me.Label_エクスポートファイル読込.Tag = ""
        Me.Label_エクスポートファイル読込.Text = "エクスポートファイル読込"
        '
        'TabPage_申プロデータ読込
        '
        Me.TabPage_申プロデータ読込.Controls.Add(Me.TakingButton_申プロデータ読込)
        Me.TabPage_申プロデータ読込.Controls.Add(Me.TextBox_申プロデータ読込)
        Me.TabPage_申プロデータ読込.Controls.Add(Me.FileOpenButton_申プロデータ読込)
        Me.TabPage_申プロデータ読込.Controls.Add(Me.Label_申プロデータ読込)
        Me.TabPage_申プロデータ読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_申プロデータ読込.Name = "TabPage_申プロデータ読込"
        Me.TabPage_申プロデータ読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_申プロデータ読込.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_申プロデータ読込.TabIndex = 6
        Me.TabPage_申プロデータ読込.Text = "確認申請プログラム（申プロ）データ読込"
        Me.TabPage_申プロデータ読込.UseVisualStyleBackColor = True
        '
        'TakingButton_申プロデータ読込
        '
        Me.TakingButton_申プロデータ読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_申プロデータ読込.Name = "TakingButton_申プロデータ読込"
        Me.TakingButton_申プロデータ読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_申プロデータ読込.TabIndex = 6
        Me.TakingButton_申プロデータ読込.Tag = ""
        Me.TakingButton_申プロデータ読込.Text = "取込"
        Me.TakingButton_申プロデータ読込.UseVisualStyleBackColor = True
        '
        'TextBox_申プロデータ読込
        '
        Me.TextBox_申プロデータ読込.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申プロデータ読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申プロデータ読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申プロデータ読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_申プロデータ読込.MultiTextWidthB = 0
        Me.TextBox_申プロデータ読込.Name = "TextBox_申プロデータ読込"
        Me.TextBox_申プロデータ読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_申プロデータ読込.TabIndex = 4
        Me.TextBox_申プロデータ読込.Tag = ""
        '
        'FileOpenButton_申プロデータ読込
        '
        Me.FileOpenButton_申プロデータ読込.Filter = Nothing
        Me.FileOpenButton_申プロデータ読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_申プロデータ読込.Name = "FileOpenButton_申プロデータ読込"
        Me.FileOpenButton_申プロデータ読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_申プロデータ読込.TabIndex = 5
        Me.FileOpenButton_申プロデータ読込.Tag = ""
        Me.FileOpenButton_申プロデータ読込.Text = "参照"
        Me.FileOpenButton_申プロデータ読込.Title = Nothing
        Me.FileOpenButton_申プロデータ読込.UseVisualStyleBackColor = True
        '
        'Label_申プロデータ読込
        '
        Me.Label_申プロデータ読込.AutoSize = True
        Me.Label_申プロデータ読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申プロデータ読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_申プロデータ読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申プロデータ読込.Name = "Label_申プロデータ読込"
        Me.Label_申プロデータ読込.Size = New System.Drawing.Size(202, 12)
        Me.Label_申プロデータ読込.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申プロデータ読込.TabIndex = 3
        Me.Label_申プロデータ読込.Tag = ""
        Me.Label_申プロデータ読込.Text = "確認申請プログラム（申プロ）データファイル"
        '
        'TabPage_性能評価物件読込
        '
        Me.TabPage_性能評価物件読込.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_性能評価物件読込.Controls.Add(Me.TakingButton_性能評価申請ファイル)
        Me.TabPage_性能評価物件読込.Controls.Add(Me.FileOpenButton_性能評価申請ファイル)
        Me.TabPage_性能評価物件読込.Controls.Add(Me.TextBox_性能評価申請ファイル)
        Me.TabPage_性能評価物件読込.Controls.Add(Me.Label_性能評価申請ファイル)
        Me.TabPage_性能評価物件読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_性能評価物件読込.Name = "TabPage_性能評価物件読込"
        Me.TabPage_性能評価物件読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_性能評価物件読込.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_性能評価物件読込.TabIndex = 1
        Me.TabPage_性能評価物件読込.Text = "性能評価物件読込"
        Me.TabPage_性能評価物件読込.UseVisualStyleBackColor = True
        '
        'TakingButton_性能評価申請ファイル
        '
        Me.TakingButton_性能評価申請ファイル.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_性能評価申請ファイル.Name = "TakingButton_性能評価申請ファイル"
        Me.TakingButton_性能評価申請ファイル.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_性能評価申請ファイル.TabIndex = 2
        Me.TakingButton_性能評価申請ファイル.Text = "取込"
        Me.TakingButton_性能評価申請ファイル.UseVisualStyleBackColor = True
        '
        'FileOpenButton_性能評価申請ファイル
        '
        Me.FileOpenButton_性能評価申請ファイル.Filter = Nothing
        Me.FileOpenButton_性能評価申請ファイル.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_性能評価申請ファイル.Name = "FileOpenButton_性能評価申請ファイル"
        Me.FileOpenButton_性能評価申請ファイル.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_性能評価申請ファイル.TabIndex = 1
        Me.FileOpenButton_性能評価申請ファイル.Text = "参照"
        Me.FileOpenButton_性能評価申請ファイル.Title = Nothing
        Me.FileOpenButton_性能評価申請ファイル.UseVisualStyleBackColor = True
        '
        'TextBox_性能評価申請ファイル
        '
        Me.TextBox_性能評価申請ファイル.BackColor = System.Drawing.Color.White
        Me.TextBox_性能評価申請ファイル.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_性能評価申請ファイル.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_性能評価申請ファイル.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_性能評価申請ファイル.MultiTextWidthB = 0
        Me.TextBox_性能評価申請ファイル.Name = "TextBox_性能評価申請ファイル"
        Me.TextBox_性能評価申請ファイル.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_性能評価申請ファイル.TabIndex = 0
        '
        'Label_性能評価申請ファイル
        '
        Me.Label_性能評価申請ファイル.AutoSize = True
        Me.Label_性能評価申請ファイル.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_性能評価申請ファイル.Location = New System.Drawing.Point(17, 19)
        Me.Label_性能評価申請ファイル.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_性能評価申請ファイル.Name = "Label_性能評価申請ファイル"
        Me.Label_性能評価申請ファイル.Size = New System.Drawing.Size(111, 12)
        Me.Label_性能評価申請ファイル.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_性能評価申請ファイル.TabIndex = 0
        Me.Label_性能評価申請ファイル.Text = "性能評価申請ファイル"
        '
        'TabPage_EXCEL読込
        '
        Me.TabPage_EXCEL読込.BackColor = System.Drawing.Color.Transparent
        Me.TabPage_EXCEL読込.Controls.Add(Me.TakingButton_EXCEL読込)
        Me.TabPage_EXCEL読込.Controls.Add(Me.TextBox_EXCEL読込)
        Me.TabPage_EXCEL読込.Controls.Add(Me.FileOpenButton_EXCEL読込)
        Me.TabPage_EXCEL読込.Controls.Add(Me.Label_EXCEL読込)
        Me.TabPage_EXCEL読込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_EXCEL読込.Name = "TabPage_EXCEL読込"
        Me.TabPage_EXCEL読込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_EXCEL読込.Size = New System.Drawing.Size(607, 374)
        Me.TabPage_EXCEL読込.TabIndex = 2
        Me.TabPage_EXCEL読込.Text = "EXCEL読込"
        Me.TabPage_EXCEL読込.UseVisualStyleBackColor = True
        '
        'TakingButton_EXCEL読込
        '
        Me.TakingButton_EXCEL読込.Location = New System.Drawing.Point(418, 92)
        Me.TakingButton_EXCEL読込.Name = "TakingButton_EXCEL読込"
        Me.TakingButton_EXCEL読込.Size = New System.Drawing.Size(75, 23)
        Me.TakingButton_EXCEL読込.TabIndex = 2
        Me.TakingButton_EXCEL読込.Tag = ""
        Me.TakingButton_EXCEL読込.Text = "取込"
        Me.TakingButton_EXCEL読込.UseVisualStyleBackColor = True
        '
        'TextBox_EXCEL読込
        '
        Me.TextBox_EXCEL読込.BackColor = System.Drawing.Color.White
        Me.TextBox_EXCEL読込.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_EXCEL読込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_EXCEL読込.Location = New System.Drawing.Point(19, 52)
        Me.TextBox_EXCEL読込.MultiTextWidthB = 0
        Me.TextBox_EXCEL読込.Name = "TextBox_EXCEL読込"
        Me.TextBox_EXCEL読込.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_EXCEL読込.TabIndex = 0
        Me.TextBox_EXCEL読込.Tag = ""
        '
        'FileOpenButton_EXCEL読込
        '
        Me.FileOpenButton_EXCEL読込.Filter = Nothing
        Me.FileOpenButton_EXCEL読込.Location = New System.Drawing.Point(418, 50)
        Me.FileOpenButton_EXCEL読込.Name = "FileOpenButton_EXCEL読込"
        Me.FileOpenButton_EXCEL読込.Size = New System.Drawing.Size(75, 23)
        Me.FileOpenButton_EXCEL読込.TabIndex = 1
        Me.FileOpenButton_EXCEL読込.Tag = ""
        Me.FileOpenButton_EXCEL読込.Text = "参照"
        Me.FileOpenButton_EXCEL読込.Title = Nothing
        Me.FileOpenButton_EXCEL読込.UseVisualStyleBackColor = True
        '
        'Label_EXCEL読込
        '
        Me.Label_EXCEL読込.AutoSize = True
        Me.Label_EXCEL読込.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_EXCEL読込.Location = New System.Drawing.Point(17, 19)
        Me.Label_EXCEL読込.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_EXCEL読込.Name = "Label_EXCEL読込"
        Me.Label_EXCEL読込.Size = New System.Drawing.Size(155, 12)
        Me.Label_EXCEL読込.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_EXCEL読込.TabIndex = 0
        Me.Label_EXCEL読込.Tag = ""
        Me.Label_EXCEL読込.Text = "旧作成プログラムEXCELファイル"
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(550, 480)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Label_申請書_表示
        '
        Me.Label_申請書_表示.AutoSize = True
        Me.Label_申請書_表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_申請書_表示.Location = New System.Drawing.Point(70, 23)
        Me.Label_申請書_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書_表示.Name = "Label_申請書_表示"
        Me.Label_申請書_表示.Size = New System.Drawing.Size(530, 23)
        Me.Label_申請書_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請書_表示.TabIndex = 3
        Me.Label_申請書_表示.Text = "申請書の表示"
        Me.Label_申請書_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_申請書種別
        '
        Me.Label_申請書種別.AutoSize = True
        Me.Label_申請書種別.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_申請書種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_申請書種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請書種別.ForeColor = System.Drawing.Color.White
        Me.Label_申請書種別.Location = New System.Drawing.Point(0, 23)
        Me.Label_申請書種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請書種別.Name = "Label_申請書種別"
        Me.Label_申請書種別.Size = New System.Drawing.Size(70, 23)
        Me.Label_申請書種別.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請書種別.TabIndex = 2
        Me.Label_申請書種別.Text = "  申請書"
        Me.Label_申請書種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_区分_種別表示
        '
        Me.TableLayoutPanel_区分_種別表示.ColumnCount = 2
        Me.TableLayoutPanel_区分_種別表示.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel_区分_種別表示.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_区分_種別表示.Controls.Add(Me.Label_申請書区分, 0, 0)
        Me.TableLayoutPanel_区分_種別表示.Controls.Add(Me.Label_申請書_表示, 1, 1)
        Me.TableLayoutPanel_区分_種別表示.Controls.Add(Me.Label_申請書種別, 0, 1)
        Me.TableLayoutPanel_区分_種別表示.Controls.Add(Me.Label_区分_表示, 1, 0)
        Me.TableLayoutPanel_区分_種別表示.Location = New System.Drawing.Point(12, 9)
        Me.TableLayoutPanel_区分_種別表示.Name = "TableLayoutPanel_区分_種別表示"
        Me.TableLayoutPanel_区分_種別表示.RowCount = 2
        Me.TableLayoutPanel_区分_種別表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_区分_種別表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_区分_種別表示.Size = New System.Drawing.Size(600, 46)
        Me.TableLayoutPanel_区分_種別表示.TabIndex = 0
        '
        '申請書データ読込ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(644, 515)
        Me.Controls.Add(Me.TableLayoutPanel_区分_種別表示)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "申請書データ読込ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "申請書データ読込"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_他物件選択.ResumeLayout(False)
        Me.TabPage_他物件選択.PerformLayout()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_省エネ計画書物件選択.ResumeLayout(False)
        Me.TabPage_省エネ計画書物件選択.PerformLayout()
        CType(Me.SearchEnergySavingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_申請ファイル読込.ResumeLayout(False)
        Me.TabPage_申請ファイル読込.PerformLayout()
        Me.TabPage_エクスポートファイル読込.ResumeLayout(False)
        Me.TabPage_エクスポートファイル読込.PerformLayout()
        Me.TabPage_申プロデータ読込.ResumeLayout(False)
        Me.TabPage_申プロデータ読込.PerformLayout()
        Me.TabPage_性能評価物件読込.ResumeLayout(False)
        Me.TabPage_性能評価物件読込.PerformLayout()
        Me.TabPage_EXCEL読込.ResumeLayout(False)
        Me.TabPage_EXCEL読込.PerformLayout()
        Me.TableLayoutPanel_区分_種別表示.ResumeLayout(False)
        Me.TableLayoutPanel_区分_種別表示.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
