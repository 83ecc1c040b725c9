<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_建築物_第六面
     Inherits MasterControl

    'コントロールがアンロードされるときにコントロールを破棄するために、Dispose メソッドをオーバーライドします (デザイナーの拡張機能のため)。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_独立部分入力 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_棟入力 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_独立部分入力 = New System.Windows.Forms.Panel()
        Me.DataGridView_独立部分の数 = New CALMETRO.NormalDataGridView()
        Me.DataGridView_独立部分入力 = New CALMETRO.NormalDataGridView()
        Me.Column_独立部分入力_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分入力_棟番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分入力_表示番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分入力_棟名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分入力_独立部分の名称 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.Column_独立部分入力_概要 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_独立部分入力_状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_追加 = New CALMETRO.NormalButton()
        Me.Button_コピー = New CALMETRO.NormalButton()
        Me.Button_削除 = New CALMETRO.NormalButton()
        Me.Button_下移動 = New CALMETRO.NormalButton()
        Me.Button_上移動 = New CALMETRO.NormalButton()
        Me.TabPage_建築物独立部分概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.入力フォーム_建築物独立部分概要 = New CALMETRO.入力フォーム_他の建築物独立部分概要()
        Me.Column_独立部分の数_棟番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分の数_棟名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_独立部分の数_独立部分の数 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.Column_独立部分の数_状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl.SuspendLayout()
        Me.TabPage_独立部分入力.SuspendLayout()
        Me.FlowLayoutPanel_棟入力.SuspendLayout()
        Me.Panel_独立部分入力.SuspendLayout()
        CType(Me.DataGridView_独立部分の数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_独立部分入力, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_建築物独立部分概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_独立部分入力)
        Me.TabControl.Controls.Add(Me.TabPage_建築物独立部分概要)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_独立部分入力
        '
        Me.TabPage_独立部分入力.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_独立部分入力.Controls.Add(Me.FlowLayoutPanel_棟入力)
        Me.TabPage_独立部分入力.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_独立部分入力.Name = "TabPage_独立部分入力"
        Me.TabPage_独立部分入力.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_独立部分入力.TabIndex = 0
        Me.TabPage_独立部分入力.Text = "独立部分入力"
        '
        'FlowLayoutPanel_棟入力
        '
        Me.FlowLayoutPanel_棟入力.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_棟入力.Controls.Add(Me.Panel_独立部分入力)
        Me.FlowLayoutPanel_棟入力.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_棟入力.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_棟入力.Name = "FlowLayoutPanel_棟入力"
        Me.FlowLayoutPanel_棟入力.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_棟入力.TabIndex = 0
        '
        'Panel_独立部分入力
        '
        Me.Panel_独立部分入力.Controls.Add(Me.DataGridView_独立部分の数)
        Me.Panel_独立部分入力.Controls.Add(Me.DataGridView_独立部分入力)
        Me.Panel_独立部分入力.Controls.Add(Me.Label1)
        Me.Panel_独立部分入力.Controls.Add(Me.Button_追加)
        Me.Panel_独立部分入力.Controls.Add(Me.Button_コピー)
        Me.Panel_独立部分入力.Controls.Add(Me.Button_削除)
        Me.Panel_独立部分入力.Controls.Add(Me.Button_下移動)
        Me.Panel_独立部分入力.Controls.Add(Me.Button_上移動)
        Me.Panel_独立部分入力.Location = New System.Drawing.Point(3, 3)
        Me.Panel_独立部分入力.Name = "Panel_独立部分入力"
        Me.Panel_独立部分入力.Size = New System.Drawing.Size(829, 592)
        Me.Panel_独立部分入力.TabIndex = 0
        '
        'DataGridView_独立部分の数
        '
        Me.DataGridView_独立部分の数.AllowUserToAddRows = False
        Me.DataGridView_独立部分の数.AllowUserToDeleteRows = False
        Me.DataGridView_独立部分の数.AllowUserToResizeColumns = False
        Me.DataGridView_独立部分の数.AllowUserToResizeRows = False
        Me.DataGridView_独立部分の数.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_独立部分の数.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_独立部分の数.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_独立部分の数.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_独立部分の数_棟番号, Me.Column_独立部分の数_棟名, Me.Column_独立部分の数_独立部分の数, Me.Column_独立部分の数_状態})
        Me.DataGridView_独立部分の数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_独立部分の数.Location = New System.Drawing.Point(20, 40)
        Me.DataGridView_独立部分の数.MultiSelect = False
        Me.DataGridView_独立部分の数.Name = "DataGridView_独立部分の数"
        Me.DataGridView_独立部分の数.RowHeadersVisible = False
        Me.DataGridView_独立部分の数.RowTemplate.Height = 21
        Me.DataGridView_独立部分の数.Size = New System.Drawing.Size(395, 200)
        Me.DataGridView_独立部分の数.TabIndex = 0
        '
        'DataGridView_独立部分入力
        '
        Me.DataGridView_独立部分入力.AllowUserToAddRows = False
        Me.DataGridView_独立部分入力.AllowUserToDeleteRows = False
        Me.DataGridView_独立部分入力.AllowUserToResizeColumns = False
        Me.DataGridView_独立部分入力.AllowUserToResizeRows = False
        Me.DataGridView_独立部分入力.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_独立部分入力.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_独立部分入力.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_独立部分入力.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_独立部分入力_番号, Me.Column_独立部分入力_棟番号, Me.Column_独立部分入力_表示番号, Me.Column_独立部分入力_棟名, Me.Column_独立部分入力_独立部分の名称, Me.Column_独立部分入力_概要, Me.Column_独立部分入力_状態})
        Me.DataGridView_独立部分入力.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_独立部分入力.Location = New System.Drawing.Point(20, 260)
        Me.DataGridView_独立部分入力.MultiSelect = False
        Me.DataGridView_独立部分入力.Name = "DataGridView_独立部分入力"
        Me.DataGridView_独立部分入力.RowHeadersVisible = False
        Me.DataGridView_独立部分入力.RowTemplate.Height = 21
        Me.DataGridView_独立部分入力.Size = New System.Drawing.Size(570, 300)
        Me.DataGridView_独立部分入力.TabIndex = 2
        '
        'Column_独立部分入力_番号
        '
        Me.Column_独立部分入力_番号.HeaderText = "番号"
        Me.Column_独立部分入力_番号.Name = "Column_独立部分入力_番号"
        Me.Column_独立部分入力_番号.ReadOnly = True
        Me.Column_独立部分入力_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分入力_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_番号.Visible = False
        '
        'Column_独立部分入力_棟番号
        '
        Me.Column_独立部分入力_棟番号.HeaderText = "棟番号"
        Me.Column_独立部分入力_棟番号.Name = "Column_独立部分入力_棟番号"
        Me.Column_独立部分入力_棟番号.ReadOnly = True
        Me.Column_独立部分入力_棟番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分入力_棟番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_棟番号.Visible = False
        '
        'Column_独立部分入力_表示番号
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分入力_表示番号.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column_独立部分入力_表示番号.HeaderText = "番号"
        Me.Column_独立部分入力_表示番号.Name = "Column_独立部分入力_表示番号"
        Me.Column_独立部分入力_表示番号.ReadOnly = True
        Me.Column_独立部分入力_表示番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分入力_表示番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_表示番号.Width = 70
        '
        'Column_独立部分入力_棟名
        '
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分入力_棟名.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column_独立部分入力_棟名.HeaderText = "棟名"
        Me.Column_独立部分入力_棟名.Name = "Column_独立部分入力_棟名"
        Me.Column_独立部分入力_棟名.ReadOnly = True
        Me.Column_独立部分入力_棟名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_棟名.Width = 200
        '
        'Column_独立部分入力_独立部分の名称
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分入力_独立部分の名称.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column_独立部分入力_独立部分の名称.HeaderText = "独立部分の名称"
        Me.Column_独立部分入力_独立部分の名称.MaxInputLength = 100
        Me.Column_独立部分入力_独立部分の名称.Name = "Column_独立部分入力_独立部分の名称"
        Me.Column_独立部分入力_独立部分の名称.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分入力_独立部分の名称.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_独立部分の名称.Width = 200
        '
        'Column_独立部分入力_概要
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分入力_概要.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column_独立部分入力_概要.HeaderText = ""
        Me.Column_独立部分入力_概要.Name = "Column_独立部分入力_概要"
        Me.Column_独立部分入力_概要.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分入力_概要.Text = "第六面"
        Me.Column_独立部分入力_概要.UseColumnTextForButtonValue = True
        Me.Column_独立部分入力_概要.Width = 70
        '
        'Column_独立部分入力_状態
        '
        Me.Column_独立部分入力_状態.HeaderText = "状態"
        Me.Column_独立部分入力_状態.Name = "Column_独立部分入力_状態"
        Me.Column_独立部分入力_状態.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分入力_状態.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "第六面を作成する棟の「独立部分の数」を入力して「追加」ボタンをクリックして下さい。"
        '
        'Button_追加
        '
        Me.Button_追加.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_追加.Location = New System.Drawing.Point(445, 45)
        Me.Button_追加.Name = "Button_追加"
        Me.Button_追加.Size = New System.Drawing.Size(75, 23)
        Me.Button_追加.TabIndex = 1
        Me.Button_追加.Text = "追加"
        Me.Button_追加.UseVisualStyleBackColor = True
        '
        'Button_コピー
        '
        Me.Button_コピー.Location = New System.Drawing.Point(615, 265)
        Me.Button_コピー.Name = "Button_コピー"
        Me.Button_コピー.Size = New System.Drawing.Size(75, 23)
        Me.Button_コピー.TabIndex = 3
        Me.Button_コピー.Text = "コピー"
        Me.Button_コピー.UseVisualStyleBackColor = True
        '
        'Button_削除
        '
        Me.Button_削除.Location = New System.Drawing.Point(615, 300)
        Me.Button_削除.Name = "Button_削除"
        Me.Button_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_削除.TabIndex = 4
        Me.Button_削除.Text = "削除"
        Me.Button_削除.UseVisualStyleBackColor = True
        '
        'Button_下移動
        '
        Me.Button_下移動.Location = New System.Drawing.Point(615, 400)
        Me.Button_下移動.Name = "Button_下移動"
        Me.Button_下移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_下移動.TabIndex = 6
        Me.Button_下移動.Text = "▼"
        Me.Button_下移動.UseVisualStyleBackColor = True
        '
        'Button_上移動
        '
        Me.Button_上移動.Location = New System.Drawing.Point(615, 370)
        Me.Button_上移動.Name = "Button_上移動"
        Me.Button_上移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_上移動.TabIndex = 5
        Me.Button_上移動.Text = "▲"
        Me.Button_上移動.UseVisualStyleBackColor = True
        '
        'TabPage_建築物独立部分概要
        '
        Me.TabPage_建築物独立部分概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築物独立部分概要.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_建築物独立部分概要.Controls.Add(Me.入力フォーム_建築物独立部分概要)
        Me.TabPage_建築物独立部分概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_建築物独立部分概要.Name = "TabPage_建築物独立部分概要"
        Me.TabPage_建築物独立部分概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_建築物独立部分概要.TabIndex = 1
        Me.TabPage_建築物独立部分概要.Text = "第六面（建築物独立部分概要）"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(659, 14)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 3
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        '入力フォーム_建築物独立部分概要
        '
        Me.入力フォーム_建築物独立部分概要.AutoSize = True
        Me.入力フォーム_建築物独立部分概要.CurrentIndex = 0
        Me.入力フォーム_建築物独立部分概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_建築物独立部分概要.EndNumber = 0
        Me.入力フォーム_建築物独立部分概要.IndexCount = 0
        Me.入力フォーム_建築物独立部分概要.IndexSize = 0
        Me.入力フォーム_建築物独立部分概要.InputInfo = False
        Me.入力フォーム_建築物独立部分概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_建築物独立部分概要.Name = "入力フォーム_建築物独立部分概要"
        Me.入力フォーム_建築物独立部分概要.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_建築物独立部分概要.StartNumber = 0
        Me.入力フォーム_建築物独立部分概要.TabIndex = 0
        Me.入力フォーム_建築物独立部分概要.申請書_確認申請書_建築物 = Nothing
        '
        'Column_独立部分の数_棟番号
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分の数_棟番号.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column_独立部分の数_棟番号.HeaderText = "棟番号"
        Me.Column_独立部分の数_棟番号.Name = "Column_独立部分の数_棟番号"
        Me.Column_独立部分の数_棟番号.ReadOnly = True
        Me.Column_独立部分の数_棟番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分の数_棟番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分の数_棟番号.Width = 70
        '
        'Column_独立部分の数_棟名
        '
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分の数_棟名.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column_独立部分の数_棟名.HeaderText = "棟名"
        Me.Column_独立部分の数_棟名.Name = "Column_独立部分の数_棟名"
        Me.Column_独立部分の数_棟名.ReadOnly = True
        Me.Column_独立部分の数_棟名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分の数_棟名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分の数_棟名.Width = 200
        '
        'Column_独立部分の数_独立部分の数
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_独立部分の数_独立部分の数.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column_独立部分の数_独立部分の数.HeaderText = "独立部分の数"
        Me.Column_独立部分の数_独立部分の数.MaxInputLength = 2
        Me.Column_独立部分の数_独立部分の数.Name = "Column_独立部分の数_独立部分の数"
        Me.Column_独立部分の数_独立部分の数.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分の数_独立部分の数.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分の数_独立部分の数.Width = 90
        '
        'Column_独立部分の数_状態
        '
        Me.Column_独立部分の数_状態.HeaderText = "状態"
        Me.Column_独立部分の数_状態.Name = "Column_独立部分の数_状態"
        Me.Column_独立部分の数_状態.ReadOnly = True
        Me.Column_独立部分の数_状態.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_独立部分の数_状態.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_独立部分の数_状態.Visible = False
        '
        '申請書作成画面_確認申請書_建築物_第六面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_建築物_第六面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_独立部分入力.ResumeLayout(False)
        Me.FlowLayoutPanel_棟入力.ResumeLayout(False)
        Me.Panel_独立部分入力.ResumeLayout(False)
        Me.Panel_独立部分入力.PerformLayout()
        CType(Me.DataGridView_独立部分の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_独立部分入力, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_建築物独立部分概要.ResumeLayout(False)
        Me.TabPage_建築物独立部分概要.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_独立部分入力 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_建築物独立部分概要 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_棟入力 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel_独立部分入力 As System.Windows.Forms.Panel
    Friend WithEvents Button_コピー As CALMETRO.NormalButton
    Friend WithEvents Button_削除 As CALMETRO.NormalButton
    Friend WithEvents Button_下移動 As CALMETRO.NormalButton
    Friend WithEvents Button_上移動 As CALMETRO.NormalButton
    Friend WithEvents Button_追加 As CALMETRO.NormalButton
    Friend WithEvents 入力フォーム_建築物独立部分概要 As CALMETRO.入力フォーム_他の建築物独立部分概要
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_独立部分入力 As NormalDataGridView
    Friend WithEvents Column_独立部分入力_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_独立部分入力_棟番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_独立部分入力_表示番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_独立部分入力_棟名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_独立部分入力_独立部分の名称 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents Column_独立部分入力_概要 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column_独立部分入力_状態 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_独立部分の数 As NormalDataGridView
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents Column_独立部分の数_棟番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_独立部分の数_棟名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend Column_独立部分の数_独立部分の数 As NormalDataGridView.CustomTextBoxColumnDisable
    Friend WithEvents Column_独立部分の数_状態 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
