<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 中間検査選択ダイアログ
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
        Me.SearchDataGridView = New CALMETRO.NormalDataGridView()
        Me.Column申請書名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column申請日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseButton = New CALMETRO.NormalButton()
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SearchDataGridView
        '
        Me.SearchDataGridView.AllowUserToAddRows = False
        Me.SearchDataGridView.AllowUserToDeleteRows = False
        Me.SearchDataGridView.AllowUserToResizeRows = False
        Me.SearchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SearchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column申請書名, Me.Column申請日, Me.Column選択, Me.Column申請書ID})
        Me.SearchDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SearchDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SearchDataGridView.MultiSelect = False
        Me.SearchDataGridView.Name = "SearchDataGridView"
        Me.SearchDataGridView.ReadOnly = True
        Me.SearchDataGridView.RowHeadersVisible = False
        Me.SearchDataGridView.RowTemplate.Height = 21
        Me.SearchDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SearchDataGridView.Size = New System.Drawing.Size(434, 238)
        Me.SearchDataGridView.TabIndex = 0
        '
        'Column申請書名
        '
        Me.Column申請書名.HeaderText = "申請書名"
        Me.Column申請書名.Name = "Column申請書名"
        Me.Column申請書名.ReadOnly = True
        Me.Column申請書名.Width = 280
        '
        'Column申請日
        '
        Me.Column申請日.HeaderText = "申請日"
        Me.Column申請日.Name = "Column申請日"
        Me.Column申請日.ReadOnly = True
        Me.Column申請日.Width = 100
        '
        'Column選択
        '
        Me.Column選択.HeaderText = ""
        Me.Column選択.Name = "Column選択"
        Me.Column選択.ReadOnly = True
        Me.Column選択.Text = "選択"
        Me.Column選択.Width = 50
        '
        'Column申請書ID
        '
        Me.Column申請書ID.HeaderText = "申請書ID"
        Me.Column申請書ID.Name = "Column申請書ID"
        Me.Column申請書ID.ReadOnly = True
        Me.Column申請書ID.Visible = False
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CloseButton.Location = New System.Drawing.Point(0, 238)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(434, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        '
        '中間検査選択ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(434, 261)
        Me.Controls.Add(Me.SearchDataGridView)
        Me.Controls.Add(Me.CloseButton)
        Me.MinimizeBox = False
        Me.Name = "中間検査選択ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "前回の申請書から選択"
        CType(Me.SearchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SearchDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents Column申請書名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column申請日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column申請書ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseButton As CALMETRO.NormalButton
End Class
