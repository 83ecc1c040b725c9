<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_特定工程終了予定年月日
    Inherits 入力フォーム_特定工程終了予定年月日_Base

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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label_特定工程工事終了予定年月日 = New CALMETRO.NormalLabel()
        Me.DataGridView_特定工程工事終了予定年月日 = New CALMETRO.NormalDataGridView()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.回数 = New CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn()
        Me.工事終了予定日 = New CALMETRO.NormalDataGridView.CustumDataGridViewDatePickerColumn()
        Me.和暦 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.特定工程 = New CALMETRO.NormalDataGridView.CustumDataGridViewComboBoxColumn()
        Me.登録 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FlowLayoutPanel_特定工程工事終了予定年月日 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_前回の中間検査申請書から反映 = New System.Windows.Forms.Panel()
        Me.ComboBox_特定工程マスタグループ = New CALMETRO.NormalComboBox()
        Me.CheckBox_特定工程マスタの内容を表示 = New CALMETRO.NormalCheckBox()
        Me.RadioButton_特定工程工事終了予定年月日チェック_有 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_特定工程工事終了予定年月日チェック_無 = New CALMETRO.NormalRadioButton()
        Me.Panel_URL = New System.Windows.Forms.Panel()
        Me.ProcessURLLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Button_他の特定工程を入力 = New CALMETRO.NormalButton()
        Me.ProcessURLLabel = New CALMETRO.NormalLabel()
        CType(Me.DataGridView_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.SuspendLayout()
        Me.Panel_前回の中間検査申請書から反映.SuspendLayout()
        Me.Panel_URL.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_特定工程工事終了予定年月日
        '
        Me.Label_特定工程工事終了予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_特定工程工事終了予定年月日.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_特定工程工事終了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_特定工程工事終了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_特定工程工事終了予定年月日.Location = New System.Drawing.Point(0, 0)
        Me.Label_特定工程工事終了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定工程工事終了予定年月日.Name = "Label_特定工程工事終了予定年月日"
        Me.Label_特定工程工事終了予定年月日.Size = New System.Drawing.Size(711, 25)
        Me.Label_特定工程工事終了予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_特定工程工事終了予定年月日.TabIndex = 75
        Me.Label_特定工程工事終了予定年月日.Text = "　9．特定工程工事終了予定年月日"
        Me.Label_特定工程工事終了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView_特定工程工事終了予定年月日
        '
        Me.DataGridView_特定工程工事終了予定年月日.AllowUserToAddRows = False
        Me.DataGridView_特定工程工事終了予定年月日.AllowUserToDeleteRows = False
        Me.DataGridView_特定工程工事終了予定年月日.AllowUserToResizeRows = False
        Me.DataGridView_特定工程工事終了予定年月日.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_特定工程工事終了予定年月日.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.回数, Me.工事終了予定日, Me.和暦, Me.特定工程, Me.登録})
        Me.DataGridView_特定工程工事終了予定年月日.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_特定工程工事終了予定年月日.Location = New System.Drawing.Point(3, 34)
        Me.DataGridView_特定工程工事終了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 0, 10)
        Me.DataGridView_特定工程工事終了予定年月日.MultiSelect = False
        Me.DataGridView_特定工程工事終了予定年月日.Name = "DataGridView_特定工程工事終了予定年月日"
        Me.DataGridView_特定工程工事終了予定年月日.RowHeadersVisible = False
        Me.DataGridView_特定工程工事終了予定年月日.RowTemplate.Height = 21
        Me.DataGridView_特定工程工事終了予定年月日.Size = New System.Drawing.Size(708, 81)
        Me.DataGridView_特定工程工事終了予定年月日.TabIndex = 1
        '
        '番号
        '
        DataGridViewCellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.番号.DefaultCellStyle = DataGridViewCellStyle13
        Me.番号.HeaderText = "番号"
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.番号.Visible = False
        Me.番号.Width = 20
        '
        '回数
        '
        Me.回数.HeaderText = "回数"
        Me.回数.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.回数.Mask = "第##回"
        Me.回数.Name = "回数"
        Me.回数.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.回数.Width = 50
        '
        '工事終了予定日
        '
        Me.工事終了予定日.HeaderText = "工事終了予定日"
        Me.工事終了予定日.Name = "工事終了予定日"
        Me.工事終了予定日.Width = 125
        '
        '和暦
        '
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.和暦.DefaultCellStyle = DataGridViewCellStyle14
        Me.和暦.HeaderText = ""
        Me.和暦.Name = "和暦"
        Me.和暦.ReadOnly = True
        Me.和暦.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.和暦.Width = 105
        '
        '特定工程
        '
        Me.特定工程.HeaderText = "特定工程"
        Me.特定工程.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.特定工程.MaxLength = 0
        Me.特定工程.Name = "特定工程"
        Me.特定工程.Width = 375
        '
        '登録
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.ControlText
        Me.登録.DefaultCellStyle = DataGridViewCellStyle15
        Me.登録.HeaderText = ""
        Me.登録.Name = "登録"
        Me.登録.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.登録.Text = "登録"
        Me.登録.UseColumnTextForButtonValue = True
        Me.登録.Width = 50
        '
        'FlowLayoutPanel_特定工程工事終了予定年月日
        '
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.AutoSize = True
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Controls.Add(Me.Panel_前回の中間検査申請書から反映)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Controls.Add(Me.DataGridView_特定工程工事終了予定年月日)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Controls.Add(Me.Panel_URL)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Name = "FlowLayoutPanel_特定工程工事終了予定年月日"
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.Size = New System.Drawing.Size(711, 160)
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.TabIndex = 0
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.WrapContents = False
        '
        'Panel_前回の中間検査申請書から反映
        '
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.ComboBox_特定工程マスタグループ)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.CheckBox_特定工程マスタの内容を表示)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_特定工程工事終了予定年月日チェック_有)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_特定工程工事終了予定年月日チェック_無)
        Me.Panel_前回の中間検査申請書から反映.Location = New System.Drawing.Point(3, 10)
        Me.Panel_前回の中間検査申請書から反映.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel_前回の中間検査申請書から反映.Name = "Panel_前回の中間検査申請書から反映"
        Me.Panel_前回の中間検査申請書から反映.Size = New System.Drawing.Size(701, 24)
        Me.Panel_前回の中間検査申請書から反映.TabIndex = 0
        Me.Panel_前回の中間検査申請書から反映.TabStop = True
        '
        'ComboBox_特定工程マスタグループ
        '
        Me.ComboBox_特定工程マスタグループ.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_特定工程マスタグループ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_特定工程マスタグループ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_特定工程マスタグループ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_特定工程マスタグループ.FormattingEnabled = True
        Me.ComboBox_特定工程マスタグループ.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_特定工程マスタグループ.Location = New System.Drawing.Point(440, 2)
        Me.ComboBox_特定工程マスタグループ.Name = "ComboBox_特定工程マスタグループ"
        Me.ComboBox_特定工程マスタグループ.Size = New System.Drawing.Size(240, 20)
        Me.ComboBox_特定工程マスタグループ.TabIndex = 4
        '
        'CheckBox_特定工程マスタの内容を表示
        '
        Me.CheckBox_特定工程マスタの内容を表示.AutoSize = True
        Me.CheckBox_特定工程マスタの内容を表示.Checked = True
        Me.CheckBox_特定工程マスタの内容を表示.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_特定工程マスタの内容を表示.Location = New System.Drawing.Point(270, 5)
        Me.CheckBox_特定工程マスタの内容を表示.Name = "CheckBox_特定工程マスタの内容を表示"
        Me.CheckBox_特定工程マスタの内容を表示.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox_特定工程マスタの内容を表示.TabIndex = 3
        Me.CheckBox_特定工程マスタの内容を表示.Text = "特定工程マスタの内容を表示"
        Me.CheckBox_特定工程マスタの内容を表示.UseVisualStyleBackColor = True
        '
        'RadioButton_特定工程工事終了予定年月日チェック_有
        '
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.AutoSize = True
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.CancelEnable = False
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.Location = New System.Drawing.Point(33, 4)
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.Name = "RadioButton_特定工程工事終了予定年月日チェック_有"
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.TabIndex = 1
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.TabStop = True
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.Text = "有"
        Me.RadioButton_特定工程工事終了予定年月日チェック_有.UseVisualStyleBackColor = True
        '
        'RadioButton_特定工程工事終了予定年月日チェック_無
        '
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.AutoSize = True
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.CancelEnable = False
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.Location = New System.Drawing.Point(131, 4)
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.Name = "RadioButton_特定工程工事終了予定年月日チェック_無"
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.TabIndex = 2
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.TabStop = True
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.Text = "無"
        Me.RadioButton_特定工程工事終了予定年月日チェック_無.UseVisualStyleBackColor = True
        '
        'Panel_URL
        '
        Me.Panel_URL.Controls.Add(Me.ProcessURLLinkLabel)
        Me.Panel_URL.Controls.Add(Me.Button_他の特定工程を入力)
        Me.Panel_URL.Controls.Add(Me.ProcessURLLabel)
        Me.Panel_URL.Location = New System.Drawing.Point(0, 125)
        Me.Panel_URL.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_URL.Name = "Panel_URL"
        Me.Panel_URL.Size = New System.Drawing.Size(705, 25)
        Me.Panel_URL.TabIndex = 2
        '
        'ProcessURLLinkLabel
        '
        Me.ProcessURLLinkLabel.AutoSize = True
        Me.ProcessURLLinkLabel.Location = New System.Drawing.Point(674, 3)
        Me.ProcessURLLinkLabel.Name = "ProcessURLLinkLabel"
        Me.ProcessURLLinkLabel.Size = New System.Drawing.Size(30, 12)
        Me.ProcessURLLinkLabel.TabIndex = 6
        Me.ProcessURLLinkLabel.TabStop = True
        Me.ProcessURLLinkLabel.Text = "こちら"
        '
        'Button_他の特定工程を入力
        '
        Me.Button_他の特定工程を入力.AutoSize = True
        Me.Button_他の特定工程を入力.Location = New System.Drawing.Point(0, 0)
        Me.Button_他の特定工程を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_他の特定工程を入力.Name = "Button_他の特定工程を入力"
        Me.Button_他の特定工程を入力.Size = New System.Drawing.Size(130, 23)
        Me.Button_他の特定工程を入力.TabIndex = 0
        Me.Button_他の特定工程を入力.Text = "「他の特定工程」を入力"
        Me.Button_他の特定工程を入力.UseVisualStyleBackColor = True
        '
        'ProcessURLLabel
        '
        Me.ProcessURLLabel.AutoSize = True
        Me.ProcessURLLabel.Location = New System.Drawing.Point(443, 3)
        Me.ProcessURLLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ProcessURLLabel.Name = "ProcessURLLabel"
        Me.ProcessURLLabel.Size = New System.Drawing.Size(236, 12)
        Me.ProcessURLLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.ProcessURLLabel.TabIndex = 2
        Me.ProcessURLLabel.Text = "各特定行政庁が指定する中間検査特定工程は"
        '
        '入力フォーム_特定工程終了予定年月日
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_特定工程工事終了予定年月日)
        Me.Controls.Add(Me.Label_特定工程工事終了予定年月日)
        Me.Name = "入力フォーム_特定工程終了予定年月日"
        Me.Size = New System.Drawing.Size(711, 185)
        CType(Me.DataGridView_特定工程工事終了予定年月日, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel_特定工程工事終了予定年月日.ResumeLayout(False)
        Me.Panel_前回の中間検査申請書から反映.ResumeLayout(False)
        Me.Panel_前回の中間検査申請書から反映.PerformLayout()
        Me.Panel_URL.ResumeLayout(False)
        Me.Panel_URL.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region " コントロール宣言 "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents Label_特定工程工事終了予定年月日 As NormalLabel
    Friend WithEvents DataGridView_特定工程工事終了予定年月日 As NormalDataGridView
    Friend WithEvents FlowLayoutPanel_特定工程工事終了予定年月日 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_他の特定工程を入力 As NormalButton
    Friend WithEvents Panel_前回の中間検査申請書から反映 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_特定工程工事終了予定年月日チェック_有 As NormalRadioButton
    Friend WithEvents RadioButton_特定工程工事終了予定年月日チェック_無 As NormalRadioButton
    Friend WithEvents Panel_URL As System.Windows.Forms.Panel
    Friend WithEvents ProcessURLLabel As NormalLabel
    Friend WithEvents ProcessURLLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox_特定工程マスタの内容を表示 As NormalCheckBox
    Friend WithEvents ComboBox_特定工程マスタグループ As NormalComboBox
    Friend WithEvents 番号 As DataGridViewTextBoxColumn
    Friend 回数 As NormalDataGridView.CustomMaskedTextBoxColumn
    Friend 工事終了予定日 As NormalDataGridView.CustumDataGridViewDatePickerColumn
    Friend WithEvents 和暦 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend 特定工程 As NormalDataGridView.CustumDataGridViewComboBoxColumn
    Friend WithEvents 登録 As System.Windows.Forms.DataGridViewButtonColumn
#End Region

End Class
