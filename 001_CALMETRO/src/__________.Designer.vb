<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ編集ダイアログ
    Inherits MasterDialog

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.InputPanel = New System.Windows.Forms.Panel()
    Me.MultilineTextBox_マスタ編集 = New CALMETRO.MultilineTextBox()
    Me.InscriptionButton = New CALMETRO.NormalButton()
    Me.CloseButton = New CALMETRO.NormalButton()
    Me.SaveButton = New CALMETRO.NormalButton()
    Me.Label_マスタ編集 = New CALMETRO.NormalLabel()
    Me.EditMasterDataGridView = New CALMETRO.NormalDataGridView()
    Me.NumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.InputPanel.SuspendLayout()
    CType(Me.EditMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'InputPanel
    '
    Me.InputPanel.BackColor = System.Drawing.SystemColors.Control
    Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.InputPanel.Controls.Add(Me.MultilineTextBox_マスタ編集)
    Me.InputPanel.Controls.Add(Me.InscriptionButton)
    Me.InputPanel.Controls.Add(Me.CloseButton)
    Me.InputPanel.Controls.Add(Me.SaveButton)
    Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.InputPanel.Location = New System.Drawing.Point(0, 201)
    Me.InputPanel.Name = "InputPanel"
    Me.InputPanel.Size = New System.Drawing.Size(734, 100)
    Me.InputPanel.TabIndex = 2
    '
    'MultilineTextBox_マスタ編集
    '
    Me.MultilineTextBox_マスタ編集.FocusedBackColor = System.Drawing.Color.PaleTurquoise
    Me.MultilineTextBox_マスタ編集.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.MultilineTextBox_マスタ編集.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.MultilineTextBox_マスタ編集.Location = New System.Drawing.Point(28, 9)
    Me.MultilineTextBox_マスタ編集.Multiline = True
    Me.MultilineTextBox_マスタ編集.MultiTextWidthB = 0
    Me.MultilineTextBox_マスタ編集.Name = "MultilineTextBox_マスタ編集"
    Me.MultilineTextBox_マスタ編集.Size = New System.Drawing.Size(682, 19)
    Me.MultilineTextBox_マスタ編集.TabIndex = 0
    '
    'InscriptionButton
    '
    Me.InscriptionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.InscriptionButton.Location = New System.Drawing.Point(502, 51)
    Me.InscriptionButton.Name = "InscriptionButton"
    Me.InscriptionButton.Size = New System.Drawing.Size(70, 35)
    Me.InscriptionButton.TabIndex = 1
    Me.InscriptionButton.Text = "上書保存"
    Me.InscriptionButton.UseVisualStyleBackColor = True
    '
    'CloseButton
    '
    Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.CloseButton.Location = New System.Drawing.Point(654, 51)
    Me.CloseButton.Name = "CloseButton"
    Me.CloseButton.Size = New System.Drawing.Size(70, 35)
    Me.CloseButton.TabIndex = 3
    Me.CloseButton.Text = "閉じる"
    Me.CloseButton.UseVisualStyleBackColor = True
    '
    'SaveButton
    '
    Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SaveButton.Location = New System.Drawing.Point(578, 51)
    Me.SaveButton.Name = "SaveButton"
    Me.SaveButton.Size = New System.Drawing.Size(70, 35)
    Me.SaveButton.TabIndex = 2
    Me.SaveButton.Text = "新規保存"
    Me.SaveButton.UseVisualStyleBackColor = True
    '
    'Label_マスタ編集
    '
    Me.Label_マスタ編集.BackColor = System.Drawing.Color.SlateBlue
    Me.Label_マスタ編集.Dock = System.Windows.Forms.DockStyle.Top
    Me.Label_マスタ編集.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
    Me.Label_マスタ編集.ForeColor = System.Drawing.Color.White
    Me.Label_マスタ編集.Location = New System.Drawing.Point(0, 0)
    Me.Label_マスタ編集.Margin = New System.Windows.Forms.Padding(0)
    Me.Label_マスタ編集.Name = "Label_マスタ編集"
    Me.Label_マスタ編集.Size = New System.Drawing.Size(734, 25)
    Me.Label_マスタ編集.Style = CALMETRO.NormalLabel.EnumStyle.Title
    Me.Label_マスタ編集.TabIndex = 0
    Me.Label_マスタ編集.Text = "　その他の区域、地域、地区又は街区／建築設備の種類／屋根／外壁／軒裏"
    Me.Label_マスタ編集.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'EditMasterDataGridView
    '
    Me.EditMasterDataGridView.AllowUserToAddRows = False
    Me.EditMasterDataGridView.AllowUserToDeleteRows = False
    Me.EditMasterDataGridView.AllowUserToResizeRows = False
    Me.EditMasterDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
    Me.EditMasterDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
    Me.EditMasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.EditMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberColumn, Me.ValueColumn})
    Me.EditMasterDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.EditMasterDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.EditMasterDataGridView.Location = New System.Drawing.Point(0, 25)
    Me.EditMasterDataGridView.MultiSelect = False
    Me.EditMasterDataGridView.Name = "EditMasterDataGridView"
    Me.EditMasterDataGridView.ReadOnly = True
    Me.EditMasterDataGridView.RowHeadersVisible = False
    Me.EditMasterDataGridView.RowTemplate.Height = 21
    Me.EditMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.EditMasterDataGridView.Size = New System.Drawing.Size(734, 176)
    Me.EditMasterDataGridView.TabIndex = 1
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
    'ValueColumn
    '
    DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.ValueColumn.DefaultCellStyle = DataGridViewCellStyle5
    Me.ValueColumn.HeaderText = "マスタ名"
    Me.ValueColumn.Name = "ValueColumn"
    Me.ValueColumn.ReadOnly = True
    Me.ValueColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
    Me.ValueColumn.Width = 682
    '
    'マスタ編集ダイアログ
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSize = True
    Me.CancelButton = Me.CloseButton
    Me.ClientSize = New System.Drawing.Size(734, 301)
    Me.Controls.Add(Me.EditMasterDataGridView)
    Me.Controls.Add(Me.Label_マスタ編集)
    Me.Controls.Add(Me.InputPanel)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "マスタ編集ダイアログ"
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "マスタ登録"
    Me.InputPanel.ResumeLayout(False)
    Me.InputPanel.PerformLayout()
    CType(Me.EditMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents MultilineTextBox_マスタ編集 As MultilineTextBox
    Friend WithEvents InscriptionButton As NormalButton
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents SaveButton As NormalButton
    Friend WithEvents Label_マスタ編集 As NormalLabel
    Friend WithEvents EditMasterDataGridView As NormalDataGridView
    Friend WithEvents NumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
