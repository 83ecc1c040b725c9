Partial Class 申プロデータ読込ダイアログ
    Inherits MasterDialog

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(申プロデータ読込ダイアログ))
        Me.MainFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_第一面_申請者 = New System.Windows.Forms.Panel()
        Me.DataGridView_第一面_申請者 = New CALMETRO.NormalDataGridView()
        Me.Column_第一面_申請者_会社名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第一面_申請者_氏名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第一面_申請者 = New CALMETRO.NormalLabel()
        Me.Panel_第一面_設計者 = New System.Windows.Forms.Panel()
        Me.DataGridView_第一面_設計者 = New CALMETRO.NormalDataGridView()
        Me.Column_第一面_設計者_会社名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第一面_設計者_氏名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第一面_設計者 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_建築主_氏名フリガナ = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_建築主_氏名フリガナ = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_建築主_氏名フリガナ_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ = New CALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalfEx()
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ = New CALMETRO.NormalDataGridView.CustomTextBoxColumnKatakanaHalfEx()
        Me.Label_第二面_建築主_氏名フリガナ = New CALMETRO.NormalLabel()
        Me.Panel_第二面_建築主_氏名 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_建築主_氏名 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_建築主_氏名_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_建築主_氏名_会社名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築主_氏名_氏名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_建築主_氏名 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_建築主_住所 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_建築主_住所 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_建築主_住所_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_建築主_住所_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_建築主_住所_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築主_住所_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築主_住所_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築主_住所_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_建築主_住所 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_代理者_所在地 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_代理者_所在地 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_代理者_所在地_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_代理者_所在地_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_代理者_所在地_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_代理者_所在地_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_代理者_所在地_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_代理者_所在地 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_設計者_所在地 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_設計者_所在地 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_設計者_所在地_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_設計者_所在地_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_設計者_所在地_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_設計者_所在地_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_設計者_所在地_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_設計者_所在地_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_設計者_所在地 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_工事監理者_所在地 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_工事監理者_所在地 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_工事監理者_所在地_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_工事監理者_所在地_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_工事監理者_所在地_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事監理者_所在地_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事監理者_所在地_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事監理者_所在地_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_工事監理者_所在地 = New CALMETRO.NormalLabel()
        Me.Panel_第二面_工事施工者_所在地 = New System.Windows.Forms.Panel()
        Me.DataGridView_第二面_工事施工者_所在地 = New CALMETRO.NormalDataGridView()
        Me.Column_第二面_工事施工者_所在地_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第二面_工事施工者_所在地_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第二面_工事施工者_所在地_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事施工者_所在地_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事施工者_所在地_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第二面_工事施工者_所在地_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第二面_工事施工者_所在地 = New CALMETRO.NormalLabel()
        Me.Panel_第三面_地名地番 = New System.Windows.Forms.Panel()
        Me.DataGridView_第三面_地名地番 = New CALMETRO.NormalDataGridView()
        Me.Column_第三面_地名地番_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第三面_地名地番_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_地名地番_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_地名地番_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_地名地番_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第三面_地名地番 = New CALMETRO.NormalLabel()
        Me.Panel_第三面_住居表示 = New System.Windows.Forms.Panel()
        Me.DataGridView_第三面_住居表示 = New CALMETRO.NormalDataGridView()
        Me.Column_第三面_住居表示_郵便番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_第三面_住居表示_都道府県 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_住居表示_市区郡 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_住居表示_区町村 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_住居表示_番地 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第三面_住居表示 = New CALMETRO.NormalLabel()
        Me.Panel_第三面_建築物の構造 = New System.Windows.Forms.Panel()
        Me.DataGridView_第三面_建築物の構造 = New CALMETRO.NormalDataGridView()
        Me.Column_第三面_建築物の構造_主要構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第三面_建築物の構造_一部構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第三面_建築物の構造 = New CALMETRO.NormalLabel()
        Me.Panel_第四面_建築物の構造 = New System.Windows.Forms.Panel()
        Me.DataGridView_第四面_建築物の構造 = New CALMETRO.NormalDataGridView()
        Me.Column_第四面_建築物の構造_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第四面_建築物の構造_主要構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第四面_建築物の構造_一部構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第四面_建築物の構造 = New CALMETRO.NormalLabel()
        Me.Panel_第六面_建築物の構造 = New System.Windows.Forms.Panel()
        Me.DataGridView_第六面_建築物の構造 = New CALMETRO.NormalDataGridView()
        Me.Column_第六面_建築物の構造_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_第六面_建築物の構造_主要構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Column_第六面_建築物の構造_一部構造 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiraganaEx()
        Me.Label_第六面_建築物の構造 = New CALMETRO.NormalLabel()
        Me.Label_説明 = New CALMETRO.NormalLabel()
        Me.Button_取消 = New CALMETRO.NormalButton()
        Me.Button_適用 = New CALMETRO.NormalButton()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.MainFlowLayoutPanel.SuspendLayout()
        Me.Panel_第一面_申請者.SuspendLayout()
        CType(Me.DataGridView_第一面_申請者, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第一面_設計者.SuspendLayout()
        CType(Me.DataGridView_第一面_設計者, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_建築主_氏名フリガナ.SuspendLayout()
        CType(Me.DataGridView_第二面_建築主_氏名フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_建築主_氏名.SuspendLayout()
        CType(Me.DataGridView_第二面_建築主_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_建築主_住所.SuspendLayout()
        CType(Me.DataGridView_第二面_建築主_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_代理者_所在地.SuspendLayout()
        CType(Me.DataGridView_第二面_代理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_設計者_所在地.SuspendLayout()
        CType(Me.DataGridView_第二面_設計者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.SuspendLayout()
        CType(Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_工事監理者_所在地.SuspendLayout()
        CType(Me.DataGridView_第二面_工事監理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第二面_工事施工者_所在地.SuspendLayout()
        CType(Me.DataGridView_第二面_工事施工者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第三面_地名地番.SuspendLayout()
        CType(Me.DataGridView_第三面_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第三面_住居表示.SuspendLayout()
        CType(Me.DataGridView_第三面_住居表示, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第三面_建築物の構造.SuspendLayout()
        CType(Me.DataGridView_第三面_建築物の構造, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第四面_建築物の構造.SuspendLayout()
        CType(Me.DataGridView_第四面_建築物の構造, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_第六面_建築物の構造.SuspendLayout()
        CType(Me.DataGridView_第六面_建築物の構造, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainFlowLayoutPanel
        '
        Me.MainFlowLayoutPanel.AutoScroll = True
        Me.MainFlowLayoutPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第一面_申請者)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第一面_設計者)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_建築主_氏名フリガナ)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_建築主_氏名)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_建築主_住所)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_代理者_所在地)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_設計者_所在地)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_工事監理者_所在地)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第二面_工事施工者_所在地)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第三面_地名地番)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第三面_住居表示)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第三面_建築物の構造)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第四面_建築物の構造)
        Me.MainFlowLayoutPanel.Controls.Add(Me.Panel_第六面_建築物の構造)
        Me.MainFlowLayoutPanel.Controls.Add(Me.BottomPanel)
        Me.MainFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainFlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.MainFlowLayoutPanel.Location = New System.Drawing.Point(0, 70)
        Me.MainFlowLayoutPanel.Name = "MainFlowLayoutPanel"
        Me.MainFlowLayoutPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.MainFlowLayoutPanel.Size = New System.Drawing.Size(992, 603)
        Me.MainFlowLayoutPanel.TabIndex = 1
        Me.MainFlowLayoutPanel.WrapContents = False
        '
        'Panel_第一面_申請者
        '
        Me.Panel_第一面_申請者.Controls.Add(Me.DataGridView_第一面_申請者)
        Me.Panel_第一面_申請者.Controls.Add(Me.Label_第一面_申請者)
        Me.Panel_第一面_申請者.Location = New System.Drawing.Point(13, 20)
        Me.Panel_第一面_申請者.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.Panel_第一面_申請者.Name = "Panel_第一面_申請者"
        Me.Panel_第一面_申請者.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第一面_申請者.TabIndex = 1
        '
        'DataGridView_第一面_申請者
        '
        Me.DataGridView_第一面_申請者.AllowUserToAddRows = False
        Me.DataGridView_第一面_申請者.AllowUserToDeleteRows = False
        Me.DataGridView_第一面_申請者.AllowUserToResizeRows = False
        Me.DataGridView_第一面_申請者.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第一面_申請者.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第一面_申請者_会社名, Me.Column_第一面_申請者_氏名})
        Me.DataGridView_第一面_申請者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第一面_申請者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第一面_申請者.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第一面_申請者.MultiSelect = False
        Me.DataGridView_第一面_申請者.Name = "DataGridView_第一面_申請者"
        Me.DataGridView_第一面_申請者.RowHeadersVisible = False
        Me.DataGridView_第一面_申請者.RowTemplate.Height = 21
        Me.DataGridView_第一面_申請者.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第一面_申請者.TabIndex = 2
        '
        'Column_第一面_申請者_会社名
        '
        Me.Column_第一面_申請者_会社名.HeaderText = "会社名"
        Me.Column_第一面_申請者_会社名.MaxBytes = 100
        Me.Column_第一面_申請者_会社名.Name = "Column_第一面_申請者_会社名"
        Me.Column_第一面_申請者_会社名.Required = False
        Me.Column_第一面_申請者_会社名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第一面_申請者_会社名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第一面_申請者_会社名.Width = 350
        '
        'Column_第一面_申請者_氏名
        '
        Me.Column_第一面_申請者_氏名.HeaderText = "氏名"
        Me.Column_第一面_申請者_氏名.MaxBytes = 100
        Me.Column_第一面_申請者_氏名.Name = "Column_第一面_申請者_氏名"
        Me.Column_第一面_申請者_氏名.Required = True
        Me.Column_第一面_申請者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第一面_申請者_氏名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第一面_申請者_氏名.Width = 350
        '
        'Label_第一面_申請者
        '
        Me.Label_第一面_申請者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第一面_申請者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第一面_申請者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第一面_申請者.ForeColor = System.Drawing.Color.White
        Me.Label_第一面_申請者.Location = New System.Drawing.Point(0, 0)
        Me.Label_第一面_申請者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第一面_申請者.Name = "Label_第一面_申請者"
        Me.Label_第一面_申請者.Size = New System.Drawing.Size(940, 20)
        Me.Label_第一面_申請者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第一面_申請者.TabIndex = 1
        Me.Label_第一面_申請者.Text = "　第一面 - 申請者 - 氏名　　※「氏名」の内容に「会社名」が含まれている場合は、「会社名」と「氏名」に分割してください。"
        Me.Label_第一面_申請者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第一面_設計者
        '
        Me.Panel_第一面_設計者.Controls.Add(Me.DataGridView_第一面_設計者)
        Me.Panel_第一面_設計者.Controls.Add(Me.Label_第一面_設計者)
        Me.Panel_第一面_設計者.Location = New System.Drawing.Point(13, 113)
        Me.Panel_第一面_設計者.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第一面_設計者.Name = "Panel_第一面_設計者"
        Me.Panel_第一面_設計者.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第一面_設計者.TabIndex = 2
        '
        'DataGridView_第一面_設計者
        '
        Me.DataGridView_第一面_設計者.AllowUserToAddRows = False
        Me.DataGridView_第一面_設計者.AllowUserToDeleteRows = False
        Me.DataGridView_第一面_設計者.AllowUserToResizeRows = False
        Me.DataGridView_第一面_設計者.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第一面_設計者.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第一面_設計者_会社名, Me.Column_第一面_設計者_氏名})
        Me.DataGridView_第一面_設計者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第一面_設計者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第一面_設計者.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第一面_設計者.MultiSelect = False
        Me.DataGridView_第一面_設計者.Name = "DataGridView_第一面_設計者"
        Me.DataGridView_第一面_設計者.RowHeadersVisible = False
        Me.DataGridView_第一面_設計者.RowTemplate.Height = 21
        Me.DataGridView_第一面_設計者.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第一面_設計者.TabIndex = 3
        '
        'Column_第一面_設計者_会社名
        '
        Me.Column_第一面_設計者_会社名.HeaderText = "会社名"
        Me.Column_第一面_設計者_会社名.MaxBytes = 100
        Me.Column_第一面_設計者_会社名.Name = "Column_第一面_設計者_会社名"
        Me.Column_第一面_設計者_会社名.Required = False
        Me.Column_第一面_設計者_会社名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第一面_設計者_会社名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第一面_設計者_会社名.Width = 350
        '
        'Column_第一面_設計者_氏名
        '
        Me.Column_第一面_設計者_氏名.HeaderText = "氏名"
        Me.Column_第一面_設計者_氏名.MaxBytes = 100
        Me.Column_第一面_設計者_氏名.Name = "Column_第一面_設計者_氏名"
        Me.Column_第一面_設計者_氏名.Required = True
        Me.Column_第一面_設計者_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第一面_設計者_氏名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第一面_設計者_氏名.Width = 350
        '
        'Label_第一面_設計者
        '
        Me.Label_第一面_設計者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第一面_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第一面_設計者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第一面_設計者.ForeColor = System.Drawing.Color.White
        Me.Label_第一面_設計者.Location = New System.Drawing.Point(0, 0)
        Me.Label_第一面_設計者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第一面_設計者.Name = "Label_第一面_設計者"
        Me.Label_第一面_設計者.Size = New System.Drawing.Size(940, 20)
        Me.Label_第一面_設計者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第一面_設計者.TabIndex = 1
        Me.Label_第一面_設計者.Text = "　第一面 - 設計者 - 氏名　　※「氏名」の内容に「会社名」が含まれている場合は、「会社名」と「氏名」に分割してください。"
        Me.Label_第一面_設計者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_建築主_氏名フリガナ
        '
        Me.Panel_第二面_建築主_氏名フリガナ.Controls.Add(Me.DataGridView_第二面_建築主_氏名フリガナ)
        Me.Panel_第二面_建築主_氏名フリガナ.Controls.Add(Me.Label_第二面_建築主_氏名フリガナ)
        Me.Panel_第二面_建築主_氏名フリガナ.Location = New System.Drawing.Point(13, 206)
        Me.Panel_第二面_建築主_氏名フリガナ.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_建築主_氏名フリガナ.Name = "Panel_第二面_建築主_氏名フリガナ"
        Me.Panel_第二面_建築主_氏名フリガナ.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_建築主_氏名フリガナ.TabIndex = 3
        '
        'DataGridView_第二面_建築主_氏名フリガナ
        '
        Me.DataGridView_第二面_建築主_氏名フリガナ.AllowUserToAddRows = False
        Me.DataGridView_第二面_建築主_氏名フリガナ.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_建築主_氏名フリガナ.AllowUserToResizeRows = False
        Me.DataGridView_第二面_建築主_氏名フリガナ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_建築主_氏名フリガナ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_建築主_氏名フリガナ_番号, Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ, Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ})
        Me.DataGridView_第二面_建築主_氏名フリガナ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_建築主_氏名フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_建築主_氏名フリガナ.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_建築主_氏名フリガナ.MultiSelect = False
        Me.DataGridView_第二面_建築主_氏名フリガナ.Name = "DataGridView_第二面_建築主_氏名フリガナ"
        Me.DataGridView_第二面_建築主_氏名フリガナ.RowHeadersVisible = False
        Me.DataGridView_第二面_建築主_氏名フリガナ.RowTemplate.Height = 21
        Me.DataGridView_第二面_建築主_氏名フリガナ.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_建築主_氏名フリガナ.TabIndex = 4
        '
        'Column_第二面_建築主_氏名フリガナ_番号
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_建築主_氏名フリガナ_番号.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_第二面_建築主_氏名フリガナ_番号.HeaderText = "番号"
        Me.Column_第二面_建築主_氏名フリガナ_番号.Name = "Column_第二面_建築主_氏名フリガナ_番号"
        Me.Column_第二面_建築主_氏名フリガナ_番号.ReadOnly = True
        Me.Column_第二面_建築主_氏名フリガナ_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_建築主_氏名フリガナ_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名フリガナ_番号.Width = 40
        '
        'Column_第二面_建築主_氏名フリガナ_会社名フリガナ
        '
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.HeaderText = "会社名フリガナ"
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.MaxBytes = 100
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.Name = "Column_第二面_建築主_氏名フリガナ_会社名フリガナ"
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.Required = False
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築主_氏名フリガナ_会社名フリガナ.Width = 350
        '
        'Column_第二面_建築主_氏名フリガナ_氏名フリガナ
        '
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.HeaderText = "氏名フリガナ"
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.MaxBytes = 100
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.Name = "Column_第二面_建築主_氏名フリガナ_氏名フリガナ"
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.Required = True
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築主_氏名フリガナ_氏名フリガナ.Width = 350
        '
        'Label_第二面_建築主_氏名フリガナ
        '
        Me.Label_第二面_建築主_氏名フリガナ.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_建築主_氏名フリガナ.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_建築主_氏名フリガナ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_建築主_氏名フリガナ.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_建築主_氏名フリガナ.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_建築主_氏名フリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_建築主_氏名フリガナ.Name = "Label_第二面_建築主_氏名フリガナ"
        Me.Label_第二面_建築主_氏名フリガナ.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_建築主_氏名フリガナ.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_建築主_氏名フリガナ.TabIndex = 1
        Me.Label_第二面_建築主_氏名フリガナ.Text = "　第二面 - 建築主 - 氏名フリガナ　　※「氏名フリガナ」の内容に「会社名フリガナ」が含まれている場合は、「会社名フリガナ」と「氏名フリガナ」に分割してください。"
        Me.Label_第二面_建築主_氏名フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_建築主_氏名
        '
        Me.Panel_第二面_建築主_氏名.Controls.Add(Me.DataGridView_第二面_建築主_氏名)
        Me.Panel_第二面_建築主_氏名.Controls.Add(Me.Label_第二面_建築主_氏名)
        Me.Panel_第二面_建築主_氏名.Location = New System.Drawing.Point(13, 339)
        Me.Panel_第二面_建築主_氏名.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_建築主_氏名.Name = "Panel_第二面_建築主_氏名"
        Me.Panel_第二面_建築主_氏名.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_建築主_氏名.TabIndex = 4
        '
        'DataGridView_第二面_建築主_氏名
        '
        Me.DataGridView_第二面_建築主_氏名.AllowUserToAddRows = False
        Me.DataGridView_第二面_建築主_氏名.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_建築主_氏名.AllowUserToResizeRows = False
        Me.DataGridView_第二面_建築主_氏名.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_建築主_氏名.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_建築主_氏名_番号, Me.Column_第二面_建築主_氏名_会社名, Me.Column_第二面_建築主_氏名_氏名})
        Me.DataGridView_第二面_建築主_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_建築主_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_建築主_氏名.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_建築主_氏名.MultiSelect = False
        Me.DataGridView_第二面_建築主_氏名.Name = "DataGridView_第二面_建築主_氏名"
        Me.DataGridView_第二面_建築主_氏名.RowHeadersVisible = False
        Me.DataGridView_第二面_建築主_氏名.RowTemplate.Height = 21
        Me.DataGridView_第二面_建築主_氏名.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_建築主_氏名.TabIndex = 5
        '
        'Column_第二面_建築主_氏名_番号
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_建築主_氏名_番号.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_第二面_建築主_氏名_番号.HeaderText = "番号"
        Me.Column_第二面_建築主_氏名_番号.Name = "Column_第二面_建築主_氏名_番号"
        Me.Column_第二面_建築主_氏名_番号.ReadOnly = True
        Me.Column_第二面_建築主_氏名_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_建築主_氏名_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名_番号.Width = 40
        '
        'Column_第二面_建築主_氏名_会社名
        '
        Me.Column_第二面_建築主_氏名_会社名.HeaderText = "会社名"
        Me.Column_第二面_建築主_氏名_会社名.MaxBytes = 100
        Me.Column_第二面_建築主_氏名_会社名.Name = "Column_第二面_建築主_氏名_会社名"
        Me.Column_第二面_建築主_氏名_会社名.Required = False
        Me.Column_第二面_建築主_氏名_会社名.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_建築主_氏名_会社名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名_会社名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築主_氏名_会社名.Width = 350
        '
        'Column_第二面_建築主_氏名_氏名
        '
        Me.Column_第二面_建築主_氏名_氏名.HeaderText = "氏名"
        Me.Column_第二面_建築主_氏名_氏名.MaxBytes = 100
        Me.Column_第二面_建築主_氏名_氏名.Name = "Column_第二面_建築主_氏名_氏名"
        Me.Column_第二面_建築主_氏名_氏名.Required = True
        Me.Column_第二面_建築主_氏名_氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_氏名_氏名.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築主_氏名_氏名.Width = 350
        '
        'Label_第二面_建築主_氏名
        '
        Me.Label_第二面_建築主_氏名.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_建築主_氏名.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_建築主_氏名.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_建築主_氏名.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_建築主_氏名.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_建築主_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_建築主_氏名.Name = "Label_第二面_建築主_氏名"
        Me.Label_第二面_建築主_氏名.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_建築主_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_建築主_氏名.TabIndex = 1
        Me.Label_第二面_建築主_氏名.Text = "　第二面 - 建築主 - 氏名　　※「氏名」の内容に「会社名」が含まれている場合は、「会社名」と「氏名」に分割してください。"
        Me.Label_第二面_建築主_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_建築主_住所
        '
        Me.Panel_第二面_建築主_住所.Controls.Add(Me.DataGridView_第二面_建築主_住所)
        Me.Panel_第二面_建築主_住所.Controls.Add(Me.Label_第二面_建築主_住所)
        Me.Panel_第二面_建築主_住所.Location = New System.Drawing.Point(13, 472)
        Me.Panel_第二面_建築主_住所.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_建築主_住所.Name = "Panel_第二面_建築主_住所"
        Me.Panel_第二面_建築主_住所.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_建築主_住所.TabIndex = 5
        '
        'DataGridView_第二面_建築主_住所
        '
        Me.DataGridView_第二面_建築主_住所.AllowUserToAddRows = False
        Me.DataGridView_第二面_建築主_住所.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_建築主_住所.AllowUserToResizeRows = False
        Me.DataGridView_第二面_建築主_住所.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_建築主_住所.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_建築主_住所_番号, Me.Column_第二面_建築主_住所_郵便番号, Me.Column_第二面_建築主_住所_都道府県, Me.Column_第二面_建築主_住所_市区郡, Me.Column_第二面_建築主_住所_区町村, Me.Column_第二面_建築主_住所_番地})
        Me.DataGridView_第二面_建築主_住所.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_建築主_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_建築主_住所.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_建築主_住所.MultiSelect = False
        Me.DataGridView_第二面_建築主_住所.Name = "DataGridView_第二面_建築主_住所"
        Me.DataGridView_第二面_建築主_住所.RowHeadersVisible = False
        Me.DataGridView_第二面_建築主_住所.RowTemplate.Height = 21
        Me.DataGridView_第二面_建築主_住所.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_建築主_住所.TabIndex = 2
        '
        'Column_第二面_建築主_住所_番号
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_建築主_住所_番号.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_第二面_建築主_住所_番号.HeaderText = "番号"
        Me.Column_第二面_建築主_住所_番号.Name = "Column_第二面_建築主_住所_番号"
        Me.Column_第二面_建築主_住所_番号.ReadOnly = True
        Me.Column_第二面_建築主_住所_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_建築主_住所_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_番号.Width = 40
        '
        'Column_第二面_建築主_住所_郵便番号
        '
        Me.Column_第二面_建築主_住所_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_建築主_住所_郵便番号.Name = "Column_第二面_建築主_住所_郵便番号"
        Me.Column_第二面_建築主_住所_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_建築主_住所_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_建築主_住所_郵便番号.Width = 70
        '
        'Column_第二面_建築主_住所_都道府県
        '
        Me.Column_第二面_建築主_住所_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_建築主_住所_都道府県.MaxBytes = 8
        Me.Column_第二面_建築主_住所_都道府県.Name = "Column_第二面_建築主_住所_都道府県"
        Me.Column_第二面_建築主_住所_都道府県.Required = True
        Me.Column_第二面_建築主_住所_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_建築主_住所_市区郡
        '
        Me.Column_第二面_建築主_住所_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_建築主_住所_市区郡.MaxBytes = 16
        Me.Column_第二面_建築主_住所_市区郡.Name = "Column_第二面_建築主_住所_市区郡"
        Me.Column_第二面_建築主_住所_市区郡.Required = True
        Me.Column_第二面_建築主_住所_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_建築主_住所_市区郡.Width = 140
        '
        'Column_第二面_建築主_住所_区町村
        '
        Me.Column_第二面_建築主_住所_区町村.HeaderText = "区町村"
        Me.Column_第二面_建築主_住所_区町村.MaxBytes = 40
        Me.Column_第二面_建築主_住所_区町村.Name = "Column_第二面_建築主_住所_区町村"
        Me.Column_第二面_建築主_住所_区町村.Required = True
        Me.Column_第二面_建築主_住所_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_建築主_住所_区町村.Width = 200
        '
        'Column_第二面_建築主_住所_番地
        '
        Me.Column_第二面_建築主_住所_番地.HeaderText = "番地"
        Me.Column_第二面_建築主_住所_番地.MaxBytes = 100
        Me.Column_第二面_建築主_住所_番地.Name = "Column_第二面_建築主_住所_番地"
        Me.Column_第二面_建築主_住所_番地.Required = True
        Me.Column_第二面_建築主_住所_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築主_住所_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築主_住所_番地.Width = 300
        '
        'Label_第二面_建築主_住所
        '
        Me.Label_第二面_建築主_住所.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_建築主_住所.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_建築主_住所.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_建築主_住所.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_建築主_住所.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_建築主_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_建築主_住所.Name = "Label_第二面_建築主_住所"
        Me.Label_第二面_建築主_住所.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_建築主_住所.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_建築主_住所.TabIndex = 1
        Me.Label_第二面_建築主_住所.Text = "　第二面 - 建築主 - 住所　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_建築主_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_代理者_所在地
        '
        Me.Panel_第二面_代理者_所在地.Controls.Add(Me.DataGridView_第二面_代理者_所在地)
        Me.Panel_第二面_代理者_所在地.Controls.Add(Me.Label_第二面_代理者_所在地)
        Me.Panel_第二面_代理者_所在地.Location = New System.Drawing.Point(13, 605)
        Me.Panel_第二面_代理者_所在地.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_代理者_所在地.Name = "Panel_第二面_代理者_所在地"
        Me.Panel_第二面_代理者_所在地.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第二面_代理者_所在地.TabIndex = 6
        '
        'DataGridView_第二面_代理者_所在地
        '
        Me.DataGridView_第二面_代理者_所在地.AllowUserToAddRows = False
        Me.DataGridView_第二面_代理者_所在地.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_代理者_所在地.AllowUserToResizeRows = False
        Me.DataGridView_第二面_代理者_所在地.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_代理者_所在地.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_代理者_所在地_郵便番号, Me.Column_第二面_代理者_所在地_都道府県, Me.Column_第二面_代理者_所在地_市区郡, Me.Column_第二面_代理者_所在地_区町村, Me.Column_第二面_代理者_所在地_番地})
        Me.DataGridView_第二面_代理者_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_代理者_所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_代理者_所在地.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_代理者_所在地.MultiSelect = False
        Me.DataGridView_第二面_代理者_所在地.Name = "DataGridView_第二面_代理者_所在地"
        Me.DataGridView_第二面_代理者_所在地.RowHeadersVisible = False
        Me.DataGridView_第二面_代理者_所在地.RowTemplate.Height = 21
        Me.DataGridView_第二面_代理者_所在地.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第二面_代理者_所在地.TabIndex = 2
        '
        'Column_第二面_代理者_所在地_郵便番号
        '
        Me.Column_第二面_代理者_所在地_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_代理者_所在地_郵便番号.Name = "Column_第二面_代理者_所在地_郵便番号"
        Me.Column_第二面_代理者_所在地_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_代理者_所在地_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_代理者_所在地_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_代理者_所在地_郵便番号.Width = 70
        '
        'Column_第二面_代理者_所在地_都道府県
        '
        Me.Column_第二面_代理者_所在地_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_代理者_所在地_都道府県.MaxBytes = 8
        Me.Column_第二面_代理者_所在地_都道府県.Name = "Column_第二面_代理者_所在地_都道府県"
        Me.Column_第二面_代理者_所在地_都道府県.Required = True
        Me.Column_第二面_代理者_所在地_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_代理者_所在地_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_代理者_所在地_市区郡
        '
        Me.Column_第二面_代理者_所在地_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_代理者_所在地_市区郡.MaxBytes = 16
        Me.Column_第二面_代理者_所在地_市区郡.Name = "Column_第二面_代理者_所在地_市区郡"
        Me.Column_第二面_代理者_所在地_市区郡.Required = True
        Me.Column_第二面_代理者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_代理者_所在地_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_代理者_所在地_市区郡.Width = 140
        '
        'Column_第二面_代理者_所在地_区町村
        '
        Me.Column_第二面_代理者_所在地_区町村.HeaderText = "区町村"
        Me.Column_第二面_代理者_所在地_区町村.MaxBytes = 40
        Me.Column_第二面_代理者_所在地_区町村.Name = "Column_第二面_代理者_所在地_区町村"
        Me.Column_第二面_代理者_所在地_区町村.Required = True
        Me.Column_第二面_代理者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_代理者_所在地_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_代理者_所在地_区町村.Width = 200
        '
        'Column_第二面_代理者_所在地_番地
        '
        Me.Column_第二面_代理者_所在地_番地.HeaderText = "番地"
        Me.Column_第二面_代理者_所在地_番地.MaxBytes = 100
        Me.Column_第二面_代理者_所在地_番地.Name = "Column_第二面_代理者_所在地_番地"
        Me.Column_第二面_代理者_所在地_番地.Required = True
        Me.Column_第二面_代理者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_代理者_所在地_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_代理者_所在地_番地.Width = 300
        '
        'Label_第二面_代理者_所在地
        '
        Me.Label_第二面_代理者_所在地.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_代理者_所在地.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_代理者_所在地.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_代理者_所在地.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_代理者_所在地.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_代理者_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_代理者_所在地.Name = "Label_第二面_代理者_所在地"
        Me.Label_第二面_代理者_所在地.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_代理者_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_代理者_所在地.TabIndex = 1
        Me.Label_第二面_代理者_所在地.Text = "　第二面 - 代理者 - 所在地　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_代理者_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_設計者_所在地
        '
        Me.Panel_第二面_設計者_所在地.Controls.Add(Me.DataGridView_第二面_設計者_所在地)
        Me.Panel_第二面_設計者_所在地.Controls.Add(Me.Label_第二面_設計者_所在地)
        Me.Panel_第二面_設計者_所在地.Location = New System.Drawing.Point(13, 698)
        Me.Panel_第二面_設計者_所在地.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_設計者_所在地.Name = "Panel_第二面_設計者_所在地"
        Me.Panel_第二面_設計者_所在地.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_設計者_所在地.TabIndex = 7
        '
        'DataGridView_第二面_設計者_所在地
        '
        Me.DataGridView_第二面_設計者_所在地.AllowUserToAddRows = False
        Me.DataGridView_第二面_設計者_所在地.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_設計者_所在地.AllowUserToResizeRows = False
        Me.DataGridView_第二面_設計者_所在地.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_設計者_所在地.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_設計者_所在地_番号, Me.Column_第二面_設計者_所在地_郵便番号, Me.Column_第二面_設計者_所在地_都道府県, Me.Column_第二面_設計者_所在地_市区郡, Me.Column_第二面_設計者_所在地_区町村, Me.Column_第二面_設計者_所在地_番地})
        Me.DataGridView_第二面_設計者_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_設計者_所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_設計者_所在地.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_設計者_所在地.MultiSelect = False
        Me.DataGridView_第二面_設計者_所在地.Name = "DataGridView_第二面_設計者_所在地"
        Me.DataGridView_第二面_設計者_所在地.RowHeadersVisible = False
        Me.DataGridView_第二面_設計者_所在地.RowTemplate.Height = 21
        Me.DataGridView_第二面_設計者_所在地.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_設計者_所在地.TabIndex = 2
        '
        'Column_第二面_設計者_所在地_番号
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_設計者_所在地_番号.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_第二面_設計者_所在地_番号.HeaderText = "番号"
        Me.Column_第二面_設計者_所在地_番号.Name = "Column_第二面_設計者_所在地_番号"
        Me.Column_第二面_設計者_所在地_番号.ReadOnly = True
        Me.Column_第二面_設計者_所在地_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_設計者_所在地_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_番号.Width = 40
        '
        'Column_第二面_設計者_所在地_郵便番号
        '
        Me.Column_第二面_設計者_所在地_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_設計者_所在地_郵便番号.Name = "Column_第二面_設計者_所在地_郵便番号"
        Me.Column_第二面_設計者_所在地_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_設計者_所在地_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_設計者_所在地_郵便番号.Width = 70
        '
        'Column_第二面_設計者_所在地_都道府県
        '
        Me.Column_第二面_設計者_所在地_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_設計者_所在地_都道府県.MaxBytes = 8
        Me.Column_第二面_設計者_所在地_都道府県.Name = "Column_第二面_設計者_所在地_都道府県"
        Me.Column_第二面_設計者_所在地_都道府県.Required = True
        Me.Column_第二面_設計者_所在地_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_設計者_所在地_市区郡
        '
        Me.Column_第二面_設計者_所在地_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_設計者_所在地_市区郡.MaxBytes = 16
        Me.Column_第二面_設計者_所在地_市区郡.Name = "Column_第二面_設計者_所在地_市区郡"
        Me.Column_第二面_設計者_所在地_市区郡.Required = True
        Me.Column_第二面_設計者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_設計者_所在地_市区郡.Width = 140
        '
        'Column_第二面_設計者_所在地_区町村
        '
        Me.Column_第二面_設計者_所在地_区町村.HeaderText = "区町村"
        Me.Column_第二面_設計者_所在地_区町村.MaxBytes = 40
        Me.Column_第二面_設計者_所在地_区町村.Name = "Column_第二面_設計者_所在地_区町村"
        Me.Column_第二面_設計者_所在地_区町村.Required = True
        Me.Column_第二面_設計者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_設計者_所在地_区町村.Width = 200
        '
        'Column_第二面_設計者_所在地_番地
        '
        Me.Column_第二面_設計者_所在地_番地.HeaderText = "番地"
        Me.Column_第二面_設計者_所在地_番地.MaxBytes = 100
        Me.Column_第二面_設計者_所在地_番地.Name = "Column_第二面_設計者_所在地_番地"
        Me.Column_第二面_設計者_所在地_番地.Required = True
        Me.Column_第二面_設計者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_設計者_所在地_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_設計者_所在地_番地.Width = 300
        '
        'Label_第二面_設計者_所在地
        '
        Me.Label_第二面_設計者_所在地.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_設計者_所在地.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_設計者_所在地.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_設計者_所在地.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_設計者_所在地.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_設計者_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_設計者_所在地.Name = "Label_第二面_設計者_所在地"
        Me.Label_第二面_設計者_所在地.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_設計者_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_設計者_所在地.TabIndex = 1
        Me.Label_第二面_設計者_所在地.Text = "　第二面 - 設計者 - 所在地　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_設計者_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地
        '
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Controls.Add(Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地)
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Controls.Add(Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地)
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Location = New System.Drawing.Point(13, 831)
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Name = "Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地"
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.TabIndex = 8
        '
        'DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地
        '
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.AllowUserToAddRows = False
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.AllowUserToResizeRows = False
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号, Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号, Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県, Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡, Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村, Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地})
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.MultiSelect = False
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Name = "DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地"
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.RowHeadersVisible = False
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.RowTemplate.Height = 21
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地.TabIndex = 2
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.HeaderText = "番号"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.ReadOnly = True
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番号.Width = 40
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号
        '
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_郵便番号.Width = 70
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県
        '
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.MaxBytes = 8
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.Required = True
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡
        '
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.MaxBytes = 16
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.Required = True
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_市区郡.Width = 140
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村
        '
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.HeaderText = "区町村"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.MaxBytes = 40
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.Required = True
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_区町村.Width = 200
        '
        'Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地
        '
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.HeaderText = "番地"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.MaxBytes = 100
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.Name = "Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.Required = True
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_建築設備の設計に関し意見を聴いた者_所在地_番地.Width = 300
        '
        'Label_第二面_建築設備の設計に関し意見を聴いた者_所在地
        '
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Name = "Label_第二面_建築設備の設計に関し意見を聴いた者_所在地"
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.TabIndex = 1
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.Text = "　第二面 - 建築設備の設計に関し意見を聴いた者 - 所在地　　※「都道府県」、「市区郡"& _ 
            "」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_建築設備の設計に関し意見を聴いた者_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_工事監理者_所在地
        '
        Me.Panel_第二面_工事監理者_所在地.Controls.Add(Me.DataGridView_第二面_工事監理者_所在地)
        Me.Panel_第二面_工事監理者_所在地.Controls.Add(Me.Label_第二面_工事監理者_所在地)
        Me.Panel_第二面_工事監理者_所在地.Location = New System.Drawing.Point(13, 964)
        Me.Panel_第二面_工事監理者_所在地.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_工事監理者_所在地.Name = "Panel_第二面_工事監理者_所在地"
        Me.Panel_第二面_工事監理者_所在地.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_工事監理者_所在地.TabIndex = 9
        '
        'DataGridView_第二面_工事監理者_所在地
        '
        Me.DataGridView_第二面_工事監理者_所在地.AllowUserToAddRows = False
        Me.DataGridView_第二面_工事監理者_所在地.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_工事監理者_所在地.AllowUserToResizeRows = False
        Me.DataGridView_第二面_工事監理者_所在地.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_工事監理者_所在地.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_工事監理者_所在地_番号, Me.Column_第二面_工事監理者_所在地_郵便番号, Me.Column_第二面_工事監理者_所在地_都道府県, Me.Column_第二面_工事監理者_所在地_市区郡, Me.Column_第二面_工事監理者_所在地_区町村, Me.Column_第二面_工事監理者_所在地_番地})
        Me.DataGridView_第二面_工事監理者_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_工事監理者_所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_工事監理者_所在地.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_工事監理者_所在地.MultiSelect = False
        Me.DataGridView_第二面_工事監理者_所在地.Name = "DataGridView_第二面_工事監理者_所在地"
        Me.DataGridView_第二面_工事監理者_所在地.RowHeadersVisible = False
        Me.DataGridView_第二面_工事監理者_所在地.RowTemplate.Height = 21
        Me.DataGridView_第二面_工事監理者_所在地.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_工事監理者_所在地.TabIndex = 2
        '
        'Column_第二面_工事監理者_所在地_番号
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_工事監理者_所在地_番号.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column_第二面_工事監理者_所在地_番号.HeaderText = "番号"
        Me.Column_第二面_工事監理者_所在地_番号.Name = "Column_第二面_工事監理者_所在地_番号"
        Me.Column_第二面_工事監理者_所在地_番号.ReadOnly = True
        Me.Column_第二面_工事監理者_所在地_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_工事監理者_所在地_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_番号.Width = 40
        '
        'Column_第二面_工事監理者_所在地_郵便番号
        '
        Me.Column_第二面_工事監理者_所在地_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_工事監理者_所在地_郵便番号.Name = "Column_第二面_工事監理者_所在地_郵便番号"
        Me.Column_第二面_工事監理者_所在地_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_工事監理者_所在地_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_工事監理者_所在地_郵便番号.Width = 70
        '
        'Column_第二面_工事監理者_所在地_都道府県
        '
        Me.Column_第二面_工事監理者_所在地_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_工事監理者_所在地_都道府県.MaxBytes = 8
        Me.Column_第二面_工事監理者_所在地_都道府県.Name = "Column_第二面_工事監理者_所在地_都道府県"
        Me.Column_第二面_工事監理者_所在地_都道府県.Required = True
        Me.Column_第二面_工事監理者_所在地_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_工事監理者_所在地_市区郡
        '
        Me.Column_第二面_工事監理者_所在地_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_工事監理者_所在地_市区郡.MaxBytes = 16
        Me.Column_第二面_工事監理者_所在地_市区郡.Name = "Column_第二面_工事監理者_所在地_市区郡"
        Me.Column_第二面_工事監理者_所在地_市区郡.Required = True
        Me.Column_第二面_工事監理者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_工事監理者_所在地_市区郡.Width = 140
        '
        'Column_第二面_工事監理者_所在地_区町村
        '
        Me.Column_第二面_工事監理者_所在地_区町村.HeaderText = "区町村"
        Me.Column_第二面_工事監理者_所在地_区町村.MaxBytes = 40
        Me.Column_第二面_工事監理者_所在地_区町村.Name = "Column_第二面_工事監理者_所在地_区町村"
        Me.Column_第二面_工事監理者_所在地_区町村.Required = True
        Me.Column_第二面_工事監理者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_工事監理者_所在地_区町村.Width = 200
        '
        'Column_第二面_工事監理者_所在地_番地
        '
        Me.Column_第二面_工事監理者_所在地_番地.HeaderText = "番地"
        Me.Column_第二面_工事監理者_所在地_番地.MaxBytes = 100
        Me.Column_第二面_工事監理者_所在地_番地.Name = "Column_第二面_工事監理者_所在地_番地"
        Me.Column_第二面_工事監理者_所在地_番地.Required = True
        Me.Column_第二面_工事監理者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事監理者_所在地_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_工事監理者_所在地_番地.Width = 300
        '
        'Label_第二面_工事監理者_所在地
        '
        Me.Label_第二面_工事監理者_所在地.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_工事監理者_所在地.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_工事監理者_所在地.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_工事監理者_所在地.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_工事監理者_所在地.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_工事監理者_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_工事監理者_所在地.Name = "Label_第二面_工事監理者_所在地"
        Me.Label_第二面_工事監理者_所在地.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_工事監理者_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_工事監理者_所在地.TabIndex = 1
        Me.Label_第二面_工事監理者_所在地.Text = "　第二面 - 工事監理者 - 所在地　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_工事監理者_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第二面_工事施工者_所在地
        '
        Me.Panel_第二面_工事施工者_所在地.Controls.Add(Me.DataGridView_第二面_工事施工者_所在地)
        Me.Panel_第二面_工事施工者_所在地.Controls.Add(Me.Label_第二面_工事施工者_所在地)
        Me.Panel_第二面_工事施工者_所在地.Location = New System.Drawing.Point(13, 1097)
        Me.Panel_第二面_工事施工者_所在地.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第二面_工事施工者_所在地.Name = "Panel_第二面_工事施工者_所在地"
        Me.Panel_第二面_工事施工者_所在地.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第二面_工事施工者_所在地.TabIndex = 10
        '
        'DataGridView_第二面_工事施工者_所在地
        '
        Me.DataGridView_第二面_工事施工者_所在地.AllowUserToAddRows = False
        Me.DataGridView_第二面_工事施工者_所在地.AllowUserToDeleteRows = False
        Me.DataGridView_第二面_工事施工者_所在地.AllowUserToResizeRows = False
        Me.DataGridView_第二面_工事施工者_所在地.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第二面_工事施工者_所在地.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第二面_工事施工者_所在地_番号, Me.Column_第二面_工事施工者_所在地_郵便番号, Me.Column_第二面_工事施工者_所在地_都道府県, Me.Column_第二面_工事施工者_所在地_市区郡, Me.Column_第二面_工事施工者_所在地_区町村, Me.Column_第二面_工事施工者_所在地_番地})
        Me.DataGridView_第二面_工事施工者_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第二面_工事施工者_所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第二面_工事施工者_所在地.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第二面_工事施工者_所在地.MultiSelect = False
        Me.DataGridView_第二面_工事施工者_所在地.Name = "DataGridView_第二面_工事施工者_所在地"
        Me.DataGridView_第二面_工事施工者_所在地.RowHeadersVisible = False
        Me.DataGridView_第二面_工事施工者_所在地.RowTemplate.Height = 21
        Me.DataGridView_第二面_工事施工者_所在地.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第二面_工事施工者_所在地.TabIndex = 2
        '
        'Column_第二面_工事施工者_所在地_番号
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第二面_工事施工者_所在地_番号.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column_第二面_工事施工者_所在地_番号.HeaderText = "番号"
        Me.Column_第二面_工事施工者_所在地_番号.Name = "Column_第二面_工事施工者_所在地_番号"
        Me.Column_第二面_工事施工者_所在地_番号.ReadOnly = True
        Me.Column_第二面_工事施工者_所在地_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第二面_工事施工者_所在地_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_番号.Width = 40
        '
        'Column_第二面_工事施工者_所在地_郵便番号
        '
        Me.Column_第二面_工事施工者_所在地_郵便番号.HeaderText = "郵便番号"
        Me.Column_第二面_工事施工者_所在地_郵便番号.Name = "Column_第二面_工事施工者_所在地_郵便番号"
        Me.Column_第二面_工事施工者_所在地_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第二面_工事施工者_所在地_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第二面_工事施工者_所在地_郵便番号.Width = 70
        '
        'Column_第二面_工事施工者_所在地_都道府県
        '
        Me.Column_第二面_工事施工者_所在地_都道府県.HeaderText = "都道府県"
        Me.Column_第二面_工事施工者_所在地_都道府県.MaxBytes = 8
        Me.Column_第二面_工事施工者_所在地_都道府県.Name = "Column_第二面_工事施工者_所在地_都道府県"
        Me.Column_第二面_工事施工者_所在地_都道府県.Required = True
        Me.Column_第二面_工事施工者_所在地_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第二面_工事施工者_所在地_市区郡
        '
        Me.Column_第二面_工事施工者_所在地_市区郡.HeaderText = "市区郡"
        Me.Column_第二面_工事施工者_所在地_市区郡.MaxBytes = 16
        Me.Column_第二面_工事施工者_所在地_市区郡.Name = "Column_第二面_工事施工者_所在地_市区郡"
        Me.Column_第二面_工事施工者_所在地_市区郡.Required = True
        Me.Column_第二面_工事施工者_所在地_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第二面_工事施工者_所在地_市区郡.Width = 140
        '
        'Column_第二面_工事施工者_所在地_区町村
        '
        Me.Column_第二面_工事施工者_所在地_区町村.HeaderText = "区町村"
        Me.Column_第二面_工事施工者_所在地_区町村.MaxBytes = 40
        Me.Column_第二面_工事施工者_所在地_区町村.Name = "Column_第二面_工事施工者_所在地_区町村"
        Me.Column_第二面_工事施工者_所在地_区町村.Required = True
        Me.Column_第二面_工事施工者_所在地_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第二面_工事施工者_所在地_区町村.Width = 200
        '
        'Column_第二面_工事施工者_所在地_番地
        '
        Me.Column_第二面_工事施工者_所在地_番地.HeaderText = "番地"
        Me.Column_第二面_工事施工者_所在地_番地.MaxBytes = 100
        Me.Column_第二面_工事施工者_所在地_番地.Name = "Column_第二面_工事施工者_所在地_番地"
        Me.Column_第二面_工事施工者_所在地_番地.Required = True
        Me.Column_第二面_工事施工者_所在地_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第二面_工事施工者_所在地_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第二面_工事施工者_所在地_番地.Width = 300
        '
        'Label_第二面_工事施工者_所在地
        '
        Me.Label_第二面_工事施工者_所在地.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第二面_工事施工者_所在地.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第二面_工事施工者_所在地.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第二面_工事施工者_所在地.ForeColor = System.Drawing.Color.White
        Me.Label_第二面_工事施工者_所在地.Location = New System.Drawing.Point(0, 0)
        Me.Label_第二面_工事施工者_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第二面_工事施工者_所在地.Name = "Label_第二面_工事施工者_所在地"
        Me.Label_第二面_工事施工者_所在地.Size = New System.Drawing.Size(940, 20)
        Me.Label_第二面_工事施工者_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第二面_工事施工者_所在地.TabIndex = 1
        Me.Label_第二面_工事施工者_所在地.Text = "　第二面 - 工事施工者 - 所在地　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第二面_工事施工者_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第三面_地名地番
        '
        Me.Panel_第三面_地名地番.Controls.Add(Me.DataGridView_第三面_地名地番)
        Me.Panel_第三面_地名地番.Controls.Add(Me.Label_第三面_地名地番)
        Me.Panel_第三面_地名地番.Location = New System.Drawing.Point(13, 1230)
        Me.Panel_第三面_地名地番.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第三面_地名地番.Name = "Panel_第三面_地名地番"
        Me.Panel_第三面_地名地番.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第三面_地名地番.TabIndex = 11
        '
        'DataGridView_第三面_地名地番
        '
        Me.DataGridView_第三面_地名地番.AllowUserToAddRows = False
        Me.DataGridView_第三面_地名地番.AllowUserToDeleteRows = False
        Me.DataGridView_第三面_地名地番.AllowUserToResizeRows = False
        Me.DataGridView_第三面_地名地番.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第三面_地名地番.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第三面_地名地番_郵便番号, Me.Column_第三面_地名地番_都道府県, Me.Column_第三面_地名地番_市区郡, Me.Column_第三面_地名地番_区町村, Me.Column_第三面_地名地番_番地})
        Me.DataGridView_第三面_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第三面_地名地番.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第三面_地名地番.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第三面_地名地番.MultiSelect = False
        Me.DataGridView_第三面_地名地番.Name = "DataGridView_第三面_地名地番"
        Me.DataGridView_第三面_地名地番.RowHeadersVisible = False
        Me.DataGridView_第三面_地名地番.RowTemplate.Height = 21
        Me.DataGridView_第三面_地名地番.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第三面_地名地番.TabIndex = 2
        '
        'Column_第三面_地名地番_郵便番号
        '
        Me.Column_第三面_地名地番_郵便番号.HeaderText = "郵便番号"
        Me.Column_第三面_地名地番_郵便番号.Name = "Column_第三面_地名地番_郵便番号"
        Me.Column_第三面_地名地番_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第三面_地名地番_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_地名地番_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第三面_地名地番_郵便番号.Width = 70
        '
        'Column_第三面_地名地番_都道府県
        '
        Me.Column_第三面_地名地番_都道府県.HeaderText = "都道府県"
        Me.Column_第三面_地名地番_都道府県.MaxBytes = 8
        Me.Column_第三面_地名地番_都道府県.Name = "Column_第三面_地名地番_都道府県"
        Me.Column_第三面_地名地番_都道府県.Required = True
        Me.Column_第三面_地名地番_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_地名地番_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第三面_地名地番_市区郡
        '
        Me.Column_第三面_地名地番_市区郡.HeaderText = "市区郡"
        Me.Column_第三面_地名地番_市区郡.MaxBytes = 16
        Me.Column_第三面_地名地番_市区郡.Name = "Column_第三面_地名地番_市区郡"
        Me.Column_第三面_地名地番_市区郡.Required = True
        Me.Column_第三面_地名地番_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_地名地番_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第三面_地名地番_市区郡.Width = 140
        '
        'Column_第三面_地名地番_区町村
        '
        Me.Column_第三面_地名地番_区町村.HeaderText = "区町村"
        Me.Column_第三面_地名地番_区町村.MaxBytes = 40
        Me.Column_第三面_地名地番_区町村.Name = "Column_第三面_地名地番_区町村"
        Me.Column_第三面_地名地番_区町村.Required = True
        Me.Column_第三面_地名地番_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_地名地番_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第三面_地名地番_区町村.Width = 200
        '
        'Column_第三面_地名地番_番地
        '
        Me.Column_第三面_地名地番_番地.HeaderText = "番地"
        Me.Column_第三面_地名地番_番地.MaxBytes = 190
        Me.Column_第三面_地名地番_番地.Name = "Column_第三面_地名地番_番地"
        Me.Column_第三面_地名地番_番地.Required = True
        Me.Column_第三面_地名地番_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_地名地番_番地.ToolTipText = "190バイト以内で入力してください。"
        Me.Column_第三面_地名地番_番地.Width = 300
        '
        'Label_第三面_地名地番
        '
        Me.Label_第三面_地名地番.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第三面_地名地番.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第三面_地名地番.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第三面_地名地番.ForeColor = System.Drawing.Color.White
        Me.Label_第三面_地名地番.Location = New System.Drawing.Point(0, 0)
        Me.Label_第三面_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第三面_地名地番.Name = "Label_第三面_地名地番"
        Me.Label_第三面_地名地番.Size = New System.Drawing.Size(940, 20)
        Me.Label_第三面_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第三面_地名地番.TabIndex = 1
        Me.Label_第三面_地名地番.Text = "　第三面 - 地名地番　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第三面_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第三面_住居表示
        '
        Me.Panel_第三面_住居表示.Controls.Add(Me.DataGridView_第三面_住居表示)
        Me.Panel_第三面_住居表示.Controls.Add(Me.Label_第三面_住居表示)
        Me.Panel_第三面_住居表示.Location = New System.Drawing.Point(13, 1323)
        Me.Panel_第三面_住居表示.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第三面_住居表示.Name = "Panel_第三面_住居表示"
        Me.Panel_第三面_住居表示.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第三面_住居表示.TabIndex = 12
        '
        'DataGridView_第三面_住居表示
        '
        Me.DataGridView_第三面_住居表示.AllowUserToAddRows = False
        Me.DataGridView_第三面_住居表示.AllowUserToDeleteRows = False
        Me.DataGridView_第三面_住居表示.AllowUserToResizeRows = False
        Me.DataGridView_第三面_住居表示.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第三面_住居表示.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第三面_住居表示_郵便番号, Me.Column_第三面_住居表示_都道府県, Me.Column_第三面_住居表示_市区郡, Me.Column_第三面_住居表示_区町村, Me.Column_第三面_住居表示_番地})
        Me.DataGridView_第三面_住居表示.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第三面_住居表示.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第三面_住居表示.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第三面_住居表示.MultiSelect = False
        Me.DataGridView_第三面_住居表示.Name = "DataGridView_第三面_住居表示"
        Me.DataGridView_第三面_住居表示.RowHeadersVisible = False
        Me.DataGridView_第三面_住居表示.RowTemplate.Height = 21
        Me.DataGridView_第三面_住居表示.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第三面_住居表示.TabIndex = 2
        '
        'Column_第三面_住居表示_郵便番号
        '
        Me.Column_第三面_住居表示_郵便番号.HeaderText = "郵便番号"
        Me.Column_第三面_住居表示_郵便番号.Name = "Column_第三面_住居表示_郵便番号"
        Me.Column_第三面_住居表示_郵便番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_第三面_住居表示_郵便番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_住居表示_郵便番号.ToolTipText = "8バイト以内で入力してください。"
        Me.Column_第三面_住居表示_郵便番号.Width = 70
        '
        'Column_第三面_住居表示_都道府県
        '
        Me.Column_第三面_住居表示_都道府県.HeaderText = "都道府県"
        Me.Column_第三面_住居表示_都道府県.MaxBytes = 8
        Me.Column_第三面_住居表示_都道府県.Name = "Column_第三面_住居表示_都道府県"
        Me.Column_第三面_住居表示_都道府県.Required = True
        Me.Column_第三面_住居表示_都道府県.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_住居表示_都道府県.ToolTipText = "8バイト以内で入力してください。"
        '
        'Column_第三面_住居表示_市区郡
        '
        Me.Column_第三面_住居表示_市区郡.HeaderText = "市区郡"
        Me.Column_第三面_住居表示_市区郡.MaxBytes = 16
        Me.Column_第三面_住居表示_市区郡.Name = "Column_第三面_住居表示_市区郡"
        Me.Column_第三面_住居表示_市区郡.Required = True
        Me.Column_第三面_住居表示_市区郡.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_住居表示_市区郡.ToolTipText = "16バイト以内で入力してください。"
        Me.Column_第三面_住居表示_市区郡.Width = 140
        '
        'Column_第三面_住居表示_区町村
        '
        Me.Column_第三面_住居表示_区町村.HeaderText = "区町村"
        Me.Column_第三面_住居表示_区町村.MaxBytes = 40
        Me.Column_第三面_住居表示_区町村.Name = "Column_第三面_住居表示_区町村"
        Me.Column_第三面_住居表示_区町村.Required = True
        Me.Column_第三面_住居表示_区町村.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_住居表示_区町村.ToolTipText = "40バイト以内で入力してください。"
        Me.Column_第三面_住居表示_区町村.Width = 200
        '
        'Column_第三面_住居表示_番地
        '
        Me.Column_第三面_住居表示_番地.HeaderText = "番地"
        Me.Column_第三面_住居表示_番地.MaxBytes = 100
        Me.Column_第三面_住居表示_番地.Name = "Column_第三面_住居表示_番地"
        Me.Column_第三面_住居表示_番地.Required = True
        Me.Column_第三面_住居表示_番地.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_住居表示_番地.ToolTipText = "100バイト以内で入力してください。"
        Me.Column_第三面_住居表示_番地.Width = 300
        '
        'Label_第三面_住居表示
        '
        Me.Label_第三面_住居表示.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第三面_住居表示.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第三面_住居表示.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第三面_住居表示.ForeColor = System.Drawing.Color.White
        Me.Label_第三面_住居表示.Location = New System.Drawing.Point(0, 0)
        Me.Label_第三面_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第三面_住居表示.Name = "Label_第三面_住居表示"
        Me.Label_第三面_住居表示.Size = New System.Drawing.Size(940, 20)
        Me.Label_第三面_住居表示.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第三面_住居表示.TabIndex = 1
        Me.Label_第三面_住居表示.Text = "　第三面 - 住居表示　　※「都道府県」、「市区郡」、「区町村」、「番地」の内容を確認のうえ、適切な内容に修正してください。"
        Me.Label_第三面_住居表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第三面_建築物の構造
        '
        Me.Panel_第三面_建築物の構造.Controls.Add(Me.DataGridView_第三面_建築物の構造)
        Me.Panel_第三面_建築物の構造.Controls.Add(Me.Label_第三面_建築物の構造)
        Me.Panel_第三面_建築物の構造.Location = New System.Drawing.Point(13, 1416)
        Me.Panel_第三面_建築物の構造.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第三面_建築物の構造.Name = "Panel_第三面_建築物の構造"
        Me.Panel_第三面_建築物の構造.Size = New System.Drawing.Size(940, 70)
        Me.Panel_第三面_建築物の構造.TabIndex = 13
        '
        'DataGridView_第三面_建築物の構造
        '
        Me.DataGridView_第三面_建築物の構造.AllowUserToAddRows = False
        Me.DataGridView_第三面_建築物の構造.AllowUserToDeleteRows = False
        Me.DataGridView_第三面_建築物の構造.AllowUserToResizeRows = False
        Me.DataGridView_第三面_建築物の構造.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第三面_建築物の構造.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第三面_建築物の構造_主要構造, Me.Column_第三面_建築物の構造_一部構造})
        Me.DataGridView_第三面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第三面_建築物の構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第三面_建築物の構造.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第三面_建築物の構造.MultiSelect = False
        Me.DataGridView_第三面_建築物の構造.Name = "DataGridView_第三面_建築物の構造"
        Me.DataGridView_第三面_建築物の構造.RowHeadersVisible = False
        Me.DataGridView_第三面_建築物の構造.RowTemplate.Height = 21
        Me.DataGridView_第三面_建築物の構造.Size = New System.Drawing.Size(940, 50)
        Me.DataGridView_第三面_建築物の構造.TabIndex = 4
        '
        'Column_第三面_建築物の構造_主要構造
        '
        Me.Column_第三面_建築物の構造_主要構造.HeaderText = "主要構造"
        Me.Column_第三面_建築物の構造_主要構造.MaxBytes = 50
        Me.Column_第三面_建築物の構造_主要構造.Name = "Column_第三面_建築物の構造_主要構造"
        Me.Column_第三面_建築物の構造_主要構造.Required = True
        Me.Column_第三面_建築物の構造_主要構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_建築物の構造_主要構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第三面_建築物の構造_主要構造.Width = 350
        '
        'Column_第三面_建築物の構造_一部構造
        '
        Me.Column_第三面_建築物の構造_一部構造.HeaderText = "一部構造"
        Me.Column_第三面_建築物の構造_一部構造.MaxBytes = 50
        Me.Column_第三面_建築物の構造_一部構造.Name = "Column_第三面_建築物の構造_一部構造"
        Me.Column_第三面_建築物の構造_一部構造.Required = False
        Me.Column_第三面_建築物の構造_一部構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第三面_建築物の構造_一部構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第三面_建築物の構造_一部構造.Width = 350
        '
        'Label_第三面_建築物の構造
        '
        Me.Label_第三面_建築物の構造.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第三面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第三面_建築物の構造.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第三面_建築物の構造.ForeColor = System.Drawing.Color.White
        Me.Label_第三面_建築物の構造.Location = New System.Drawing.Point(0, 0)
        Me.Label_第三面_建築物の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第三面_建築物の構造.Name = "Label_第三面_建築物の構造"
        Me.Label_第三面_建築物の構造.Size = New System.Drawing.Size(940, 20)
        Me.Label_第三面_建築物の構造.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第三面_建築物の構造.TabIndex = 1
        Me.Label_第三面_建築物の構造.Text = "　第三面 - 建築物の構造　　※「主要構造」に「一部構造」が含まれている場合は、「主要構造」と「一部構造」に分割してください。"
        Me.Label_第三面_建築物の構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第四面_建築物の構造
        '
        Me.Panel_第四面_建築物の構造.Controls.Add(Me.DataGridView_第四面_建築物の構造)
        Me.Panel_第四面_建築物の構造.Controls.Add(Me.Label_第四面_建築物の構造)
        Me.Panel_第四面_建築物の構造.Location = New System.Drawing.Point(13, 1509)
        Me.Panel_第四面_建築物の構造.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第四面_建築物の構造.Name = "Panel_第四面_建築物の構造"
        Me.Panel_第四面_建築物の構造.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第四面_建築物の構造.TabIndex = 14
        '
        'DataGridView_第四面_建築物の構造
        '
        Me.DataGridView_第四面_建築物の構造.AllowUserToAddRows = False
        Me.DataGridView_第四面_建築物の構造.AllowUserToDeleteRows = False
        Me.DataGridView_第四面_建築物の構造.AllowUserToResizeRows = False
        Me.DataGridView_第四面_建築物の構造.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第四面_建築物の構造.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第四面_建築物の構造_番号, Me.Column_第四面_建築物の構造_主要構造, Me.Column_第四面_建築物の構造_一部構造})
        Me.DataGridView_第四面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第四面_建築物の構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第四面_建築物の構造.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第四面_建築物の構造.MultiSelect = False
        Me.DataGridView_第四面_建築物の構造.Name = "DataGridView_第四面_建築物の構造"
        Me.DataGridView_第四面_建築物の構造.RowHeadersVisible = False
        Me.DataGridView_第四面_建築物の構造.RowTemplate.Height = 21
        Me.DataGridView_第四面_建築物の構造.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第四面_建築物の構造.TabIndex = 5
        '
        'Column_第四面_建築物の構造_番号
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第四面_建築物の構造_番号.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column_第四面_建築物の構造_番号.HeaderText = "番号"
        Me.Column_第四面_建築物の構造_番号.Name = "Column_第四面_建築物の構造_番号"
        Me.Column_第四面_建築物の構造_番号.ReadOnly = True
        Me.Column_第四面_建築物の構造_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第四面_建築物の構造_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第四面_建築物の構造_番号.Width = 40
        '
        'Column_第四面_建築物の構造_主要構造
        '
        Me.Column_第四面_建築物の構造_主要構造.HeaderText = "主要構造"
        Me.Column_第四面_建築物の構造_主要構造.MaxBytes = 50
        Me.Column_第四面_建築物の構造_主要構造.Name = "Column_第四面_建築物の構造_主要構造"
        Me.Column_第四面_建築物の構造_主要構造.Required = True
        Me.Column_第四面_建築物の構造_主要構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第四面_建築物の構造_主要構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第四面_建築物の構造_主要構造.Width = 350
        '
        'Column_第四面_建築物の構造_一部構造
        '
        Me.Column_第四面_建築物の構造_一部構造.HeaderText = "一部構造"
        Me.Column_第四面_建築物の構造_一部構造.MaxBytes = 50
        Me.Column_第四面_建築物の構造_一部構造.Name = "Column_第四面_建築物の構造_一部構造"
        Me.Column_第四面_建築物の構造_一部構造.Required = False
        Me.Column_第四面_建築物の構造_一部構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第四面_建築物の構造_一部構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第四面_建築物の構造_一部構造.Width = 350
        '
        'Label_第四面_建築物の構造
        '
        Me.Label_第四面_建築物の構造.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第四面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第四面_建築物の構造.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第四面_建築物の構造.ForeColor = System.Drawing.Color.White
        Me.Label_第四面_建築物の構造.Location = New System.Drawing.Point(0, 0)
        Me.Label_第四面_建築物の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第四面_建築物の構造.Name = "Label_第四面_建築物の構造"
        Me.Label_第四面_建築物の構造.Size = New System.Drawing.Size(940, 20)
        Me.Label_第四面_建築物の構造.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第四面_建築物の構造.TabIndex = 1
        Me.Label_第四面_建築物の構造.Text = "　第四面 - 建築物の構造　　※「主要構造」に「一部構造」が含まれている場合は、「主要構造」と「一部構造」に分割してください。"
        Me.Label_第四面_建築物の構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_第六面_建築物の構造
        '
        Me.Panel_第六面_建築物の構造.Controls.Add(Me.DataGridView_第六面_建築物の構造)
        Me.Panel_第六面_建築物の構造.Controls.Add(Me.Label_第六面_建築物の構造)
        Me.Panel_第六面_建築物の構造.Location = New System.Drawing.Point(13, 1642)
        Me.Panel_第六面_建築物の構造.Margin = New System.Windows.Forms.Padding(3, 20, 3, 3)
        Me.Panel_第六面_建築物の構造.Name = "Panel_第六面_建築物の構造"
        Me.Panel_第六面_建築物の構造.Size = New System.Drawing.Size(940, 110)
        Me.Panel_第六面_建築物の構造.TabIndex = 15
        '
        'DataGridView_第六面_建築物の構造
        '
        Me.DataGridView_第六面_建築物の構造.AllowUserToAddRows = False
        Me.DataGridView_第六面_建築物の構造.AllowUserToDeleteRows = False
        Me.DataGridView_第六面_建築物の構造.AllowUserToResizeRows = False
        Me.DataGridView_第六面_建築物の構造.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_第六面_建築物の構造.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_第六面_建築物の構造_番号, Me.Column_第六面_建築物の構造_主要構造, Me.Column_第六面_建築物の構造_一部構造})
        Me.DataGridView_第六面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_第六面_建築物の構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_第六面_建築物の構造.Location = New System.Drawing.Point(0, 20)
        Me.DataGridView_第六面_建築物の構造.MultiSelect = False
        Me.DataGridView_第六面_建築物の構造.Name = "DataGridView_第六面_建築物の構造"
        Me.DataGridView_第六面_建築物の構造.RowHeadersVisible = False
        Me.DataGridView_第六面_建築物の構造.RowTemplate.Height = 21
        Me.DataGridView_第六面_建築物の構造.Size = New System.Drawing.Size(940, 90)
        Me.DataGridView_第六面_建築物の構造.TabIndex = 6
        '
        'Column_第六面_建築物の構造_番号
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_第六面_建築物の構造_番号.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column_第六面_建築物の構造_番号.HeaderText = "番号"
        Me.Column_第六面_建築物の構造_番号.Name = "Column_第六面_建築物の構造_番号"
        Me.Column_第六面_建築物の構造_番号.ReadOnly = True
        Me.Column_第六面_建築物の構造_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_第六面_建築物の構造_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第六面_建築物の構造_番号.Width = 40
        '
        'Column_第六面_建築物の構造_主要構造
        '
        Me.Column_第六面_建築物の構造_主要構造.HeaderText = "主要構造"
        Me.Column_第六面_建築物の構造_主要構造.MaxBytes = 50
        Me.Column_第六面_建築物の構造_主要構造.Name = "Column_第六面_建築物の構造_主要構造"
        Me.Column_第六面_建築物の構造_主要構造.Required = True
        Me.Column_第六面_建築物の構造_主要構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第六面_建築物の構造_主要構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第六面_建築物の構造_主要構造.Width = 350
        '
        'Column_第六面_建築物の構造_一部構造
        '
        Me.Column_第六面_建築物の構造_一部構造.HeaderText = "一部構造"
        Me.Column_第六面_建築物の構造_一部構造.MaxBytes = 50
        Me.Column_第六面_建築物の構造_一部構造.Name = "Column_第六面_建築物の構造_一部構造"
        Me.Column_第六面_建築物の構造_一部構造.Required = False
        Me.Column_第六面_建築物の構造_一部構造.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_第六面_建築物の構造_一部構造.ToolTipText = "50バイト以内で入力してください。"
        Me.Column_第六面_建築物の構造_一部構造.Width = 350
        '
        'Label_第六面_建築物の構造
        '
        Me.Label_第六面_建築物の構造.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_第六面_建築物の構造.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_第六面_建築物の構造.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_第六面_建築物の構造.ForeColor = System.Drawing.Color.White
        Me.Label_第六面_建築物の構造.Location = New System.Drawing.Point(0, 0)
        Me.Label_第六面_建築物の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_第六面_建築物の構造.Name = "Label_第六面_建築物の構造"
        Me.Label_第六面_建築物の構造.Size = New System.Drawing.Size(940, 20)
        Me.Label_第六面_建築物の構造.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_第六面_建築物の構造.TabIndex = 1
        Me.Label_第六面_建築物の構造.Text = "　第六面 - 建築物の構造　　※「主要構造」に「一部構造」が含まれている場合は、「主要構造」と「一部構造」に分割してください。"
        Me.Label_第六面_建築物の構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_説明
        '
        Me.Label_説明.AutoSize = True
        Me.Label_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_説明.Location = New System.Drawing.Point(15, 15)
        Me.Label_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_説明.Name = "Label_説明"
        Me.Label_説明.Size = New System.Drawing.Size(625, 48)
        Me.Label_説明.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_説明.TabIndex = 0
        Me.Label_説明.Tag = ""
        Me.Label_説明.Text = resources.GetString("Label_説明.Text")
        '
        'Button_取消
        '
        Me.Button_取消.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_取消.Location = New System.Drawing.Point(880, 30)
        Me.Button_取消.Name = "Button_取消"
        Me.Button_取消.Size = New System.Drawing.Size(75, 23)
        Me.Button_取消.TabIndex = 2
        Me.Button_取消.Text = "取消"
        Me.Button_取消.UseVisualStyleBackColor = True
        '
        'Button_適用
        '
        Me.Button_適用.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_適用.Location = New System.Drawing.Point(780, 30)
        Me.Button_適用.Name = "Button_適用"
        Me.Button_適用.Size = New System.Drawing.Size(75, 23)
        Me.Button_適用.TabIndex = 1
        Me.Button_適用.Text = "適用"
        Me.Button_適用.UseVisualStyleBackColor = True
        '
        'TopPanel
        '
        Me.TopPanel.Controls.Add(Me.Button_取消)
        Me.TopPanel.Controls.Add(Me.Label_説明)
        Me.TopPanel.Controls.Add(Me.Button_適用)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(992, 70)
        Me.TopPanel.TabIndex = 0
        '
        'BottomPanel
        '
        Me.BottomPanel.Location = New System.Drawing.Point(13, 1765)
        Me.BottomPanel.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(940, 20)
        Me.BottomPanel.TabIndex = 16
        '
        '申プロデータ読込ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 673)
        Me.Controls.Add(Me.MainFlowLayoutPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "申プロデータ読込ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "確認申請プログラム（申プロ）データ読込ダイアログ"
        Me.MainFlowLayoutPanel.ResumeLayout(False)
        Me.Panel_第一面_申請者.ResumeLayout(False)
        CType(Me.DataGridView_第一面_申請者, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第一面_設計者.ResumeLayout(False)
        CType(Me.DataGridView_第一面_設計者, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_建築主_氏名フリガナ.ResumeLayout(False)
        CType(Me.DataGridView_第二面_建築主_氏名フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_建築主_氏名.ResumeLayout(False)
        CType(Me.DataGridView_第二面_建築主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_建築主_住所.ResumeLayout(False)
        CType(Me.DataGridView_第二面_建築主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_代理者_所在地.ResumeLayout(False)
        CType(Me.DataGridView_第二面_代理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_設計者_所在地.ResumeLayout(False)
        CType(Me.DataGridView_第二面_設計者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_建築設備の設計に関し意見を聴いた者_所在地.ResumeLayout(False)
        CType(Me.DataGridView_第二面_建築設備の設計に関し意見を聴いた者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_工事監理者_所在地.ResumeLayout(False)
        CType(Me.DataGridView_第二面_工事監理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第二面_工事施工者_所在地.ResumeLayout(False)
        CType(Me.DataGridView_第二面_工事施工者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第三面_地名地番.ResumeLayout(False)
        CType(Me.DataGridView_第三面_地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第三面_住居表示.ResumeLayout(False)
        CType(Me.DataGridView_第三面_住居表示, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第三面_建築物の構造.ResumeLayout(False)
        CType(Me.DataGridView_第三面_建築物の構造, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第四面_建築物の構造.ResumeLayout(False)
        CType(Me.DataGridView_第四面_建築物の構造, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_第六面_建築物の構造.ResumeLayout(False)
        CType(Me.DataGridView_第六面_建築物の構造, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
