<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_許可_認定等
    Inherits 入力フォーム_許可_認定等_Base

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
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FlowLayoutPanel_許可_認定等 = New System.Windows.Forms.FlowLayoutPanel()
        Me.DataGridView_許可_認定等 = New CALMETRO.NormalDataGridView()
        Me.Button_他の許可_認定等入力 = New CALMETRO.NormalButton()
        Me.Label_許可_認定等 = New CALMETRO.NormalLabel()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.法令 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.その条項 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.許可番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.日付 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考内容 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.FlowLayoutPanel_許可_認定等.SuspendLayout()
        CType(Me.DataGridView_許可_認定等, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_許可_認定等
        '
        Me.FlowLayoutPanel_許可_認定等.AutoSize = True
        Me.FlowLayoutPanel_許可_認定等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_許可_認定等.Controls.Add(Me.DataGridView_許可_認定等)
        Me.FlowLayoutPanel_許可_認定等.Controls.Add(Me.Button_他の許可_認定等入力)
        Me.FlowLayoutPanel_許可_認定等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_許可_認定等.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_許可_認定等.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_許可_認定等.Name = "FlowLayoutPanel_許可_認定等"
        Me.FlowLayoutPanel_許可_認定等.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_許可_認定等.Size = New System.Drawing.Size(703, 115)
        Me.FlowLayoutPanel_許可_認定等.TabIndex = 0
        '
        'DataGridView_許可_認定等
        '
        Me.DataGridView_許可_認定等.AllowUserToAddRows = False
        Me.DataGridView_許可_認定等.AllowUserToDeleteRows = False
        Me.DataGridView_許可_認定等.AllowUserToResizeRows = False
        Me.DataGridView_許可_認定等.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_許可_認定等.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.法令, Me.その条項, Me.許可番号, Me.日付, Me.和暦, Me.備考内容})
        Me.DataGridView_許可_認定等.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_許可_認定等.Location = New System.Drawing.Point(3, 10)
        Me.DataGridView_許可_認定等.Margin = New System.Windows.Forms.Padding(3, 0, 0, 10)
        Me.DataGridView_許可_認定等.MultiSelect = False
        Me.DataGridView_許可_認定等.Name = "DataGridView_許可_認定等"
        Me.DataGridView_許可_認定等.RowHeadersVisible = False
        Me.DataGridView_許可_認定等.RowTemplate.Height = 21
        Me.DataGridView_許可_認定等.Size = New System.Drawing.Size(700, 53)
        Me.DataGridView_許可_認定等.TabIndex = 0
        '
        'Button_他の許可_認定等入力
        '
        Me.Button_他の許可_認定等入力.AutoSize = True
        Me.Button_他の許可_認定等入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_他の許可_認定等入力.Location = New System.Drawing.Point(3, 73)
        Me.Button_他の許可_認定等入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_他の許可_認定等入力.Name = "Button_他の許可_認定等入力"
        Me.Button_他の許可_認定等入力.Size = New System.Drawing.Size(148, 22)
        Me.Button_他の許可_認定等入力.TabIndex = 1
        Me.Button_他の許可_認定等入力.Text = "「他の許可・認定等」を入力"
        Me.Button_他の許可_認定等入力.UseVisualStyleBackColor = True
        '
        'Label_許可_認定等
        '
        Me.Label_許可_認定等.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_許可_認定等.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_許可_認定等.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_許可_認定等.ForeColor = System.Drawing.Color.White
        Me.Label_許可_認定等.Location = New System.Drawing.Point(0, 0)
        Me.Label_許可_認定等.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_許可_認定等.Name = "Label_許可_認定等"
        Me.Label_許可_認定等.Size = New System.Drawing.Size(703, 25)
        Me.Label_許可_認定等.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_許可_認定等.TabIndex = 72
        Me.Label_許可_認定等.Text = "　14．許可・認定等"
        Me.Label_許可_認定等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '番号
        '
        Me.番号.HeaderText = "No"
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.番号.Visible = False
        '
        '法令
        '
        Me.法令.HeaderText = "法令"
        Me.法令.MaxInputLength = 50
        Me.法令.Name = "法令"
        Me.法令.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.法令.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.法令.Width = 130
        '
        'その条項
        '
        Me.その条項.HeaderText = "その条項"
        Me.その条項.MaxInputLength = 50
        Me.その条項.Name = "その条項"
        Me.その条項.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.その条項.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '許可番号
        '
        Me.許可番号.HeaderText = "許可番号"
        Me.許可番号.MaxInputLength = 50
        Me.許可番号.Name = "許可番号"
        Me.許可番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.許可番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '日付
        '
        Me.日付.HeaderText = "日付"
        Me.日付.Name = "日付"
        Me.日付.Width = 125
        '
        '和暦
        '
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.和暦.DefaultCellStyle = DataGridViewCellStyle33
        Me.和暦.HeaderText = ""
        Me.和暦.Name = "和暦"
        Me.和暦.ReadOnly = True
        Me.和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.和暦.Width = 105
        '
        '備考内容
        '
        Me.備考内容.HeaderText = "備考内容"
        Me.備考内容.MaxInputLength = 100
        Me.備考内容.Name = "備考内容"
        Me.備考内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.備考内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.備考内容.Width = 137
        '
        '入力フォーム_許可_認定等
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_許可_認定等)
        Me.Controls.Add(Me.Label_許可_認定等)
        Me.Name = "入力フォーム_許可_認定等"
        Me.Size = New System.Drawing.Size(703, 140)
        Me.FlowLayoutPanel_許可_認定等.ResumeLayout(False)
        Me.FlowLayoutPanel_許可_認定等.PerformLayout()
        CType(Me.DataGridView_許可_認定等, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel_許可_認定等 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_許可_認定等 As CALMETRO.NormalLabel
    Friend WithEvents DataGridView_許可_認定等 As CALMETRO.NormalDataGridView
    Friend WithEvents Button_他の許可_認定等入力 As CALMETRO.NormalButton
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 法令 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend その条項 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 許可番号 As NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 日付 As NormalDataGridView.CustumDataGridViewDatePickerColumn
    Friend WithEvents 和暦 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 備考内容 As NormalDataGridView.CustomTextBoxColumnHiragana
End Class
