<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 同一物件リストダイアログ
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
        Me.SameDataGridView = New CALMETRO.NormalDataGridView()
        Me.Column物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column建築主名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column地名地番 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseButton = New CALMETRO.NormalButton()
        CType(Me.SameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SameDataGridView
        '
        Me.SameDataGridView.AllowUserToAddRows = False
        Me.SameDataGridView.AllowUserToDeleteRows = False
        Me.SameDataGridView.AllowUserToResizeRows = False
        Me.SameDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SameDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column物件名, Me.Column建築主名, Me.Column地名地番})
        Me.SameDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SameDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.SameDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SameDataGridView.MultiSelect = False
        Me.SameDataGridView.Name = "SameDataGridView"
        Me.SameDataGridView.ReadOnly = True
        Me.SameDataGridView.RowHeadersVisible = False
        Me.SameDataGridView.RowTemplate.Height = 21
        Me.SameDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SameDataGridView.Size = New System.Drawing.Size(782, 350)
        Me.SameDataGridView.TabIndex = 0
        '
        'Column物件名
        '
        Me.Column物件名.HeaderText = "物件名"
        Me.Column物件名.Name = "Column物件名"
        Me.Column物件名.ReadOnly = True
        Me.Column物件名.Width = 300
        '
        'Column建築主名
        '
        Me.Column建築主名.HeaderText = "建築主名"
        Me.Column建築主名.Name = "Column建築主名"
        Me.Column建築主名.ReadOnly = True
        Me.Column建築主名.Width = 180
        '
        'Column地名地番
        '
        Me.Column地名地番.HeaderText = "地名地番"
        Me.Column地名地番.Name = "Column地名地番"
        Me.Column地名地番.ReadOnly = True
        Me.Column地名地番.Width = 280
        '
        'CloseButton
        '
        Me.CloseButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CloseButton.Location = New System.Drawing.Point(0, 350)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(782, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        '
        '同一物件リストダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 373)
        Me.Controls.Add(Me.SameDataGridView)
        Me.Controls.Add(Me.CloseButton)
        Me.MinimizeBox = False
        Me.Name = "同一物件リストダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "同一物件リスト"
        CType(Me.SameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SameDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents Column物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column建築主名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column地名地番 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CloseButton As CALMETRO.NormalButton
End Class
