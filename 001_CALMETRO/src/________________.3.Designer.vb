<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_建築物独立部分概要
    Inherits 入力フォーム_建築物独立部分概要_Base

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
        Me.FlowLayoutPanel_棟概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel_番号 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_番号 = New CALMETRO.NormalLabel()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.Label_番号_表示 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_延べ面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_延べ面積 = New System.Windows.Forms.Panel()
        Me.TextBox_延べ面積 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_単位 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築物の高さ等 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の高さ等_階数 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の高さ等_階数_地下 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地下_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_階数_地上 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地上_単位 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数_地上 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数_地下 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_最高の高さ = New System.Windows.Forms.Panel()
        Me.Label_建築物の高さ等_最高の高さ = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_最高の高さ = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_最高の高さ_単位 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_最高の軒の高さ = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の高さ等_最高の軒の高さ = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_最高の軒の高さ_単位 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_最高の軒の高さ = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_構造_一部 = New System.Windows.Forms.Panel()
        Me.Label_建築物の高さ等_構造_一部 = New CALMETRO.NormalLabel()
        Me.ComboBox_建築物の高さ等_構造_一部 = New CALMETRO.NormalComboBox()
        Me.Label_建築物の高さ等_構造 = New CALMETRO.NormalLabel()
        Me.ComboBox_建築物の高さ等_構造 = New CALMETRO.NormalComboBox()
        Me.Label_特定構造計算基準又は特定増改築構造基準の別 = New CALMETRO.NormalLabel()
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別 = New System.Windows.Forms.Panel()
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意 = New CALMETRO.NormalLabel()
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準 = New CALMETRO.NormalRadioButton()
        Me.Label_構造計算の区分 = New CALMETRO.NormalLabel()
        Me.Panel_構造計算の区分 = New System.Windows.Forms.Panel()
        Me.Label_構造計算の区分_DELキー注意 = New CALMETRO.NormalLabel()
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 = New CALMETRO.NormalRadioButton()
        Me.Label_構造計算に用いたプログラム = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_構造計算に用いたプログラム = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_確認の特例の適用の有無 = New System.Windows.Forms.Panel()
        Me.Label_構造計算に用いたプログラム_名称 = New CALMETRO.NormalLabel()
        Me.TextBox_構造計算に用いたプログラム_名称 = New CALMETRO.NormalTextBox()
        Me.Panel_確認の特例_建築物の区分 = New System.Windows.Forms.Panel()
        Me.Label_構造計算に用いたプログラム_DELキー注意 = New CALMETRO.NormalLabel()
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム = New CALMETRO.NormalRadioButton()
        Me.Label_構造計算に用いたプログラム_大臣認定番号 = New System.Windows.Forms.Label()
        Me.Label_確認の特例_建築物の区分 = New CALMETRO.NormalLabel()
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号 = New CALMETRO.NormalTextBox()
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム = New CALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分 = New CALMETRO.NormalLabel()
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分 = New CALMETRO.NormalComboBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.Label_備考_説明 = New System.Windows.Forms.Label()
        Me.Label_変更概要_説明 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel_棟概要.SuspendLayout
        Me.TableLayoutPanel_番号.SuspendLayout
        Me.Panel_番号.SuspendLayout
        Me.TableLayoutPanel_延べ面積.SuspendLayout
        Me.Panel_延べ面積.SuspendLayout
        Me.TableLayoutPanel_建築物の高さ等.SuspendLayout
        Me.Panel_建築物の高さ等_階数.SuspendLayout
        Me.Panel_建築物の高さ等_最高の高さ.SuspendLayout
        Me.Panel_建築物の高さ等_最高の軒の高さ.SuspendLayout
        Me.Panel_建築物の高さ等_構造_一部.SuspendLayout
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.SuspendLayout
        Me.Panel_構造計算の区分.SuspendLayout
        Me.TableLayoutPanel_構造計算に用いたプログラム.SuspendLayout
        Me.Panel_確認の特例の適用の有無.SuspendLayout
        Me.Panel_確認の特例_建築物の区分.SuspendLayout
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.SuspendLayout
        Me.SuspendLayout
        '
        'FlowLayoutPanel_棟概要
        '
        Me.FlowLayoutPanel_棟概要.AutoSize = true
        Me.FlowLayoutPanel_棟概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TableLayoutPanel_番号)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TableLayoutPanel_延べ面積)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_建築物の高さ等)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TableLayoutPanel_建築物の高さ等)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_特定構造計算基準又は特定増改築構造基準の別)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Panel_特定構造計算基準又は特定増改築構造基準の別)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_構造計算の区分)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Panel_構造計算の区分)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_構造計算に用いたプログラム)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TableLayoutPanel_構造計算に用いたプログラム)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_備考_説明)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_変更概要)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.TextBox_変更概要)
        Me.FlowLayoutPanel_棟概要.Controls.Add(Me.Label_変更概要_説明)
        Me.FlowLayoutPanel_棟概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_棟概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_棟概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_棟概要.Name = "FlowLayoutPanel_棟概要"
        Me.FlowLayoutPanel_棟概要.Size = New System.Drawing.Size(641, 923)
        Me.FlowLayoutPanel_棟概要.TabIndex = 1
        Me.FlowLayoutPanel_棟概要.WrapContents = false
        '
        'TableLayoutPanel_番号
        '
        Me.TableLayoutPanel_番号.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_番号.ColumnCount = 2
        Me.TableLayoutPanel_番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150!))
        Me.TableLayoutPanel_番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 560!))
        Me.TableLayoutPanel_番号.Controls.Add(Me.Label_番号, 0, 0)
        Me.TableLayoutPanel_番号.Controls.Add(Me.Panel_番号, 1, 0)
        Me.TableLayoutPanel_番号.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_番号.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.TableLayoutPanel_番号.Name = "TableLayoutPanel_番号"
        Me.TableLayoutPanel_番号.RowCount = 1
        Me.TableLayoutPanel_番号.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80!))
        Me.TableLayoutPanel_番号.Size = New System.Drawing.Size(291, 26)
        Me.TableLayoutPanel_番号.TabIndex = 1
        '
        'Label_番号
        '
        Me.Label_番号.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_番号.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_番号.ForeColor = System.Drawing.Color.White
        Me.Label_番号.Location = New System.Drawing.Point(1, 1)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(150, 24)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_番号.TabIndex = 52
        Me.Label_番号.Text = "　1．番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_番号
        '
        Me.Panel_番号.Controls.Add(Me.Label_番号_表示)
        Me.Panel_番号.Location = New System.Drawing.Point(152, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(136, 24)
        Me.Panel_番号.TabIndex = 0
        '
        'Label_番号_表示
        '
        Me.Label_番号_表示.AutoSize = true
        Me.Label_番号_表示.Location = New System.Drawing.Point(10, 6)
        Me.Label_番号_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_表示.Name = "Label_番号_表示"
        Me.Label_番号_表示.Size = New System.Drawing.Size(11, 12)
        Me.Label_番号_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号_表示.TabIndex = 42
        Me.Label_番号_表示.Text = "1"
        Me.Label_番号_表示.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel_延べ面積
        '
        Me.TableLayoutPanel_延べ面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_延べ面積.ColumnCount = 2
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150!))
        Me.TableLayoutPanel_延べ面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 510!))
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Panel_延べ面積, 0, 0)
        Me.TableLayoutPanel_延べ面積.Controls.Add(Me.Label_延べ面積, 0, 0)
        Me.TableLayoutPanel_延べ面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_延べ面積.Location = New System.Drawing.Point(0, 36)
        Me.TableLayoutPanel_延べ面積.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.TableLayoutPanel_延べ面積.Name = "TableLayoutPanel_延べ面積"
        Me.TableLayoutPanel_延べ面積.RowCount = 1
        Me.TableLayoutPanel_延べ面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 289!))
        Me.TableLayoutPanel_延べ面積.Size = New System.Drawing.Size(638, 26)
        Me.TableLayoutPanel_延べ面積.TabIndex = 2
        '
        'Panel_延べ面積
        '
        Me.Panel_延べ面積.Controls.Add(Me.TextBox_延べ面積)
        Me.Panel_延べ面積.Controls.Add(Me.Label_延べ面積_単位)
        Me.Panel_延べ面積.Location = New System.Drawing.Point(152, 1)
        Me.Panel_延べ面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積.Name = "Panel_延べ面積"
        Me.Panel_延べ面積.Size = New System.Drawing.Size(139, 24)
        Me.Panel_延べ面積.TabIndex = 0
        '
        'TextBox_延べ面積
        '
        Me.TextBox_延べ面積.DecimalDigit = 2
        Me.TextBox_延べ面積.DecimalValue = Nothing
        Me.TextBox_延べ面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_延べ面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積.IntegerValue = Nothing
        Me.TextBox_延べ面積.Location = New System.Drawing.Point(2, 3)
        Me.TextBox_延べ面積.MaxLength = 13
        Me.TextBox_延べ面積.MinusPermit = true
        Me.TextBox_延べ面積.MultiTextWidthB = 0
        Me.TextBox_延べ面積.Name = "TextBox_延べ面積"
        Me.TextBox_延べ面積.Size = New System.Drawing.Size(101, 19)
        Me.TextBox_延べ面積.TabIndex = 0
        Me.TextBox_延べ面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積.TrimDecimalEndZero = false
        '
        'Label_延べ面積_単位
        '
        Me.Label_延べ面積_単位.AutoSize = true
        Me.Label_延べ面積_単位.Location = New System.Drawing.Point(107, 6)
        Me.Label_延べ面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積_単位.Name = "Label_延べ面積_単位"
        Me.Label_延べ面積_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積_単位.TabIndex = 15
        Me.Label_延べ面積_単位.Text = "㎡"
        Me.Label_延べ面積_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積
        '
        Me.Label_延べ面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_延べ面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_延べ面積.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_延べ面積.ForeColor = System.Drawing.Color.White
        Me.Label_延べ面積.Location = New System.Drawing.Point(1, 1)
        Me.Label_延べ面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積.Name = "Label_延べ面積"
        Me.Label_延べ面積.Size = New System.Drawing.Size(150, 24)
        Me.Label_延べ面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_延べ面積.TabIndex = 68
        Me.Label_延べ面積.Text = "　2．延べ面積"
        Me.Label_延べ面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等
        '
        Me.Label_建築物の高さ等.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築物の高さ等.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築物の高さ等.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_建築物の高さ等.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の高さ等.Location = New System.Drawing.Point(0, 72)
        Me.Label_建築物の高さ等.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_建築物の高さ等.Name = "Label_建築物の高さ等"
        Me.Label_建築物の高さ等.Size = New System.Drawing.Size(638, 25)
        Me.Label_建築物の高さ等.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の高さ等.TabIndex = 58
        Me.Label_建築物の高さ等.Text = "　3．建築物の高さ等"
        Me.Label_建築物の高さ等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築物の高さ等
        '
        Me.TableLayoutPanel_建築物の高さ等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築物の高さ等.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築物の高さ等.ColumnCount = 4
        Me.TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
        Me.TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80!))
        Me.TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel_建築物の高さ等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel_建築物の高さ等.Controls.Add(Me.Panel_建築物の高さ等_階数, 0, 2)
        Me.TableLayoutPanel_建築物の高さ等.Controls.Add(Me.Panel_建築物の高さ等_最高の高さ, 0, 0)
        Me.TableLayoutPanel_建築物の高さ等.Controls.Add(Me.Panel_建築物の高さ等_最高の軒の高さ, 0, 1)
        Me.TableLayoutPanel_建築物の高さ等.Controls.Add(Me.Panel_建築物の高さ等_構造_一部, 0, 3)
        Me.TableLayoutPanel_建築物の高さ等.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_建築物の高さ等.Location = New System.Drawing.Point(6, 107)
        Me.TableLayoutPanel_建築物の高さ等.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_建築物の高さ等.Name = "TableLayoutPanel_建築物の高さ等"
        Me.TableLayoutPanel_建築物の高さ等.RowCount = 4
        Me.TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24!))
        Me.TableLayoutPanel_建築物の高さ等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.TableLayoutPanel_建築物の高さ等.Size = New System.Drawing.Size(632, 102)
        Me.TableLayoutPanel_建築物の高さ等.TabIndex = 3
        '
        'Panel_建築物の高さ等_階数
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_階数, 4)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.TextBox_建築物の高さ等_階数_地下)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.Label_建築物の高さ等_階数_地下_単位)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.TextBox_建築物の高さ等_階数_地上)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.Label_建築物の高さ等_階数_地上_単位)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.Label_建築物の高さ等_階数)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.Label_建築物の高さ等_階数_地上)
        Me.Panel_建築物の高さ等_階数.Controls.Add(Me.Label_建築物の高さ等_階数_地下)
        Me.Panel_建築物の高さ等_階数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_階数.Location = New System.Drawing.Point(1, 51)
        Me.Panel_建築物の高さ等_階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_階数.Name = "Panel_建築物の高さ等_階数"
        Me.Panel_建築物の高さ等_階数.Size = New System.Drawing.Size(630, 24)
        Me.Panel_建築物の高さ等_階数.TabIndex = 2
        '
        'TextBox_建築物の高さ等_階数_地下
        '
        Me.TextBox_建築物の高さ等_階数_地下.DecimalDigit = 0
        Me.TextBox_建築物の高さ等_階数_地下.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地下.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_階数_地下.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_建築物の高さ等_階数_地下.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_階数_地下.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地下.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地下.Location = New System.Drawing.Point(420, 3)
        Me.TextBox_建築物の高さ等_階数_地下.MaxLength = 2
        Me.TextBox_建築物の高さ等_階数_地下.MinusPermit = true
        Me.TextBox_建築物の高さ等_階数_地下.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地下.Name = "TextBox_建築物の高さ等_階数_地下"
        Me.TextBox_建築物の高さ等_階数_地下.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地下.TabIndex = 1
        Me.TextBox_建築物の高さ等_階数_地下.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地下.TrimDecimalEndZero = false
        '
        'Label_建築物の高さ等_階数_地下_単位
        '
        Me.Label_建築物の高さ等_階数_地下_単位.AutoSize = true
        Me.Label_建築物の高さ等_階数_地下_単位.Location = New System.Drawing.Point(524, 6)
        Me.Label_建築物の高さ等_階数_地下_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地下_単位.Name = "Label_建築物の高さ等_階数_地下_単位"
        Me.Label_建築物の高さ等_階数_地下_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地下_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地下_単位.TabIndex = 8
        Me.Label_建築物の高さ等_階数_地下_単位.Text = "階"
        Me.Label_建築物の高さ等_階数_地下_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_階数_地上
        '
        Me.TextBox_建築物の高さ等_階数_地上.DecimalDigit = 0
        Me.TextBox_建築物の高さ等_階数_地上.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_階数_地上.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_建築物の高さ等_階数_地上.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_階数_地上.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_階数_地上.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_階数_地上.Location = New System.Drawing.Point(146, 3)
        Me.TextBox_建築物の高さ等_階数_地上.MaxLength = 3
        Me.TextBox_建築物の高さ等_階数_地上.MinusPermit = true
        Me.TextBox_建築物の高さ等_階数_地上.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_階数_地上.Name = "TextBox_建築物の高さ等_階数_地上"
        Me.TextBox_建築物の高さ等_階数_地上.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_階数_地上.TabIndex = 0
        Me.TextBox_建築物の高さ等_階数_地上.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_階数_地上.TrimDecimalEndZero = false
        '
        'Label_建築物の高さ等_階数_地上_単位
        '
        Me.Label_建築物の高さ等_階数_地上_単位.AutoSize = true
        Me.Label_建築物の高さ等_階数_地上_単位.Location = New System.Drawing.Point(249, 6)
        Me.Label_建築物の高さ等_階数_地上_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地上_単位.Name = "Label_建築物の高さ等_階数_地上_単位"
        Me.Label_建築物の高さ等_階数_地上_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の高さ等_階数_地上_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地上_単位.TabIndex = 3
        Me.Label_建築物の高さ等_階数_地上_単位.Text = "階"
        Me.Label_建築物の高さ等_階数_地上_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数
        '
        Me.Label_建築物の高さ等_階数.AutoSize = true
        Me.Label_建築物の高さ等_階数.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の高さ等_階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数.Name = "Label_建築物の高さ等_階数"
        Me.Label_建築物の高さ等_階数.Size = New System.Drawing.Size(49, 12)
        Me.Label_建築物の高さ等_階数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数.TabIndex = 0
        Me.Label_建築物の高さ等_階数.Text = " ﾊ．階数"
        Me.Label_建築物の高さ等_階数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数_地上
        '
        Me.Label_建築物の高さ等_階数_地上.AutoSize = true
        Me.Label_建築物の高さ等_階数_地上.Location = New System.Drawing.Point(99, 6)
        Me.Label_建築物の高さ等_階数_地上.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地上.Name = "Label_建築物の高さ等_階数_地上"
        Me.Label_建築物の高さ等_階数_地上.Size = New System.Drawing.Size(45, 12)
        Me.Label_建築物の高さ等_階数_地上.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地上.TabIndex = 1
        Me.Label_建築物の高さ等_階数_地上.Text = "　　地上"
        Me.Label_建築物の高さ等_階数_地上.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_階数_地下
        '
        Me.Label_建築物の高さ等_階数_地下.AutoSize = true
        Me.Label_建築物の高さ等_階数_地下.Location = New System.Drawing.Point(372, 6)
        Me.Label_建築物の高さ等_階数_地下.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_階数_地下.Name = "Label_建築物の高さ等_階数_地下"
        Me.Label_建築物の高さ等_階数_地下.Size = New System.Drawing.Size(45, 12)
        Me.Label_建築物の高さ等_階数_地下.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_階数_地下.TabIndex = 6
        Me.Label_建築物の高さ等_階数_地下.Text = "　　地下"
        Me.Label_建築物の高さ等_階数_地下.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_最高の高さ
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_最高の高さ, 4)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の高さ)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.TextBox_建築物の高さ等_最高の高さ)
        Me.Panel_建築物の高さ等_最高の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の高さ_単位)
        Me.Panel_建築物の高さ等_最高の高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_最高の高さ.Location = New System.Drawing.Point(1, 1)
        Me.Panel_建築物の高さ等_最高の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_最高の高さ.Name = "Panel_建築物の高さ等_最高の高さ"
        Me.Panel_建築物の高さ等_最高の高さ.Size = New System.Drawing.Size(630, 24)
        Me.Panel_建築物の高さ等_最高の高さ.TabIndex = 0
        Me.Panel_建築物の高さ等_最高の高さ.Tag = ""
        '
        'Label_建築物の高さ等_最高の高さ
        '
        Me.Label_建築物の高さ等_最高の高さ.AutoSize = true
        Me.Label_建築物の高さ等_最高の高さ.Location = New System.Drawing.Point(0, 5)
        Me.Label_建築物の高さ等_最高の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の高さ.Name = "Label_建築物の高さ等_最高の高さ"
        Me.Label_建築物の高さ等_最高の高さ.Size = New System.Drawing.Size(78, 12)
        Me.Label_建築物の高さ等_最高の高さ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の高さ.TabIndex = 4
        Me.Label_建築物の高さ等_最高の高さ.Text = " ｲ．最高の高さ"
        Me.Label_建築物の高さ等_最高の高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物の高さ等_最高の高さ
        '
        Me.TextBox_建築物の高さ等_最高の高さ.DecimalDigit = 3
        Me.TextBox_建築物の高さ等_最高の高さ.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_最高の高さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_建築物の高さ等_最高の高さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_最高の高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_最高の高さ.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_最高の高さ.Location = New System.Drawing.Point(146, 2)
        Me.TextBox_建築物の高さ等_最高の高さ.MaxLength = 13
        Me.TextBox_建築物の高さ等_最高の高さ.MinusPermit = true
        Me.TextBox_建築物の高さ等_最高の高さ.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_最高の高さ.Name = "TextBox_建築物の高さ等_最高の高さ"
        Me.TextBox_建築物の高さ等_最高の高さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_最高の高さ.TabIndex = 0
        Me.TextBox_建築物の高さ等_最高の高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_最高の高さ.TrimDecimalEndZero = false
        '
        'Label_建築物の高さ等_最高の高さ_単位
        '
        Me.Label_建築物の高さ等_最高の高さ_単位.AutoSize = true
        Me.Label_建築物の高さ等_最高の高さ_単位.Location = New System.Drawing.Point(249, 6)
        Me.Label_建築物の高さ等_最高の高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の高さ_単位.Name = "Label_建築物の高さ等_最高の高さ_単位"
        Me.Label_建築物の高さ等_最高の高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_建築物の高さ等_最高の高さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の高さ_単位.TabIndex = 3
        Me.Label_建築物の高さ等_最高の高さ_単位.Text = "ｍ"
        Me.Label_建築物の高さ等_最高の高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_最高の軒の高さ
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_最高の軒の高さ, 4)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Controls.Add(Me.TextBox_建築物の高さ等_最高の軒の高さ)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の軒の高さ_単位)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Controls.Add(Me.Label_建築物の高さ等_最高の軒の高さ)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_最高の軒の高さ.Location = New System.Drawing.Point(1, 26)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_最高の軒の高さ.Name = "Panel_建築物の高さ等_最高の軒の高さ"
        Me.Panel_建築物の高さ等_最高の軒の高さ.Size = New System.Drawing.Size(630, 24)
        Me.Panel_建築物の高さ等_最高の軒の高さ.TabIndex = 1
        '
        'TextBox_建築物の高さ等_最高の軒の高さ
        '
        Me.TextBox_建築物の高さ等_最高の軒の高さ.DecimalDigit = 3
        Me.TextBox_建築物の高さ等_最高の軒の高さ.DecimalValue = Nothing
        Me.TextBox_建築物の高さ等_最高の軒の高さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_建築物の高さ等_最高の軒の高さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の高さ等_最高の軒の高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の高さ等_最高の軒の高さ.IntegerValue = Nothing
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Location = New System.Drawing.Point(146, 3)
        Me.TextBox_建築物の高さ等_最高の軒の高さ.MaxLength = 13
        Me.TextBox_建築物の高さ等_最高の軒の高さ.MinusPermit = true
        Me.TextBox_建築物の高さ等_最高の軒の高さ.MultiTextWidthB = 0
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Name = "TextBox_建築物の高さ等_最高の軒の高さ"
        Me.TextBox_建築物の高さ等_最高の軒の高さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の高さ等_最高の軒の高さ.TabIndex = 0
        Me.TextBox_建築物の高さ等_最高の軒の高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の高さ等_最高の軒の高さ.TrimDecimalEndZero = false
        '
        'Label_建築物の高さ等_最高の軒の高さ_単位
        '
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.AutoSize = true
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Location = New System.Drawing.Point(249, 6)
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Name = "Label_建築物の高さ等_最高の軒の高さ_単位"
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.TabIndex = 1
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.Text = "ｍ"
        Me.Label_建築物の高さ等_最高の軒の高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の高さ等_最高の軒の高さ
        '
        Me.Label_建築物の高さ等_最高の軒の高さ.AutoSize = true
        Me.Label_建築物の高さ等_最高の軒の高さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の高さ等_最高の軒の高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_最高の軒の高さ.Name = "Label_建築物の高さ等_最高の軒の高さ"
        Me.Label_建築物の高さ等_最高の軒の高さ.Size = New System.Drawing.Size(100, 12)
        Me.Label_建築物の高さ等_最高の軒の高さ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_最高の軒の高さ.TabIndex = 3
        Me.Label_建築物の高さ等_最高の軒の高さ.Text = " ロ. 最高の軒の高さ"
        Me.Label_建築物の高さ等_最高の軒の高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の高さ等_構造_一部
        '
        Me.TableLayoutPanel_建築物の高さ等.SetColumnSpan(Me.Panel_建築物の高さ等_構造_一部, 4)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.Label_建築物の高さ等_構造_一部)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.ComboBox_建築物の高さ等_構造_一部)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.Label_建築物の高さ等_構造)
        Me.Panel_建築物の高さ等_構造_一部.Controls.Add(Me.ComboBox_建築物の高さ等_構造)
        Me.Panel_建築物の高さ等_構造_一部.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(1, 76)
        Me.Panel_建築物の高さ等_構造_一部.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の高さ等_構造_一部.Name = "Panel_建築物の高さ等_構造_一部"
        Me.Panel_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(630, 25)
        Me.Panel_建築物の高さ等_構造_一部.TabIndex = 3
        '
        'Label_建築物の高さ等_構造_一部
        '
        Me.Label_建築物の高さ等_構造_一部.AutoSize = true
        Me.Label_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(387, 6)
        Me.Label_建築物の高さ等_構造_一部.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_構造_一部.Name = "Label_建築物の高さ等_構造_一部"
        Me.Label_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の高さ等_構造_一部.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_構造_一部.TabIndex = 1
        Me.Label_建築物の高さ等_構造_一部.Text = "一部"
        Me.Label_建築物の高さ等_構造_一部.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築物の高さ等_構造_一部
        '
        Me.ComboBox_建築物の高さ等_構造_一部.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築物の高さ等_構造_一部.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築物の高さ等_構造_一部.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.ComboBox_建築物の高さ等_構造_一部.FormattingEnabled = true
        Me.ComboBox_建築物の高さ等_構造_一部.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_建築物の高さ等_構造_一部.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築物の高さ等_構造_一部.Location = New System.Drawing.Point(419, 2)
        Me.ComboBox_建築物の高さ等_構造_一部.MaxLength = 50
        Me.ComboBox_建築物の高さ等_構造_一部.Name = "ComboBox_建築物の高さ等_構造_一部"
        Me.ComboBox_建築物の高さ等_構造_一部.Size = New System.Drawing.Size(201, 20)
        Me.ComboBox_建築物の高さ等_構造_一部.TabIndex = 1
        '
        'Label_建築物の高さ等_構造
        '
        Me.Label_建築物の高さ等_構造.AutoSize = true
        Me.Label_建築物の高さ等_構造.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築物の高さ等_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の高さ等_構造.Name = "Label_建築物の高さ等_構造"
        Me.Label_建築物の高さ等_構造.Size = New System.Drawing.Size(48, 12)
        Me.Label_建築物の高さ等_構造.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の高さ等_構造.TabIndex = 7
        Me.Label_建築物の高さ等_構造.Text = " ﾆ．構造"
        Me.Label_建築物の高さ等_構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築物の高さ等_構造
        '
        Me.ComboBox_建築物の高さ等_構造.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築物の高さ等_構造.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築物の高さ等_構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.ComboBox_建築物の高さ等_構造.FormattingEnabled = true
        Me.ComboBox_建築物の高さ等_構造.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_建築物の高さ等_構造.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築物の高さ等_構造.Location = New System.Drawing.Point(146, 2)
        Me.ComboBox_建築物の高さ等_構造.MaxLength = 50
        Me.ComboBox_建築物の高さ等_構造.Name = "ComboBox_建築物の高さ等_構造"
        Me.ComboBox_建築物の高さ等_構造.Size = New System.Drawing.Size(228, 20)
        Me.ComboBox_建築物の高さ等_構造.TabIndex = 0
        '
        'Label_特定構造計算基準又は特定増改築構造基準の別
        '
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.ForeColor = System.Drawing.Color.White
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Location = New System.Drawing.Point(0, 219)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Name = "Label_特定構造計算基準又は特定増改築構造基準の別"
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Size = New System.Drawing.Size(638, 25)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.TabIndex = 82
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.Text = "　4．特定構造計算基準又は特定増改築構造計算基準の別"
        Me.Label_特定構造計算基準又は特定増改築構造基準の別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_特定構造計算基準又は特定増改築構造基準の別
        '
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Controls.Add(Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Controls.Add(Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Controls.Add(Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Location = New System.Drawing.Point(6, 254)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Name = "Panel_特定構造計算基準又は特定増改築構造基準の別"
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.Size = New System.Drawing.Size(621, 48)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.TabIndex = 4
        '
        'Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意
        '
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.AutoSize = true
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Location = New System.Drawing.Point(373, 29)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Name = "Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意"
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Size = New System.Drawing.Size(240, 12)
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.TabIndex = 5
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.Text = "※選択を解除する際はDeleteキーを押してください"
        Me.Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準
        '
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.AutoSize = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.CancelEnable = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Location = New System.Drawing.Point(7, 27)
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Name = "RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準"
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Size = New System.Drawing.Size(155, 16)
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.TabIndex = 1
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.TabStop = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.Text = "特定増改築構造計算基準"
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準.UseVisualStyleBackColor = true
        '
        'RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準
        '
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.AutoSize = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.CancelEnable = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Location = New System.Drawing.Point(7, 2)
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Name = "RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準"
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.TabIndex = 0
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.TabStop = true
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.Text = "特定構造計算基準"
        Me.RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準.UseVisualStyleBackColor = true
        '
        'Label_構造計算の区分
        '
        Me.Label_構造計算の区分.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_構造計算の区分.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_構造計算の区分.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_構造計算の区分.ForeColor = System.Drawing.Color.White
        Me.Label_構造計算の区分.Location = New System.Drawing.Point(0, 312)
        Me.Label_構造計算の区分.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_構造計算の区分.Name = "Label_構造計算の区分"
        Me.Label_構造計算の区分.Size = New System.Drawing.Size(638, 25)
        Me.Label_構造計算の区分.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_構造計算の区分.TabIndex = 84
        Me.Label_構造計算の区分.Text = "　5．構造計算の区分"
        Me.Label_構造計算の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_構造計算の区分
        '
        Me.Panel_構造計算の区分.Controls.Add(Me.Label_構造計算の区分_DELキー注意)
        Me.Panel_構造計算の区分.Controls.Add(Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算)
        Me.Panel_構造計算の区分.Controls.Add(Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算)
        Me.Panel_構造計算の区分.Controls.Add(Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算)
        Me.Panel_構造計算の区分.Controls.Add(Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算)
        Me.Panel_構造計算の区分.Controls.Add(Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算)
        Me.Panel_構造計算の区分.Location = New System.Drawing.Point(6, 347)
        Me.Panel_構造計算の区分.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_構造計算の区分.Name = "Panel_構造計算の区分"
        Me.Panel_構造計算の区分.Size = New System.Drawing.Size(621, 120)
        Me.Panel_構造計算の区分.TabIndex = 5
        '
        'Label_構造計算の区分_DELキー注意
        '
        Me.Label_構造計算の区分_DELキー注意.AutoSize = true
        Me.Label_構造計算の区分_DELキー注意.Location = New System.Drawing.Point(373, 104)
        Me.Label_構造計算の区分_DELキー注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造計算の区分_DELキー注意.Name = "Label_構造計算の区分_DELキー注意"
        Me.Label_構造計算の区分_DELキー注意.Size = New System.Drawing.Size(240, 12)
        Me.Label_構造計算の区分_DELキー注意.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造計算の区分_DELキー注意.TabIndex = 6
        Me.Label_構造計算の区分_DELキー注意.Text = "※選択を解除する際はDeleteキーを押してください"
        Me.Label_構造計算の区分_DELキー注意.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算
        '
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.AutoSize = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.CancelEnable = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Location = New System.Drawing.Point(7, 102)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Name = "RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Size = New System.Drawing.Size(275, 16)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.TabIndex = 4
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.TabStop = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.Text = "建築基準法施行令第81条第３項に掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算.UseVisualStyleBackColor = true
        '
        'RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算
        '
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.AutoSize = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.CancelEnable = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Location = New System.Drawing.Point(7, 77)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Name = "RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Size = New System.Drawing.Size(316, 16)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.TabIndex = 3
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.TabStop = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.Text = "建築基準法施行令第81条第２項第２号イに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算.UseVisualStyleBackColor = true
        '
        'RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算
        '
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.AutoSize = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.CancelEnable = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Location = New System.Drawing.Point(7, 52)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Name = "RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Size = New System.Drawing.Size(316, 16)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.TabIndex = 2
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.TabStop = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.Text = "建築基準法施行令第81条第２項第１号ロに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算.UseVisualStyleBackColor = true
        '
        'RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算
        '
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.AutoSize = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.CancelEnable = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Location = New System.Drawing.Point(7, 27)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Name = "RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Size = New System.Drawing.Size(316, 16)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.TabIndex = 1
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.TabStop = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.Text = "建築基準法施行令第81条第２項第１号イに掲げる構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算.UseVisualStyleBackColor = true
        '
        'RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算
        '
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.AutoSize = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.CancelEnable = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Location = New System.Drawing.Point(7, 2)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Name = "RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Size = New System.Drawing.Size(362, 16)
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.TabIndex = 0
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.TabStop = true
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.Text = "建築基準法施行令第81条第１項各号に掲げる基準に従つた構造計算"
        Me.RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算.UseVisualStyleBackColor = true
        '
        'Label_構造計算に用いたプログラム
        '
        Me.Label_構造計算に用いたプログラム.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_構造計算に用いたプログラム.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_構造計算に用いたプログラム.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_構造計算に用いたプログラム.ForeColor = System.Drawing.Color.White
        Me.Label_構造計算に用いたプログラム.Location = New System.Drawing.Point(0, 477)
        Me.Label_構造計算に用いたプログラム.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_構造計算に用いたプログラム.Name = "Label_構造計算に用いたプログラム"
        Me.Label_構造計算に用いたプログラム.Size = New System.Drawing.Size(638, 25)
        Me.Label_構造計算に用いたプログラム.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_構造計算に用いたプログラム.TabIndex = 70
        Me.Label_構造計算に用いたプログラム.Text = "　6．構造計算に用いたプログラム"
        Me.Label_構造計算に用いたプログラム.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_構造計算に用いたプログラム
        '
        Me.TableLayoutPanel_構造計算に用いたプログラム.AutoSize = true
        Me.TableLayoutPanel_構造計算に用いたプログラム.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_構造計算に用いたプログラム.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_構造計算に用いたプログラム.ColumnCount = 2
        Me.TableLayoutPanel_構造計算に用いたプログラム.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555!))
        Me.TableLayoutPanel_構造計算に用いたプログラム.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77!))
        Me.TableLayoutPanel_構造計算に用いたプログラム.Controls.Add(Me.Panel_確認の特例の適用の有無, 0, 0)
        Me.TableLayoutPanel_構造計算に用いたプログラム.Controls.Add(Me.Panel_確認の特例_建築物の区分, 0, 1)
        Me.TableLayoutPanel_構造計算に用いたプログラム.Location = New System.Drawing.Point(3, 512)
        Me.TableLayoutPanel_構造計算に用いたプログラム.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_構造計算に用いたプログラム.Name = "TableLayoutPanel_構造計算に用いたプログラム"
        Me.TableLayoutPanel_構造計算に用いたプログラム.RowCount = 2
        Me.TableLayoutPanel_構造計算に用いたプログラム.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28!))
        Me.TableLayoutPanel_構造計算に用いたプログラム.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80!))
        Me.TableLayoutPanel_構造計算に用いたプログラム.Size = New System.Drawing.Size(635, 111)
        Me.TableLayoutPanel_構造計算に用いたプログラム.TabIndex = 6
        '
        'Panel_確認の特例の適用の有無
        '
        Me.TableLayoutPanel_構造計算に用いたプログラム.SetColumnSpan(Me.Panel_確認の特例の適用の有無, 2)
        Me.Panel_確認の特例の適用の有無.Controls.Add(Me.Label_構造計算に用いたプログラム_名称)
        Me.Panel_確認の特例の適用の有無.Controls.Add(Me.TextBox_構造計算に用いたプログラム_名称)
        Me.Panel_確認の特例の適用の有無.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認の特例の適用の有無.Location = New System.Drawing.Point(1, 1)
        Me.Panel_確認の特例の適用の有無.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認の特例の適用の有無.Name = "Panel_確認の特例の適用の有無"
        Me.Panel_確認の特例の適用の有無.Size = New System.Drawing.Size(633, 28)
        Me.Panel_確認の特例の適用の有無.TabIndex = 0
        '
        'Label_構造計算に用いたプログラム_名称
        '
        Me.Label_構造計算に用いたプログラム_名称.AutoSize = true
        Me.Label_構造計算に用いたプログラム_名称.Location = New System.Drawing.Point(0, 6)
        Me.Label_構造計算に用いたプログラム_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造計算に用いたプログラム_名称.Name = "Label_構造計算に用いたプログラム_名称"
        Me.Label_構造計算に用いたプログラム_名称.Size = New System.Drawing.Size(44, 12)
        Me.Label_構造計算に用いたプログラム_名称.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造計算に用いたプログラム_名称.TabIndex = 15
        Me.Label_構造計算に用いたプログラム_名称.Text = "ｲ．名称"
        Me.Label_構造計算に用いたプログラム_名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_構造計算に用いたプログラム_名称
        '
        Me.TextBox_構造計算に用いたプログラム_名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_構造計算に用いたプログラム_名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_構造計算に用いたプログラム_名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_構造計算に用いたプログラム_名称.Location = New System.Drawing.Point(93, 3)
        Me.TextBox_構造計算に用いたプログラム_名称.MaxLength = 100
        Me.TextBox_構造計算に用いたプログラム_名称.MultiTextWidthB = 0
        Me.TextBox_構造計算に用いたプログラム_名称.Name = "TextBox_構造計算に用いたプログラム_名称"
        Me.TextBox_構造計算に用いたプログラム_名称.Size = New System.Drawing.Size(530, 19)
        Me.TextBox_構造計算に用いたプログラム_名称.TabIndex = 0
        '
        'Panel_確認の特例_建築物の区分
        '
        Me.TableLayoutPanel_構造計算に用いたプログラム.SetColumnSpan(Me.Panel_確認の特例_建築物の区分, 2)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.Label_構造計算に用いたプログラム_DELキー注意)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.RadioButton_構造計算に用いたプログラム_その他のプログラム)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.Label_構造計算に用いたプログラム_大臣認定番号)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.Label_確認の特例_建築物の区分)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.TextBox_構造計算に用いたプログラム_大臣認定番号)
        Me.Panel_確認の特例_建築物の区分.Controls.Add(Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム)
        Me.Panel_確認の特例_建築物の区分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認の特例_建築物の区分.Location = New System.Drawing.Point(1, 30)
        Me.Panel_確認の特例_建築物の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認の特例_建築物の区分.Name = "Panel_確認の特例_建築物の区分"
        Me.Panel_確認の特例_建築物の区分.Size = New System.Drawing.Size(633, 80)
        Me.Panel_確認の特例_建築物の区分.TabIndex = 1
        '
        'Label_構造計算に用いたプログラム_DELキー注意
        '
        Me.Label_構造計算に用いたプログラム_DELキー注意.AutoSize = true
        Me.Label_構造計算に用いたプログラム_DELキー注意.Location = New System.Drawing.Point(375, 57)
        Me.Label_構造計算に用いたプログラム_DELキー注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造計算に用いたプログラム_DELキー注意.Name = "Label_構造計算に用いたプログラム_DELキー注意"
        Me.Label_構造計算に用いたプログラム_DELキー注意.Size = New System.Drawing.Size(240, 12)
        Me.Label_構造計算に用いたプログラム_DELキー注意.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造計算に用いたプログラム_DELキー注意.TabIndex = 19
        Me.Label_構造計算に用いたプログラム_DELキー注意.Text = "※選択を解除する際はDeleteキーを押してください"
        Me.Label_構造計算に用いたプログラム_DELキー注意.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_構造計算に用いたプログラム_その他のプログラム
        '
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.AutoSize = true
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.CancelEnable = true
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.Location = New System.Drawing.Point(93, 55)
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.Name = "RadioButton_構造計算に用いたプログラム_その他のプログラム"
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.Size = New System.Drawing.Size(109, 16)
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.TabIndex = 18
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.TabStop = true
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.Text = "その他のプログラム"
        Me.RadioButton_構造計算に用いたプログラム_その他のプログラム.UseVisualStyleBackColor = true
        '
        'Label_構造計算に用いたプログラム_大臣認定番号
        '
        Me.Label_構造計算に用いたプログラム_大臣認定番号.AutoSize = true
        Me.Label_構造計算に用いたプログラム_大臣認定番号.Location = New System.Drawing.Point(108, 29)
        Me.Label_構造計算に用いたプログラム_大臣認定番号.Name = "Label_構造計算に用いたプログラム_大臣認定番号"
        Me.Label_構造計算に用いたプログラム_大臣認定番号.Size = New System.Drawing.Size(77, 12)
        Me.Label_構造計算に用いたプログラム_大臣認定番号.TabIndex = 17
        Me.Label_構造計算に用いたプログラム_大臣認定番号.Text = "大臣認定番号"
        '
        'Label_確認の特例_建築物の区分
        '
        Me.Label_確認の特例_建築物の区分.AutoSize = true
        Me.Label_確認の特例_建築物の区分.Location = New System.Drawing.Point(0, 6)
        Me.Label_確認の特例_建築物の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認の特例_建築物の区分.Name = "Label_確認の特例_建築物の区分"
        Me.Label_確認の特例_建築物の区分.Size = New System.Drawing.Size(44, 12)
        Me.Label_確認の特例_建築物の区分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認の特例_建築物の区分.TabIndex = 16
        Me.Label_確認の特例_建築物の区分.Text = "ﾛ．区分"
        Me.Label_確認の特例_建築物の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_構造計算に用いたプログラム_大臣認定番号
        '
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Enabled = false
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Location = New System.Drawing.Point(201, 26)
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.MaxLength = 20
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.MultiTextWidthB = 0
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Name = "TextBox_構造計算に用いたプログラム_大臣認定番号"
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.Size = New System.Drawing.Size(186, 19)
        Me.TextBox_構造計算に用いたプログラム_大臣認定番号.TabIndex = 1
        '
        'RadioButton_構造計算に用いたプログラム_認定を受けたプログラム
        '
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.AutoSize = true
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.CancelEnable = true
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Location = New System.Drawing.Point(93, 6)
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Name = "RadioButton_構造計算に用いたプログラム_認定を受けたプログラム"
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Size = New System.Drawing.Size(374, 16)
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.TabIndex = 0
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.TabStop = true
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.Text = "建築基準法第20条第１項第２号イ又は第３号イの認定を受けたプログラム"
        Me.RadioButton_構造計算に用いたプログラム_認定を受けたプログラム.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分
        '
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.ColumnCount = 2
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 355!))
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 283!))
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Controls.Add(Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分, 0, 0)
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Controls.Add(Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分, 1, 0)
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Location = New System.Drawing.Point(0, 633)
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Name = "TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分"
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.RowCount = 1
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27!))
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.Size = New System.Drawing.Size(636, 28)
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.TabIndex = 7
        '
        'Label_建築基準法施行令第137条の２各号に掲げる範囲の区分
        '
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.ForeColor = System.Drawing.Color.White
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Location = New System.Drawing.Point(1, 1)
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Name = "Label_建築基準法施行令第137条の２各号に掲げる範囲の区分"
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Size = New System.Drawing.Size(355, 27)
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.TabIndex = 79
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.Text = "　7．建築基準法施行令第137条の２各号に定める基準の区分"
        Me.Label_建築基準法施行令第137条の２各号に掲げる範囲の区分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分
        '
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.FormattingEnabled = true
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Location = New System.Drawing.Point(360, 4)
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.MaxLength = 100
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Name = "ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分"
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.Size = New System.Drawing.Size(115, 20)
        Me.ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分.TabIndex = 0
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(0, 671)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(638, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 79
        Me.Label_備考.Text = "　8．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(3, 706)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TextBox_備考.MaxLength = 0
        Me.TextBox_備考.Multiline = true
        Me.TextBox_備考.MultiTextWidthB = 100
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_備考.TabIndex = 8
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(0, 797)
        Me.Label_変更概要.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_変更概要.Name = "Label_変更概要"
        Me.Label_変更概要.Size = New System.Drawing.Size(638, 25)
        Me.Label_変更概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_変更概要.TabIndex = 86
        Me.Label_変更概要.Text = "　計画変更の概要"
        Me.Label_変更概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更概要
        '
        Me.TextBox_変更概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.TextBox_変更概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更概要.Location = New System.Drawing.Point(3, 832)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TextBox_変更概要.MaxLength = 0
        Me.TextBox_変更概要.Multiline = true
        Me.TextBox_変更概要.MultiTextWidthB = 100
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(612, 46)
        Me.TextBox_変更概要.TabIndex = 85
        '
        'Label_備考_説明
        '
        Me.Label_備考_説明.AutoSize = true
        Me.Label_備考_説明.Location = New System.Drawing.Point(3, 755)
        Me.Label_備考_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 30)
        Me.Label_備考_説明.Name = "Label_備考_説明"
        Me.Label_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_備考_説明.TabIndex = 0
        Me.Label_備考_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_変更概要_説明
        '
        Me.Label_変更概要_説明.AutoSize = true
        Me.Label_変更概要_説明.Location = New System.Drawing.Point(3, 881)
        Me.Label_変更概要_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 30)
        Me.Label_変更概要_説明.Name = "Label_変更概要_説明"
        Me.Label_変更概要_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更概要_説明.TabIndex = 0
        Me.Label_変更概要_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        '入力フォーム_建築物独立部分概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_棟概要)
        Me.Name = "入力フォーム_建築物独立部分概要"
        Me.Size = New System.Drawing.Size(641, 923)
        Me.FlowLayoutPanel_棟概要.ResumeLayout(false)
        Me.FlowLayoutPanel_棟概要.PerformLayout
        Me.TableLayoutPanel_番号.ResumeLayout(false)
        Me.Panel_番号.ResumeLayout(false)
        Me.Panel_番号.PerformLayout
        Me.TableLayoutPanel_延べ面積.ResumeLayout(false)
        Me.Panel_延べ面積.ResumeLayout(false)
        Me.Panel_延べ面積.PerformLayout
        Me.TableLayoutPanel_建築物の高さ等.ResumeLayout(false)
        Me.Panel_建築物の高さ等_階数.ResumeLayout(false)
        Me.Panel_建築物の高さ等_階数.PerformLayout
        Me.Panel_建築物の高さ等_最高の高さ.ResumeLayout(false)
        Me.Panel_建築物の高さ等_最高の高さ.PerformLayout
        Me.Panel_建築物の高さ等_最高の軒の高さ.ResumeLayout(false)
        Me.Panel_建築物の高さ等_最高の軒の高さ.PerformLayout
        Me.Panel_建築物の高さ等_構造_一部.ResumeLayout(false)
        Me.Panel_建築物の高さ等_構造_一部.PerformLayout
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.ResumeLayout(false)
        Me.Panel_特定構造計算基準又は特定増改築構造基準の別.PerformLayout
        Me.Panel_構造計算の区分.ResumeLayout(false)
        Me.Panel_構造計算の区分.PerformLayout
        Me.TableLayoutPanel_構造計算に用いたプログラム.ResumeLayout(false)
        Me.Panel_確認の特例の適用の有無.ResumeLayout(false)
        Me.Panel_確認の特例の適用の有無.PerformLayout
        Me.Panel_確認の特例_建築物の区分.ResumeLayout(false)
        Me.Panel_確認の特例_建築物の区分.PerformLayout
        Me.TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents FlowLayoutPanel_棟概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_番号 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_延べ面積 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_延べ面積 As CALMETRO.NormalLabel
    Friend WithEvents Label_構造計算に用いたプログラム As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_構造計算に用いたプログラム As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_構造計算に用いたプログラム_名称 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_構造計算に用いたプログラム_大臣認定番号 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_確認の特例_建築物の区分 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_建築基準法施行令第137条の２各号に掲げる範囲の区分 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_建築基準法施行令第137条の２各号に掲げる範囲の区分 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_建築基準法施行令第137条の2各号に掲げる範囲の区分 As CALMETRO.NormalComboBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_番号_表示 As CALMETRO.NormalLabel
    Friend WithEvents Panel_確認の特例の適用の有無 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_構造計算に用いたプログラム_認定を受けたプログラム As CALMETRO.NormalRadioButton
    Friend WithEvents Label_構造計算に用いたプログラム_名称 As CALMETRO.NormalLabel
    Friend WithEvents Label_確認の特例_建築物の区分 As CALMETRO.NormalLabel
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_延べ面積 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_延べ面積 As CALMETRO.NumberTextBox
    Friend WithEvents Label_延べ面積_単位 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_建築物の高さ等 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_建築物の高さ等_階数 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築物の高さ等_階数_地下 As CALMETRO.NumberTextBox
    Friend WithEvents Label_建築物の高さ等_階数_地下_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_建築物の高さ等_階数_地上 As CALMETRO.NumberTextBox
    Friend WithEvents Label_建築物の高さ等_階数_地上_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等_階数 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等_階数_地上 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等_階数_地下 As CALMETRO.NormalLabel
    Friend WithEvents Panel_建築物の高さ等_最高の高さ As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築物の高さ等_最高の軒の高さ As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築物の高さ等_最高の軒の高さ As CALMETRO.NumberTextBox
    Friend WithEvents Label_建築物の高さ等_最高の軒の高さ_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等_最高の軒の高さ As CALMETRO.NormalLabel
    Friend WithEvents Label_建築物の高さ等_最高の高さ As CALMETRO.NormalLabel
    Friend WithEvents TextBox_建築物の高さ等_最高の高さ As CALMETRO.NumberTextBox
    Friend WithEvents Label_建築物の高さ等_最高の高さ_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_特定構造計算基準又は特定増改築構造基準の別 As CALMETRO.NormalLabel
    Friend WithEvents Panel_特定構造計算基準又は特定増改築構造基準の別 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定増改築構造計算基準 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_特定構造計算基準又は特定増改築構造基準の別_特定構造計算基準 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_構造計算の区分 As CALMETRO.NormalLabel
    Friend WithEvents Panel_構造計算の区分 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_構造計算の区分_建築基準法施行令第81条第3項に掲げる構造計算 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_構造計算の区分_建築基準法施行令第81条第2項第2号イに掲げる構造計算 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号ロに掲げる構造計算 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_構造計算の区分_建築基準法施行令第81条第2項第1号イに掲げる構造計算 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_構造計算の区分_建築基準法施行令第81条第1項各号に掲げる基準に従つた構造計算 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_構造計算に用いたプログラム_大臣認定番号 As System.Windows.Forms.Label
    Friend WithEvents Label_変更概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_変更概要 As CALMETRO.NormalTextBox
    Friend WithEvents RadioButton_構造計算に用いたプログラム_その他のプログラム As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_建築物の高さ等_構造_一部 As System.Windows.Forms.Panel
    Friend WithEvents Label_建築物の高さ等_構造_一部 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_建築物の高さ等_構造_一部 As CALMETRO.NormalComboBox
    Friend WithEvents Label_建築物の高さ等_構造 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_建築物の高さ等_構造 As CALMETRO.NormalComboBox
    Friend WithEvents Label_特定構造計算基準又は特定増改築構造基準の別_DELキー注意 As CALMETRO.NormalLabel
    Friend WithEvents Label_構造計算の区分_DELキー注意 As CALMETRO.NormalLabel
    Friend WithEvents Label_構造計算に用いたプログラム_DELキー注意 As CALMETRO.NormalLabel
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_変更概要_説明 As System.Windows.Forms.Label
End Class
