Partial Class 申請書作成画面_中間検査申請書_第三面
    Inherits CALMETRO.MasterControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl_中間検査申請書_第三面 = New System.Windows.Forms.TabControl()
        Me.TabPage_申請する工事の概要 = New System.Windows.Forms.TabPage()
        Me.Panel_申請する工事の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_建築場所_設置場所又は築造場所 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_地名地番 = New System.Windows.Forms.Panel()
        Me.ComboBox_地名地番_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_地名地番_市区郡 = New CALMETRO.NormalLabel()
        Me.TextBox_地名地番_番地 = New CALMETRO.NormalTextBox()
        Me.Button_地名地番_住所検索 = New CALMETRO.AddressSearchButton()
        Me.TextBox_地名地番_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_地名地番_市区郡 = New CALMETRO.NormalTextBox()
        Me.Label_建築場所_設置場所又は築造場所_地名地番 = New CALMETRO.NormalLabel()
        Me.TextBox_地名地番_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Label_地名地番_番地 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_区町村 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_郵便番号 = New CALMETRO.NormalLabel()
        Me.Panel_住居表示 = New System.Windows.Forms.Panel()
        Me.Button_地名地番の内容を住居表示にコピー = New CALMETRO.NormalButton()
        Me.TextBox_住居表示_番地 = New CALMETRO.NormalTextBox()
        Me.ComboBox_住居表示_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_住居表示_市区郡 = New CALMETRO.NormalLabel()
        Me.TextBox_住居表示_区町村 = New CALMETRO.NormalTextBox()
        Me.Button_住居表示_住所検索 = New CALMETRO.AddressSearchButton()
        Me.TextBox_住居表示_市区郡 = New CALMETRO.NormalTextBox()
        Me.Label_建築場所_設置場所又は築造場所_住居表示 = New CALMETRO.NormalLabel()
        Me.TextBox_住居表示_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Label_住居表示_番地 = New CALMETRO.NormalLabel()
        Me.Label_住居表示_区町村 = New CALMETRO.NormalLabel()
        Me.Label_住居表示_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_住居表示_郵便番号 = New CALMETRO.NormalLabel()
        Me.Label_工事種別_ヘッダ = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工事種別 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_工事種別_建築物の区分 = New System.Windows.Forms.Panel()
        Me.Label_工事種別_建築物の区分_第 = New CALMETRO.NormalLabel()
        Me.Label_工事種別_建築物の区分_号 = New CALMETRO.NormalLabel()
        Me.Label_建築物の区分 = New CALMETRO.NormalLabel()
        Me.ComboBox_工事種別_建築物の区分 = New CALMETRO.NormalComboBox()
        Me.Panel_工事種別 = New System.Windows.Forms.Panel()
        Me.CheckBox_新築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_増築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_改築 = New CALMETRO.NormalCheckBox()
        Me.Label_工事種別 = New CALMETRO.NormalLabel()
        Me.CheckBox_移転 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_大規模の修繕 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築設備の設置 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_大規模の模様替 = New CALMETRO.NormalCheckBox()
        Me.Panel_特例に係る認証番号 = New System.Windows.Forms.Panel()
        Me.Label_工事種別_認証番号 = New CALMETRO.NormalLabel()
        Me.TextBox_工事種別_認証番号 = New CALMETRO.NormalTextBox()
        Me.TableLayoutPanel_検査機関 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_検査機関 = New System.Windows.Forms.Panel()
        Me.Label_検査機関 = New CALMETRO.NormalLabel()
        Me.RadioButton_検査機関_確認済証を他機関から受けた = New CALMETRO.NormalRadioButton()
        Me.RadioButton_検査機関_確認済証を当機関から受けた = New CALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_確認済証番号等 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_確認済証番号 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_確認済証番号_第 = New CALMETRO.NormalLabel()
        Me.TextBox_確認済証番号 = New CALMETRO.NormalTextBox()
        Me.Label_確認済証番号_号 = New CALMETRO.NormalLabel()
        Me.Panel_工事完了予定年月日 = New System.Windows.Forms.Panel()
        Me.JPCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Panel_工事着手年月日 = New System.Windows.Forms.Panel()
        Me.JPCalendarControl_工事着手年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Panel_確認済証交付者 = New System.Windows.Forms.Panel()
        Me.LinkLabel_交付者について = New System.Windows.Forms.LinkLabel()
        Me.TextBox_確認済証交付者 = New CALMETRO.NormalTextBox()
        Me.Panel_確認済証交付年月日 = New System.Windows.Forms.Panel()
        Me.JPCalendarControl_確認済証交付年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_工事着手年月日 = New CALMETRO.NormalLabel()
        Me.Label_確認済証交付者 = New CALMETRO.NormalLabel()
        Me.Label_確認済証番号 = New CALMETRO.NormalLabel()
        Me.Label_確認済証交付年月日 = New CALMETRO.NormalLabel()
        Me.Label_特定工程_ヘッダ = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_特定工程 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_特定工程_特定工程 = New System.Windows.Forms.Panel()
        Me.ComboBox_特定工程_特定工程マスタグループ = New CALMETRO.NormalComboBox()
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示 = New CALMETRO.NormalCheckBox()
        Me.Button_登録 = New CALMETRO.NormalButton()
        Me.ComboBox_特定工程 = New CALMETRO.NormalComboBox()
        Me.Label_特定工程 = New CALMETRO.NormalLabel()
        Me.Panel_特定工程工事終了年月日 = New System.Windows.Forms.Panel()
        Me.Label_特定工程工事終了年月日 = New CALMETRO.NormalLabel()
        Me.JPCalendarControl_特定工程工事終了年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Panel_検査対象床面積 = New System.Windows.Forms.Panel()
        Me.Label_検査対象床面積 = New CALMETRO.NormalLabel()
        Me.Label_検査対象床面積_M = New CALMETRO.NormalLabel()
        Me.TextBox_検査対象床面積 = New CALMETRO.NumberTextBox()
        Me.Label_今回申請以前の中間検査 = New CALMETRO.NormalLabel()
        Me.Panel_前回の中間検査申請書から反映 = New System.Windows.Forms.Panel()
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ = New CALMETRO.NormalComboBox()
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示 = New CALMETRO.NormalCheckBox()
        Me.RadioButton_今回申請以前の中間検査チェック_無 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_今回申請以前の中間検査チェック_有 = New CALMETRO.NormalRadioButton()
        Me.Button_前回の中間検査申請書から反映 = New CALMETRO.NormalButton()
        Me.DataGridView_今回申請以前の中間検査 = New CALMETRO.NormalDataGridView()
        Me.申請する工事の概要_今回申請以前の中間検査_検査機関 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.申請する工事の概要_今回申請以前の中間検査_回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.申請する工事の概要_今回申請以前の中間検査_登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.申請する工事の概要_今回申請以前の中間検査_交付年月日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.申請する工事の概要_今回申請以前の中間検査_和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_他の今回申請以前の中間検査を入力 = New System.Windows.Forms.Panel()
        Me.Label_今回申請以前の中間検査_注意L2 = New System.Windows.Forms.Label()
        Me.Label_今回申請以前の中間検査_注意L1 = New System.Windows.Forms.Label()
        Me.Button_今回申請以前の中間検査 = New CALMETRO.NormalButton()
        Me.Label_今回申請以降の中間検査 = New CALMETRO.NormalLabel()
        Me.Panel_今回申請以前の中間検査の有無 = New System.Windows.Forms.Panel()
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ = New CALMETRO.NormalComboBox()
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示 = New CALMETRO.NormalCheckBox()
        Me.Button_確認申請書から選択 = New CALMETRO.NormalButton()
        Me.Button_前回の中間検査申請書から選択 = New CALMETRO.NormalButton()
        Me.DataGridView_今回申請以降の中間検査 = New CALMETRO.NormalDataGridView()
        Me.申請する工事の概要_今回申請以降の中間検査_回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.申請する工事の概要_今回申請以降の中間検査_登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.申請する工事の概要_今回申請以降の中間検査_和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadioButton_今回申請以降の中間検査チェック_有 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_今回申請以降の中間検査チェック_無 = New CALMETRO.NormalRadioButton()
        Me.Button_今回申請以降の中間検査 = New CALMETRO.NormalButton()
        Me.Label_確認以降の軽微な変更の概要 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_確認以降の軽微な変更の概要 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_確認以降の軽微な変更の概要_変更の概要 = New System.Windows.Forms.Panel()
        Me.Label_変更の概要_説明 = New System.Windows.Forms.Label()
        Me.TextBox_変更の概要 = New CALMETRO.NormalTextBox()
        Me.Label_変更の概要 = New CALMETRO.NormalLabel()
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類 = New System.Windows.Forms.Panel()
        Me.Label_変更された設計図書の種類_説明 = New System.Windows.Forms.Label()
        Me.Label_変更された設計図書の種類 = New CALMETRO.NormalLabel()
        Me.TextBox_変更された設計図書の種類 = New CALMETRO.NormalTextBox()
        Me.Button_他の確認以降の軽微な変更の概要 = New CALMETRO.NormalButton()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_備考_説明 = New System.Windows.Forms.Label()
        Me.Label_ScrollEnd = New System.Windows.Forms.Label()
        Me.TabPage_他の今回申請以前の中間検査 = New System.Windows.Forms.TabPage()
        Me.Panel_他の今回申請以前の中間検査 = New System.Windows.Forms.Panel()
        Me.Label_他の許可_認定等_最大入力件数 = New CALMETRO.NormalLabel()
        Me.DataGridView_他の今回申請以前の中間検査 = New CALMETRO.NormalDataGridView()
        Me.他の今回申請以前の中間検査_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.他の今回申請以前の中間検査_検査機関 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.他の今回申請以前の中間検査_回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.他の今回申請以前の中間検査_特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.他の今回申請以前の中間検査_登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.他の今回申請以前の中間検査_合格証交付者 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.他の今回申請以前の中間検査_合格証番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.他の今回申請以前の中間検査_交付年月日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.他の今回申請以前の中間検査_和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage_他の今回申請以降の中間検査 = New System.Windows.Forms.TabPage()
        Me.Panel_他の今回申請以降の中間検査 = New System.Windows.Forms.Panel()
        Me.NormalLabel1 = New CALMETRO.NormalLabel()
        Me.DataGridView_他の今回申請以降の中間検査 = New CALMETRO.NormalDataGridView()
        Me.他の今回申請以降の中間検査_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.他の今回申請以降の中間検査_回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.他の今回申請以降の中間検査_特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.他の今回申請以降の中間検査_登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.他の今回申請以降の中間検査_和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage_他の確認以降の軽微な変更の概要 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の確認以降の軽微な変更 = New CALMETRO.入力フォーム_他の確認以降の軽微な変更()
        Me.TabControl_中間検査申請書_第三面.SuspendLayout()
        Me.TabPage_申請する工事の概要.SuspendLayout()
        Me.Panel_申請する工事の概要.SuspendLayout()
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.SuspendLayout()
        Me.Panel_地名地番.SuspendLayout()
        Me.Panel_住居表示.SuspendLayout()
        Me.TableLayoutPanel_工事種別.SuspendLayout()
        Me.Panel_工事種別_建築物の区分.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.Panel_特例に係る認証番号.SuspendLayout()
        Me.TableLayoutPanel_検査機関.SuspendLayout()
        Me.Panel_検査機関.SuspendLayout()
        Me.TableLayoutPanel_確認済証番号等.SuspendLayout()
        Me.Panel_確認済証番号.SuspendLayout()
        Me.Panel_工事完了予定年月日.SuspendLayout()
        Me.Panel_工事着手年月日.SuspendLayout()
        Me.Panel_確認済証交付者.SuspendLayout()
        Me.Panel_確認済証交付年月日.SuspendLayout()
        Me.TableLayoutPanel_特定工程.SuspendLayout()
        Me.Panel_特定工程_特定工程.SuspendLayout()
        Me.Panel_特定工程工事終了年月日.SuspendLayout()
        Me.Panel_検査対象床面積.SuspendLayout()
        Me.Panel_前回の中間検査申請書から反映.SuspendLayout()
        CType(Me.DataGridView_今回申請以前の中間検査, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_他の今回申請以前の中間検査を入力.SuspendLayout()
        Me.Panel_今回申請以前の中間検査の有無.SuspendLayout()
        CType(Me.DataGridView_今回申請以降の中間検査, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.SuspendLayout()
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.SuspendLayout()
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.SuspendLayout()
        Me.TabPage_他の今回申請以前の中間検査.SuspendLayout()
        Me.Panel_他の今回申請以前の中間検査.SuspendLayout()
        CType(Me.DataGridView_他の今回申請以前の中間検査, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_他の今回申請以降の中間検査.SuspendLayout()
        Me.Panel_他の今回申請以降の中間検査.SuspendLayout()
        CType(Me.DataGridView_他の今回申請以降の中間検査, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_他の確認以降の軽微な変更の概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_中間検査申請書_第三面
        '
        Me.TabControl_中間検査申請書_第三面.Controls.Add(Me.TabPage_申請する工事の概要)
        Me.TabControl_中間検査申請書_第三面.Controls.Add(Me.TabPage_他の今回申請以前の中間検査)
        Me.TabControl_中間検査申請書_第三面.Controls.Add(Me.TabPage_他の今回申請以降の中間検査)
        Me.TabControl_中間検査申請書_第三面.Controls.Add(Me.TabPage_他の確認以降の軽微な変更の概要)
        Me.TabControl_中間検査申請書_第三面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_中間検査申請書_第三面.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_中間検査申請書_第三面.Name = "TabControl_中間検査申請書_第三面"
        Me.TabControl_中間検査申請書_第三面.SelectedIndex = 0
        Me.TabControl_中間検査申請書_第三面.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_中間検査申請書_第三面.TabIndex = 0
        '
        'TabPage_申請する工事の概要
        '
        Me.TabPage_申請する工事の概要.Controls.Add(Me.Panel_申請する工事の概要)
        Me.TabPage_申請する工事の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_申請する工事の概要.Name = "TabPage_申請する工事の概要"
        Me.TabPage_申請する工事の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_申請する工事の概要.TabIndex = 0
        Me.TabPage_申請する工事の概要.Text = "申請する工事の概要"
        Me.TabPage_申請する工事の概要.UseVisualStyleBackColor = True
        '
        'Panel_申請する工事の概要
        '
        Me.Panel_申請する工事の概要.AutoScroll = True
        Me.Panel_申請する工事の概要.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_申請する工事の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_建築場所_設置場所又は築造場所)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_建築場所_設置場所又は築造場所)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_工事種別_ヘッダ)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_工事種別)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_検査機関)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_確認済証番号等)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_特定工程_ヘッダ)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_特定工程)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_今回申請以前の中間検査)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Panel_前回の中間検査申請書から反映)
        Me.Panel_申請する工事の概要.Controls.Add(Me.DataGridView_今回申請以前の中間検査)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Panel_他の今回申請以前の中間検査を入力)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_今回申請以降の中間検査)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Panel_今回申請以前の中間検査の有無)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Button_今回申請以降の中間検査)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_確認以降の軽微な変更の概要)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TableLayoutPanel_確認以降の軽微な変更の概要)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Button_他の確認以降の軽微な変更の概要)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_備考)
        Me.Panel_申請する工事の概要.Controls.Add(Me.TextBox_備考)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_備考_説明)
        Me.Panel_申請する工事の概要.Controls.Add(Me.Label_ScrollEnd)
        Me.Panel_申請する工事の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_申請する工事の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Panel_申請する工事の概要.Location = New System.Drawing.Point(0, 0)
        Me.Panel_申請する工事の概要.Name = "Panel_申請する工事の概要"
        Me.Panel_申請する工事の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel_申請する工事の概要.Size = New System.Drawing.Size(837, 600)
        Me.Panel_申請する工事の概要.TabIndex = 0
        Me.Panel_申請する工事の概要.WrapContents = False
        '
        'Label_建築場所_設置場所又は築造場所
        '
        Me.Label_建築場所_設置場所又は築造場所.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築場所_設置場所又は築造場所.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築場所_設置場所又は築造場所.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築場所_設置場所又は築造場所.ForeColor = System.Drawing.Color.White
        Me.Label_建築場所_設置場所又は築造場所.Location = New System.Drawing.Point(13, 13)
        Me.Label_建築場所_設置場所又は築造場所.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_建築場所_設置場所又は築造場所.Name = "Label_建築場所_設置場所又は築造場所"
        Me.Label_建築場所_設置場所又は築造場所.Size = New System.Drawing.Size(756, 24)
        Me.Label_建築場所_設置場所又は築造場所.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築場所_設置場所又は築造場所.TabIndex = 0
        Me.Label_建築場所_設置場所又は築造場所.Text = "　1．建築場所、設置場所又は築造場所"
        Me.Label_建築場所_設置場所又は築造場所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築場所_設置場所又は築造場所
        '
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.AutoSize = True
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.ColumnCount = 3
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 539.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Controls.Add(Me.Panel_地名地番, 0, 0)
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Controls.Add(Me.Panel_住居表示, 0, 4)
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Location = New System.Drawing.Point(16, 47)
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Name = "TableLayoutPanel_建築場所_設置場所又は築造場所"
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowCount = 8
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.Size = New System.Drawing.Size(743, 249)
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.TabIndex = 0
        '
        'Panel_地名地番
        '
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.SetColumnSpan(Me.Panel_地名地番, 3)
        Me.Panel_地名地番.Controls.Add(Me.ComboBox_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.Button_地名地番_住所検索)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_区町村)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.Label_建築場所_設置場所又は築造場所_地名地番)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_郵便番号)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_区町村)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_郵便番号)
        Me.Panel_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地名地番.Location = New System.Drawing.Point(1, 1)
        Me.Panel_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番.Name = "Panel_地名地番"
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.SetRowSpan(Me.Panel_地名地番, 4)
        Me.Panel_地名地番.Size = New System.Drawing.Size(741, 123)
        Me.Panel_地名地番.TabIndex = 0
        '
        'ComboBox_地名地番_都道府県
        '
        Me.ComboBox_地名地番_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_地名地番_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_地名地番_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_地名地番_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_地名地番_都道府県.FormattingEnabled = True
        Me.ComboBox_地名地番_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_地名地番_都道府県.Location = New System.Drawing.Point(125, 49)
        Me.ComboBox_地名地番_都道府県.Name = "ComboBox_地名地番_都道府県"
        Me.ComboBox_地名地番_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_地名地番_都道府県.TabIndex = 2
        '
        'Label_地名地番_市区郡
        '
        Me.Label_地名地番_市区郡.AutoSize = True
        Me.Label_地名地番_市区郡.Location = New System.Drawing.Point(255, 53)
        Me.Label_地名地番_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_市区郡.Name = "Label_地名地番_市区郡"
        Me.Label_地名地番_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_市区郡.TabIndex = 1
        Me.Label_地名地番_市区郡.Text = "市区郡"
        Me.Label_地名地番_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_地名地番_番地
        '
        Me.TextBox_地名地番_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_番地.Location = New System.Drawing.Point(125, 100)
        Me.TextBox_地名地番_番地.MaxLength = 190
        Me.TextBox_地名地番_番地.MultiTextWidthB = 0
        Me.TextBox_地名地番_番地.Name = "TextBox_地名地番_番地"
        Me.TextBox_地名地番_番地.Size = New System.Drawing.Size(579, 19)
        Me.TextBox_地名地番_番地.TabIndex = 5
        '
        'Button_地名地番_住所検索
        '
        Me.Button_地名地番_住所検索.Location = New System.Drawing.Point(225, 22)
        Me.Button_地名地番_住所検索.Name = "Button_地名地番_住所検索"
        Me.Button_地名地番_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_地名地番_住所検索.TabIndex = 1
        Me.Button_地名地番_住所検索.Text = "住所検索"
        Me.Button_地名地番_住所検索.UseVisualStyleBackColor = True
        '
        'TextBox_地名地番_区町村
        '
        Me.TextBox_地名地番_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_区町村.Location = New System.Drawing.Point(125, 74)
        Me.TextBox_地名地番_区町村.MaxLength = 40
        Me.TextBox_地名地番_区町村.MultiTextWidthB = 0
        Me.TextBox_地名地番_区町村.Name = "TextBox_地名地番_区町村"
        Me.TextBox_地名地番_区町村.Size = New System.Drawing.Size(579, 19)
        Me.TextBox_地名地番_区町村.TabIndex = 4
        '
        'TextBox_地名地番_市区郡
        '
        Me.TextBox_地名地番_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_市区郡.Location = New System.Drawing.Point(313, 50)
        Me.TextBox_地名地番_市区郡.MaxLength = 16
        Me.TextBox_地名地番_市区郡.MultiTextWidthB = 0
        Me.TextBox_地名地番_市区郡.Name = "TextBox_地名地番_市区郡"
        Me.TextBox_地名地番_市区郡.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_地名地番_市区郡.TabIndex = 3
        '
        'Label_建築場所_設置場所又は築造場所_地名地番
        '
        Me.Label_建築場所_設置場所又は築造場所_地名地番.AutoSize = True
        Me.Label_建築場所_設置場所又は築造場所_地名地番.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Name = "Label_建築場所_設置場所又は築造場所_地名地番"
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Size = New System.Drawing.Size(68, 12)
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築場所_設置場所又は築造場所_地名地番.TabIndex = 0
        Me.Label_建築場所_設置場所又は築造場所_地名地番.Text = "ｲ．地名地番"
        Me.Label_建築場所_設置場所又は築造場所_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_地名地番_郵便番号
        '
        Me.TextBox_地名地番_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_地名地番_郵便番号.Location = New System.Drawing.Point(125, 24)
        Me.TextBox_地名地番_郵便番号.Mask = "000-0000"
        Me.TextBox_地名地番_郵便番号.Name = "TextBox_地名地番_郵便番号"
        Me.TextBox_地名地番_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_地名地番_郵便番号.TabIndex = 0
        '
        'Label_地名地番_番地
        '
        Me.Label_地名地番_番地.AutoSize = True
        Me.Label_地名地番_番地.Location = New System.Drawing.Point(40, 102)
        Me.Label_地名地番_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_番地.Name = "Label_地名地番_番地"
        Me.Label_地名地番_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_地名地番_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_番地.TabIndex = 5
        Me.Label_地名地番_番地.Text = "番地"
        Me.Label_地名地番_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_区町村
        '
        Me.Label_地名地番_区町村.AutoSize = True
        Me.Label_地名地番_区町村.Location = New System.Drawing.Point(40, 77)
        Me.Label_地名地番_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_区町村.Name = "Label_地名地番_区町村"
        Me.Label_地名地番_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_区町村.TabIndex = 3
        Me.Label_地名地番_区町村.Text = "区町村"
        Me.Label_地名地番_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_都道府県
        '
        Me.Label_地名地番_都道府県.AutoSize = True
        Me.Label_地名地番_都道府県.Location = New System.Drawing.Point(40, 52)
        Me.Label_地名地番_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_都道府県.Name = "Label_地名地番_都道府県"
        Me.Label_地名地番_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_都道府県.TabIndex = 2
        Me.Label_地名地番_都道府県.Text = "都道府県"
        Me.Label_地名地番_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_郵便番号
        '
        Me.Label_地名地番_郵便番号.AutoSize = True
        Me.Label_地名地番_郵便番号.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_地名地番_郵便番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_地名地番_郵便番号.Location = New System.Drawing.Point(40, 27)
        Me.Label_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_郵便番号.Name = "Label_地名地番_郵便番号"
        Me.Label_地名地番_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Parent
        Me.Label_地名地番_郵便番号.TabIndex = 1
        Me.Label_地名地番_郵便番号.Text = "郵便番号"
        Me.Label_地名地番_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住居表示
        '
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.SetColumnSpan(Me.Panel_住居表示, 3)
        Me.Panel_住居表示.Controls.Add(Me.Button_地名地番の内容を住居表示にコピー)
        Me.Panel_住居表示.Controls.Add(Me.TextBox_住居表示_番地)
        Me.Panel_住居表示.Controls.Add(Me.ComboBox_住居表示_都道府県)
        Me.Panel_住居表示.Controls.Add(Me.Label_住居表示_市区郡)
        Me.Panel_住居表示.Controls.Add(Me.TextBox_住居表示_区町村)
        Me.Panel_住居表示.Controls.Add(Me.Button_住居表示_住所検索)
        Me.Panel_住居表示.Controls.Add(Me.TextBox_住居表示_市区郡)
        Me.Panel_住居表示.Controls.Add(Me.Label_建築場所_設置場所又は築造場所_住居表示)
        Me.Panel_住居表示.Controls.Add(Me.TextBox_住居表示_郵便番号)
        Me.Panel_住居表示.Controls.Add(Me.Label_住居表示_番地)
        Me.Panel_住居表示.Controls.Add(Me.Label_住居表示_区町村)
        Me.Panel_住居表示.Controls.Add(Me.Label_住居表示_都道府県)
        Me.Panel_住居表示.Controls.Add(Me.Label_住居表示_郵便番号)
        Me.Panel_住居表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住居表示.Location = New System.Drawing.Point(1, 125)
        Me.Panel_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住居表示.Name = "Panel_住居表示"
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.SetRowSpan(Me.Panel_住居表示, 4)
        Me.Panel_住居表示.Size = New System.Drawing.Size(741, 123)
        Me.Panel_住居表示.TabIndex = 1
        '
        'Button_地名地番の内容を住居表示にコピー
        '
        Me.Button_地名地番の内容を住居表示にコピー.Location = New System.Drawing.Point(324, 22)
        Me.Button_地名地番の内容を住居表示にコピー.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_地名地番の内容を住居表示にコピー.Name = "Button_地名地番の内容を住居表示にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.Size = New System.Drawing.Size(180, 23)
        Me.Button_地名地番の内容を住居表示にコピー.TabIndex = 2
        Me.Button_地名地番の内容を住居表示にコピー.Text = "「地名地番」を「住居表示」にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.UseVisualStyleBackColor = True
        '
        'TextBox_住居表示_番地
        '
        Me.TextBox_住居表示_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住居表示_番地.Location = New System.Drawing.Point(125, 99)
        Me.TextBox_住居表示_番地.MaxLength = 100
        Me.TextBox_住居表示_番地.MultiTextWidthB = 0
        Me.TextBox_住居表示_番地.Name = "TextBox_住居表示_番地"
        Me.TextBox_住居表示_番地.Size = New System.Drawing.Size(579, 19)
        Me.TextBox_住居表示_番地.TabIndex = 6
        '
        'ComboBox_住居表示_都道府県
        '
        Me.ComboBox_住居表示_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_住居表示_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_住居表示_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_住居表示_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_住居表示_都道府県.FormattingEnabled = True
        Me.ComboBox_住居表示_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_住居表示_都道府県.Location = New System.Drawing.Point(125, 49)
        Me.ComboBox_住居表示_都道府県.Name = "ComboBox_住居表示_都道府県"
        Me.ComboBox_住居表示_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_住居表示_都道府県.TabIndex = 3
        '
        'Label_住居表示_市区郡
        '
        Me.Label_住居表示_市区郡.AutoSize = True
        Me.Label_住居表示_市区郡.Location = New System.Drawing.Point(255, 53)
        Me.Label_住居表示_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_市区郡.Name = "Label_住居表示_市区郡"
        Me.Label_住居表示_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_住居表示_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_市区郡.TabIndex = 1
        Me.Label_住居表示_市区郡.Text = "市区郡"
        Me.Label_住居表示_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住居表示_区町村
        '
        Me.TextBox_住居表示_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住居表示_区町村.Location = New System.Drawing.Point(125, 74)
        Me.TextBox_住居表示_区町村.MaxLength = 40
        Me.TextBox_住居表示_区町村.MultiTextWidthB = 0
        Me.TextBox_住居表示_区町村.Name = "TextBox_住居表示_区町村"
        Me.TextBox_住居表示_区町村.Size = New System.Drawing.Size(579, 19)
        Me.TextBox_住居表示_区町村.TabIndex = 5
        '
        'Button_住居表示_住所検索
        '
        Me.Button_住居表示_住所検索.Location = New System.Drawing.Point(225, 22)
        Me.Button_住居表示_住所検索.Name = "Button_住居表示_住所検索"
        Me.Button_住居表示_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住居表示_住所検索.TabIndex = 1
        Me.Button_住居表示_住所検索.Text = "住所検索"
        Me.Button_住居表示_住所検索.UseVisualStyleBackColor = True
        '
        'TextBox_住居表示_市区郡
        '
        Me.TextBox_住居表示_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住居表示_市区郡.Location = New System.Drawing.Point(313, 50)
        Me.TextBox_住居表示_市区郡.MaxLength = 16
        Me.TextBox_住居表示_市区郡.MultiTextWidthB = 0
        Me.TextBox_住居表示_市区郡.Name = "TextBox_住居表示_市区郡"
        Me.TextBox_住居表示_市区郡.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_住居表示_市区郡.TabIndex = 4
        '
        'Label_建築場所_設置場所又は築造場所_住居表示
        '
        Me.Label_建築場所_設置場所又は築造場所_住居表示.AutoSize = True
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Name = "Label_建築場所_設置場所又は築造場所_住居表示"
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Size = New System.Drawing.Size(68, 12)
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築場所_設置場所又は築造場所_住居表示.TabIndex = 7
        Me.Label_建築場所_設置場所又は築造場所_住居表示.Text = "ﾛ．住居表示"
        Me.Label_建築場所_設置場所又は築造場所_住居表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_住居表示_郵便番号
        '
        Me.TextBox_住居表示_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_住居表示_郵便番号.Location = New System.Drawing.Point(125, 24)
        Me.TextBox_住居表示_郵便番号.Mask = "000-0000"
        Me.TextBox_住居表示_郵便番号.Name = "TextBox_住居表示_郵便番号"
        Me.TextBox_住居表示_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住居表示_郵便番号.TabIndex = 0
        '
        'Label_住居表示_番地
        '
        Me.Label_住居表示_番地.AutoSize = True
        Me.Label_住居表示_番地.Location = New System.Drawing.Point(40, 102)
        Me.Label_住居表示_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_番地.Name = "Label_住居表示_番地"
        Me.Label_住居表示_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_住居表示_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_番地.TabIndex = 12
        Me.Label_住居表示_番地.Text = "番地"
        Me.Label_住居表示_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住居表示_区町村
        '
        Me.Label_住居表示_区町村.AutoSize = True
        Me.Label_住居表示_区町村.Location = New System.Drawing.Point(40, 77)
        Me.Label_住居表示_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_区町村.Name = "Label_住居表示_区町村"
        Me.Label_住居表示_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_住居表示_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_区町村.TabIndex = 10
        Me.Label_住居表示_区町村.Text = "区町村"
        Me.Label_住居表示_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住居表示_都道府県
        '
        Me.Label_住居表示_都道府県.AutoSize = True
        Me.Label_住居表示_都道府県.Location = New System.Drawing.Point(40, 52)
        Me.Label_住居表示_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_都道府県.Name = "Label_住居表示_都道府県"
        Me.Label_住居表示_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_住居表示_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_都道府県.TabIndex = 9
        Me.Label_住居表示_都道府県.Text = "都道府県"
        Me.Label_住居表示_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住居表示_郵便番号
        '
        Me.Label_住居表示_郵便番号.AutoSize = True
        Me.Label_住居表示_郵便番号.Location = New System.Drawing.Point(40, 27)
        Me.Label_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住居表示_郵便番号.Name = "Label_住居表示_郵便番号"
        Me.Label_住居表示_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_住居表示_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住居表示_郵便番号.TabIndex = 8
        Me.Label_住居表示_郵便番号.Text = "郵便番号"
        Me.Label_住居表示_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事種別_ヘッダ
        '
        Me.Label_工事種別_ヘッダ.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事種別_ヘッダ.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事種別_ヘッダ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事種別_ヘッダ.ForeColor = System.Drawing.Color.White
        Me.Label_工事種別_ヘッダ.Location = New System.Drawing.Point(13, 306)
        Me.Label_工事種別_ヘッダ.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_工事種別_ヘッダ.Name = "Label_工事種別_ヘッダ"
        Me.Label_工事種別_ヘッダ.Size = New System.Drawing.Size(756, 24)
        Me.Label_工事種別_ヘッダ.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事種別_ヘッダ.TabIndex = 2
        Me.Label_工事種別_ヘッダ.Text = "　2．工事種別"
        Me.Label_工事種別_ヘッダ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工事種別
        '
        Me.TableLayoutPanel_工事種別.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事種別.ColumnCount = 3
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.4!))
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.25!))
        Me.TableLayoutPanel_工事種別.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.35!))
        Me.TableLayoutPanel_工事種別.Controls.Add(Me.Panel_工事種別_建築物の区分, 0, 0)
        Me.TableLayoutPanel_工事種別.Controls.Add(Me.Panel_工事種別, 0, 1)
        Me.TableLayoutPanel_工事種別.Controls.Add(Me.Panel_特例に係る認証番号, 0, 2)
        Me.TableLayoutPanel_工事種別.Location = New System.Drawing.Point(16, 340)
        Me.TableLayoutPanel_工事種別.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_工事種別.Name = "TableLayoutPanel_工事種別"
        Me.TableLayoutPanel_工事種別.RowCount = 3
        Me.TableLayoutPanel_工事種別.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_工事種別.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_工事種別.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel_工事種別.Size = New System.Drawing.Size(711, 100)
        Me.TableLayoutPanel_工事種別.TabIndex = 1
        '
        'Panel_工事種別_建築物の区分
        '
        Me.TableLayoutPanel_工事種別.SetColumnSpan(Me.Panel_工事種別_建築物の区分, 3)
        Me.Panel_工事種別_建築物の区分.Controls.Add(Me.Label_工事種別_建築物の区分_第)
        Me.Panel_工事種別_建築物の区分.Controls.Add(Me.Label_工事種別_建築物の区分_号)
        Me.Panel_工事種別_建築物の区分.Controls.Add(Me.Label_建築物の区分)
        Me.Panel_工事種別_建築物の区分.Controls.Add(Me.ComboBox_工事種別_建築物の区分)
        Me.Panel_工事種別_建築物の区分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事種別_建築物の区分.Location = New System.Drawing.Point(1, 1)
        Me.Panel_工事種別_建築物の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事種別_建築物の区分.Name = "Panel_工事種別_建築物の区分"
        Me.Panel_工事種別_建築物の区分.Size = New System.Drawing.Size(709, 24)
        Me.Panel_工事種別_建築物の区分.TabIndex = 0
        '
        'Label_工事種別_建築物の区分_第
        '
        Me.Label_工事種別_建築物の区分_第.AutoSize = True
        Me.Label_工事種別_建築物の区分_第.Location = New System.Drawing.Point(335, 6)
        Me.Label_工事種別_建築物の区分_第.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別_建築物の区分_第.Name = "Label_工事種別_建築物の区分_第"
        Me.Label_工事種別_建築物の区分_第.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事種別_建築物の区分_第.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事種別_建築物の区分_第.TabIndex = 0
        Me.Label_工事種別_建築物の区分_第.Text = "第"
        Me.Label_工事種別_建築物の区分_第.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事種別_建築物の区分_号
        '
        Me.Label_工事種別_建築物の区分_号.AutoSize = True
        Me.Label_工事種別_建築物の区分_号.Location = New System.Drawing.Point(530, 6)
        Me.Label_工事種別_建築物の区分_号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別_建築物の区分_号.Name = "Label_工事種別_建築物の区分_号"
        Me.Label_工事種別_建築物の区分_号.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事種別_建築物の区分_号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事種別_建築物の区分_号.TabIndex = 2
        Me.Label_工事種別_建築物の区分_号.Text = "号"
        Me.Label_工事種別_建築物の区分_号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の区分
        '
        Me.Label_建築物の区分.AutoSize = True
        Me.Label_建築物の区分.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_建築物の区分.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の区分.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の区分.Name = "Label_建築物の区分"
        Me.Label_建築物の区分.Size = New System.Drawing.Size(290, 12)
        Me.Label_建築物の区分.Style = CALMETRO.NormalLabel.EnumStyle.Parent
        Me.Label_建築物の区分.TabIndex = 0
        Me.Label_建築物の区分.Text = "ｲ．建築基準法施行令第１０条各号に掲げる建築物の区分"
        Me.Label_建築物の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_工事種別_建築物の区分
        '
        Me.ComboBox_工事種別_建築物の区分.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_工事種別_建築物の区分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_工事種別_建築物の区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_工事種別_建築物の区分.FormattingEnabled = True
        Me.ComboBox_工事種別_建築物の区分.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_工事種別_建築物の区分.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_工事種別_建築物の区分.Location = New System.Drawing.Point(355, 2)
        Me.ComboBox_工事種別_建築物の区分.MaxLength = 20
        Me.ComboBox_工事種別_建築物の区分.Name = "ComboBox_工事種別_建築物の区分"
        Me.ComboBox_工事種別_建築物の区分.Size = New System.Drawing.Size(170, 20)
        Me.ComboBox_工事種別_建築物の区分.TabIndex = 8
        '
        'Panel_工事種別
        '
        Me.TableLayoutPanel_工事種別.SetColumnSpan(Me.Panel_工事種別, 3)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_新築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_増築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_改築)
        Me.Panel_工事種別.Controls.Add(Me.Label_工事種別)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_移転)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_大規模の修繕)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_建築設備の設置)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_大規模の模様替)
        Me.Panel_工事種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事種別.Location = New System.Drawing.Point(1, 26)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(709, 48)
        Me.Panel_工事種別.TabIndex = 1
        '
        'CheckBox_新築
        '
        Me.CheckBox_新築.AutoSize = True
        Me.CheckBox_新築.Location = New System.Drawing.Point(337, 5)
        Me.CheckBox_新築.Name = "CheckBox_新築"
        Me.CheckBox_新築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_新築.TabIndex = 0
        Me.CheckBox_新築.Text = "新築"
        Me.CheckBox_新築.UseVisualStyleBackColor = True
        '
        'CheckBox_増築
        '
        Me.CheckBox_増築.AutoSize = True
        Me.CheckBox_増築.Location = New System.Drawing.Point(422, 5)
        Me.CheckBox_増築.Name = "CheckBox_増築"
        Me.CheckBox_増築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_増築.TabIndex = 1
        Me.CheckBox_増築.Text = "増築"
        Me.CheckBox_増築.UseVisualStyleBackColor = True
        '
        'CheckBox_改築
        '
        Me.CheckBox_改築.AutoSize = True
        Me.CheckBox_改築.Location = New System.Drawing.Point(508, 5)
        Me.CheckBox_改築.Name = "CheckBox_改築"
        Me.CheckBox_改築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_改築.TabIndex = 2
        Me.CheckBox_改築.Text = "改築"
        Me.CheckBox_改築.UseVisualStyleBackColor = True
        '
        'Label_工事種別
        '
        Me.Label_工事種別.AutoSize = True
        Me.Label_工事種別.Location = New System.Drawing.Point(0, 18)
        Me.Label_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別.Name = "Label_工事種別"
        Me.Label_工事種別.Size = New System.Drawing.Size(68, 12)
        Me.Label_工事種別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事種別.TabIndex = 2
        Me.Label_工事種別.Text = "ﾛ．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_移転
        '
        Me.CheckBox_移転.AutoSize = True
        Me.CheckBox_移転.Location = New System.Drawing.Point(600, 5)
        Me.CheckBox_移転.Name = "CheckBox_移転"
        Me.CheckBox_移転.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_移転.TabIndex = 3
        Me.CheckBox_移転.Text = "移転"
        Me.CheckBox_移転.UseVisualStyleBackColor = True
        '
        'CheckBox_大規模の修繕
        '
        Me.CheckBox_大規模の修繕.AutoSize = True
        Me.CheckBox_大規模の修繕.Location = New System.Drawing.Point(337, 27)
        Me.CheckBox_大規模の修繕.Name = "CheckBox_大規模の修繕"
        Me.CheckBox_大規模の修繕.Size = New System.Drawing.Size(94, 16)
        Me.CheckBox_大規模の修繕.TabIndex = 4
        Me.CheckBox_大規模の修繕.Text = "大規模の修繕"
        Me.CheckBox_大規模の修繕.UseVisualStyleBackColor = True
        '
        'CheckBox_建築設備の設置
        '
        Me.CheckBox_建築設備の設置.AutoSize = True
        Me.CheckBox_建築設備の設置.Location = New System.Drawing.Point(600, 27)
        Me.CheckBox_建築設備の設置.Name = "CheckBox_建築設備の設置"
        Me.CheckBox_建築設備の設置.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox_建築設備の設置.TabIndex = 6
        Me.CheckBox_建築設備の設置.Text = "建築設備の設置"
        Me.CheckBox_建築設備の設置.UseVisualStyleBackColor = True
        '
        'CheckBox_大規模の模様替
        '
        Me.CheckBox_大規模の模様替.AutoSize = True
        Me.CheckBox_大規模の模様替.Location = New System.Drawing.Point(466, 27)
        Me.CheckBox_大規模の模様替.Name = "CheckBox_大規模の模様替"
        Me.CheckBox_大規模の模様替.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox_大規模の模様替.TabIndex = 5
        Me.CheckBox_大規模の模様替.Text = "大規模の模様替"
        Me.CheckBox_大規模の模様替.UseVisualStyleBackColor = True
        '
        'Panel_特例に係る認証番号
        '
        Me.TableLayoutPanel_工事種別.SetColumnSpan(Me.Panel_特例に係る認証番号, 3)
        Me.Panel_特例に係る認証番号.Controls.Add(Me.Label_工事種別_認証番号)
        Me.Panel_特例に係る認証番号.Controls.Add(Me.TextBox_工事種別_認証番号)
        Me.Panel_特例に係る認証番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_特例に係る認証番号.Location = New System.Drawing.Point(1, 75)
        Me.Panel_特例に係る認証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_特例に係る認証番号.Name = "Panel_特例に係る認証番号"
        Me.Panel_特例に係る認証番号.Size = New System.Drawing.Size(709, 24)
        Me.Panel_特例に係る認証番号.TabIndex = 2
        '
        'Label_工事種別_認証番号
        '
        Me.Label_工事種別_認証番号.AutoSize = True
        Me.Label_工事種別_認証番号.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_工事種別_認証番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事種別_認証番号.Location = New System.Drawing.Point(0, 6)
        Me.Label_工事種別_認証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別_認証番号.Name = "Label_工事種別_認証番号"
        Me.Label_工事種別_認証番号.Size = New System.Drawing.Size(325, 12)
        Me.Label_工事種別_認証番号.Style = CALMETRO.NormalLabel.EnumStyle.Parent
        Me.Label_工事種別_認証番号.TabIndex = 0
        Me.Label_工事種別_認証番号.Text = "ﾊ．建築基準法第６８条の２０第２項の検査の特例に係る認証番号"
        Me.Label_工事種別_認証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事種別_認証番号
        '
        Me.TextBox_工事種別_認証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事種別_認証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事種別_認証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_工事種別_認証番号.Location = New System.Drawing.Point(337, 3)
        Me.TextBox_工事種別_認証番号.MaxLength = 30
        Me.TextBox_工事種別_認証番号.MultiTextWidthB = 0
        Me.TextBox_工事種別_認証番号.Name = "TextBox_工事種別_認証番号"
        Me.TextBox_工事種別_認証番号.Size = New System.Drawing.Size(190, 19)
        Me.TextBox_工事種別_認証番号.TabIndex = 0
        '
        'TableLayoutPanel_検査機関
        '
        Me.TableLayoutPanel_検査機関.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_検査機関.ColumnCount = 2
        Me.TableLayoutPanel_検査機関.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.35!))
        Me.TableLayoutPanel_検査機関.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.65!))
        Me.TableLayoutPanel_検査機関.Controls.Add(Me.Panel_検査機関, 0, 0)
        Me.TableLayoutPanel_検査機関.Location = New System.Drawing.Point(16, 450)
        Me.TableLayoutPanel_検査機関.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_検査機関.Name = "TableLayoutPanel_検査機関"
        Me.TableLayoutPanel_検査機関.RowCount = 1
        Me.TableLayoutPanel_検査機関.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_検査機関.Size = New System.Drawing.Size(709, 27)
        Me.TableLayoutPanel_検査機関.TabIndex = 2
        '
        'Panel_検査機関
        '
        Me.TableLayoutPanel_検査機関.SetColumnSpan(Me.Panel_検査機関, 2)
        Me.Panel_検査機関.Controls.Add(Me.Label_検査機関)
        Me.Panel_検査機関.Controls.Add(Me.RadioButton_検査機関_確認済証を他機関から受けた)
        Me.Panel_検査機関.Controls.Add(Me.RadioButton_検査機関_確認済証を当機関から受けた)
        Me.Panel_検査機関.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_検査機関.Location = New System.Drawing.Point(1, 1)
        Me.Panel_検査機関.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_検査機関.Name = "Panel_検査機関"
        Me.Panel_検査機関.Size = New System.Drawing.Size(707, 25)
        Me.Panel_検査機関.TabIndex = 0
        Me.Panel_検査機関.TabStop = True
        '
        'Label_検査機関
        '
        Me.Label_検査機関.AutoSize = True
        Me.Label_検査機関.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_検査機関.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_検査機関.Location = New System.Drawing.Point(16, 6)
        Me.Label_検査機関.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査機関.Name = "Label_検査機関"
        Me.Label_検査機関.Size = New System.Drawing.Size(53, 12)
        Me.Label_検査機関.Style = CALMETRO.NormalLabel.EnumStyle.Parent
        Me.Label_検査機関.TabIndex = 0
        Me.Label_検査機関.Text = "検査機関"
        Me.Label_検査機関.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_検査機関_確認済証を他機関から受けた
        '
        Me.RadioButton_検査機関_確認済証を他機関から受けた.AutoSize = True
        Me.RadioButton_検査機関_確認済証を他機関から受けた.CancelEnable = False
        Me.RadioButton_検査機関_確認済証を他機関から受けた.Location = New System.Drawing.Point(503, 4)
        Me.RadioButton_検査機関_確認済証を他機関から受けた.Name = "RadioButton_検査機関_確認済証を他機関から受けた"
        Me.RadioButton_検査機関_確認済証を他機関から受けた.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_検査機関_確認済証を他機関から受けた.TabIndex = 1
        Me.RadioButton_検査機関_確認済証を他機関から受けた.TabStop = True
        Me.RadioButton_検査機関_確認済証を他機関から受けた.Text = "確認済証を他機関から受けた"
        Me.RadioButton_検査機関_確認済証を他機関から受けた.UseVisualStyleBackColor = True
        '
        'RadioButton_検査機関_確認済証を当機関から受けた
        '
        Me.RadioButton_検査機関_確認済証を当機関から受けた.AutoSize = True
        Me.RadioButton_検査機関_確認済証を当機関から受けた.CancelEnable = False
        Me.RadioButton_検査機関_確認済証を当機関から受けた.Location = New System.Drawing.Point(270, 4)
        Me.RadioButton_検査機関_確認済証を当機関から受けた.Name = "RadioButton_検査機関_確認済証を当機関から受けた"
        Me.RadioButton_検査機関_確認済証を当機関から受けた.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_検査機関_確認済証を当機関から受けた.TabIndex = 0
        Me.RadioButton_検査機関_確認済証を当機関から受けた.TabStop = True
        Me.RadioButton_検査機関_確認済証を当機関から受けた.Text = "確認済証を当機関から受けた"
        Me.RadioButton_検査機関_確認済証を当機関から受けた.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_確認済証番号等
        '
        Me.TableLayoutPanel_確認済証番号等.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_確認済証番号等.ColumnCount = 2
        Me.TableLayoutPanel_確認済証番号等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.50492!))
        Me.TableLayoutPanel_確認済証番号等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.49508!))
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Panel_確認済証番号, 1, 0)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Panel_工事完了予定年月日, 1, 4)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Panel_工事着手年月日, 1, 3)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Panel_確認済証交付者, 1, 2)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Panel_確認済証交付年月日, 1, 1)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Label_工事完了予定年月日, 0, 4)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Label_工事着手年月日, 0, 3)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Label_確認済証交付者, 0, 2)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Label_確認済証番号, 0, 0)
        Me.TableLayoutPanel_確認済証番号等.Controls.Add(Me.Label_確認済証交付年月日, 0, 1)
        Me.TableLayoutPanel_確認済証番号等.Location = New System.Drawing.Point(13, 487)
        Me.TableLayoutPanel_確認済証番号等.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_確認済証番号等.Name = "TableLayoutPanel_確認済証番号等"
        Me.TableLayoutPanel_確認済証番号等.RowCount = 5
        Me.TableLayoutPanel_確認済証番号等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel_確認済証番号等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel_確認済証番号等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel_確認済証番号等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel_確認済証番号等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel_確認済証番号等.Size = New System.Drawing.Size(712, 131)
        Me.TableLayoutPanel_確認済証番号等.TabIndex = 3
        '
        'Panel_確認済証番号
        '
        Me.Panel_確認済証番号.Controls.Add(Me.Label_確認済証番号_第)
        Me.Panel_確認済証番号.Controls.Add(Me.TextBox_確認済証番号)
        Me.Panel_確認済証番号.Controls.Add(Me.Label_確認済証番号_号)
        Me.Panel_確認済証番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証番号.Location = New System.Drawing.Point(228, 1)
        Me.Panel_確認済証番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_確認済証番号.Name = "Panel_確認済証番号"
        Me.Panel_確認済証番号.Size = New System.Drawing.Size(483, 25)
        Me.Panel_確認済証番号.TabIndex = 0
        '
        'Label_確認済証番号_第
        '
        Me.Label_確認済証番号_第.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_確認済証番号_第.AutoSize = True
        Me.Label_確認済証番号_第.Location = New System.Drawing.Point(0, 6)
        Me.Label_確認済証番号_第.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_確認済証番号_第.Name = "Label_確認済証番号_第"
        Me.Label_確認済証番号_第.Size = New System.Drawing.Size(43, 12)
        Me.Label_確認済証番号_第.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証番号_第.TabIndex = 0
        Me.Label_確認済証番号_第.Text = "第　XYZ"
        Me.Label_確認済証番号_第.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_確認済証番号_第.Visible = False
        '
        'TextBox_確認済証番号
        '
        Me.TextBox_確認済証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_確認済証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_確認済証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_確認済証番号.Location = New System.Drawing.Point(46, 3)
        Me.TextBox_確認済証番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_確認済証番号.MaxLength = 50
        Me.TextBox_確認済証番号.MultiTextWidthB = 0
        Me.TextBox_確認済証番号.Name = "TextBox_確認済証番号"
        Me.TextBox_確認済証番号.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_確認済証番号.TabIndex = 1
        '
        'Label_確認済証番号_号
        '
        Me.Label_確認済証番号_号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_確認済証番号_号.AutoSize = True
        Me.Label_確認済証番号_号.Location = New System.Drawing.Point(369, 6)
        Me.Label_確認済証番号_号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証番号_号.Name = "Label_確認済証番号_号"
        Me.Label_確認済証番号_号.Size = New System.Drawing.Size(17, 12)
        Me.Label_確認済証番号_号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証番号_号.TabIndex = 2
        Me.Label_確認済証番号_号.Text = "号"
        Me.Label_確認済証番号_号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_確認済証番号_号.Visible = False
        '
        'Panel_工事完了予定年月日
        '
        Me.Panel_工事完了予定年月日.Controls.Add(Me.JPCalendarControl_工事完了予定年月日)
        Me.Panel_工事完了予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事完了予定年月日.Location = New System.Drawing.Point(225, 105)
        Me.Panel_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事完了予定年月日.Name = "Panel_工事完了予定年月日"
        Me.Panel_工事完了予定年月日.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel_工事完了予定年月日.Size = New System.Drawing.Size(486, 25)
        Me.Panel_工事完了予定年月日.TabIndex = 4
        '
        'JPCalendarControl_工事完了予定年月日
        '
        Me.JPCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(3, 4)
        Me.JPCalendarControl_工事完了予定年月日.Name = "JPCalendarControl_工事完了予定年月日"
        Me.JPCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JPCalendarControl_工事完了予定年月日.TabIndex = 0
        '
        'Panel_工事着手年月日
        '
        Me.Panel_工事着手年月日.Controls.Add(Me.JPCalendarControl_工事着手年月日)
        Me.Panel_工事着手年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事着手年月日.Location = New System.Drawing.Point(225, 79)
        Me.Panel_工事着手年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事着手年月日.Name = "Panel_工事着手年月日"
        Me.Panel_工事着手年月日.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel_工事着手年月日.Size = New System.Drawing.Size(486, 25)
        Me.Panel_工事着手年月日.TabIndex = 3
        '
        'JPCalendarControl_工事着手年月日
        '
        Me.JPCalendarControl_工事着手年月日.Location = New System.Drawing.Point(3, 2)
        Me.JPCalendarControl_工事着手年月日.Name = "JPCalendarControl_工事着手年月日"
        Me.JPCalendarControl_工事着手年月日.Size = New System.Drawing.Size(253, 19)
        Me.JPCalendarControl_工事着手年月日.TabIndex = 0
        '
        'Panel_確認済証交付者
        '
        Me.Panel_確認済証交付者.Controls.Add(Me.LinkLabel_交付者について)
        Me.Panel_確認済証交付者.Controls.Add(Me.TextBox_確認済証交付者)
        Me.Panel_確認済証交付者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証交付者.Location = New System.Drawing.Point(225, 53)
        Me.Panel_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付者.Name = "Panel_確認済証交付者"
        Me.Panel_確認済証交付者.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel_確認済証交付者.Size = New System.Drawing.Size(486, 25)
        Me.Panel_確認済証交付者.TabIndex = 2
        '
        'LinkLabel_交付者について
        '
        Me.LinkLabel_交付者について.AutoSize = True
        Me.LinkLabel_交付者について.Location = New System.Drawing.Point(380, 6)
        Me.LinkLabel_交付者について.Name = "LinkLabel_交付者について"
        Me.LinkLabel_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_交付者について.TabIndex = 1
        Me.LinkLabel_交付者について.TabStop = True
        Me.LinkLabel_交付者について.Text = "※交付者について"
        '
        'TextBox_確認済証交付者
        '
        Me.TextBox_確認済証交付者.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBox_確認済証交付者.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_確認済証交付者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_確認済証交付者.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_確認済証交付者.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_確認済証交付者.MaxLength = 100
        Me.TextBox_確認済証交付者.MultiTextWidthB = 0
        Me.TextBox_確認済証交付者.Name = "TextBox_確認済証交付者"
        Me.TextBox_確認済証交付者.Size = New System.Drawing.Size(322, 19)
        Me.TextBox_確認済証交付者.TabIndex = 0
        '
        'Panel_確認済証交付年月日
        '
        Me.Panel_確認済証交付年月日.Controls.Add(Me.JPCalendarControl_確認済証交付年月日)
        Me.Panel_確認済証交付年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証交付年月日.Location = New System.Drawing.Point(225, 27)
        Me.Panel_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付年月日.Name = "Panel_確認済証交付年月日"
        Me.Panel_確認済証交付年月日.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel_確認済証交付年月日.Size = New System.Drawing.Size(486, 25)
        Me.Panel_確認済証交付年月日.TabIndex = 1
        '
        'JPCalendarControl_確認済証交付年月日
        '
        Me.JPCalendarControl_確認済証交付年月日.Location = New System.Drawing.Point(2, 2)
        Me.JPCalendarControl_確認済証交付年月日.Name = "JPCalendarControl_確認済証交付年月日"
        Me.JPCalendarControl_確認済証交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JPCalendarControl_確認済証交付年月日.TabIndex = 0
        '
        'Label_工事完了予定年月日
        '
        Me.Label_工事完了予定年月日.AutoSize = True
        Me.Label_工事完了予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事完了予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事完了予定年月日.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_工事完了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事完了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事完了予定年月日.Location = New System.Drawing.Point(1, 105)
        Me.Label_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事完了予定年月日.Name = "Label_工事完了予定年月日"
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(223, 25)
        Me.Label_工事完了予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 6
        Me.Label_工事完了予定年月日.Text = "　7．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事着手年月日
        '
        Me.Label_工事着手年月日.AutoSize = True
        Me.Label_工事着手年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事着手年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事着手年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事着手年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事着手年月日.Location = New System.Drawing.Point(1, 79)
        Me.Label_工事着手年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事着手年月日.Name = "Label_工事着手年月日"
        Me.Label_工事着手年月日.Size = New System.Drawing.Size(223, 25)
        Me.Label_工事着手年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事着手年月日.TabIndex = 5
        Me.Label_工事着手年月日.Text = "　6．工事着手年月日"
        Me.Label_工事着手年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_確認済証交付者
        '
        Me.Label_確認済証交付者.AutoSize = True
        Me.Label_確認済証交付者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_確認済証交付者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_確認済証交付者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認済証交付者.ForeColor = System.Drawing.Color.White
        Me.Label_確認済証交付者.Location = New System.Drawing.Point(1, 53)
        Me.Label_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証交付者.Name = "Label_確認済証交付者"
        Me.Label_確認済証交付者.Size = New System.Drawing.Size(223, 25)
        Me.Label_確認済証交付者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_確認済証交付者.TabIndex = 4
        Me.Label_確認済証交付者.Text = "　5．確認済証交付者"
        Me.Label_確認済証交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_確認済証番号
        '
        Me.Label_確認済証番号.AutoSize = True
        Me.Label_確認済証番号.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_確認済証番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_確認済証番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認済証番号.ForeColor = System.Drawing.Color.White
        Me.Label_確認済証番号.Location = New System.Drawing.Point(1, 1)
        Me.Label_確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証番号.Name = "Label_確認済証番号"
        Me.Label_確認済証番号.Size = New System.Drawing.Size(223, 25)
        Me.Label_確認済証番号.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_確認済証番号.TabIndex = 0
        Me.Label_確認済証番号.Text = "　3．確認済証番号"
        Me.Label_確認済証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_確認済証交付年月日
        '
        Me.Label_確認済証交付年月日.AutoSize = True
        Me.Label_確認済証交付年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_確認済証交付年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_確認済証交付年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認済証交付年月日.ForeColor = System.Drawing.Color.White
        Me.Label_確認済証交付年月日.Location = New System.Drawing.Point(1, 27)
        Me.Label_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証交付年月日.Name = "Label_確認済証交付年月日"
        Me.Label_確認済証交付年月日.Size = New System.Drawing.Size(223, 25)
        Me.Label_確認済証交付年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_確認済証交付年月日.TabIndex = 2
        Me.Label_確認済証交付年月日.Text = "　4．確認済証交付年月日"
        Me.Label_確認済証交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_特定工程_ヘッダ
        '
        Me.Label_特定工程_ヘッダ.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_特定工程_ヘッダ.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_特定工程_ヘッダ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_特定工程_ヘッダ.ForeColor = System.Drawing.Color.White
        Me.Label_特定工程_ヘッダ.Location = New System.Drawing.Point(13, 628)
        Me.Label_特定工程_ヘッダ.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_特定工程_ヘッダ.Name = "Label_特定工程_ヘッダ"
        Me.Label_特定工程_ヘッダ.Size = New System.Drawing.Size(756, 24)
        Me.Label_特定工程_ヘッダ.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_特定工程_ヘッダ.TabIndex = 5
        Me.Label_特定工程_ヘッダ.Text = "　8．特定工程"
        Me.Label_特定工程_ヘッダ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_特定工程
        '
        Me.TableLayoutPanel_特定工程.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_特定工程.ColumnCount = 1
        Me.TableLayoutPanel_特定工程.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_特定工程.Controls.Add(Me.Panel_特定工程_特定工程, 0, 0)
        Me.TableLayoutPanel_特定工程.Controls.Add(Me.Panel_特定工程工事終了年月日, 0, 1)
        Me.TableLayoutPanel_特定工程.Controls.Add(Me.Panel_検査対象床面積, 0, 2)
        Me.TableLayoutPanel_特定工程.Location = New System.Drawing.Point(16, 662)
        Me.TableLayoutPanel_特定工程.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_特定工程.Name = "TableLayoutPanel_特定工程"
        Me.TableLayoutPanel_特定工程.RowCount = 3
        Me.TableLayoutPanel_特定工程.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel_特定工程.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_特定工程.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_特定工程.Size = New System.Drawing.Size(712, 104)
        Me.TableLayoutPanel_特定工程.TabIndex = 4
        '
        'Panel_特定工程_特定工程
        '
        Me.Panel_特定工程_特定工程.Controls.Add(Me.ComboBox_特定工程_特定工程マスタグループ)
        Me.Panel_特定工程_特定工程.Controls.Add(Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示)
        Me.Panel_特定工程_特定工程.Controls.Add(Me.Button_登録)
        Me.Panel_特定工程_特定工程.Controls.Add(Me.ComboBox_特定工程)
        Me.Panel_特定工程_特定工程.Controls.Add(Me.Label_特定工程)
        Me.Panel_特定工程_特定工程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_特定工程_特定工程.Location = New System.Drawing.Point(1, 1)
        Me.Panel_特定工程_特定工程.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_特定工程_特定工程.Name = "Panel_特定工程_特定工程"
        Me.Panel_特定工程_特定工程.Size = New System.Drawing.Size(710, 50)
        Me.Panel_特定工程_特定工程.TabIndex = 0
        '
        'ComboBox_特定工程_特定工程マスタグループ
        '
        Me.ComboBox_特定工程_特定工程マスタグループ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_特定工程_特定工程マスタグループ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_特定工程_特定工程マスタグループ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_特定工程_特定工程マスタグループ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_特定工程_特定工程マスタグループ.FormattingEnabled = True
        Me.ComboBox_特定工程_特定工程マスタグループ.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_特定工程_特定工程マスタグループ.Location = New System.Drawing.Point(395, 5)
        Me.ComboBox_特定工程_特定工程マスタグループ.Name = "ComboBox_特定工程_特定工程マスタグループ"
        Me.ComboBox_特定工程_特定工程マスタグループ.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox_特定工程_特定工程マスタグループ.TabIndex = 2
        '
        'CheckBox_特定工程_特定工程_特定工程マスタの内容を表示
        '
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.AutoSize = True
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Location = New System.Drawing.Point(225, 7)
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Name = "CheckBox_特定工程_特定工程_特定工程マスタの内容を表示"
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.TabIndex = 1
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Text = "特定工程マスタの内容を表示"
        Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.UseVisualStyleBackColor = True
        '
        'Button_登録
        '
        Me.Button_登録.Location = New System.Drawing.Point(629, 3)
        Me.Button_登録.Name = "Button_登録"
        Me.Button_登録.Size = New System.Drawing.Size(75, 22)
        Me.Button_登録.TabIndex = 3
        Me.Button_登録.Text = "登録"
        Me.Button_登録.UseVisualStyleBackColor = True
        '
        'ComboBox_特定工程
        '
        Me.ComboBox_特定工程.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_特定工程.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_特定工程.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_特定工程.FormattingEnabled = True
        Me.ComboBox_特定工程.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ComboBox_特定工程.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_特定工程.Location = New System.Drawing.Point(224, 27)
        Me.ComboBox_特定工程.MaxLength = 130
        Me.ComboBox_特定工程.Name = "ComboBox_特定工程"
        Me.ComboBox_特定工程.Size = New System.Drawing.Size(482, 20)
        Me.ComboBox_特定工程.TabIndex = 4
        '
        'Label_特定工程
        '
        Me.Label_特定工程.AutoSize = True
        Me.Label_特定工程.Location = New System.Drawing.Point(0, 6)
        Me.Label_特定工程.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定工程.Name = "Label_特定工程"
        Me.Label_特定工程.Size = New System.Drawing.Size(68, 12)
        Me.Label_特定工程.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_特定工程.TabIndex = 0
        Me.Label_特定工程.Text = "ｲ．特定工程"
        Me.Label_特定工程.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_特定工程工事終了年月日
        '
        Me.Panel_特定工程工事終了年月日.Controls.Add(Me.Label_特定工程工事終了年月日)
        Me.Panel_特定工程工事終了年月日.Controls.Add(Me.JPCalendarControl_特定工程工事終了年月日)
        Me.Panel_特定工程工事終了年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_特定工程工事終了年月日.Location = New System.Drawing.Point(1, 52)
        Me.Panel_特定工程工事終了年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_特定工程工事終了年月日.Name = "Panel_特定工程工事終了年月日"
        Me.Panel_特定工程工事終了年月日.Size = New System.Drawing.Size(710, 24)
        Me.Panel_特定工程工事終了年月日.TabIndex = 1
        '
        'Label_特定工程工事終了年月日
        '
        Me.Label_特定工程工事終了年月日.AutoSize = True
        Me.Label_特定工程工事終了年月日.Location = New System.Drawing.Point(0, 6)
        Me.Label_特定工程工事終了年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定工程工事終了年月日.Name = "Label_特定工程工事終了年月日"
        Me.Label_特定工程工事終了年月日.Size = New System.Drawing.Size(188, 12)
        Me.Label_特定工程工事終了年月日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_特定工程工事終了年月日.TabIndex = 1
        Me.Label_特定工程工事終了年月日.Text = "ﾛ．特定工程工事終了（予定）年月日"
        Me.Label_特定工程工事終了年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JPCalendarControl_特定工程工事終了年月日
        '
        Me.JPCalendarControl_特定工程工事終了年月日.Location = New System.Drawing.Point(224, 3)
        Me.JPCalendarControl_特定工程工事終了年月日.Name = "JPCalendarControl_特定工程工事終了年月日"
        Me.JPCalendarControl_特定工程工事終了年月日.Size = New System.Drawing.Size(253, 19)
        Me.JPCalendarControl_特定工程工事終了年月日.TabIndex = 0
        '
        'Panel_検査対象床面積
        '
        Me.Panel_検査対象床面積.Controls.Add(Me.Label_検査対象床面積)
        Me.Panel_検査対象床面積.Controls.Add(Me.Label_検査対象床面積_M)
        Me.Panel_検査対象床面積.Controls.Add(Me.TextBox_検査対象床面積)
        Me.Panel_検査対象床面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_検査対象床面積.Location = New System.Drawing.Point(1, 77)
        Me.Panel_検査対象床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_検査対象床面積.Name = "Panel_検査対象床面積"
        Me.Panel_検査対象床面積.Size = New System.Drawing.Size(710, 26)
        Me.Panel_検査対象床面積.TabIndex = 2
        '
        'Label_検査対象床面積
        '
        Me.Label_検査対象床面積.AutoSize = True
        Me.Label_検査対象床面積.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_検査対象床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_検査対象床面積.Location = New System.Drawing.Point(0, 6)
        Me.Label_検査対象床面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査対象床面積.Name = "Label_検査対象床面積"
        Me.Label_検査対象床面積.Size = New System.Drawing.Size(105, 12)
        Me.Label_検査対象床面積.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_検査対象床面積.TabIndex = 2
        Me.Label_検査対象床面積.Text = "ﾊ．検査対象床面積"
        Me.Label_検査対象床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_検査対象床面積_M
        '
        Me.Label_検査対象床面積_M.AutoSize = True
        Me.Label_検査対象床面積_M.Location = New System.Drawing.Point(327, 6)
        Me.Label_検査対象床面積_M.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査対象床面積_M.Name = "Label_検査対象床面積_M"
        Me.Label_検査対象床面積_M.Size = New System.Drawing.Size(17, 12)
        Me.Label_検査対象床面積_M.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_検査対象床面積_M.TabIndex = 1
        Me.Label_検査対象床面積_M.Text = "㎡"
        Me.Label_検査対象床面積_M.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_検査対象床面積
        '
        Me.TextBox_検査対象床面積.DecimalDigit = 2
        Me.TextBox_検査対象床面積.DecimalValue = Nothing
        Me.TextBox_検査対象床面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_検査対象床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_検査対象床面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_検査対象床面積.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_検査対象床面積.IntegerValue = Nothing
        Me.TextBox_検査対象床面積.Location = New System.Drawing.Point(224, 3)
        Me.TextBox_検査対象床面積.MaxLength = 13
        Me.TextBox_検査対象床面積.MinusPermit = True
        Me.TextBox_検査対象床面積.MultiTextWidthB = 0
        Me.TextBox_検査対象床面積.Name = "TextBox_検査対象床面積"
        Me.TextBox_検査対象床面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_検査対象床面積.TabIndex = 0
        Me.TextBox_検査対象床面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_検査対象床面積.TrimDecimalEndZero = False
        '
        'Label_今回申請以前の中間検査
        '
        Me.Label_今回申請以前の中間検査.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_今回申請以前の中間検査.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_今回申請以前の中間検査.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_今回申請以前の中間検査.ForeColor = System.Drawing.Color.White
        Me.Label_今回申請以前の中間検査.Location = New System.Drawing.Point(13, 776)
        Me.Label_今回申請以前の中間検査.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_今回申請以前の中間検査.Name = "Label_今回申請以前の中間検査"
        Me.Label_今回申請以前の中間検査.Size = New System.Drawing.Size(756, 24)
        Me.Label_今回申請以前の中間検査.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_今回申請以前の中間検査.TabIndex = 6
        Me.Label_今回申請以前の中間検査.Text = "　9．今回申請以前の中間検査"
        Me.Label_今回申請以前の中間検査.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_前回の中間検査申請書から反映
        '
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_今回申請以前の中間検査チェック_無)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_今回申請以前の中間検査チェック_有)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.Button_前回の中間検査申請書から反映)
        Me.Panel_前回の中間検査申請書から反映.Location = New System.Drawing.Point(16, 810)
        Me.Panel_前回の中間検査申請書から反映.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.Panel_前回の中間検査申請書から反映.Name = "Panel_前回の中間検査申請書から反映"
        Me.Panel_前回の中間検査申請書から反映.Size = New System.Drawing.Size(753, 24)
        Me.Panel_前回の中間検査申請書から反映.TabIndex = 5
        '
        'ComboBox_今回申請以前の中間検査_特定工程マスタグループ
        '
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.FormattingEnabled = True
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Location = New System.Drawing.Point(380, 2)
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Name = "ComboBox_今回申請以前の中間検査_特定工程マスタグループ"
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.TabIndex = 4
        '
        'CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示
        '
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.AutoSize = True
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Location = New System.Drawing.Point(210, 5)
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Name = "CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示"
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.TabIndex = 3
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Text = "特定工程マスタの内容を表示"
        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.UseVisualStyleBackColor = True
        '
        'RadioButton_今回申請以前の中間検査チェック_無
        '
        Me.RadioButton_今回申請以前の中間検査チェック_無.AutoSize = True
        Me.RadioButton_今回申請以前の中間検査チェック_無.CancelEnable = False
        Me.RadioButton_今回申請以前の中間検査チェック_無.Location = New System.Drawing.Point(110, 5)
        Me.RadioButton_今回申請以前の中間検査チェック_無.Name = "RadioButton_今回申請以前の中間検査チェック_無"
        Me.RadioButton_今回申請以前の中間検査チェック_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_今回申請以前の中間検査チェック_無.TabIndex = 2
        Me.RadioButton_今回申請以前の中間検査チェック_無.TabStop = True
        Me.RadioButton_今回申請以前の中間検査チェック_無.Text = "無"
        Me.RadioButton_今回申請以前の中間検査チェック_無.UseVisualStyleBackColor = True
        '
        'RadioButton_今回申請以前の中間検査チェック_有
        '
        Me.RadioButton_今回申請以前の中間検査チェック_有.AutoSize = True
        Me.RadioButton_今回申請以前の中間検査チェック_有.CancelEnable = False
        Me.RadioButton_今回申請以前の中間検査チェック_有.Location = New System.Drawing.Point(30, 5)
        Me.RadioButton_今回申請以前の中間検査チェック_有.Name = "RadioButton_今回申請以前の中間検査チェック_有"
        Me.RadioButton_今回申請以前の中間検査チェック_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_今回申請以前の中間検査チェック_有.TabIndex = 1
        Me.RadioButton_今回申請以前の中間検査チェック_有.TabStop = True
        Me.RadioButton_今回申請以前の中間検査チェック_有.Text = "有"
        Me.RadioButton_今回申請以前の中間検査チェック_有.UseVisualStyleBackColor = True
        '
        'Button_前回の中間検査申請書から反映
        '
        Me.Button_前回の中間検査申請書から反映.AutoSize = True
        Me.Button_前回の中間検査申請書から反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_前回の中間検査申請書から反映.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_前回の中間検査申請書から反映.Location = New System.Drawing.Point(578, 0)
        Me.Button_前回の中間検査申請書から反映.Name = "Button_前回の中間検査申請書から反映"
        Me.Button_前回の中間検査申請書から反映.Size = New System.Drawing.Size(175, 24)
        Me.Button_前回の中間検査申請書から反映.TabIndex = 5
        Me.Button_前回の中間検査申請書から反映.Text = "前回の中間検査申請書から反映"
        Me.Button_前回の中間検査申請書から反映.UseVisualStyleBackColor = True
        '
        'DataGridView_今回申請以前の中間検査
        '
        Me.DataGridView_今回申請以前の中間検査.AllowUserToAddRows = False
        Me.DataGridView_今回申請以前の中間検査.AllowUserToDeleteRows = False
        Me.DataGridView_今回申請以前の中間検査.AllowUserToResizeRows = False
        Me.DataGridView_今回申請以前の中間検査.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_今回申請以前の中間検査.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.申請する工事の概要_今回申請以前の中間検査_検査機関, Me.申請する工事の概要_今回申請以前の中間検査_回数, Me.申請する工事の概要_今回申請以前の中間検査_特定工程, Me.申請する工事の概要_今回申請以前の中間検査_登録, Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者, Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号, Me.申請する工事の概要_今回申請以前の中間検査_交付年月日, Me.申請する工事の概要_今回申請以前の中間検査_和暦})
        Me.DataGridView_今回申請以前の中間検査.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_今回申請以前の中間検査.Location = New System.Drawing.Point(16, 834)
        Me.DataGridView_今回申請以前の中間検査.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.DataGridView_今回申請以前の中間検査.MultiSelect = False
        Me.DataGridView_今回申請以前の中間検査.Name = "DataGridView_今回申請以前の中間検査"
        Me.DataGridView_今回申請以前の中間検査.RowHeadersVisible = False
        Me.DataGridView_今回申請以前の中間検査.RowTemplate.Height = 21
        Me.DataGridView_今回申請以前の中間検査.Size = New System.Drawing.Size(753, 81)
        Me.DataGridView_今回申請以前の中間検査.TabIndex = 6
        '
        '申請する工事の概要_今回申請以前の中間検査_検査機関
        '
        DataGridViewCellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.申請する工事の概要_今回申請以前の中間検査_検査機関.DefaultCellStyle = DataGridViewCellStyle30
        Me.申請する工事の概要_今回申請以前の中間検査_検査機関.HeaderText = "検査機関"
        Me.申請する工事の概要_今回申請以前の中間検査_検査機関.Name = "申請する工事の概要_今回申請以前の中間検査_検査機関"
        Me.申請する工事の概要_今回申請以前の中間検査_検査機関.Width = 70
        '
        '申請する工事の概要_今回申請以前の中間検査_回数
        '
        Me.申請する工事の概要_今回申請以前の中間検査_回数.HeaderText = "回数"
        Me.申請する工事の概要_今回申請以前の中間検査_回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.申請する工事の概要_今回申請以前の中間検査_回数.Mask = Const回数mask
        Me.申請する工事の概要_今回申請以前の中間検査_回数.Name = "申請する工事の概要_今回申請以前の中間検査_回数"
        Me.申請する工事の概要_今回申請以前の中間検査_回数.Width = 50
        '
        '申請する工事の概要_今回申請以前の中間検査_特定工程
        '
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程.HeaderText = "ｲ．特定工程"
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程.MaxLength = 0
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程.Name = "申請する工事の概要_今回申請以前の中間検査_特定工程"
        Me.申請する工事の概要_今回申請以前の中間検査_特定工程.Width = 170
        '
        '申請する工事の概要_今回申請以前の中間検査_登録
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.申請する工事の概要_今回申請以前の中間検査_登録.DefaultCellStyle = DataGridViewCellStyle31
        Me.申請する工事の概要_今回申請以前の中間検査_登録.HeaderText = ""
        Me.申請する工事の概要_今回申請以前の中間検査_登録.Name = "申請する工事の概要_今回申請以前の中間検査_登録"
        Me.申請する工事の概要_今回申請以前の中間検査_登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.申請する工事の概要_今回申請以前の中間検査_登録.Text = "登録"
        Me.申請する工事の概要_今回申請以前の中間検査_登録.UseColumnTextForButtonValue = True
        Me.申請する工事の概要_今回申請以前の中間検査_登録.Width = 50
        '
        '申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者
        '
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.HeaderText = "ﾛ．中間検査合格証交付者"
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.MaxInputLength = 100
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Name = "申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者"
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Width = 150
        '
        '申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号
        '
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.HeaderText = "ﾊ．中間検査合格証番号"
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.MaxInputLength = 50
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name = "申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号"
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Width = 140
        '
        '申請する工事の概要_今回申請以前の中間検査_交付年月日
        '
        Me.申請する工事の概要_今回申請以前の中間検査_交付年月日.HeaderText = "ﾆ．交付年月日"
        Me.申請する工事の概要_今回申請以前の中間検査_交付年月日.Name = "申請する工事の概要_今回申請以前の中間検査_交付年月日"
        Me.申請する工事の概要_今回申請以前の中間検査_交付年月日.Width = 125
        '
        '申請する工事の概要_今回申請以前の中間検査_和暦
        '
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.DefaultCellStyle = DataGridViewCellStyle32
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.HeaderText = ""
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.Name = "申請する工事の概要_今回申請以前の中間検査_和暦"
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.ReadOnly = True
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請する工事の概要_今回申請以前の中間検査_和暦.Width = 105
        '
        'Panel_他の今回申請以前の中間検査を入力
        '
        Me.Panel_他の今回申請以前の中間検査を入力.Controls.Add(Me.Label_今回申請以前の中間検査_注意L2)
        Me.Panel_他の今回申請以前の中間検査を入力.Controls.Add(Me.Label_今回申請以前の中間検査_注意L1)
        Me.Panel_他の今回申請以前の中間検査を入力.Controls.Add(Me.Button_今回申請以前の中間検査)
        Me.Panel_他の今回申請以前の中間検査を入力.Location = New System.Drawing.Point(13, 925)
        Me.Panel_他の今回申請以前の中間検査を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Panel_他の今回申請以前の中間検査を入力.Name = "Panel_他の今回申請以前の中間検査を入力"
        Me.Panel_他の今回申請以前の中間検査を入力.Size = New System.Drawing.Size(738, 34)
        Me.Panel_他の今回申請以前の中間検査を入力.TabIndex = 7
        '
        'Label_今回申請以前の中間検査_注意L2
        '
        Me.Label_今回申請以前の中間検査_注意L2.AutoSize = True
        Me.Label_今回申請以前の中間検査_注意L2.Location = New System.Drawing.Point(397, 16)
        Me.Label_今回申請以前の中間検査_注意L2.Name = "Label_今回申請以前の中間検査_注意L2"
        Me.Label_今回申請以前の中間検査_注意L2.Size = New System.Drawing.Size(320, 12)
        Me.Label_今回申請以前の中間検査_注意L2.TabIndex = 10
        Me.Label_今回申請以前の中間検査_注意L2.Text = " 　先頭""第XYZ""と末尾""号""を除いた8桁の数字を入力して下さい。"
        '
        'Label_今回申請以前の中間検査_注意L1
        '
        Me.Label_今回申請以前の中間検査_注意L1.AutoSize = True
        Me.Label_今回申請以前の中間検査_注意L1.Location = New System.Drawing.Point(397, 0)
        Me.Label_今回申請以前の中間検査_注意L1.Name = "Label_今回申請以前の中間検査_注意L1"
        Me.Label_今回申請以前の中間検査_注意L1.Size = New System.Drawing.Size(329, 12)
        Me.Label_今回申請以前の中間検査_注意L1.TabIndex = 8
        Me.Label_今回申請以前の中間検査_注意L1.Text = "※当機関で中間検査を受けられた場合、中間検査合格証番号には"
        '
        'Button_今回申請以前の中間検査
        '
        Me.Button_今回申請以前の中間検査.AutoSize = True
        Me.Button_今回申請以前の中間検査.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_今回申請以前の中間検査.Location = New System.Drawing.Point(3, 0)
        Me.Button_今回申請以前の中間検査.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_今回申請以前の中間検査.Name = "Button_今回申請以前の中間検査"
        Me.Button_今回申請以前の中間検査.Size = New System.Drawing.Size(212, 22)
        Me.Button_今回申請以前の中間検査.TabIndex = 7
        Me.Button_今回申請以前の中間検査.Text = "「他の今回申請以前の中間検査」を入力"
        Me.Button_今回申請以前の中間検査.UseVisualStyleBackColor = True
        '
        'Label_今回申請以降の中間検査
        '
        Me.Label_今回申請以降の中間検査.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_今回申請以降の中間検査.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_今回申請以降の中間検査.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_今回申請以降の中間検査.ForeColor = System.Drawing.Color.White
        Me.Label_今回申請以降の中間検査.Location = New System.Drawing.Point(13, 962)
        Me.Label_今回申請以降の中間検査.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_今回申請以降の中間検査.Name = "Label_今回申請以降の中間検査"
        Me.Label_今回申請以降の中間検査.Size = New System.Drawing.Size(756, 24)
        Me.Label_今回申請以降の中間検査.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_今回申請以降の中間検査.TabIndex = 10
        Me.Label_今回申請以降の中間検査.Text = "　10．今回申請以降の中間検査"
        Me.Label_今回申請以降の中間検査.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_今回申請以前の中間検査の有無
        '
        Me.Panel_今回申請以前の中間検査の有無.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.Button_確認申請書から選択)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.Button_前回の中間検査申請書から選択)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.DataGridView_今回申請以降の中間検査)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.RadioButton_今回申請以降の中間検査チェック_有)
        Me.Panel_今回申請以前の中間検査の有無.Controls.Add(Me.RadioButton_今回申請以降の中間検査チェック_無)
        Me.Panel_今回申請以前の中間検査の有無.Location = New System.Drawing.Point(16, 996)
        Me.Panel_今回申請以前の中間検査の有無.Margin = New System.Windows.Forms.Padding(6, 0, 0, 5)
        Me.Panel_今回申請以前の中間検査の有無.Name = "Panel_今回申請以前の中間検査の有無"
        Me.Panel_今回申請以前の中間検査の有無.Size = New System.Drawing.Size(746, 109)
        Me.Panel_今回申請以前の中間検査の有無.TabIndex = 8
        '
        'ComboBox_今回申請以降の中間検査_特定工程マスタグループ
        '
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.FormattingEnabled = True
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Location = New System.Drawing.Point(380, 2)
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Name = "ComboBox_今回申請以降の中間検査_特定工程マスタグループ"
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Size = New System.Drawing.Size(180, 20)
        Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.TabIndex = 4
        '
        'CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示
        '
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.AutoSize = True
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Location = New System.Drawing.Point(210, 5)
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Name = "CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示"
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.TabIndex = 3
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Text = "特定工程マスタの内容を表示"
        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.UseVisualStyleBackColor = True
        '
        'Button_確認申請書から選択
        '
        Me.Button_確認申請書から選択.AutoSize = True
        Me.Button_確認申請書から選択.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_確認申請書から選択.Location = New System.Drawing.Point(595, 23)
        Me.Button_確認申請書から選択.Name = "Button_確認申請書から選択"
        Me.Button_確認申請書から選択.Size = New System.Drawing.Size(117, 22)
        Me.Button_確認申請書から選択.TabIndex = 6
        Me.Button_確認申請書から選択.Text = "確認申請書から選択"
        Me.Button_確認申請書から選択.UseVisualStyleBackColor = True
        '
        'Button_前回の中間検査申請書から選択
        '
        Me.Button_前回の中間検査申請書から選択.AutoSize = True
        Me.Button_前回の中間検査申請書から選択.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_前回の中間検査申請書から選択.Location = New System.Drawing.Point(570, 57)
        Me.Button_前回の中間検査申請書から選択.Name = "Button_前回の中間検査申請書から選択"
        Me.Button_前回の中間検査申請書から選択.Size = New System.Drawing.Size(175, 22)
        Me.Button_前回の中間検査申請書から選択.TabIndex = 7
        Me.Button_前回の中間検査申請書から選択.Text = "前回の中間検査申請書から選択"
        Me.Button_前回の中間検査申請書から選択.UseVisualStyleBackColor = True
        '
        'DataGridView_今回申請以降の中間検査
        '
        Me.DataGridView_今回申請以降の中間検査.AllowUserToAddRows = False
        Me.DataGridView_今回申請以降の中間検査.AllowUserToDeleteRows = False
        Me.DataGridView_今回申請以降の中間検査.AllowUserToResizeRows = False
        Me.DataGridView_今回申請以降の中間検査.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_今回申請以降の中間検査.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.申請する工事の概要_今回申請以降の中間検査_回数, Me.申請する工事の概要_今回申請以降の中間検査_特定工程, Me.申請する工事の概要_今回申請以降の中間検査_登録, Me.申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日, Me.申請する工事の概要_今回申請以降の中間検査_和暦})
        Me.DataGridView_今回申請以降の中間検査.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_今回申請以降の中間検査.Location = New System.Drawing.Point(0, 23)
        Me.DataGridView_今回申請以降の中間検査.Margin = New System.Windows.Forms.Padding(3, 0, 0, 10)
        Me.DataGridView_今回申請以降の中間検査.MultiSelect = False
        Me.DataGridView_今回申請以降の中間検査.Name = "DataGridView_今回申請以降の中間検査"
        Me.DataGridView_今回申請以降の中間検査.RowHeadersVisible = False
        Me.DataGridView_今回申請以降の中間検査.RowTemplate.Height = 21
        Me.DataGridView_今回申請以降の中間検査.Size = New System.Drawing.Size(560, 81)
        Me.DataGridView_今回申請以降の中間検査.TabIndex = 5
        '
        '申請する工事の概要_今回申請以降の中間検査_回数
        '
        Me.申請する工事の概要_今回申請以降の中間検査_回数.HeaderText = "回数"
        Me.申請する工事の概要_今回申請以降の中間検査_回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.申請する工事の概要_今回申請以降の中間検査_回数.Mask = Const回数mask
        Me.申請する工事の概要_今回申請以降の中間検査_回数.Name = "申請する工事の概要_今回申請以降の中間検査_回数"
        Me.申請する工事の概要_今回申請以降の中間検査_回数.Width = 50
        '
        '申請する工事の概要_今回申請以降の中間検査_特定工程
        '
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程.HeaderText = "ｲ．特定工程"
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程.MaxLength = 0
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程.Name = "申請する工事の概要_今回申請以降の中間検査_特定工程"
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程.Width = 200
        '
        '申請する工事の概要_今回申請以降の中間検査_登録
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.申請する工事の概要_今回申請以降の中間検査_登録.DefaultCellStyle = DataGridViewCellStyle33
        Me.申請する工事の概要_今回申請以降の中間検査_登録.HeaderText = ""
        Me.申請する工事の概要_今回申請以降の中間検査_登録.Name = "申請する工事の概要_今回申請以降の中間検査_登録"
        Me.申請する工事の概要_今回申請以降の中間検査_登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.申請する工事の概要_今回申請以降の中間検査_登録.Text = "登録"
        Me.申請する工事の概要_今回申請以降の中間検査_登録.UseColumnTextForButtonValue = True
        Me.申請する工事の概要_今回申請以降の中間検査_登録.Width = 50
        '
        '申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日
        '
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.HeaderText = "ﾛ．特定工程工事終了予定年月日"
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.Name = "申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日"
        Me.申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.Width = 185
        '
        '申請する工事の概要_今回申請以降の中間検査_和暦
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.DefaultCellStyle = DataGridViewCellStyle34
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.HeaderText = ""
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.Name = "申請する工事の概要_今回申請以降の中間検査_和暦"
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.ReadOnly = True
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請する工事の概要_今回申請以降の中間検査_和暦.Width = 105
        '
        'RadioButton_今回申請以降の中間検査チェック_有
        '
        Me.RadioButton_今回申請以降の中間検査チェック_有.AutoSize = True
        Me.RadioButton_今回申請以降の中間検査チェック_有.CancelEnable = False
        Me.RadioButton_今回申請以降の中間検査チェック_有.Location = New System.Drawing.Point(30, 5)
        Me.RadioButton_今回申請以降の中間検査チェック_有.Name = "RadioButton_今回申請以降の中間検査チェック_有"
        Me.RadioButton_今回申請以降の中間検査チェック_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_今回申請以降の中間検査チェック_有.TabIndex = 1
        Me.RadioButton_今回申請以降の中間検査チェック_有.TabStop = True
        Me.RadioButton_今回申請以降の中間検査チェック_有.Text = "有"
        Me.RadioButton_今回申請以降の中間検査チェック_有.UseVisualStyleBackColor = True
        '
        'RadioButton_今回申請以降の中間検査チェック_無
        '
        Me.RadioButton_今回申請以降の中間検査チェック_無.AutoSize = True
        Me.RadioButton_今回申請以降の中間検査チェック_無.CancelEnable = False
        Me.RadioButton_今回申請以降の中間検査チェック_無.Location = New System.Drawing.Point(110, 5)
        Me.RadioButton_今回申請以降の中間検査チェック_無.Name = "RadioButton_今回申請以降の中間検査チェック_無"
        Me.RadioButton_今回申請以降の中間検査チェック_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_今回申請以降の中間検査チェック_無.TabIndex = 2
        Me.RadioButton_今回申請以降の中間検査チェック_無.TabStop = True
        Me.RadioButton_今回申請以降の中間検査チェック_無.Text = "無"
        Me.RadioButton_今回申請以降の中間検査チェック_無.UseVisualStyleBackColor = True
        '
        'Button_今回申請以降の中間検査
        '
        Me.Button_今回申請以降の中間検査.AutoSize = True
        Me.Button_今回申請以降の中間検査.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_今回申請以降の中間検査.Location = New System.Drawing.Point(16, 1110)
        Me.Button_今回申請以降の中間検査.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_今回申請以降の中間検査.Name = "Button_今回申請以降の中間検査"
        Me.Button_今回申請以降の中間検査.Size = New System.Drawing.Size(212, 22)
        Me.Button_今回申請以降の中間検査.TabIndex = 9
        Me.Button_今回申請以降の中間検査.Text = "「他の今回申請以降の中間検査」を入力"
        Me.Button_今回申請以降の中間検査.UseVisualStyleBackColor = True
        '
        'Label_確認以降の軽微な変更の概要
        '
        Me.Label_確認以降の軽微な変更の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_確認以降の軽微な変更の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_確認以降の軽微な変更の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認以降の軽微な変更の概要.ForeColor = System.Drawing.Color.White
        Me.Label_確認以降の軽微な変更の概要.Location = New System.Drawing.Point(13, 1142)
        Me.Label_確認以降の軽微な変更の概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_確認以降の軽微な変更の概要.Name = "Label_確認以降の軽微な変更の概要"
        Me.Label_確認以降の軽微な変更の概要.Size = New System.Drawing.Size(756, 24)
        Me.Label_確認以降の軽微な変更の概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_確認以降の軽微な変更の概要.TabIndex = 15
        Me.Label_確認以降の軽微な変更の概要.Text = "　11．確認以降の軽微な変更の概要"
        Me.Label_確認以降の軽微な変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_確認以降の軽微な変更の概要
        '
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.AutoSize = True
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.ColumnCount = 1
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 735.0!))
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Controls.Add(Me.Panel_確認以降の軽微な変更の概要_変更の概要, 0, 1)
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Controls.Add(Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類, 0, 0)
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Location = New System.Drawing.Point(16, 1176)
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Name = "TableLayoutPanel_確認以降の軽微な変更の概要"
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.RowCount = 2
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.Size = New System.Drawing.Size(735, 263)
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.TabIndex = 10
        '
        'Panel_確認以降の軽微な変更の概要_変更の概要
        '
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Controls.Add(Me.Label_変更の概要_説明)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Controls.Add(Me.TextBox_変更の概要)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Controls.Add(Me.Label_変更の概要)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Location = New System.Drawing.Point(1, 97)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Name = "Panel_確認以降の軽微な変更の概要_変更の概要"
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.Size = New System.Drawing.Size(735, 165)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.TabIndex = 1
        '
        'Label_変更の概要_説明
        '
        Me.Label_変更の概要_説明.AutoSize = True
        Me.Label_変更の概要_説明.Location = New System.Drawing.Point(15, 143)
        Me.Label_変更の概要_説明.Name = "Label_変更の概要_説明"
        Me.Label_変更の概要_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更の概要_説明.TabIndex = 0
        Me.Label_変更の概要_説明.Text = "※ 最大9行、全角450文字まで。超過した入力は印刷されないことがあります。"
        '
        'TextBox_変更の概要
        '
        Me.TextBox_変更の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更の概要.Location = New System.Drawing.Point(15, 22)
        Me.TextBox_変更の概要.MaxLength = 0
        Me.TextBox_変更の概要.Multiline = True
        Me.TextBox_変更の概要.MultiTextWidthB = 108
        Me.TextBox_変更の概要.Name = "TextBox_変更の概要"
        Me.TextBox_変更の概要.Size = New System.Drawing.Size(658, 118)
        Me.TextBox_変更の概要.TabIndex = 0
        '
        'Label_変更の概要
        '
        Me.Label_変更の概要.AutoSize = True
        Me.Label_変更の概要.Location = New System.Drawing.Point(0, 6)
        Me.Label_変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更の概要.Name = "Label_変更の概要"
        Me.Label_変更の概要.Size = New System.Drawing.Size(78, 12)
        Me.Label_変更の概要.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更の概要.TabIndex = 2
        Me.Label_変更の概要.Text = "ﾛ．変更の概要"
        Me.Label_変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_確認以降の軽微な変更の概要_変更された設計図書の種類
        '
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Controls.Add(Me.Label_変更された設計図書の種類_説明)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Controls.Add(Me.Label_変更された設計図書の種類)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Controls.Add(Me.TextBox_変更された設計図書の種類)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Location = New System.Drawing.Point(1, 1)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Name = "Panel_確認以降の軽微な変更の概要_変更された設計図書の種類"
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.Size = New System.Drawing.Size(735, 95)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.TabIndex = 0
        '
        'Label_変更された設計図書の種類_説明
        '
        Me.Label_変更された設計図書の種類_説明.AutoSize = True
        Me.Label_変更された設計図書の種類_説明.Location = New System.Drawing.Point(15, 72)
        Me.Label_変更された設計図書の種類_説明.Name = "Label_変更された設計図書の種類_説明"
        Me.Label_変更された設計図書の種類_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更された設計図書の種類_説明.TabIndex = 0
        Me.Label_変更された設計図書の種類_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_変更された設計図書の種類
        '
        Me.Label_変更された設計図書の種類.AutoSize = True
        Me.Label_変更された設計図書の種類.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_変更された設計図書の種類.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更された設計図書の種類.Location = New System.Drawing.Point(0, 6)
        Me.Label_変更された設計図書の種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更された設計図書の種類.Name = "Label_変更された設計図書の種類"
        Me.Label_変更された設計図書の種類.Size = New System.Drawing.Size(154, 12)
        Me.Label_変更された設計図書の種類.Style = CALMETRO.NormalLabel.EnumStyle.Parent
        Me.Label_変更された設計図書の種類.TabIndex = 0
        Me.Label_変更された設計図書の種類.Text = "ｲ．変更された設計図書の種類"
        Me.Label_変更された設計図書の種類.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更された設計図書の種類
        '
        Me.TextBox_変更された設計図書の種類.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更された設計図書の種類.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更された設計図書の種類.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更された設計図書の種類.Location = New System.Drawing.Point(15, 23)
        Me.TextBox_変更された設計図書の種類.MaxLength = 0
        Me.TextBox_変更された設計図書の種類.Multiline = True
        Me.TextBox_変更された設計図書の種類.MultiTextWidthB = 0
        Me.TextBox_変更された設計図書の種類.Name = "TextBox_変更された設計図書の種類"
        Me.TextBox_変更された設計図書の種類.Size = New System.Drawing.Size(658, 46)
        Me.TextBox_変更された設計図書の種類.TabIndex = 0
        '
        'Button_他の確認以降の軽微な変更の概要
        '
        Me.Button_他の確認以降の軽微な変更の概要.AutoSize = True
        Me.Button_他の確認以降の軽微な変更の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_他の確認以降の軽微な変更の概要.Location = New System.Drawing.Point(16, 1449)
        Me.Button_他の確認以降の軽微な変更の概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_他の確認以降の軽微な変更の概要.Name = "Button_他の確認以降の軽微な変更の概要"
        Me.Button_他の確認以降の軽微な変更の概要.Size = New System.Drawing.Size(232, 22)
        Me.Button_他の確認以降の軽微な変更の概要.TabIndex = 11
        Me.Button_他の確認以降の軽微な変更の概要.Text = "「他の確認以降の軽微な変更の概要」を入力"
        Me.Button_他の確認以降の軽微な変更の概要.UseVisualStyleBackColor = True
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 1481)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(756, 24)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 20
        Me.Label_備考.Tag = ""
        Me.Label_備考.Text = "　12．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(15, 1515)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.TextBox_備考.MaxLength = 0
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 108
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(658, 46)
        Me.TextBox_備考.TabIndex = 12
        '
        'Label_備考_説明
        '
        Me.Label_備考_説明.AutoSize = True
        Me.Label_備考_説明.Location = New System.Drawing.Point(15, 1564)
        Me.Label_備考_説明.Margin = New System.Windows.Forms.Padding(5, 3, 3, 15)
        Me.Label_備考_説明.Name = "Label_備考_説明"
        Me.Label_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_備考_説明.TabIndex = 0
        Me.Label_備考_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_ScrollEnd
        '
        Me.Label_ScrollEnd.AutoSize = True
        Me.Label_ScrollEnd.Location = New System.Drawing.Point(13, 1591)
        Me.Label_ScrollEnd.Name = "Label_ScrollEnd"
        Me.Label_ScrollEnd.Size = New System.Drawing.Size(0, 12)
        Me.Label_ScrollEnd.TabIndex = 19
        '
        'TabPage_他の今回申請以前の中間検査
        '
        Me.TabPage_他の今回申請以前の中間検査.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の今回申請以前の中間検査.Controls.Add(Me.Panel_他の今回申請以前の中間検査)
        Me.TabPage_他の今回申請以前の中間検査.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の今回申請以前の中間検査.Name = "TabPage_他の今回申請以前の中間検査"
        Me.TabPage_他の今回申請以前の中間検査.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の今回申請以前の中間検査.TabIndex = 1
        Me.TabPage_他の今回申請以前の中間検査.Text = "他の今回申請以前の中間検査"
        '
        'Panel_他の今回申請以前の中間検査
        '
        Me.Panel_他の今回申請以前の中間検査.Controls.Add(Me.Label_他の許可_認定等_最大入力件数)
        Me.Panel_他の今回申請以前の中間検査.Controls.Add(Me.DataGridView_他の今回申請以前の中間検査)
        Me.Panel_他の今回申請以前の中間検査.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_他の今回申請以前の中間検査.Location = New System.Drawing.Point(0, 0)
        Me.Panel_他の今回申請以前の中間検査.Name = "Panel_他の今回申請以前の中間検査"
        Me.Panel_他の今回申請以前の中間検査.Padding = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.Panel_他の今回申請以前の中間検査.Size = New System.Drawing.Size(837, 600)
        Me.Panel_他の今回申請以前の中間検査.TabIndex = 1
        '
        'Label_他の許可_認定等_最大入力件数
        '
        Me.Label_他の許可_認定等_最大入力件数.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_他の許可_認定等_最大入力件数.Location = New System.Drawing.Point(11, 584)
        Me.Label_他の許可_認定等_最大入力件数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_他の許可_認定等_最大入力件数.Name = "Label_他の許可_認定等_最大入力件数"
        Me.Label_他の許可_認定等_最大入力件数.Size = New System.Drawing.Size(101, 12)
        Me.Label_他の許可_認定等_最大入力件数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_他の許可_認定等_最大入力件数.TabIndex = 18
        Me.Label_他の許可_認定等_最大入力件数.Text = "※最大99件入力可"
        '
        'DataGridView_他の今回申請以前の中間検査
        '
        Me.DataGridView_他の今回申請以前の中間検査.AllowUserToDeleteRows = False
        Me.DataGridView_他の今回申請以前の中間検査.AllowUserToResizeRows = False
        Me.DataGridView_他の今回申請以前の中間検査.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_他の今回申請以前の中間検査.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.他の今回申請以前の中間検査_No, Me.他の今回申請以前の中間検査_検査機関, Me.他の今回申請以前の中間検査_回数, Me.他の今回申請以前の中間検査_特定工程, Me.他の今回申請以前の中間検査_登録, Me.他の今回申請以前の中間検査_合格証交付者, Me.他の今回申請以前の中間検査_合格証番号, Me.他の今回申請以前の中間検査_交付年月日, Me.他の今回申請以前の中間検査_和暦})
        Me.DataGridView_他の今回申請以前の中間検査.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_他の今回申請以前の中間検査.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_他の今回申請以前の中間検査.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_他の今回申請以前の中間検査.MultiSelect = False
        Me.DataGridView_他の今回申請以前の中間検査.Name = "DataGridView_他の今回申請以前の中間検査"
        Me.DataGridView_他の今回申請以前の中間検査.RowHeadersVisible = False
        Me.DataGridView_他の今回申請以前の中間検査.RowTemplate.Height = 21
        Me.DataGridView_他の今回申請以前の中間検査.Size = New System.Drawing.Size(837, 575)
        Me.DataGridView_他の今回申請以前の中間検査.TabIndex = 0
        '
        '他の今回申請以前の中間検査_No
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.他の今回申請以前の中間検査_No.DefaultCellStyle = DataGridViewCellStyle35
        Me.他の今回申請以前の中間検査_No.HeaderText = "No."
        Me.他の今回申請以前の中間検査_No.Name = "他の今回申請以前の中間検査_No"
        Me.他の今回申請以前の中間検査_No.ReadOnly = True
        Me.他の今回申請以前の中間検査_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以前の中間検査_No.Width = 30
        '
        '他の今回申請以前の中間検査_検査機関
        '
        DataGridViewCellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_検査機関.DefaultCellStyle = DataGridViewCellStyle36
        Me.他の今回申請以前の中間検査_検査機関.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.他の今回申請以前の中間検査_検査機関.HeaderText = "検査機関"
        Me.他の今回申請以前の中間検査_検査機関.Name = "他の今回申請以前の中間検査_検査機関"
        Me.他の今回申請以前の中間検査_検査機関.Width = 70
        '
        '他の今回申請以前の中間検査_回数
        '
        DataGridViewCellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_回数.DefaultCellStyle = DataGridViewCellStyle37
        Me.他の今回申請以前の中間検査_回数.HeaderText = "回数"
        Me.他の今回申請以前の中間検査_回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.他の今回申請以前の中間検査_回数.Mask = Const回数mask
        Me.他の今回申請以前の中間検査_回数.Name = "他の今回申請以前の中間検査_回数"
        Me.他の今回申請以前の中間検査_回数.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以前の中間検査_回数.Width = 50
        '
        '他の今回申請以前の中間検査_特定工程
        '
        DataGridViewCellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_特定工程.DefaultCellStyle = DataGridViewCellStyle38
        Me.他の今回申請以前の中間検査_特定工程.HeaderText = "ｲ．特定工程"
        Me.他の今回申請以前の中間検査_特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.他の今回申請以前の中間検査_特定工程.MaxLength = 0
        Me.他の今回申請以前の中間検査_特定工程.Name = "他の今回申請以前の中間検査_特定工程"
        Me.他の今回申請以前の中間検査_特定工程.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以前の中間検査_特定工程.Width = 200
        '
        '他の今回申請以前の中間検査_登録
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.他の今回申請以前の中間検査_登録.DefaultCellStyle = DataGridViewCellStyle39
        Me.他の今回申請以前の中間検査_登録.HeaderText = ""
        Me.他の今回申請以前の中間検査_登録.Name = "他の今回申請以前の中間検査_登録"
        Me.他の今回申請以前の中間検査_登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.他の今回申請以前の中間検査_登録.Text = "登録"
        Me.他の今回申請以前の中間検査_登録.UseColumnTextForButtonValue = True
        Me.他の今回申請以前の中間検査_登録.Width = 50
        '
        '他の今回申請以前の中間検査_合格証交付者
        '
        DataGridViewCellStyle40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_合格証交付者.DefaultCellStyle = DataGridViewCellStyle40
        Me.他の今回申請以前の中間検査_合格証交付者.HeaderText = "ﾛ．中間検査合格証交付者"
        Me.他の今回申請以前の中間検査_合格証交付者.MaxInputLength = 100
        Me.他の今回申請以前の中間検査_合格証交付者.Name = "他の今回申請以前の中間検査_合格証交付者"
        Me.他の今回申請以前の中間検査_合格証交付者.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以前の中間検査_合格証交付者.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以前の中間検査_合格証交付者.Width = 150
        '
        '他の今回申請以前の中間検査_合格証番号
        '
        DataGridViewCellStyle41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_合格証番号.DefaultCellStyle = DataGridViewCellStyle41
        Me.他の今回申請以前の中間検査_合格証番号.HeaderText = "ﾊ．中間検査合格証番号"
        Me.他の今回申請以前の中間検査_合格証番号.MaxInputLength = 50
        Me.他の今回申請以前の中間検査_合格証番号.Name = "他の今回申請以前の中間検査_合格証番号"
        Me.他の今回申請以前の中間検査_合格証番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以前の中間検査_合格証番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以前の中間検査_合格証番号.Width = 150
        '
        '他の今回申請以前の中間検査_交付年月日
        '
        DataGridViewCellStyle42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以前の中間検査_交付年月日.DefaultCellStyle = DataGridViewCellStyle42
        Me.他の今回申請以前の中間検査_交付年月日.HeaderText = "ﾆ．交付年月日"
        Me.他の今回申請以前の中間検査_交付年月日.Name = "他の今回申請以前の中間検査_交付年月日"
        Me.他の今回申請以前の中間検査_交付年月日.Width = 125
        '
        '他の今回申請以前の中間検査_和暦
        '
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.他の今回申請以前の中間検査_和暦.DefaultCellStyle = DataGridViewCellStyle43
        Me.他の今回申請以前の中間検査_和暦.HeaderText = ""
        Me.他の今回申請以前の中間検査_和暦.Name = "他の今回申請以前の中間検査_和暦"
        Me.他の今回申請以前の中間検査_和暦.ReadOnly = True
        Me.他の今回申請以前の中間検査_和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以前の中間検査_和暦.Width = 105
        '
        'TabPage_他の今回申請以降の中間検査
        '
        Me.TabPage_他の今回申請以降の中間検査.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の今回申請以降の中間検査.Controls.Add(Me.Panel_他の今回申請以降の中間検査)
        Me.TabPage_他の今回申請以降の中間検査.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の今回申請以降の中間検査.Name = "TabPage_他の今回申請以降の中間検査"
        Me.TabPage_他の今回申請以降の中間検査.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の今回申請以降の中間検査.TabIndex = 2
        Me.TabPage_他の今回申請以降の中間検査.Text = "他の今回申請以降の中間検査"
        '
        'Panel_他の今回申請以降の中間検査
        '
        Me.Panel_他の今回申請以降の中間検査.Controls.Add(Me.NormalLabel1)
        Me.Panel_他の今回申請以降の中間検査.Controls.Add(Me.DataGridView_他の今回申請以降の中間検査)
        Me.Panel_他の今回申請以降の中間検査.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_他の今回申請以降の中間検査.Location = New System.Drawing.Point(0, 0)
        Me.Panel_他の今回申請以降の中間検査.Name = "Panel_他の今回申請以降の中間検査"
        Me.Panel_他の今回申請以降の中間検査.Padding = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.Panel_他の今回申請以降の中間検査.Size = New System.Drawing.Size(837, 600)
        Me.Panel_他の今回申請以降の中間検査.TabIndex = 2
        '
        'NormalLabel1
        '
        Me.NormalLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NormalLabel1.Location = New System.Drawing.Point(11, 584)
        Me.NormalLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.NormalLabel1.Name = "NormalLabel1"
        Me.NormalLabel1.Size = New System.Drawing.Size(101, 12)
        Me.NormalLabel1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.NormalLabel1.TabIndex = 19
        Me.NormalLabel1.Text = "※最大99件入力可"
        '
        'DataGridView_他の今回申請以降の中間検査
        '
        Me.DataGridView_他の今回申請以降の中間検査.AllowUserToDeleteRows = False
        Me.DataGridView_他の今回申請以降の中間検査.AllowUserToResizeRows = False
        Me.DataGridView_他の今回申請以降の中間検査.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_他の今回申請以降の中間検査.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.他の今回申請以降の中間検査_No, Me.他の今回申請以降の中間検査_回数, Me.他の今回申請以降の中間検査_特定工程, Me.他の今回申請以降の中間検査_登録, Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日, Me.他の今回申請以降の中間検査_和暦})
        Me.DataGridView_他の今回申請以降の中間検査.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_他の今回申請以降の中間検査.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_他の今回申請以降の中間検査.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_他の今回申請以降の中間検査.MultiSelect = False
        Me.DataGridView_他の今回申請以降の中間検査.Name = "DataGridView_他の今回申請以降の中間検査"
        Me.DataGridView_他の今回申請以降の中間検査.RowHeadersVisible = False
        Me.DataGridView_他の今回申請以降の中間検査.RowTemplate.Height = 21
        Me.DataGridView_他の今回申請以降の中間検査.Size = New System.Drawing.Size(837, 574)
        Me.DataGridView_他の今回申請以降の中間検査.TabIndex = 0
        '
        '他の今回申請以降の中間検査_No
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.他の今回申請以降の中間検査_No.DefaultCellStyle = DataGridViewCellStyle44
        Me.他の今回申請以降の中間検査_No.HeaderText = "No."
        Me.他の今回申請以降の中間検査_No.Name = "他の今回申請以降の中間検査_No"
        Me.他の今回申請以降の中間検査_No.ReadOnly = True
        Me.他の今回申請以降の中間検査_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以降の中間検査_No.Width = 30
        '
        '他の今回申請以降の中間検査_回数
        '
        DataGridViewCellStyle45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以降の中間検査_回数.DefaultCellStyle = DataGridViewCellStyle45
        Me.他の今回申請以降の中間検査_回数.HeaderText = "回数"
        Me.他の今回申請以降の中間検査_回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.他の今回申請以降の中間検査_回数.Mask = Const回数mask
        Me.他の今回申請以降の中間検査_回数.Name = "他の今回申請以降の中間検査_回数"
        Me.他の今回申請以降の中間検査_回数.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以降の中間検査_回数.Width = 50
        '
        '他の今回申請以降の中間検査_特定工程
        '
        DataGridViewCellStyle46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以降の中間検査_特定工程.DefaultCellStyle = DataGridViewCellStyle46
        Me.他の今回申請以降の中間検査_特定工程.HeaderText = "ｲ．特定工程"
        Me.他の今回申請以降の中間検査_特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.他の今回申請以降の中間検査_特定工程.MaxLength = 0
        Me.他の今回申請以降の中間検査_特定工程.Name = "他の今回申請以降の中間検査_特定工程"
        Me.他の今回申請以降の中間検査_特定工程.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.他の今回申請以降の中間検査_特定工程.Width = 200
        '
        '他の今回申請以降の中間検査_登録
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.他の今回申請以降の中間検査_登録.DefaultCellStyle = DataGridViewCellStyle47
        Me.他の今回申請以降の中間検査_登録.HeaderText = ""
        Me.他の今回申請以降の中間検査_登録.Name = "他の今回申請以降の中間検査_登録"
        Me.他の今回申請以降の中間検査_登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.他の今回申請以降の中間検査_登録.Text = "登録"
        Me.他の今回申請以降の中間検査_登録.UseColumnTextForButtonValue = True
        Me.他の今回申請以降の中間検査_登録.Width = 50
        '
        '他の今回申請以降の中間検査_特定工程工事終了予定年月日
        '
        DataGridViewCellStyle48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日.DefaultCellStyle = DataGridViewCellStyle48
        Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日.HeaderText = "ﾛ．特定工程工事終了予定年月日"
        Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日.Name = "他の今回申請以降の中間検査_特定工程工事終了予定年月日"
        Me.他の今回申請以降の中間検査_特定工程工事終了予定年月日.Width = 185
        '
        '他の今回申請以降の中間検査_和暦
        '
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.他の今回申請以降の中間検査_和暦.DefaultCellStyle = DataGridViewCellStyle49
        Me.他の今回申請以降の中間検査_和暦.HeaderText = ""
        Me.他の今回申請以降の中間検査_和暦.Name = "他の今回申請以降の中間検査_和暦"
        Me.他の今回申請以降の中間検査_和暦.ReadOnly = True
        Me.他の今回申請以降の中間検査_和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.他の今回申請以降の中間検査_和暦.Width = 105
        '
        'TabPage_他の確認以降の軽微な変更の概要
        '
        Me.TabPage_他の確認以降の軽微な変更の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の確認以降の軽微な変更の概要.Controls.Add(Me.入力フォーム_他の確認以降の軽微な変更)
        Me.TabPage_他の確認以降の軽微な変更の概要.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_他の確認以降の軽微な変更の概要.Name = "TabPage_他の確認以降の軽微な変更の概要"
        Me.TabPage_他の確認以降の軽微な変更の概要.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_他の確認以降の軽微な変更の概要.TabIndex = 3
        Me.TabPage_他の確認以降の軽微な変更の概要.Text = "他の確認以降の軽微な変更の概要"
        '
        '入力フォーム_他の確認以降の軽微な変更
        '
        Me.入力フォーム_他の確認以降の軽微な変更.ClearVisible = False
        Me.入力フォーム_他の確認以降の軽微な変更.CurrentIndex = 0
        Me.入力フォーム_他の確認以降の軽微な変更.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の確認以降の軽微な変更.EndNumber = 10
        Me.入力フォーム_他の確認以降の軽微な変更.FormName = Nothing
        Me.入力フォーム_他の確認以降の軽微な変更.IndexCount = 0
        Me.入力フォーム_他の確認以降の軽微な変更.IndexSize = 10
        Me.入力フォーム_他の確認以降の軽微な変更.InputInfo = False
        Me.入力フォーム_他の確認以降の軽微な変更.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の確認以降の軽微な変更.Name = "入力フォーム_他の確認以降の軽微な変更"
        Me.入力フォーム_他の確認以降の軽微な変更.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_他の確認以降の軽微な変更.StartNumber = 2
        Me.入力フォーム_他の確認以降の軽微な変更.TabIndex = 0
        '
        '申請書作成画面_中間検査申請書_第三面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl_中間検査申請書_第三面)
        Me.Name = "申請書作成画面_中間検査申請書_第三面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_中間検査申請書_第三面.ResumeLayout(False)
        Me.TabPage_申請する工事の概要.ResumeLayout(False)
        Me.Panel_申請する工事の概要.ResumeLayout(False)
        Me.Panel_申請する工事の概要.PerformLayout()
        Me.TableLayoutPanel_建築場所_設置場所又は築造場所.ResumeLayout(False)
        Me.Panel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番.PerformLayout()
        Me.Panel_住居表示.ResumeLayout(False)
        Me.Panel_住居表示.PerformLayout()
        Me.TableLayoutPanel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別_建築物の区分.ResumeLayout(False)
        Me.Panel_工事種別_建築物の区分.PerformLayout()
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.Panel_特例に係る認証番号.ResumeLayout(False)
        Me.Panel_特例に係る認証番号.PerformLayout()
        Me.TableLayoutPanel_検査機関.ResumeLayout(False)
        Me.Panel_検査機関.ResumeLayout(False)
        Me.Panel_検査機関.PerformLayout()
        Me.TableLayoutPanel_確認済証番号等.ResumeLayout(False)
        Me.TableLayoutPanel_確認済証番号等.PerformLayout()
        Me.Panel_確認済証番号.ResumeLayout(False)
        Me.Panel_確認済証番号.PerformLayout()
        Me.Panel_工事完了予定年月日.ResumeLayout(False)
        Me.Panel_工事着手年月日.ResumeLayout(False)
        Me.Panel_確認済証交付者.ResumeLayout(False)
        Me.Panel_確認済証交付者.PerformLayout()
        Me.Panel_確認済証交付年月日.ResumeLayout(False)
        Me.TableLayoutPanel_特定工程.ResumeLayout(False)
        Me.Panel_特定工程_特定工程.ResumeLayout(False)
        Me.Panel_特定工程_特定工程.PerformLayout()
        Me.Panel_特定工程工事終了年月日.ResumeLayout(False)
        Me.Panel_特定工程工事終了年月日.PerformLayout()
        Me.Panel_検査対象床面積.ResumeLayout(False)
        Me.Panel_検査対象床面積.PerformLayout()
        Me.Panel_前回の中間検査申請書から反映.ResumeLayout(False)
        Me.Panel_前回の中間検査申請書から反映.PerformLayout()
        CType(Me.DataGridView_今回申請以前の中間検査, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_他の今回申請以前の中間検査を入力.ResumeLayout(False)
        Me.Panel_他の今回申請以前の中間検査を入力.PerformLayout()
        Me.Panel_今回申請以前の中間検査の有無.ResumeLayout(False)
        Me.Panel_今回申請以前の中間検査の有無.PerformLayout()
        CType(Me.DataGridView_今回申請以降の中間検査, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_確認以降の軽微な変更の概要.ResumeLayout(False)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.ResumeLayout(False)
        Me.Panel_確認以降の軽微な変更の概要_変更の概要.PerformLayout()
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.ResumeLayout(False)
        Me.Panel_確認以降の軽微な変更の概要_変更された設計図書の種類.PerformLayout()
        Me.TabPage_他の今回申請以前の中間検査.ResumeLayout(False)
        Me.Panel_他の今回申請以前の中間検査.ResumeLayout(False)
        CType(Me.DataGridView_他の今回申請以前の中間検査, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_他の今回申請以降の中間検査.ResumeLayout(False)
        Me.Panel_他の今回申請以降の中間検査.ResumeLayout(False)
        CType(Me.DataGridView_他の今回申請以降の中間検査, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_他の確認以降の軽微な変更の概要.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
