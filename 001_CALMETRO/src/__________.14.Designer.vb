<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_階概要
    Inherits 入力フォーム_階概要_Base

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FlowLayoutPanel_階概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_用途 = New System.Windows.Forms.Panel()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.Label_番号_表示 = New CALMETRO.NormalLabel()
        Me.Panel_柱の小径 = New System.Windows.Forms.Panel()
        Me.Label_柱の小径_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_柱の小径 = New CALMETRO.NumberTextBox()
        Me.Panel_階の高さ = New System.Windows.Forms.Panel()
        Me.TextBox_階の高さ = New CALMETRO.NumberTextBox()
        Me.Label_階の高さ_単位 = New CALMETRO.NormalLabel()
        Me.Panel_横架材間の垂直距離 = New System.Windows.Forms.Panel()
        Me.TextBox_横架材間の垂直距離 = New CALMETRO.NumberTextBox()
        Me.Label_横架材間の垂直距離_単位 = New CALMETRO.NormalLabel()
        Me.Button_階コピー = New CALMETRO.NormalButton()
        Me.Label_番号 = New CALMETRO.NormalLabel()
        Me.Panel_階 = New System.Windows.Forms.Panel()
        Me.Label_階_表示 = New CALMETRO.NormalLabel()
        Me.Label_階_単位 = New CALMETRO.NormalLabel()
        Me.Label_階の高さ = New CALMETRO.NormalLabel()
        Me.Label_横架材間の垂直距離 = New CALMETRO.NormalLabel()
        Me.Label_柱の小径 = New CALMETRO.NormalLabel()
        Me.Label_階 = New CALMETRO.NormalLabel()
        Me.Label_天井 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_天井 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_居室の天井の高さ = New System.Windows.Forms.Panel()
        Me.Label_居室の天井の高さ = New CALMETRO.NormalLabel()
        Me.TextBox_居室の天井の高さ = New CALMETRO.NumberTextBox()
        Me.Label_居室の天井の高さ_単位 = New CALMETRO.NormalLabel()
        Me.Panel_前回の中間検査申請書から反映 = New System.Windows.Forms.Panel()
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井 = New CALMETRO.NormalLabel()
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無 = New CALMETRO.NormalRadioButton()
        Me.Label_用途別床面積 = New CALMETRO.NormalLabel()
        Me.DataGridView_用途別床面積 = New CALMETRO.NormalDataGridView()
        Me.Label_その他必要な事項 = New CALMETRO.NormalLabel()
        Me.TextBox_その他必要な事項 = New CALMETRO.NormalTextBox()
        Me.Label_その他必要な事項_説明 = New System.Windows.Forms.Label()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_備考_説明 = New System.Windows.Forms.Label()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.Label_変更概要_説明 = New System.Windows.Forms.Label()
        Me.Panel_BOTTOM = New System.Windows.Forms.Panel()
        Me.Button_閉じる = New CALMETRO.NormalButton()
        Me.Button_適用 = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_工事施工者 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_営業所名 = New System.Windows.Forms.Panel()
        Me.Label_営業所名_登録番号2 = New CALMETRO.NormalLabel()
        Me.Label_営業所名_登録番号1 = New CALMETRO.NormalLabel()
        Me.ComboBox_営業所名_建設業許可 = New CALMETRO.NormalComboBox()
        Me.Label_営業所名_建設業の許可 = New CALMETRO.NormalLabel()
        Me.Label_営業所名 = New CALMETRO.NormalLabel()
        Me.TextBox_営業所名_登録番号 = New CALMETRO.NormalTextBox()
        Me.TextBox_営業所名 = New CALMETRO.NormalTextBox()
        Me.Panel_都道府県 = New System.Windows.Forms.Panel()
        Me.TextBox_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_所在地 = New CALMETRO.NormalLabel()
        Me.TextBox_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.TextBox_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.Label_番地 = New CALMETRO.NormalLabel()
        Me.Label_区町村 = New CALMETRO.NormalLabel()
        Me.Label_都道府県 = New CALMETRO.NormalLabel()
        Me.Panel_電話番号 = New System.Windows.Forms.Panel()
        Me.Label_TelCaution = New System.Windows.Forms.Label()
        Me.Label_電話番号 = New CALMETRO.NormalLabel()
        Me.TextBox_電話番号 = New CALMETRO.TelNumberTextBox()
        Me.Column_番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_区分選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column_用途の区分 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.Column_用途の名称 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana()
        Me.Column_床面積 = New CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable()
        Me.FlowLayoutPanel_階概要.SuspendLayout()
        Me.Panel_用途.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.Panel_柱の小径.SuspendLayout()
        Me.Panel_階の高さ.SuspendLayout()
        Me.Panel_横架材間の垂直距離.SuspendLayout()
        Me.Panel_階.SuspendLayout()
        Me.TableLayoutPanel_天井.SuspendLayout()
        Me.Panel_居室の天井の高さ.SuspendLayout()
        Me.Panel_前回の中間検査申請書から反映.SuspendLayout()
        CType(Me.DataGridView_用途別床面積, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BOTTOM.SuspendLayout()
        Me.TableLayoutPanel_工事施工者.SuspendLayout()
        Me.Panel_営業所名.SuspendLayout()
        Me.Panel_都道府県.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_階概要
        '
        Me.FlowLayoutPanel_階概要.AutoScroll = True
        Me.FlowLayoutPanel_階概要.AutoSize = True
        Me.FlowLayoutPanel_階概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Panel_用途)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_天井)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.TableLayoutPanel_天井)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_用途別床面積)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.DataGridView_用途別床面積)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_その他必要な事項)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.TextBox_その他必要な事項)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_その他必要な事項_説明)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_備考_説明)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_変更概要)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.TextBox_変更概要)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Label_変更概要_説明)
        Me.FlowLayoutPanel_階概要.Controls.Add(Me.Panel_BOTTOM)
        Me.FlowLayoutPanel_階概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_階概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_階概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_階概要.Name = "FlowLayoutPanel_階概要"
        Me.FlowLayoutPanel_階概要.Size = New System.Drawing.Size(629, 894)
        Me.FlowLayoutPanel_階概要.TabIndex = 0
        Me.FlowLayoutPanel_階概要.WrapContents = False
        '
        'Panel_用途
        '
        Me.Panel_用途.Controls.Add(Me.Panel_番号)
        Me.Panel_用途.Controls.Add(Me.Panel_柱の小径)
        Me.Panel_用途.Controls.Add(Me.Panel_階の高さ)
        Me.Panel_用途.Controls.Add(Me.Panel_横架材間の垂直距離)
        Me.Panel_用途.Controls.Add(Me.Button_階コピー)
        Me.Panel_用途.Controls.Add(Me.Label_番号)
        Me.Panel_用途.Controls.Add(Me.Panel_階)
        Me.Panel_用途.Controls.Add(Me.Label_階の高さ)
        Me.Panel_用途.Controls.Add(Me.Label_横架材間の垂直距離)
        Me.Panel_用途.Controls.Add(Me.Label_柱の小径)
        Me.Panel_用途.Controls.Add(Me.Label_階)
        Me.Panel_用途.Location = New System.Drawing.Point(0, 3)
        Me.Panel_用途.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Panel_用途.Name = "Panel_用途"
        Me.Panel_用途.Size = New System.Drawing.Size(620, 136)
        Me.Panel_用途.TabIndex = 0
        '
        'Panel_番号
        '
        Me.Panel_番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_番号.Controls.Add(Me.Label_番号_表示)
        Me.Panel_番号.Location = New System.Drawing.Point(151, 4)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(146, 24)
        Me.Panel_番号.TabIndex = 1
        '
        'Label_番号_表示
        '
        Me.Label_番号_表示.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_番号_表示.Location = New System.Drawing.Point(0, 0)
        Me.Label_番号_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_表示.Name = "Label_番号_表示"
        Me.Label_番号_表示.Size = New System.Drawing.Size(100, 22)
        Me.Label_番号_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号_表示.TabIndex = 0
        Me.Label_番号_表示.Text = "1"
        Me.Label_番号_表示.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_柱の小径
        '
        Me.Panel_柱の小径.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_柱の小径.Controls.Add(Me.Label_柱の小径_単位)
        Me.Panel_柱の小径.Controls.Add(Me.TextBox_柱の小径)
        Me.Panel_柱の小径.Location = New System.Drawing.Point(151, 54)
        Me.Panel_柱の小径.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_柱の小径.Name = "Panel_柱の小径"
        Me.Panel_柱の小径.Size = New System.Drawing.Size(146, 24)
        Me.Panel_柱の小径.TabIndex = 1
        '
        'Label_柱の小径_単位
        '
        Me.Label_柱の小径_単位.AutoSize = True
        Me.Label_柱の小径_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_柱の小径_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_柱の小径_単位.Name = "Label_柱の小径_単位"
        Me.Label_柱の小径_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_柱の小径_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_柱の小径_単位.TabIndex = 1
        Me.Label_柱の小径_単位.Text = "ｍ"
        Me.Label_柱の小径_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_柱の小径
        '
        Me.TextBox_柱の小径.DecimalDigit = 3
        Me.TextBox_柱の小径.DecimalValue = Nothing
        Me.TextBox_柱の小径.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_柱の小径.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_柱の小径.ForeColor = System.Drawing.Color.Black
        Me.TextBox_柱の小径.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_柱の小径.IntegerValue = Nothing
        Me.TextBox_柱の小径.Location = New System.Drawing.Point(3, 1)
        Me.TextBox_柱の小径.MaxLength = 13
        Me.TextBox_柱の小径.MinusPermit = True
        Me.TextBox_柱の小径.MultiTextWidthB = 0
        Me.TextBox_柱の小径.Name = "TextBox_柱の小径"
        Me.TextBox_柱の小径.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_柱の小径.TabIndex = 0
        Me.TextBox_柱の小径.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_柱の小径.TrimDecimalEndZero = False
        '
        'Panel_階の高さ
        '
        Me.Panel_階の高さ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_階の高さ.Controls.Add(Me.TextBox_階の高さ)
        Me.Panel_階の高さ.Controls.Add(Me.Label_階の高さ_単位)
        Me.Panel_階の高さ.Location = New System.Drawing.Point(151, 104)
        Me.Panel_階の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_階の高さ.Name = "Panel_階の高さ"
        Me.Panel_階の高さ.Size = New System.Drawing.Size(146, 24)
        Me.Panel_階の高さ.TabIndex = 3
        '
        'TextBox_階の高さ
        '
        Me.TextBox_階の高さ.DecimalDigit = 3
        Me.TextBox_階の高さ.DecimalValue = Nothing
        Me.TextBox_階の高さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_階の高さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_階の高さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_階の高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_階の高さ.IntegerValue = Nothing
        Me.TextBox_階の高さ.Location = New System.Drawing.Point(3, 1)
        Me.TextBox_階の高さ.MaxLength = 13
        Me.TextBox_階の高さ.MinusPermit = True
        Me.TextBox_階の高さ.MultiTextWidthB = 0
        Me.TextBox_階の高さ.Name = "TextBox_階の高さ"
        Me.TextBox_階の高さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_階の高さ.TabIndex = 0
        Me.TextBox_階の高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_階の高さ.TrimDecimalEndZero = False
        '
        'Label_階の高さ_単位
        '
        Me.Label_階の高さ_単位.AutoSize = True
        Me.Label_階の高さ_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_階の高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_階の高さ_単位.Name = "Label_階の高さ_単位"
        Me.Label_階の高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_階の高さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_階の高さ_単位.TabIndex = 1
        Me.Label_階の高さ_単位.Text = "ｍ"
        Me.Label_階の高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_横架材間の垂直距離
        '
        Me.Panel_横架材間の垂直距離.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_横架材間の垂直距離.Controls.Add(Me.TextBox_横架材間の垂直距離)
        Me.Panel_横架材間の垂直距離.Controls.Add(Me.Label_横架材間の垂直距離_単位)
        Me.Panel_横架材間の垂直距離.Location = New System.Drawing.Point(151, 79)
        Me.Panel_横架材間の垂直距離.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_横架材間の垂直距離.Name = "Panel_横架材間の垂直距離"
        Me.Panel_横架材間の垂直距離.Size = New System.Drawing.Size(146, 24)
        Me.Panel_横架材間の垂直距離.TabIndex = 2
        '
        'TextBox_横架材間の垂直距離
        '
        Me.TextBox_横架材間の垂直距離.DecimalDigit = 3
        Me.TextBox_横架材間の垂直距離.DecimalValue = Nothing
        Me.TextBox_横架材間の垂直距離.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_横架材間の垂直距離.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_横架材間の垂直距離.ForeColor = System.Drawing.Color.Black
        Me.TextBox_横架材間の垂直距離.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_横架材間の垂直距離.IntegerValue = Nothing
        Me.TextBox_横架材間の垂直距離.Location = New System.Drawing.Point(3, 1)
        Me.TextBox_横架材間の垂直距離.MaxLength = 13
        Me.TextBox_横架材間の垂直距離.MinusPermit = True
        Me.TextBox_横架材間の垂直距離.MultiTextWidthB = 0
        Me.TextBox_横架材間の垂直距離.Name = "TextBox_横架材間の垂直距離"
        Me.TextBox_横架材間の垂直距離.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_横架材間の垂直距離.TabIndex = 0
        Me.TextBox_横架材間の垂直距離.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_横架材間の垂直距離.TrimDecimalEndZero = False
        '
        'Label_横架材間の垂直距離_単位
        '
        Me.Label_横架材間の垂直距離_単位.AutoSize = True
        Me.Label_横架材間の垂直距離_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_横架材間の垂直距離_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_横架材間の垂直距離_単位.Name = "Label_横架材間の垂直距離_単位"
        Me.Label_横架材間の垂直距離_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_横架材間の垂直距離_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_横架材間の垂直距離_単位.TabIndex = 1
        Me.Label_横架材間の垂直距離_単位.Text = "ｍ"
        Me.Label_横架材間の垂直距離_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_階コピー
        '
        Me.Button_階コピー.Location = New System.Drawing.Point(543, 3)
        Me.Button_階コピー.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Button_階コピー.Name = "Button_階コピー"
        Me.Button_階コピー.Size = New System.Drawing.Size(75, 23)
        Me.Button_階コピー.TabIndex = 0
        Me.Button_階コピー.Text = "階コピー"
        Me.Button_階コピー.UseVisualStyleBackColor = True
        '
        'Label_番号
        '
        Me.Label_番号.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_番号.ForeColor = System.Drawing.Color.White
        Me.Label_番号.Location = New System.Drawing.Point(0, 4)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(148, 24)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_番号.TabIndex = 0
        Me.Label_番号.Text = "　1．番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_階
        '
        Me.Panel_階.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_階.Controls.Add(Me.Label_階_表示)
        Me.Panel_階.Controls.Add(Me.Label_階_単位)
        Me.Panel_階.Location = New System.Drawing.Point(151, 29)
        Me.Panel_階.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_階.Name = "Panel_階"
        Me.Panel_階.Size = New System.Drawing.Size(146, 24)
        Me.Panel_階.TabIndex = 3
        '
        'Label_階_表示
        '
        Me.Label_階_表示.Location = New System.Drawing.Point(1, 6)
        Me.Label_階_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_階_表示.Name = "Label_階_表示"
        Me.Label_階_表示.Size = New System.Drawing.Size(100, 12)
        Me.Label_階_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_階_表示.TabIndex = 0
        Me.Label_階_表示.Text = "F1"
        Me.Label_階_表示.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_階_単位
        '
        Me.Label_階_単位.AutoSize = True
        Me.Label_階_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_階_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_階_単位.Name = "Label_階_単位"
        Me.Label_階_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_階_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_階_単位.TabIndex = 1
        Me.Label_階_単位.Text = "階"
        Me.Label_階_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_階の高さ
        '
        Me.Label_階の高さ.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_階の高さ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_階の高さ.ForeColor = System.Drawing.Color.White
        Me.Label_階の高さ.Location = New System.Drawing.Point(0, 104)
        Me.Label_階の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_階の高さ.Name = "Label_階の高さ"
        Me.Label_階の高さ.Size = New System.Drawing.Size(148, 24)
        Me.Label_階の高さ.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_階の高さ.TabIndex = 8
        Me.Label_階の高さ.Text = "　5．階の高さ"
        Me.Label_階の高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_横架材間の垂直距離
        '
        Me.Label_横架材間の垂直距離.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_横架材間の垂直距離.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_横架材間の垂直距離.ForeColor = System.Drawing.Color.White
        Me.Label_横架材間の垂直距離.Location = New System.Drawing.Point(0, 79)
        Me.Label_横架材間の垂直距離.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_横架材間の垂直距離.Name = "Label_横架材間の垂直距離"
        Me.Label_横架材間の垂直距離.Size = New System.Drawing.Size(148, 24)
        Me.Label_横架材間の垂直距離.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_横架材間の垂直距離.TabIndex = 6
        Me.Label_横架材間の垂直距離.Text = "　4．横架材間の垂直距離"
        Me.Label_横架材間の垂直距離.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_柱の小径
        '
        Me.Label_柱の小径.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_柱の小径.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_柱の小径.ForeColor = System.Drawing.Color.White
        Me.Label_柱の小径.Location = New System.Drawing.Point(0, 54)
        Me.Label_柱の小径.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_柱の小径.Name = "Label_柱の小径"
        Me.Label_柱の小径.Size = New System.Drawing.Size(148, 24)
        Me.Label_柱の小径.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_柱の小径.TabIndex = 4
        Me.Label_柱の小径.Text = "　3．柱の小径"
        Me.Label_柱の小径.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_階
        '
        Me.Label_階.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_階.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_階.ForeColor = System.Drawing.Color.White
        Me.Label_階.Location = New System.Drawing.Point(0, 29)
        Me.Label_階.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_階.Name = "Label_階"
        Me.Label_階.Size = New System.Drawing.Size(148, 24)
        Me.Label_階.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_階.TabIndex = 2
        Me.Label_階.Text = "　2．階"
        Me.Label_階.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_天井
        '
        Me.Label_天井.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_天井.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_天井.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_天井.ForeColor = System.Drawing.Color.White
        Me.Label_天井.Location = New System.Drawing.Point(0, 142)
        Me.Label_天井.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_天井.Name = "Label_天井"
        Me.Label_天井.Size = New System.Drawing.Size(626, 24)
        Me.Label_天井.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_天井.TabIndex = 10
        Me.Label_天井.Text = "　6．天井"
        Me.Label_天井.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_天井
        '
        Me.TableLayoutPanel_天井.AutoSize = True
        Me.TableLayoutPanel_天井.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_天井.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel_天井.ColumnCount = 1
        Me.TableLayoutPanel_天井.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 502.0!))
        Me.TableLayoutPanel_天井.Controls.Add(Me.Panel_居室の天井の高さ, 0, 0)
        Me.TableLayoutPanel_天井.Controls.Add(Me.Panel_前回の中間検査申請書から反映, 0, 1)
        Me.TableLayoutPanel_天井.Location = New System.Drawing.Point(3, 176)
        Me.TableLayoutPanel_天井.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_天井.Name = "TableLayoutPanel_天井"
        Me.TableLayoutPanel_天井.RowCount = 2
        Me.TableLayoutPanel_天井.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_天井.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_天井.Size = New System.Drawing.Size(504, 49)
        Me.TableLayoutPanel_天井.TabIndex = 1
        '
        'Panel_居室の天井の高さ
        '
        Me.Panel_居室の天井の高さ.AutoSize = True
        Me.Panel_居室の天井の高さ.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_居室の天井の高さ.Controls.Add(Me.Label_居室の天井の高さ)
        Me.Panel_居室の天井の高さ.Controls.Add(Me.TextBox_居室の天井の高さ)
        Me.Panel_居室の天井の高さ.Controls.Add(Me.Label_居室の天井の高さ_単位)
        Me.Panel_居室の天井の高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_居室の天井の高さ.Location = New System.Drawing.Point(1, 1)
        Me.Panel_居室の天井の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_居室の天井の高さ.Name = "Panel_居室の天井の高さ"
        Me.Panel_居室の天井の高さ.Size = New System.Drawing.Size(502, 23)
        Me.Panel_居室の天井の高さ.TabIndex = 0
        '
        'Label_居室の天井の高さ
        '
        Me.Label_居室の天井の高さ.AutoSize = True
        Me.Label_居室の天井の高さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_居室の天井の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_居室の天井の高さ.Name = "Label_居室の天井の高さ"
        Me.Label_居室の天井の高さ.Size = New System.Drawing.Size(108, 12)
        Me.Label_居室の天井の高さ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_居室の天井の高さ.TabIndex = 2
        Me.Label_居室の天井の高さ.Text = "ｲ．居室の天井の高さ"
        Me.Label_居室の天井の高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_居室の天井の高さ
        '
        Me.TextBox_居室の天井の高さ.DecimalDigit = 3
        Me.TextBox_居室の天井の高さ.DecimalValue = Nothing
        Me.TextBox_居室の天井の高さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_居室の天井の高さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_居室の天井の高さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_居室の天井の高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_居室の天井の高さ.IntegerValue = Nothing
        Me.TextBox_居室の天井の高さ.Location = New System.Drawing.Point(344, 3)
        Me.TextBox_居室の天井の高さ.MaxLength = 13
        Me.TextBox_居室の天井の高さ.MinusPermit = True
        Me.TextBox_居室の天井の高さ.MultiTextWidthB = 0
        Me.TextBox_居室の天井の高さ.Name = "TextBox_居室の天井の高さ"
        Me.TextBox_居室の天井の高さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_居室の天井の高さ.TabIndex = 0
        Me.TextBox_居室の天井の高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_居室の天井の高さ.TrimDecimalEndZero = False
        '
        'Label_居室の天井の高さ_単位
        '
        Me.Label_居室の天井の高さ_単位.AutoSize = True
        Me.Label_居室の天井の高さ_単位.Location = New System.Drawing.Point(450, 8)
        Me.Label_居室の天井の高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_居室の天井の高さ_単位.Name = "Label_居室の天井の高さ_単位"
        Me.Label_居室の天井の高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_居室の天井の高さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_居室の天井の高さ_単位.TabIndex = 1
        Me.Label_居室の天井の高さ_単位.Text = "ｍ"
        Me.Label_居室の天井の高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_前回の中間検査申請書から反映
        '
        Me.Panel_前回の中間検査申請書から反映.AutoSize = True
        Me.Panel_前回の中間検査申請書から反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.Label_建築基準法施工令第39条代3項に規定する特定天井)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有)
        Me.Panel_前回の中間検査申請書から反映.Controls.Add(Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無)
        Me.Panel_前回の中間検査申請書から反映.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_前回の中間検査申請書から反映.Location = New System.Drawing.Point(1, 25)
        Me.Panel_前回の中間検査申請書から反映.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_前回の中間検査申請書から反映.Name = "Panel_前回の中間検査申請書から反映"
        Me.Panel_前回の中間検査申請書から反映.Size = New System.Drawing.Size(502, 23)
        Me.Panel_前回の中間検査申請書から反映.TabIndex = 1
        Me.Panel_前回の中間検査申請書から反映.TabStop = True
        '
        'Label_建築基準法施工令第39条代3項に規定する特定天井
        '
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.AutoSize = True
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Name = "Label_建築基準法施工令第39条代3項に規定する特定天井"
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Size = New System.Drawing.Size(284, 12)
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.TabIndex = 3
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.Text = "ﾛ．建築基準法施行令第39条第３項に規定する特定天井"
        Me.Label_建築基準法施工令第39条代3項に規定する特定天井.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有
        '
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.AutoSize = True
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.CancelEnable = False
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Location = New System.Drawing.Point(344, 4)
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Name = "RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有"
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.TabIndex = 0
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.TabStop = True
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.Text = "有"
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有.UseVisualStyleBackColor = True
        '
        'RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無
        '
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.AutoSize = True
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.CancelEnable = False
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Location = New System.Drawing.Point(434, 4)
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Name = "RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無"
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.TabIndex = 1
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.TabStop = True
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.Text = "無"
        Me.RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無.UseVisualStyleBackColor = True
        '
        'Label_用途別床面積
        '
        Me.Label_用途別床面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_用途別床面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_用途別床面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_用途別床面積.ForeColor = System.Drawing.Color.White
        Me.Label_用途別床面積.Location = New System.Drawing.Point(0, 235)
        Me.Label_用途別床面積.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_用途別床面積.Name = "Label_用途別床面積"
        Me.Label_用途別床面積.Size = New System.Drawing.Size(626, 25)
        Me.Label_用途別床面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_用途別床面積.TabIndex = 1
        Me.Label_用途別床面積.Text = "　7．用途別床面積"
        Me.Label_用途別床面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView_用途別床面積
        '
        Me.DataGridView_用途別床面積.AllowUserToAddRows = False
        Me.DataGridView_用途別床面積.AllowUserToDeleteRows = False
        Me.DataGridView_用途別床面積.AllowUserToResizeRows = False
        Me.DataGridView_用途別床面積.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_用途別床面積.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_番号, Me.Column_区分選択, Me.Column_用途の区分, Me.Column_用途の名称, Me.Column_床面積})
        Me.DataGridView_用途別床面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_用途別床面積.Location = New System.Drawing.Point(3, 270)
        Me.DataGridView_用途別床面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.DataGridView_用途別床面積.MultiSelect = False
        Me.DataGridView_用途別床面積.Name = "DataGridView_用途別床面積"
        Me.DataGridView_用途別床面積.RowHeadersVisible = False
        Me.DataGridView_用途別床面積.RowTemplate.Height = 21
        Me.DataGridView_用途別床面積.Size = New System.Drawing.Size(623, 250)
        Me.DataGridView_用途別床面積.TabIndex = 2
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_その他必要な事項.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_その他必要な事項.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_その他必要な事項.ForeColor = System.Drawing.Color.White
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(0, 530)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(626, 25)
        Me.Label_その他必要な事項.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_その他必要な事項.TabIndex = 3
        Me.Label_その他必要な事項.Text = "　8．その他必要な事項"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他必要な事項.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他必要な事項.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他必要な事項.Location = New System.Drawing.Point(3, 565)
        Me.TextBox_その他必要な事項.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TextBox_その他必要な事項.MaxLength = 0
        Me.TextBox_その他必要な事項.Multiline = True
        Me.TextBox_その他必要な事項.MultiTextWidthB = 100
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Size = New System.Drawing.Size(610, 45)
        Me.TextBox_その他必要な事項.TabIndex = 3
        '
        'Label_その他必要な事項_説明
        '
        Me.Label_その他必要な事項_説明.AutoSize = True
        Me.Label_その他必要な事項_説明.Location = New System.Drawing.Point(3, 613)
        Me.Label_その他必要な事項_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_その他必要な事項_説明.Name = "Label_その他必要な事項_説明"
        Me.Label_その他必要な事項_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_その他必要な事項_説明.TabIndex = 0
        Me.Label_その他必要な事項_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(0, 635)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(626, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 5
        Me.Label_備考.Text = "　9．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(3, 670)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TextBox_備考.MaxLength = 0
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(610, 45)
        Me.TextBox_備考.TabIndex = 4
        '
        'Label_備考_説明
        '
        Me.Label_備考_説明.AutoSize = True
        Me.Label_備考_説明.Location = New System.Drawing.Point(3, 718)
        Me.Label_備考_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考_説明.Name = "Label_備考_説明"
        Me.Label_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_備考_説明.TabIndex = 0
        Me.Label_備考_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(0, 740)
        Me.Label_変更概要.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_変更概要.Name = "Label_変更概要"
        Me.Label_変更概要.Size = New System.Drawing.Size(626, 25)
        Me.Label_変更概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_変更概要.TabIndex = 7
        Me.Label_変更概要.Text = "　計画変更の概要"
        Me.Label_変更概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更概要
        '
        Me.TextBox_変更概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更概要.Location = New System.Drawing.Point(3, 775)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TextBox_変更概要.MaxLength = 0
        Me.TextBox_変更概要.Multiline = True
        Me.TextBox_変更概要.MultiTextWidthB = 100
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(610, 45)
        Me.TextBox_変更概要.TabIndex = 4
        '
        'Label_変更概要_説明
        '
        Me.Label_変更概要_説明.AutoSize = True
        Me.Label_変更概要_説明.Location = New System.Drawing.Point(3, 823)
        Me.Label_変更概要_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_変更概要_説明.Name = "Label_変更概要_説明"
        Me.Label_変更概要_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更概要_説明.TabIndex = 0
        Me.Label_変更概要_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Panel_BOTTOM
        '
        Me.Panel_BOTTOM.Controls.Add(Me.Button_閉じる)
        Me.Panel_BOTTOM.Controls.Add(Me.Button_適用)
        Me.Panel_BOTTOM.Location = New System.Drawing.Point(3, 848)
        Me.Panel_BOTTOM.Margin = New System.Windows.Forms.Padding(3, 3, 3, 20)
        Me.Panel_BOTTOM.Name = "Panel_BOTTOM"
        Me.Panel_BOTTOM.Size = New System.Drawing.Size(623, 26)
        Me.Panel_BOTTOM.TabIndex = 5
        '
        'Button_閉じる
        '
        Me.Button_閉じる.Location = New System.Drawing.Point(533, 0)
        Me.Button_閉じる.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_閉じる.Name = "Button_閉じる"
        Me.Button_閉じる.Size = New System.Drawing.Size(90, 23)
        Me.Button_閉じる.TabIndex = 1
        Me.Button_閉じる.Text = "閉じる"
        Me.Button_閉じる.UseVisualStyleBackColor = True
        '
        'Button_適用
        '
        Me.Button_適用.Location = New System.Drawing.Point(418, 0)
        Me.Button_適用.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_適用.Name = "Button_適用"
        Me.Button_適用.Size = New System.Drawing.Size(90, 23)
        Me.Button_適用.TabIndex = 0
        Me.Button_適用.Text = "適用"
        Me.Button_適用.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_工事施工者
        '
        Me.TableLayoutPanel_工事施工者.AutoSize = True
        Me.TableLayoutPanel_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事施工者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel_工事施工者.ColumnCount = 1
        Me.TableLayoutPanel_工事施工者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 706.0!))
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_営業所名, 0, 1)
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_都道府県, 0, 3)
        Me.TableLayoutPanel_工事施工者.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_工事施工者.Name = "TableLayoutPanel_工事施工者"
        Me.TableLayoutPanel_工事施工者.RowCount = 4
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_工事施工者.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel_工事施工者.TabIndex = 0
        '
        'Panel_営業所名
        '
        Me.Panel_営業所名.Controls.Add(Me.Label_営業所名_登録番号2)
        Me.Panel_営業所名.Controls.Add(Me.Label_営業所名_登録番号1)
        Me.Panel_営業所名.Controls.Add(Me.ComboBox_営業所名_建設業許可)
        Me.Panel_営業所名.Controls.Add(Me.Label_営業所名_建設業の許可)
        Me.Panel_営業所名.Controls.Add(Me.Label_営業所名)
        Me.Panel_営業所名.Controls.Add(Me.TextBox_営業所名_登録番号)
        Me.Panel_営業所名.Controls.Add(Me.TextBox_営業所名)
        Me.Panel_営業所名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_営業所名.Location = New System.Drawing.Point(1, 22)
        Me.Panel_営業所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_営業所名.Name = "Panel_営業所名"
        Me.Panel_営業所名.Size = New System.Drawing.Size(706, 20)
        Me.Panel_営業所名.TabIndex = 1
        '
        'Label_営業所名_登録番号2
        '
        Me.Label_営業所名_登録番号2.AutoSize = True
        Me.Label_営業所名_登録番号2.Location = New System.Drawing.Point(575, 28)
        Me.Label_営業所名_登録番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_営業所名_登録番号2.Name = "Label_営業所名_登録番号2"
        Me.Label_営業所名_登録番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_営業所名_登録番号2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_営業所名_登録番号2.TabIndex = 0
        Me.Label_営業所名_登録番号2.Text = "号"
        Me.Label_営業所名_登録番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_営業所名_登録番号1
        '
        Me.Label_営業所名_登録番号1.AutoSize = True
        Me.Label_営業所名_登録番号1.Location = New System.Drawing.Point(420, 28)
        Me.Label_営業所名_登録番号1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_営業所名_登録番号1.Name = "Label_営業所名_登録番号1"
        Me.Label_営業所名_登録番号1.Size = New System.Drawing.Size(17, 12)
        Me.Label_営業所名_登録番号1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_営業所名_登録番号1.TabIndex = 0
        Me.Label_営業所名_登録番号1.Text = "第"
        Me.Label_営業所名_登録番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_営業所名_建設業許可
        '
        Me.ComboBox_営業所名_建設業許可.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_営業所名_建設業許可.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_営業所名_建設業許可.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_営業所名_建設業許可.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_営業所名_建設業許可.FormattingEnabled = True
        Me.ComboBox_営業所名_建設業許可.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_営業所名_建設業許可.Location = New System.Drawing.Point(285, 25)
        Me.ComboBox_営業所名_建設業許可.Name = "ComboBox_営業所名_建設業許可"
        Me.ComboBox_営業所名_建設業許可.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox_営業所名_建設業許可.TabIndex = 0
        '
        'Label_営業所名_建設業の許可
        '
        Me.Label_営業所名_建設業の許可.AutoSize = True
        Me.Label_営業所名_建設業の許可.Location = New System.Drawing.Point(207, 28)
        Me.Label_営業所名_建設業の許可.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_営業所名_建設業の許可.Name = "Label_営業所名_建設業の許可"
        Me.Label_営業所名_建設業の許可.Size = New System.Drawing.Size(75, 12)
        Me.Label_営業所名_建設業の許可.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_営業所名_建設業の許可.TabIndex = 0
        Me.Label_営業所名_建設業の許可.Text = "建設業の許可"
        Me.Label_営業所名_建設業の許可.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_営業所名
        '
        Me.Label_営業所名.AutoSize = True
        Me.Label_営業所名.Location = New System.Drawing.Point(1, 6)
        Me.Label_営業所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_営業所名.Name = "Label_営業所名"
        Me.Label_営業所名.Size = New System.Drawing.Size(68, 12)
        Me.Label_営業所名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_営業所名.TabIndex = 0
        Me.Label_営業所名.Text = "ﾛ．営業所名"
        Me.Label_営業所名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_営業所名_登録番号
        '
        Me.TextBox_営業所名_登録番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_営業所名_登録番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_営業所名_登録番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_営業所名_登録番号.Location = New System.Drawing.Point(440, 25)
        Me.TextBox_営業所名_登録番号.MaxLength = 20
        Me.TextBox_営業所名_登録番号.MultiTextWidthB = 0
        Me.TextBox_営業所名_登録番号.Name = "TextBox_営業所名_登録番号"
        Me.TextBox_営業所名_登録番号.Size = New System.Drawing.Size(132, 19)
        Me.TextBox_営業所名_登録番号.TabIndex = 1
        '
        'TextBox_営業所名
        '
        Me.TextBox_営業所名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_営業所名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_営業所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_営業所名.Location = New System.Drawing.Point(206, 49)
        Me.TextBox_営業所名.MaxLength = 100
        Me.TextBox_営業所名.MultiTextWidthB = 0
        Me.TextBox_営業所名.Name = "TextBox_営業所名"
        Me.TextBox_営業所名.Size = New System.Drawing.Size(496, 19)
        Me.TextBox_営業所名.TabIndex = 2
        '
        'Panel_都道府県
        '
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.ComboBox_所在地_都道府県)
        Me.Panel_都道府県.Controls.Add(Me.Label_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.Label_所在地)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_番地)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_所在地_区町村)
        Me.Panel_都道府県.Controls.Add(Me.Label_番地)
        Me.Panel_都道府県.Controls.Add(Me.Label_区町村)
        Me.Panel_都道府県.Controls.Add(Me.Label_都道府県)
        Me.Panel_都道府県.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_都道府県.Location = New System.Drawing.Point(1, 64)
        Me.Panel_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_都道府県.Name = "Panel_都道府県"
        Me.Panel_都道府県.Size = New System.Drawing.Size(706, 35)
        Me.Panel_都道府県.TabIndex = 3
        '
        'TextBox_所在地_市区郡
        '
        Me.TextBox_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_市区郡.Location = New System.Drawing.Point(383, 25)
        Me.TextBox_所在地_市区郡.MaxLength = 16
        Me.TextBox_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_所在地_市区郡.Name = "TextBox_所在地_市区郡"
        Me.TextBox_所在地_市区郡.Size = New System.Drawing.Size(319, 19)
        Me.TextBox_所在地_市区郡.TabIndex = 1
        '
        'ComboBox_所在地_都道府県
        '
        Me.ComboBox_所在地_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_所在地_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_所在地_都道府県.Location = New System.Drawing.Point(206, 25)
        Me.ComboBox_所在地_都道府県.Name = "ComboBox_所在地_都道府県"
        Me.ComboBox_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_所在地_都道府県.TabIndex = 0
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(328, 28)
        Me.Label_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_市区郡.Name = "Label_市区郡"
        Me.Label_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_市区郡.TabIndex = 0
        Me.Label_市区郡.Text = "市区郡"
        Me.Label_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_所在地
        '
        Me.Label_所在地.AutoSize = True
        Me.Label_所在地.Location = New System.Drawing.Point(1, 6)
        Me.Label_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_所在地.Name = "Label_所在地"
        Me.Label_所在地.Size = New System.Drawing.Size(56, 12)
        Me.Label_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_所在地.TabIndex = 0
        Me.Label_所在地.Text = "ﾆ．所在地"
        Me.Label_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_所在地_番地
        '
        Me.TextBox_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_番地.Location = New System.Drawing.Point(206, 75)
        Me.TextBox_所在地_番地.MaxLength = 100
        Me.TextBox_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_所在地_番地.Name = "TextBox_所在地_番地"
        Me.TextBox_所在地_番地.Size = New System.Drawing.Size(496, 19)
        Me.TextBox_所在地_番地.TabIndex = 3
        '
        'TextBox_所在地_区町村
        '
        Me.TextBox_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_区町村.Location = New System.Drawing.Point(206, 50)
        Me.TextBox_所在地_区町村.MaxLength = 40
        Me.TextBox_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_所在地_区町村.Name = "TextBox_所在地_区町村"
        Me.TextBox_所在地_区町村.Size = New System.Drawing.Size(496, 19)
        Me.TextBox_所在地_区町村.TabIndex = 2
        '
        'Label_番地
        '
        Me.Label_番地.AutoSize = True
        Me.Label_番地.Location = New System.Drawing.Point(40, 78)
        Me.Label_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番地.Name = "Label_番地"
        Me.Label_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番地.TabIndex = 0
        Me.Label_番地.Text = "番地"
        Me.Label_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_区町村
        '
        Me.Label_区町村.AutoSize = True
        Me.Label_区町村.Location = New System.Drawing.Point(40, 53)
        Me.Label_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_区町村.Name = "Label_区町村"
        Me.Label_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_区町村.TabIndex = 0
        Me.Label_区町村.Text = "区町村"
        Me.Label_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_都道府県
        '
        Me.Label_都道府県.AutoSize = True
        Me.Label_都道府県.Location = New System.Drawing.Point(40, 28)
        Me.Label_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都道府県.Name = "Label_都道府県"
        Me.Label_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_都道府県.TabIndex = 0
        Me.Label_都道府県.Text = "都道府県"
        Me.Label_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_電話番号
        '
        Me.Panel_電話番号.Controls.Add(Me.Label_TelCaution)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号)
        Me.Panel_電話番号.Controls.Add(Me.TextBox_電話番号)
        Me.Panel_電話番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_電話番号.Location = New System.Drawing.Point(1, 224)
        Me.Panel_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_電話番号.Name = "Panel_電話番号"
        Me.Panel_電話番号.Size = New System.Drawing.Size(706, 48)
        Me.Panel_電話番号.TabIndex = 4
        '
        'Label_TelCaution
        '
        Me.Label_TelCaution.AutoSize = True
        Me.Label_TelCaution.Location = New System.Drawing.Point(204, 28)
        Me.Label_TelCaution.Name = "Label_TelCaution"
        Me.Label_TelCaution.Size = New System.Drawing.Size(187, 12)
        Me.Label_TelCaution.TabIndex = 5
        Me.Label_TelCaution.Text = "※ XX-XXXX-XXXX と入力して下さい"
        '
        'Label_電話番号
        '
        Me.Label_電話番号.AutoSize = True
        Me.Label_電話番号.Location = New System.Drawing.Point(1, 6)
        Me.Label_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_電話番号.Name = "Label_電話番号"
        Me.Label_電話番号.Size = New System.Drawing.Size(69, 12)
        Me.Label_電話番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_電話番号.TabIndex = 0
        Me.Label_電話番号.Text = "ﾎ．電話番号"
        Me.Label_電話番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_電話番号.Location = New System.Drawing.Point(206, 3)
        Me.TextBox_電話番号.MaxLength = 20
        Me.TextBox_電話番号.MultiTextWidthB = 0
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_電話番号.TabIndex = 4
        Me.TextBox_電話番号.Tag = ""
        '
        'Column_番号
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_番号.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_番号.HeaderText = ""
        Me.Column_番号.MaxInputLength = 1
        Me.Column_番号.Name = "Column_番号"
        Me.Column_番号.ReadOnly = True
        Me.Column_番号.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_番号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_番号.Width = 20
        '
        'Column_区分選択
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column_区分選択.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_区分選択.HeaderText = ""
        Me.Column_区分選択.Name = "Column_区分選択"
        Me.Column_区分選択.Text = "区分選択"
        Me.Column_区分選択.UseColumnTextForButtonValue = True
        Me.Column_区分選択.Width = 70
        '
        'Column_用途の区分
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_用途の区分.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_用途の区分.HeaderText = "用途の区分"
        Me.Column_用途の区分.Name = "Column_用途の区分"
        Me.Column_用途の区分.ReadOnly = True
        Me.Column_用途の区分.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_用途の区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column_用途の名称
        '
        Me.Column_用途の名称.HeaderText = "具体的な用途の名称"
        Me.Column_用途の名称.MaxInputLength = 100
        Me.Column_用途の名称.Name = "Column_用途の名称"
        Me.Column_用途の名称.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_用途の名称.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_用途の名称.Width = 330
        '
        'Column_床面積
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "0.00""㎡"""
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column_床面積.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_床面積.HeaderText = "床面積"
        Me.Column_床面積.MaxInputLength = 12
        Me.Column_床面積.Name = "Column_床面積"
        Me.Column_床面積.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_床面積.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '入力フォーム_階概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_階概要)
        Me.Name = "入力フォーム_階概要"
        Me.Size = New System.Drawing.Size(629, 894)
        Me.FlowLayoutPanel_階概要.ResumeLayout(False)
        Me.FlowLayoutPanel_階概要.PerformLayout()
        Me.Panel_用途.ResumeLayout(False)
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_柱の小径.ResumeLayout(False)
        Me.Panel_柱の小径.PerformLayout()
        Me.Panel_階の高さ.ResumeLayout(False)
        Me.Panel_階の高さ.PerformLayout()
        Me.Panel_横架材間の垂直距離.ResumeLayout(False)
        Me.Panel_横架材間の垂直距離.PerformLayout()
        Me.Panel_階.ResumeLayout(False)
        Me.Panel_階.PerformLayout()
        Me.TableLayoutPanel_天井.ResumeLayout(False)
        Me.TableLayoutPanel_天井.PerformLayout()
        Me.Panel_居室の天井の高さ.ResumeLayout(False)
        Me.Panel_居室の天井の高さ.PerformLayout()
        Me.Panel_前回の中間検査申請書から反映.ResumeLayout(False)
        Me.Panel_前回の中間検査申請書から反映.PerformLayout()
        CType(Me.DataGridView_用途別床面積, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BOTTOM.ResumeLayout(False)
        Me.TableLayoutPanel_工事施工者.ResumeLayout(False)
        Me.Panel_営業所名.ResumeLayout(False)
        Me.Panel_営業所名.PerformLayout()
        Me.Panel_都道府県.ResumeLayout(False)
        Me.Panel_都道府県.PerformLayout()
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FlowLayoutPanel_階概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_番号_表示 As CALMETRO.NormalLabel
    Friend WithEvents Panel_居室の天井の高さ As System.Windows.Forms.Panel
    Friend WithEvents TextBox_居室の天井の高さ As CALMETRO.NumberTextBox
    Friend WithEvents Label_居室の天井の高さ_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_階の高さ As System.Windows.Forms.Panel
    Friend WithEvents TextBox_階の高さ As CALMETRO.NumberTextBox
    Friend WithEvents Label_階の高さ_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_横架材間の垂直距離 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_横架材間の垂直距離 As CALMETRO.NumberTextBox
    Friend WithEvents Label_横架材間の垂直距離_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_柱の小径 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_柱の小径 As CALMETRO.NumberTextBox
    Friend WithEvents Label_柱の小径_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_階 As System.Windows.Forms.Panel
    Friend WithEvents Label_階_表示 As CALMETRO.NormalLabel
    Friend WithEvents Label_階_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_用途別床面積 As CALMETRO.NormalLabel
    Friend WithEvents DataGridView_用途別床面積 As CALMETRO.NormalDataGridView
    Friend WithEvents Label_その他必要な事項 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_その他必要な事項 As CALMETRO.NormalTextBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_変更概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_変更概要 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_BOTTOM As System.Windows.Forms.Panel
    Friend WithEvents Button_閉じる As CALMETRO.NormalButton
    Friend WithEvents Button_適用 As CALMETRO.NormalButton
    Friend WithEvents Button_階コピー As CALMETRO.NormalButton
    Friend WithEvents Panel_用途 As System.Windows.Forms.Panel
    Private WithEvents Label_階 As CALMETRO.NormalLabel
    Private WithEvents Label_柱の小径 As CALMETRO.NormalLabel
    Private WithEvents Label_横架材間の垂直距離 As CALMETRO.NormalLabel
    Private WithEvents Label_階の高さ As CALMETRO.NormalLabel
    Private WithEvents Label_天井 As CALMETRO.NormalLabel
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_前回の中間検査申請書から反映 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_建築基準法施工令第39条代3項に規定する特定天井_有 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_建築基準法施工令第39条代3項に規定する特定天井_無 As CALMETRO.NormalRadioButton
    Friend WithEvents TableLayoutPanel_天井 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_工事施工者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_営業所名 As System.Windows.Forms.Panel
    Friend WithEvents Label_営業所名_登録番号2 As CALMETRO.NormalLabel
    Friend WithEvents Label_営業所名_登録番号1 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_営業所名_建設業許可 As CALMETRO.NormalComboBox
    Friend WithEvents Label_営業所名_建設業の許可 As CALMETRO.NormalLabel
    Friend WithEvents Label_営業所名 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_営業所名_登録番号 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_営業所名 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_所在地_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_所在地_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents Label_所在地 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_所在地_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_所在地_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents Label_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_TelCaution As System.Windows.Forms.Label
    Friend WithEvents Label_電話番号 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_電話番号 As CALMETRO.TelNumberTextBox
    Friend WithEvents Label_居室の天井の高さ As CALMETRO.NormalLabel
    Friend WithEvents Label_建築基準法施工令第39条代3項に規定する特定天井 As CALMETRO.NormalLabel
    Friend WithEvents Label_その他必要な事項_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_変更概要_説明 As System.Windows.Forms.Label
    Friend WithEvents Column_番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_区分選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend Column_用途の区分 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend Column_用途の名称 As CALMETRO.NormalDataGridView.CustomTextBoxColumnHiragana
    Friend Column_床面積 As CALMETRO.NormalDataGridView.CustomTextBoxColumnDisable

End Class
