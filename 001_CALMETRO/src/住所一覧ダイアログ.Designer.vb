<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 住所一覧ダイアログ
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
        Me.AddressDataGridView = New CALMETRO.NormalDataGridView()
        Me.Column郵便番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column都道府県 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column市区郡 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column区町村 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AddressDataGridView
        '
        Me.AddressDataGridView.AllowUserToAddRows = False
        Me.AddressDataGridView.AllowUserToDeleteRows = False
        Me.AddressDataGridView.AllowUserToResizeRows = False
        Me.AddressDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AddressDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column郵便番号, Me.Column都道府県, Me.Column市区郡, Me.Column区町村, Me.Column選択})
        Me.AddressDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddressDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.AddressDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AddressDataGridView.MultiSelect = False
        Me.AddressDataGridView.Name = "AddressDataGridView"
        Me.AddressDataGridView.ReadOnly = True
        Me.AddressDataGridView.RowHeadersVisible = False
        Me.AddressDataGridView.RowTemplate.Height = 21
        Me.AddressDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AddressDataGridView.Size = New System.Drawing.Size(584, 273)
        Me.AddressDataGridView.TabIndex = 0
        '
        'Column郵便番号
        '
        Me.Column郵便番号.HeaderText = "郵便番号"
        Me.Column郵便番号.Name = "Column郵便番号"
        Me.Column郵便番号.ReadOnly = True
        Me.Column郵便番号.Width = 80
        '
        'Column都道府県
        '
        Me.Column都道府県.HeaderText = "都道府県"
        Me.Column都道府県.Name = "Column都道府県"
        Me.Column都道府県.ReadOnly = True
        Me.Column都道府県.Width = 80
        '
        'Column市区郡
        '
        Me.Column市区郡.HeaderText = "市区郡"
        Me.Column市区郡.Name = "Column市区郡"
        Me.Column市区郡.ReadOnly = True
        Me.Column市区郡.Width = 150
        '
        'Column区町村
        '
        Me.Column区町村.HeaderText = "区町村"
        Me.Column区町村.Name = "Column区町村"
        Me.Column区町村.ReadOnly = True
        Me.Column区町村.Width = 220
        '
        'Column選択
        '
        Me.Column選択.HeaderText = ""
        Me.Column選択.Name = "Column選択"
        Me.Column選択.ReadOnly = True
        Me.Column選択.Text = "選択"
        Me.Column選択.Width = 50
        '
        '住所一覧ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 273)
        Me.Controls.Add(Me.AddressDataGridView)
        Me.MinimizeBox = False
        Me.Name = "住所一覧ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "住所一覧"
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AddressDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents Column郵便番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column都道府県 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column市区郡 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column区町村 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column選択 As System.Windows.Forms.DataGridViewButtonColumn
End Class
