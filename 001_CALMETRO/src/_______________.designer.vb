<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ登録ダイアログ_特定工程
    Inherits CALMETRO.MasterDialog

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.Label_特定工程 = New CALMETRO.NormalLabel()
        Me.Label_グループ = New CALMETRO.NormalLabel()
        Me.ComboBox_グループ = New CALMETRO.NormalComboBox()
        Me.TextBox_特定工程 = New CALMETRO.MultilineTextBox()
        Me.InscriptionButton = New CALMETRO.NormalButton()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.SaveButton = New CALMETRO.NormalButton()
        Me.Label_マスタ登録 = New CALMETRO.NormalLabel()
        Me.GridViewPanel = New System.Windows.Forms.Panel()
        Me.EditMasterDataGridView = New CALMETRO.NormalDataGridView()
        Me.NumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeadLinePanel = New System.Windows.Forms.Panel()
        Me.InputPanel.SuspendLayout()
        Me.GridViewPanel.SuspendLayout()
        CType(Me.EditMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeadLinePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputPanel
        '
        Me.InputPanel.BackColor = System.Drawing.SystemColors.Control
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPanel.Controls.Add(Me.Label_特定工程)
        Me.InputPanel.Controls.Add(Me.Label_グループ)
        Me.InputPanel.Controls.Add(Me.ComboBox_グループ)
        Me.InputPanel.Controls.Add(Me.TextBox_特定工程)
        Me.InputPanel.Controls.Add(Me.InscriptionButton)
        Me.InputPanel.Controls.Add(Me.CloseButton)
        Me.InputPanel.Controls.Add(Me.SaveButton)
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputPanel.Location = New System.Drawing.Point(0, 135)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(696, 130)
        Me.InputPanel.TabIndex = 0
        '
        'Label_特定工程
        '
        Me.Label_特定工程.AutoSize = True
        Me.Label_特定工程.Location = New System.Drawing.Point(15, 48)
        Me.Label_特定工程.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定工程.Name = "Label_特定工程"
        Me.Label_特定工程.Size = New System.Drawing.Size(53, 12)
        Me.Label_特定工程.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_特定工程.TabIndex = 0
        Me.Label_特定工程.Text = "特定工程"
        '
        'Label_グループ
        '
        Me.Label_グループ.AutoSize = True
        Me.Label_グループ.Location = New System.Drawing.Point(15, 18)
        Me.Label_グループ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_グループ.Name = "Label_グループ"
        Me.Label_グループ.Size = New System.Drawing.Size(43, 12)
        Me.Label_グループ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_グループ.TabIndex = 0
        Me.Label_グループ.Text = "グループ"
        '
        'ComboBox_グループ
        '
        Me.ComboBox_グループ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_グループ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_グループ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_グループ.FormattingEnabled = True
        Me.ComboBox_グループ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_グループ.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_グループ.Location = New System.Drawing.Point(82, 15)
        Me.ComboBox_グループ.Name = "ComboBox_グループ"
        Me.ComboBox_グループ.Size = New System.Drawing.Size(600, 20)
        Me.ComboBox_グループ.TabIndex = 1
        '
        'TextBox_特定工程
        '
        Me.TextBox_特定工程.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_特定工程.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_特定工程.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_特定工程.Location = New System.Drawing.Point(82, 45)
        Me.TextBox_特定工程.Multiline = True
        Me.TextBox_特定工程.MultiTextWidthB = 0
        Me.TextBox_特定工程.Name = "TextBox_特定工程"
        Me.TextBox_特定工程.Size = New System.Drawing.Size(600, 19)
        Me.TextBox_特定工程.TabIndex = 2
        '
        'InscriptionButton
        '
        Me.InscriptionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InscriptionButton.Location = New System.Drawing.Point(464, 81)
        Me.InscriptionButton.Name = "InscriptionButton"
        Me.InscriptionButton.Size = New System.Drawing.Size(70, 35)
        Me.InscriptionButton.TabIndex = 3
        Me.InscriptionButton.Text = "上書保存"
        Me.InscriptionButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(616, 81)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 35)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(540, 81)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(70, 35)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "新規保存"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Label_マスタ登録
        '
        Me.Label_マスタ登録.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_マスタ登録.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_マスタ登録.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_マスタ登録.ForeColor = System.Drawing.Color.White
        Me.Label_マスタ登録.Location = New System.Drawing.Point(0, 0)
        Me.Label_マスタ登録.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_マスタ登録.Name = "Label_マスタ登録"
        Me.Label_マスタ登録.Size = New System.Drawing.Size(692, 25)
        Me.Label_マスタ登録.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_マスタ登録.TabIndex = 1
        Me.Label_マスタ登録.Text = "　特定工程"
        Me.Label_マスタ登録.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridViewPanel
        '
        Me.GridViewPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewPanel.Controls.Add(Me.EditMasterDataGridView)
        Me.GridViewPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridViewPanel.Location = New System.Drawing.Point(0, 27)
        Me.GridViewPanel.Name = "GridViewPanel"
        Me.GridViewPanel.Size = New System.Drawing.Size(696, 108)
        Me.GridViewPanel.TabIndex = 23
        '
        'EditMasterDataGridView
        '
        Me.EditMasterDataGridView.AllowUserToAddRows = False
        Me.EditMasterDataGridView.AllowUserToDeleteRows = False
        Me.EditMasterDataGridView.AllowUserToResizeRows = False
        Me.EditMasterDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.EditMasterDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.EditMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EditMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberColumn, Me.GroupColumn, Me.ValueColumn})
        Me.EditMasterDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditMasterDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.EditMasterDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.EditMasterDataGridView.MultiSelect = False
        Me.EditMasterDataGridView.Name = "EditMasterDataGridView"
        Me.EditMasterDataGridView.ReadOnly = True
        Me.EditMasterDataGridView.RowHeadersVisible = False
        Me.EditMasterDataGridView.RowTemplate.Height = 21
        Me.EditMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.EditMasterDataGridView.Size = New System.Drawing.Size(692, 104)
        Me.EditMasterDataGridView.TabIndex = 0
        Me.EditMasterDataGridView.TabStop = False
        '
        'NumberColumn
        '
        Me.NumberColumn.HeaderText = "No."
        Me.NumberColumn.Name = "NumberColumn"
        Me.NumberColumn.ReadOnly = True
        Me.NumberColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NumberColumn.Width = 27
        '
        'GroupColumn
        '
        Me.GroupColumn.HeaderText = "グループ"
        Me.GroupColumn.Name = "GroupColumn"
        Me.GroupColumn.ReadOnly = True
        Me.GroupColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GroupColumn.Width = 200
        '
        'ValueColumn
        '
        Me.ValueColumn.HeaderText = "特定工程"
        Me.ValueColumn.Name = "ValueColumn"
        Me.ValueColumn.ReadOnly = True
        Me.ValueColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueColumn.Width = 444
        '
        'HeadLinePanel
        '
        Me.HeadLinePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HeadLinePanel.Controls.Add(Me.Label_マスタ登録)
        Me.HeadLinePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeadLinePanel.Location = New System.Drawing.Point(0, 0)
        Me.HeadLinePanel.Name = "HeadLinePanel"
        Me.HeadLinePanel.Size = New System.Drawing.Size(696, 27)
        Me.HeadLinePanel.TabIndex = 21
        '
        'マスタ登録ダイアログ_特定工程
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(696, 265)
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.GridViewPanel)
        Me.Controls.Add(Me.HeadLinePanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタ登録ダイアログ_特定工程"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ登録"
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.GridViewPanel.ResumeLayout(False)
        CType(Me.EditMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeadLinePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox_特定工程 As MultilineTextBox
    Friend WithEvents InscriptionButton As NormalButton
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents SaveButton As NormalButton
    Friend WithEvents Label_マスタ登録 As NormalLabel
    Friend WithEvents GridViewPanel As System.Windows.Forms.Panel
    Friend WithEvents EditMasterDataGridView As NormalDataGridView
    Friend WithEvents HeadLinePanel As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_グループ As NormalComboBox
    Friend WithEvents NumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label_特定工程 As NormalLabel
    Friend WithEvents Label_グループ As NormalLabel
End Class
