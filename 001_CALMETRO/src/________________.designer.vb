<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 建築設備の種類複数選択ダイアログ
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.SelectButton = New CALMETRO.NormalButton()
        Me.Label_説明 = New CALMETRO.NormalLabel()
        Me.DataGridView_マスタ選択 = New CALMETRO.NormalDataGridView()
        Me.Column_選択 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_選択項目 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_入力順 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TopPanel.SuspendLayout()
        CType(Me.DataGridView_マスタ選択, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TopPanel
        '
        Me.TopPanel.Controls.Add(Me.SelectButton)
        Me.TopPanel.Controls.Add(Me.Label_説明)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(784, 40)
        Me.TopPanel.TabIndex = 0
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectButton.Location = New System.Drawing.Point(688, 8)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.TabIndex = 1
        Me.SelectButton.Text = "選択"
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'Label_説明
        '
        Me.Label_説明.AutoSize = True
        Me.Label_説明.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_説明.Location = New System.Drawing.Point(13, 13)
        Me.Label_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_説明.Name = "Label_説明"
        Me.Label_説明.Size = New System.Drawing.Size(269, 12)
        Me.Label_説明.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_説明.TabIndex = 0
        Me.Label_説明.Text = "複数選択した場合はチェックした順に入力されます。"
        '
        'DataGridView_マスタ選択
        '
        Me.DataGridView_マスタ選択.AllowUserToAddRows = False
        Me.DataGridView_マスタ選択.AllowUserToDeleteRows = False
        Me.DataGridView_マスタ選択.AllowUserToResizeRows = False
        Me.DataGridView_マスタ選択.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_マスタ選択.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_マスタ選択.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_選択, Me.Column_選択項目, Me.Column_入力順})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_マスタ選択.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_マスタ選択.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_マスタ選択.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_マスタ選択.Location = New System.Drawing.Point(0, 40)
        Me.DataGridView_マスタ選択.MultiSelect = False
        Me.DataGridView_マスタ選択.Name = "DataGridView_マスタ選択"
        Me.DataGridView_マスタ選択.RowHeadersVisible = False
        Me.DataGridView_マスタ選択.RowTemplate.Height = 21
        Me.DataGridView_マスタ選択.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_マスタ選択.Size = New System.Drawing.Size(784, 293)
        Me.DataGridView_マスタ選択.TabIndex = 1
        '
        'Column_選択
        '
        Me.Column_選択.HeaderText = ""
        Me.Column_選択.Name = "Column_選択"
        Me.Column_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_選択.Width = 30
        '
        'Column_選択項目
        '
        Me.Column_選択項目.DataPropertyName = "Value"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_選択項目.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_選択項目.HeaderText = "選択項目"
        Me.Column_選択項目.Name = "Column_選択項目"
        Me.Column_選択項目.ReadOnly = True
        Me.Column_選択項目.Width = 682
        '
        'Column_入力順
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_入力順.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_入力順.HeaderText = "入力順"
        Me.Column_入力順.Name = "Column_入力順"
        Me.Column_入力順.ReadOnly = True
        Me.Column_入力順.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_入力順.Width = 50
        '
        '建築設備の種類複数選択ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 333)
        Me.Controls.Add(Me.DataGridView_マスタ選択)
        Me.Controls.Add(Me.TopPanel)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "建築設備の種類複数選択ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ選択"
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        CType(Me.DataGridView_マスタ選択, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents Label_説明 As CALMETRO.NormalLabel
    Friend WithEvents SelectButton As CALMETRO.NormalButton
    Friend WithEvents DataGridView_マスタ選択 As CALMETRO.NormalDataGridView
    Friend WithEvents Column_選択 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_選択項目 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_入力順 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
