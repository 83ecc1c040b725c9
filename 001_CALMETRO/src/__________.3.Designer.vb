<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 物件名選択ダイアログ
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SearchDataGridView = New CALMETRO.NormalDataGridView()
        Me.Column物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column最終更新日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = False
        Me.SearchDataGridView.AllowUserToDeleteRows = False
        Me.SearchDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SearchDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column物件名, Me.Column建築主名, Me.Column地名地番, Me.Column最終更新日, Me.Column物件ID, Me.Column選択})
        Me.SearchDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SearchDataGridView.MultiSelect = False
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = True
        Me.SearchDataGridView.RowHeadersVisible = False
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(832, 473)
        Me.SearchDataGridView.TabIndex = 15
        '
        'Column物件名
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column物件名.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column物件名.HeaderText = "物件名"
        Me.Column物件名.Name = "Column物件名"
        Me.Column物件名.ReadOnly = True
        Me.Column物件名.Width = 300
        '
        'Column建築主名
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column建築主名.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column建築主名.HeaderText = "建築主名"
        Me.Column建築主名.Name = "Column建築主名"
        Me.Column建築主名.ReadOnly = True
        Me.Column建築主名.Width = 160
        '
        'Column地名地番
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.Column地名地番.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column地名地番.HeaderText = "地名地番"
        Me.Column地名地番.Name = "Column地名地番"
        Me.Column地名地番.ReadOnly = True
        Me.Column地名地番.Width = 280
        '
        'Column最終更新日
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.Column最終更新日.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column最終更新日.HeaderText = "最終更新日"
        Me.Column最終更新日.Name = "Column最終更新日"
        Me.Column最終更新日.ReadOnly = True
        Me.Column最終更新日.Visible = False
        '
        'Column物件ID
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.Column物件ID.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column物件ID.HeaderText = "物件ID"
        Me.Column物件ID.Name = "Column物件ID"
        Me.Column物件ID.ReadOnly = True
        Me.Column物件ID.Visible = False
        '
        'Column選択
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column選択.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column選択.HeaderText = ""
        Me.Column選択.Name = "Column選択"
        Me.Column選択.ReadOnly = True
        Me.Column選択.Text = "選択"
        Me.Column選択.Width = 50
        '
        '物件名選択ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 473)
        Me.Controls.Add(Me.SearchDataGridView)
        Me.MinimizeBox = False
        Me.Name = "物件名選択ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "物件名選択ダイアログ"
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents Column物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column建築主名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column地名地番 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column最終更新日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column物件ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column選択 As System.Windows.Forms.DataGridViewButtonColumn
End Class
