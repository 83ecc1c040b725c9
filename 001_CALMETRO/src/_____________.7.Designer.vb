<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_他の特定工程
    Inherits CALMETRO.入力フォーム_他の特定工程_Base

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_他の特定工程 = New System.Windows.Forms.Panel()
        Me.Label_特定工程_最大入力件数 = New CALMETRO.NormalLabel()
        Me.DataGridView_他の特定工程 = New CALMETRO.NormalDataGridView()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.工事終了予定日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel_他の特定工程.SuspendLayout()
        CType(Me.DataGridView_他の特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_他の特定工程
        '
        Me.Panel_他の特定工程.AutoScroll = True
        Me.Panel_他の特定工程.Controls.Add(Me.Label_特定工程_最大入力件数)
        Me.Panel_他の特定工程.Controls.Add(Me.DataGridView_他の特定工程)
        Me.Panel_他の特定工程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_他の特定工程.Location = New System.Drawing.Point(0, 0)
        Me.Panel_他の特定工程.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_他の特定工程.Name = "Panel_他の特定工程"
        Me.Panel_他の特定工程.Padding = New System.Windows.Forms.Padding(0, 0, 0, 25)
        Me.Panel_他の特定工程.Size = New System.Drawing.Size(627, 471)
        Me.Panel_他の特定工程.TabIndex = 3
        '
        'Label_特定工程_最大入力件数
        '
        Me.Label_特定工程_最大入力件数.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_特定工程_最大入力件数.Location = New System.Drawing.Point(11, 452)
        Me.Label_特定工程_最大入力件数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定工程_最大入力件数.Name = "Label_特定工程_最大入力件数"
        Me.Label_特定工程_最大入力件数.Size = New System.Drawing.Size(101, 12)
        Me.Label_特定工程_最大入力件数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_特定工程_最大入力件数.TabIndex = 20
        Me.Label_特定工程_最大入力件数.Text = "※最大99件入力可"
        '
        'DataGridView_他の特定工程
        '
        Me.DataGridView_他の特定工程.AllowUserToDeleteRows = False
        Me.DataGridView_他の特定工程.AllowUserToResizeRows = False
        Me.DataGridView_他の特定工程.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_他の特定工程.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.回数, Me.工事終了予定日, Me.和暦, Me.特定工程, Me.登録})
        Me.DataGridView_他の特定工程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_他の特定工程.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_他の特定工程.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_他の特定工程.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.DataGridView_他の特定工程.MultiSelect = False
        Me.DataGridView_他の特定工程.Name = "DataGridView_他の特定工程"
        Me.DataGridView_他の特定工程.RowHeadersVisible = False
        Me.DataGridView_他の特定工程.RowTemplate.Height = 21
        Me.DataGridView_他の特定工程.Size = New System.Drawing.Size(627, 446)
        Me.DataGridView_他の特定工程.TabIndex = 0
        '
        '番号
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.番号.DefaultCellStyle = DataGridViewCellStyle1
        Me.番号.HeaderText = "No."
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.番号.Width = 30
        '
        '回数
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.回数.DefaultCellStyle = DataGridViewCellStyle2
        Me.回数.HeaderText = "回数"
        Me.回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.回数.Mask = "第##回"
        Me.回数.Name = "回数"
        Me.回数.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.回数.Width = 50
        '
        '工事終了予定日
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.工事終了予定日.DefaultCellStyle = DataGridViewCellStyle3
        Me.工事終了予定日.HeaderText = "工事終了予定日"
        Me.工事終了予定日.Name = "工事終了予定日"
        Me.工事終了予定日.Width = 125
        '
        '和暦
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.和暦.DefaultCellStyle = DataGridViewCellStyle4
        Me.和暦.HeaderText = ""
        Me.和暦.Name = "和暦"
        Me.和暦.ReadOnly = True
        Me.和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.和暦.Width = 105
        '
        '特定工程
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.特定工程.DefaultCellStyle = DataGridViewCellStyle5
        Me.特定工程.HeaderText = "特定工程"
        Me.特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.特定工程.MaxLength = 0
        Me.特定工程.Name = "特定工程"
        Me.特定工程.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.特定工程.Width = 375
        '
        '登録
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.登録.DefaultCellStyle = DataGridViewCellStyle6
        Me.登録.HeaderText = ""
        Me.登録.Name = "登録"
        Me.登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.登録.Text = "登録"
        Me.登録.UseColumnTextForButtonValue = True
        Me.登録.Width = 50
        '
        '入力フォーム_他の特定工程
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_他の特定工程)
        Me.Name = "入力フォーム_他の特定工程"
        Me.Size = New System.Drawing.Size(627, 471)
        Me.Panel_他の特定工程.ResumeLayout(False)
        CType(Me.DataGridView_他の特定工程, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_他の特定工程 As System.Windows.Forms.Panel
    Friend WithEvents Label_特定工程_最大入力件数 As NormalLabel
    Friend WithEvents DataGridView_他の特定工程 As NormalDataGridView
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 回数 As NormalDataGridView.CustomMaskedTextBoxColumn
    Friend 工事終了予定日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
    Friend WithEvents 和暦 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
    Friend WithEvents 登録 As System.Windows.Forms.DataGridViewButtonColumn

End Class
