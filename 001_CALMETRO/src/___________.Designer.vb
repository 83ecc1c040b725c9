<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用途区分選択ダイアログ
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView_用途区分 = New CALMETRO.NormalDataGridView()
        Me.ColumnDeleteKey = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_用途区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_主要用途の区分_親 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_用途概要 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonColumn_選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DataGridView_用途区分, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView_用途区分
        '
        Me.DataGridView_用途区分.AllowUserToAddRows = False
        Me.DataGridView_用途区分.AllowUserToDeleteRows = False
        Me.DataGridView_用途区分.AllowUserToResizeRows = False
        Me.DataGridView_用途区分.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_用途区分.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_用途区分.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnDeleteKey, Me.Column_用途区分, Me.Column_主要用途の区分_親, Me.Column_用途概要, Me.ButtonColumn_選択})
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle121.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle121.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle121.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle121.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle121.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_用途区分.DefaultCellStyle = DataGridViewCellStyle121
        Me.DataGridView_用途区分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_用途区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_用途区分.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_用途区分.MultiSelect = False
        Me.DataGridView_用途区分.Name = "DataGridView_用途区分"
        Me.DataGridView_用途区分.ReadOnly = True
        Me.DataGridView_用途区分.RowHeadersVisible = False
        Me.DataGridView_用途区分.RowTemplate.Height = 21
        Me.DataGridView_用途区分.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_用途区分.Size = New System.Drawing.Size(600, 316)
        Me.DataGridView_用途区分.TabIndex = 0
        '
        'ColumnDeleteKey
        '
        Me.ColumnDeleteKey.HeaderText = ""
        Me.ColumnDeleteKey.Name = "ColumnDeleteKey"
        Me.ColumnDeleteKey.ReadOnly = True
        Me.ColumnDeleteKey.Visible = False
        '
        'Column_用途区分
        '
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Column_用途区分.DefaultCellStyle = DataGridViewCellStyle122
        Me.Column_用途区分.HeaderText = "区分"
        Me.Column_用途区分.Name = "Column_用途区分"
        Me.Column_用途区分.ReadOnly = True
        Me.Column_用途区分.Width = 70
        '
        'Column_主要用途の区分_親
        '
        DataGridViewCellStyle123.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_主要用途の区分_親.DefaultCellStyle = DataGridViewCellStyle123
        Me.Column_主要用途の区分_親.HeaderText = "主要用途の区分"
        Me.Column_主要用途の区分_親.Name = "Column_主要用途の区分_親"
        Me.Column_主要用途の区分_親.ReadOnly = True
        Me.Column_主要用途の区分_親.Visible = False
        Me.Column_主要用途の区分_親.Width = 120
        '
        'Column_用途概要
        '
        DataGridViewCellStyle124.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle124.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_用途概要.DefaultCellStyle = DataGridViewCellStyle124
        Me.Column_用途概要.HeaderText = "概要"
        Me.Column_用途概要.Name = "Column_用途概要"
        Me.Column_用途概要.ReadOnly = True
        Me.Column_用途概要.Width = 460
        '
        'ButtonColumn_選択
        '
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle125.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle125.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle125.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle125.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle125.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonColumn_選択.DefaultCellStyle = DataGridViewCellStyle125
        Me.ButtonColumn_選択.HeaderText = ""
        Me.ButtonColumn_選択.Name = "ButtonColumn_選択"
        Me.ButtonColumn_選択.ReadOnly = True
        Me.ButtonColumn_選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ButtonColumn_選択.Text = "選択"
        Me.ButtonColumn_選択.UseColumnTextForButtonValue = True
        Me.ButtonColumn_選択.Width = 50
        '
        '用途区分選択ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 316)
        Me.Controls.Add(Me.DataGridView_用途区分)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "用途区分選択ダイアログ"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "区分選択"
        CType(Me.DataGridView_用途区分, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView_用途区分 As CALMETRO.NormalDataGridView
    Friend WithEvents ColumnDeleteKey As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_用途区分 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_主要用途の区分_親 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_用途概要 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonColumn_選択 As System.Windows.Forms.DataGridViewButtonColumn
End Class
