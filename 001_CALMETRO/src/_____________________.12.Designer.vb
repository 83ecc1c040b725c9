<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_建築物_第四面
    Inherits CALMETRO.MasterControl

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_棟入力 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_棟入力 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_棟入力 = New System.Windows.Forms.Panel()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.Button_棟コピー = New CALMETRO.NormalButton()
        Me.Button_棟削除 = New CALMETRO.NormalButton()
        Me.Button_棟下移動 = New CALMETRO.NormalButton()
        Me.Button_棟上移動 = New CALMETRO.NormalButton()
        Me.DataGridView_棟入力 = New CALMETRO.BuildingDataGridView()
        Me.棟入力_棟番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.棟入力_棟名 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.棟入力_概要 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.棟入力_状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.棟入力_ソート = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage_棟概要 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_棟概要 = New CALMETRO.入力フォーム_他の棟概要()
        Me.TabControl.SuspendLayout()
        Me.TabPage_棟入力.SuspendLayout()
        Me.FlowLayoutPanel_棟入力.SuspendLayout()
        Me.Panel_棟入力.SuspendLayout()
        CType(Me.DataGridView_棟入力, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_棟概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_棟入力)
        Me.TabControl.Controls.Add(Me.TabPage_棟概要)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_棟入力
        '
        Me.TabPage_棟入力.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_棟入力.Controls.Add(Me.FlowLayoutPanel_棟入力)
        Me.TabPage_棟入力.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_棟入力.Name = "TabPage_棟入力"
        Me.TabPage_棟入力.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_棟入力.TabIndex = 0
        Me.TabPage_棟入力.Text = "棟入力"
        '
        'FlowLayoutPanel_棟入力
        '
        Me.FlowLayoutPanel_棟入力.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_棟入力.Controls.Add(Me.Panel_棟入力)
        Me.FlowLayoutPanel_棟入力.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_棟入力.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_棟入力.Name = "FlowLayoutPanel_棟入力"
        Me.FlowLayoutPanel_棟入力.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_棟入力.TabIndex = 0
        '
        'Panel_棟入力
        '
        Me.Panel_棟入力.Controls.Add(Me.Button_プレビュー)
        Me.Panel_棟入力.Controls.Add(Me.Button_棟コピー)
        Me.Panel_棟入力.Controls.Add(Me.Button_棟削除)
        Me.Panel_棟入力.Controls.Add(Me.Button_棟下移動)
        Me.Panel_棟入力.Controls.Add(Me.Button_棟上移動)
        Me.Panel_棟入力.Controls.Add(Me.DataGridView_棟入力)
        Me.Panel_棟入力.Location = New System.Drawing.Point(3, 3)
        Me.Panel_棟入力.Name = "Panel_棟入力"
        Me.Panel_棟入力.Size = New System.Drawing.Size(829, 592)
        Me.Panel_棟入力.TabIndex = 0
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(420, 25)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(75, 23)
        Me.Button_プレビュー.TabIndex = 5
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'Button_棟コピー
        '
        Me.Button_棟コピー.Location = New System.Drawing.Point(420, 60)
        Me.Button_棟コピー.Name = "Button_棟コピー"
        Me.Button_棟コピー.Size = New System.Drawing.Size(75, 23)
        Me.Button_棟コピー.TabIndex = 1
        Me.Button_棟コピー.Text = "棟コピー"
        Me.Button_棟コピー.UseVisualStyleBackColor = True
        '
        'Button_棟削除
        '
        Me.Button_棟削除.Location = New System.Drawing.Point(420, 95)
        Me.Button_棟削除.Name = "Button_棟削除"
        Me.Button_棟削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_棟削除.TabIndex = 2
        Me.Button_棟削除.Text = "削除"
        Me.Button_棟削除.UseVisualStyleBackColor = True
        '
        'Button_棟下移動
        '
        Me.Button_棟下移動.Location = New System.Drawing.Point(420, 230)
        Me.Button_棟下移動.Name = "Button_棟下移動"
        Me.Button_棟下移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_棟下移動.TabIndex = 4
        Me.Button_棟下移動.Text = "▼"
        Me.Button_棟下移動.UseVisualStyleBackColor = True
        '
        'Button_棟上移動
        '
        Me.Button_棟上移動.Location = New System.Drawing.Point(420, 200)
        Me.Button_棟上移動.Name = "Button_棟上移動"
        Me.Button_棟上移動.Size = New System.Drawing.Size(75, 20)
        Me.Button_棟上移動.TabIndex = 3
        Me.Button_棟上移動.Text = "▲"
        Me.Button_棟上移動.UseVisualStyleBackColor = True
        '
        'DataGridView_棟入力
        '
        Me.DataGridView_棟入力.AllowUserToAddRows = False
        Me.DataGridView_棟入力.AllowUserToDeleteRows = False
        Me.DataGridView_棟入力.AllowUserToResizeColumns = False
        Me.DataGridView_棟入力.AllowUserToResizeRows = False
        Me.DataGridView_棟入力.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_棟入力.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView_棟入力.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_棟入力.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.棟入力_棟番号, Me.棟入力_棟名, Me.棟入力_概要, Me.棟入力_状態, Me.棟入力_ソート})
        Me.DataGridView_棟入力.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_棟入力.Location = New System.Drawing.Point(20, 20)
        Me.DataGridView_棟入力.MultiSelect = False
        Me.DataGridView_棟入力.Name = "DataGridView_棟入力"
        Me.DataGridView_棟入力.RowHeadersVisible = False
        Me.DataGridView_棟入力.RowTemplate.Height = 21
        Me.DataGridView_棟入力.Size = New System.Drawing.Size(365, 550)
        Me.DataGridView_棟入力.TabIndex = 0
        '
        '棟入力_棟番号
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.棟入力_棟番号.DefaultCellStyle = DataGridViewCellStyle7
        Me.棟入力_棟番号.HeaderText = "棟番号"
        Me.棟入力_棟番号.Name = "棟入力_棟番号"
        Me.棟入力_棟番号.ReadOnly = True
        Me.棟入力_棟番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.棟入力_棟番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.棟入力_棟番号.Width = 70
        '
        '棟入力_棟名
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.棟入力_棟名.DefaultCellStyle = DataGridViewCellStyle10
        Me.棟入力_棟名.HeaderText = "棟名"
        Me.棟入力_棟名.MaxInputLength = 100
        Me.棟入力_棟名.Name = "棟入力_棟名"
        Me.棟入力_棟名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.棟入力_棟名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.棟入力_棟名.Width = 200
        '
        '棟入力_概要
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.棟入力_概要.DefaultCellStyle = DataGridViewCellStyle9
        Me.棟入力_概要.HeaderText = ""
        Me.棟入力_概要.Name = "棟入力_概要"
        Me.棟入力_概要.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.棟入力_概要.Text = "第四面"
        Me.棟入力_概要.Width = 70
        '
        '棟入力_状態
        '
        Me.棟入力_状態.HeaderText = "状態"
        Me.棟入力_状態.Name = "棟入力_状態"
        Me.棟入力_状態.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.棟入力_状態.Visible = False
        '
        '棟入力_ソート
        '
        Me.棟入力_ソート.HeaderText = "ソート"
        Me.棟入力_ソート.Name = "棟入力_ソート"
        Me.棟入力_ソート.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.棟入力_ソート.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.棟入力_ソート.Visible = False
        '
        'TabPage_棟概要
        '
        Me.TabPage_棟概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_棟概要.Controls.Add(Me.入力フォーム_棟概要)
        Me.TabPage_棟概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_棟概要.Name = "TabPage_棟概要"
        Me.TabPage_棟概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_棟概要.TabIndex = 1
        Me.TabPage_棟概要.Text = "第四面（建築物別概要）"
        '
        '入力フォーム_棟概要
        '
        Me.入力フォーム_棟概要.AutoSize = True
        Me.入力フォーム_棟概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_棟概要.CurrentIndex = 0
        Me.入力フォーム_棟概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_棟概要.EndNumber = 10
        Me.入力フォーム_棟概要.IndexCount = 10
        Me.入力フォーム_棟概要.IndexSize = 1
        Me.入力フォーム_棟概要.InputInfo = False
        Me.入力フォーム_棟概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_棟概要.Name = "入力フォーム_棟概要"
        Me.入力フォーム_棟概要.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_棟概要.StartNumber = 1
        Me.入力フォーム_棟概要.TabIndex = 1
        Me.入力フォーム_棟概要.申請書_確認申請書_建築物 = Nothing
        '
        '申請書作成画面_確認申請書_建築物_第四面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_建築物_第四面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_棟入力.ResumeLayout(False)
        Me.FlowLayoutPanel_棟入力.ResumeLayout(False)
        Me.Panel_棟入力.ResumeLayout(False)
        CType(Me.DataGridView_棟入力, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_棟概要.ResumeLayout(False)
        Me.TabPage_棟概要.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_棟入力 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_棟概要 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_棟入力 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_棟概要 As CALMETRO.入力フォーム_他の棟概要
    Friend WithEvents Panel_棟入力 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_棟入力 As CALMETRO.BuildingDataGridView
    Friend WithEvents Button_棟コピー As CALMETRO.NormalButton
    Friend WithEvents Button_棟削除 As CALMETRO.NormalButton
    Friend WithEvents Button_棟下移動 As CALMETRO.NormalButton
    Friend WithEvents Button_棟上移動 As CALMETRO.NormalButton
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents 棟入力_棟番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 棟入力_棟名 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend WithEvents 棟入力_概要 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 棟入力_状態 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 棟入力_ソート As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
