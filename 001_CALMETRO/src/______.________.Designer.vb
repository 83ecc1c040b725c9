<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_他の許可_認定等
    Inherits 入力フォーム_他の許可_認定等_Base

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> 
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_他の許可_認定等 = New System.Windows.Forms.Panel()
        Me.Label_他の許可_認定等_最大入力件数 = New CALMETRO.NormalLabel()
        Me.DataGridView_他の許可_認定等 = New CALMETRO.NormalDataGridView()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.法令 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.その条項 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.許可番号 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.日付 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考内容 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.Panel_他の許可_認定等.SuspendLayout()
        CType(Me.DataGridView_他の許可_認定等, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_他の許可_認定等
        '
        Me.Panel_他の許可_認定等.AutoScroll = True
        Me.Panel_他の許可_認定等.Controls.Add(Me.Label_他の許可_認定等_最大入力件数)
        Me.Panel_他の許可_認定等.Controls.Add(Me.DataGridView_他の許可_認定等)
        Me.Panel_他の許可_認定等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_他の許可_認定等.Location = New System.Drawing.Point(0, 0)
        Me.Panel_他の許可_認定等.Name = "Panel_他の許可_認定等"
        Me.Panel_他の許可_認定等.Padding = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.Panel_他の許可_認定等.Size = New System.Drawing.Size(774, 471)
        Me.Panel_他の許可_認定等.TabIndex = 1
        '
        'Label_他の許可_認定等_最大入力件数
        '
        Me.Label_他の許可_認定等_最大入力件数.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_他の許可_認定等_最大入力件数.Location = New System.Drawing.Point(11, 452)
        Me.Label_他の許可_認定等_最大入力件数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_他の許可_認定等_最大入力件数.Name = "Label_他の許可_認定等_最大入力件数"
        Me.Label_他の許可_認定等_最大入力件数.Size = New System.Drawing.Size(101, 12)
        Me.Label_他の許可_認定等_最大入力件数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_他の許可_認定等_最大入力件数.TabIndex = 17
        Me.Label_他の許可_認定等_最大入力件数.Text = "※最大99件入力可"
        '
        'DataGridView_他の許可_認定等
        '
        Me.DataGridView_他の許可_認定等.AllowUserToDeleteRows = False
        Me.DataGridView_他の許可_認定等.AllowUserToResizeRows = False
        Me.DataGridView_他の許可_認定等.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_他の許可_認定等.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.法令, Me.その条項, Me.許可番号, Me.日付, Me.和暦, Me.備考内容})
        Me.DataGridView_他の許可_認定等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_他の許可_認定等.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_他の許可_認定等.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_他の許可_認定等.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.DataGridView_他の許可_認定等.MultiSelect = False
        Me.DataGridView_他の許可_認定等.Name = "DataGridView_他の許可_認定等"
        Me.DataGridView_他の許可_認定等.RowHeadersVisible = False
        Me.DataGridView_他の許可_認定等.RowTemplate.Height = 21
        Me.DataGridView_他の許可_認定等.Size = New System.Drawing.Size(774, 446)
        Me.DataGridView_他の許可_認定等.TabIndex = 0
        '
        '番号
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.番号.DefaultCellStyle = DataGridViewCellStyle5
        Me.番号.HeaderText = "No."
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.番号.Width = 30
        '
        '法令
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.法令.DefaultCellStyle = DataGridViewCellStyle6
        Me.法令.HeaderText = "法令"
        Me.法令.MaxInputLength = 50
        Me.法令.Name = "法令"
        Me.法令.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.法令.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.法令.Width = 130
        '
        'その条項
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.その条項.DefaultCellStyle = DataGridViewCellStyle7
        Me.その条項.HeaderText = "その条項"
        Me.その条項.MaxInputLength = 50
        Me.その条項.Name = "その条項"
        Me.その条項.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.その条項.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.その条項.Width = 120
        '
        '許可番号
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.許可番号.DefaultCellStyle = DataGridViewCellStyle8
        Me.許可番号.HeaderText = "許可番号"
        Me.許可番号.MaxInputLength = 50
        Me.許可番号.Name = "許可番号"
        Me.許可番号.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.許可番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.許可番号.Width = 120
        '
        '日付
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.日付.DefaultCellStyle = DataGridViewCellStyle9
        Me.日付.HeaderText = "日付"
        Me.日付.Name = "日付"
        Me.日付.Width = 125
        '
        '和暦
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.和暦.DefaultCellStyle = DataGridViewCellStyle10
        Me.和暦.HeaderText = ""
        Me.和暦.Name = "和暦"
        Me.和暦.ReadOnly = True
        Me.和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.和暦.Width = 105
        '
        '備考内容
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.備考内容.DefaultCellStyle = DataGridViewCellStyle11
        Me.備考内容.HeaderText = "備考内容"
        Me.備考内容.MaxInputLength = 100
        Me.備考内容.Name = "備考内容"
        Me.備考内容.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.備考内容.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.備考内容.Width = 185
        '
        '入力フォーム_他の許可_認定等
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_他の許可_認定等)
        Me.Name = "入力フォーム_他の許可_認定等"
        Me.Size = New System.Drawing.Size(774, 471)
        Me.Panel_他の許可_認定等.ResumeLayout(False)
        CType(Me.DataGridView_他の許可_認定等, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_他の許可_認定等 As System.Windows.Forms.Panel
    Friend WithEvents Label_他の許可_認定等_最大入力件数 As CALMETRO.NormalLabel
    Friend WithEvents DataGridView_他の許可_認定等 As CALMETRO.NormalDataGridView
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 法令 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend その条項 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 許可番号 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend 日付 As CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn
    Friend WithEvents 和暦 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 備考内容 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
End Class
