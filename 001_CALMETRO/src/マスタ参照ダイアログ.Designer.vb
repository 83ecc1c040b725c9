<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ参照ダイアログ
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
        Dim ValueColumn_Style As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim SelectColumn_Style As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MasterDataGridView = New CALMETRO.NormalDataGridView()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectColumn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.MasterTypeLabel = New CALMETRO.NormalLabel()
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MasterDataGridView
        '
        Me.MasterDataGridView.AllowUserToAddRows = False
        Me.MasterDataGridView.AllowUserToDeleteRows = False
        Me.MasterDataGridView.AllowUserToResizeRows = False
        Me.MasterDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.MasterDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterDataGridView.ColumnHeadersVisible = False
        Me.MasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValueColumn, Me.SelectColumn})
        Me.MasterDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.MasterDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.MasterDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.MasterDataGridView.MultiSelect = False
        Me.MasterDataGridView.Name = "MasterDataGridView"
        Me.MasterDataGridView.ReadOnly = True
        Me.MasterDataGridView.RowHeadersVisible = False
        Me.MasterDataGridView.RowTemplate.Height = 21
        Me.MasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MasterDataGridView.Size = New System.Drawing.Size(754, 202)
        Me.MasterDataGridView.TabIndex = 0
        '
        'ValueColumn
        '
        ValueColumn_Style.BackColor = System.Drawing.Color.White
        ValueColumn_Style.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        ValueColumn_Style.ForeColor = System.Drawing.Color.Black
        ValueColumn_Style.SelectionBackColor = System.Drawing.Color.White
        ValueColumn_Style.SelectionForeColor = System.Drawing.Color.Black
        ValueColumn_Style.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ValueColumn.DefaultCellStyle = ValueColumn_Style
        Me.ValueColumn.HeaderText = ""
        Me.ValueColumn.Name = "ValueColumn"
        Me.ValueColumn.ReadOnly = True
        Me.ValueColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueColumn.Width = 682
        '
        'SelectColumn
        '
        SelectColumn_Style.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        SelectColumn_Style.BackColor = System.Drawing.SystemColors.Control
        SelectColumn_Style.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        SelectColumn_Style.ForeColor = System.Drawing.SystemColors.ControlText
        SelectColumn_Style.SelectionBackColor = System.Drawing.SystemColors.Control
        SelectColumn_Style.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectColumn.DefaultCellStyle = SelectColumn_Style
        Me.SelectColumn.HeaderText = ""
        Me.SelectColumn.Name = "SelectColumn"
        Me.SelectColumn.ReadOnly = True
        Me.SelectColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectColumn.Text = "選択"
        Me.SelectColumn.UseColumnTextForButtonValue = True
        Me.SelectColumn.Width = 50
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(665, 237)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'MasterTypeLabel
        '
        Me.MasterTypeLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.MasterTypeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MasterTypeLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.MasterTypeLabel.ForeColor = System.Drawing.Color.White
        Me.MasterTypeLabel.Location = New System.Drawing.Point(0, 0)
        Me.MasterTypeLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MasterTypeLabel.Name = "MasterTypeLabel"
        Me.MasterTypeLabel.Size = New System.Drawing.Size(754, 25)
        Me.MasterTypeLabel.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.MasterTypeLabel.TabIndex = 7
        Me.MasterTypeLabel.Text = "　"
        Me.MasterTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'マスタ参照ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(754, 266)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.MasterDataGridView)
        Me.Controls.Add(Me.MasterTypeLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタ参照ダイアログ"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ参照"
        CType(Me.MasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MasterDataGridView As NormalDataGridView
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents MasterTypeLabel As NormalLabel
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewButtonColumn
End Class
