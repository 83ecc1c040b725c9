<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_住宅部分の概要
    Inherits CALMETRO.入力フォーム_住宅部分の概要_Base

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_資金 = New CALMETRO.NormalLabel()
        Me.RadioButton_新設とその他の別_その他_改築 = New CALMETRO.NormalRadioButton()
        Me.Label_番号 = New CALMETRO.NormalLabel()
        Me.Label_新設とその他の別 = New CALMETRO.NormalLabel()
        Me.RadioButton_新設とその他の別_新設_新築 = New CALMETRO.NormalRadioButton()
        Me.Label_建築工法 = New CALMETRO.NormalLabel()
        Me.RadioButton_新設とその他の別_その他 = New CALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_住宅部分の概要 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_戸数 = New System.Windows.Forms.Panel()
        Me.Label_戸数 = New CALMETRO.NormalLabel()
        Me.Panel_戸数_1 = New System.Windows.Forms.Panel()
        Me.TextBox_戸数_1 = New CALMETRO.NumberTextBox()
        Me.Label_戸数_1_単位 = New CALMETRO.NormalLabel()
        Me.Panel_戸数_2 = New System.Windows.Forms.Panel()
        Me.TextBox_戸数_2 = New CALMETRO.NumberTextBox()
        Me.Label_戸数_2_単位 = New CALMETRO.NormalLabel()
        Me.Panel_戸数_3 = New System.Windows.Forms.Panel()
        Me.TextBox_戸数_3 = New CALMETRO.NumberTextBox()
        Me.Label_戸数_3_単位 = New CALMETRO.NormalLabel()
        Me.Panel_戸数_4 = New System.Windows.Forms.Panel()
        Me.TextBox_戸数_4 = New CALMETRO.NumberTextBox()
        Me.Label_戸数_4_単位 = New CALMETRO.NormalLabel()
        Me.Panel_住宅の建て方 = New System.Windows.Forms.Panel()
        Me.RadioButton_住宅の建て方_共同住宅 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_住宅の建て方_一戸建住宅 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_住宅の建て方_長屋建住宅 = New CALMETRO.NormalRadioButton()
        Me.Label_住宅の建て方 = New CALMETRO.NormalLabel()
        Me.Panel_工事部分の床面積の合計 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の床面積の合計 = New CALMETRO.NormalLabel()
        Me.Panel_工事部分の床面積の合計_1 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の床面積の合計_1_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_工事部分の床面積の合計_1 = New CALMETRO.NumberTextBox()
        Me.Panel_工事部分の床面積の合計_2 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の床面積の合計_2_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_工事部分の床面積の合計_2 = New CALMETRO.NumberTextBox()
        Me.Panel_工事部分の床面積の合計_3 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の床面積の合計_3_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_工事部分の床面積の合計_3 = New CALMETRO.NumberTextBox()
        Me.Panel_工事部分の床面積の合計_4 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の床面積の合計_4_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_工事部分の床面積の合計_4 = New CALMETRO.NumberTextBox()
        Me.Panel_種類 = New System.Windows.Forms.Panel()
        Me.RadioButton_住宅の種類_その他の住宅 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_住宅の種類_併用住宅 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_住宅の種類_専用住宅 = New CALMETRO.NormalRadioButton()
        Me.Label_種類 = New CALMETRO.NormalLabel()
        Me.Panel_利用関係 = New System.Windows.Forms.Panel()
        Me.Label_利用関係 = New CALMETRO.NormalLabel()
        Me.CheckBox_利用関係_分譲住宅 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_利用関係_給与住宅 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_利用関係_貸家 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_利用関係_持家 = New CALMETRO.NormalCheckBox()
        Me.Panel_建築工法 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築工法_枠組壁工法 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築工法_在来工法 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築工法_プレハブ工法 = New CALMETRO.NormalRadioButton()
        Me.Panel_新設とその他の別 = New System.Windows.Forms.Panel()
        Me.Panel_新設とその他の別_その他 = New System.Windows.Forms.Panel()
        Me.Label__新設とその他の別_その他2 = New CALMETRO.NormalLabel()
        Me.Label__新設とその他の別_その他1 = New CALMETRO.NormalLabel()
        Me.RadioButton_新設とその他の別_その他_増築 = New CALMETRO.NormalRadioButton()
        Me.Panel_新設とその他の別_新設 = New System.Windows.Forms.Panel()
        Me.Label_新設とその他の別_新設2 = New CALMETRO.NormalLabel()
        Me.Label_新設とその他の別_新設1 = New CALMETRO.NormalLabel()
        Me.RadioButton_新設とその他の別_新設_改築 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_新設とその他の別_新設_増築 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_新設とその他の別_新設 = New CALMETRO.NormalRadioButton()
        Me.Panel_資金 = New System.Windows.Forms.Panel()
        Me.CheckBox_資金_独立行政法人都市再生機構 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_資金_その他 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_資金_独立行政法人住宅金融支援機構 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_資金_公営 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_資金_民間資金 = New CALMETRO.NormalCheckBox()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.ComboBox_番号 = New CALMETRO.NormalComboBox()
        Me.FlowLayoutPanel_住宅部分の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ClearButton = New CALMETRO.NormalButton()
        Me.Label_住宅部分の概要 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_住宅部分の概要.SuspendLayout()
        Me.Panel_戸数.SuspendLayout()
        Me.Panel_戸数_1.SuspendLayout()
        Me.Panel_戸数_2.SuspendLayout()
        Me.Panel_戸数_3.SuspendLayout()
        Me.Panel_戸数_4.SuspendLayout()
        Me.Panel_住宅の建て方.SuspendLayout()
        Me.Panel_工事部分の床面積の合計.SuspendLayout()
        Me.Panel_工事部分の床面積の合計_1.SuspendLayout()
        Me.Panel_工事部分の床面積の合計_2.SuspendLayout()
        Me.Panel_工事部分の床面積の合計_3.SuspendLayout()
        Me.Panel_工事部分の床面積の合計_4.SuspendLayout()
        Me.Panel_種類.SuspendLayout()
        Me.Panel_利用関係.SuspendLayout()
        Me.Panel_建築工法.SuspendLayout()
        Me.Panel_新設とその他の別.SuspendLayout()
        Me.Panel_新設とその他の別_その他.SuspendLayout()
        Me.Panel_新設とその他の別_新設.SuspendLayout()
        Me.Panel_資金.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.FlowLayoutPanel_住宅部分の概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_資金
        '
        Me.Label_資金.AutoSize = True
        Me.Label_資金.Location = New System.Drawing.Point(0, 18)
        Me.Label_資金.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資金.Name = "Label_資金"
        Me.Label_資金.Size = New System.Drawing.Size(103, 12)
        Me.Label_資金.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資金.TabIndex = 4
        Me.Label_資金.Text = "ﾊ．新設住宅の資金"
        Me.Label_資金.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_新設とその他の別_その他_改築
        '
        Me.RadioButton_新設とその他の別_その他_改築.AutoSize = True
        Me.RadioButton_新設とその他の別_その他_改築.CancelEnable = True
        Me.RadioButton_新設とその他の別_その他_改築.Location = New System.Drawing.Point(209, 4)
        Me.RadioButton_新設とその他の別_その他_改築.Name = "RadioButton_新設とその他の別_その他_改築"
        Me.RadioButton_新設とその他の別_その他_改築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_その他_改築.TabIndex = 1
        Me.RadioButton_新設とその他の別_その他_改築.TabStop = True
        Me.RadioButton_新設とその他の別_その他_改築.Tag = ""
        Me.RadioButton_新設とその他の別_その他_改築.Text = "改築"
        Me.RadioButton_新設とその他の別_その他_改築.UseVisualStyleBackColor = True
        '
        'Label_番号
        '
        Me.Label_番号.AutoSize = True
        Me.Label_番号.Location = New System.Drawing.Point(0, 6)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(44, 12)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号.TabIndex = 0
        Me.Label_番号.Text = "ｲ．番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_新設とその他の別
        '
        Me.Label_新設とその他の別.AutoSize = True
        Me.Label_新設とその他の別.Location = New System.Drawing.Point(0, 18)
        Me.Label_新設とその他の別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_新設とその他の別.Name = "Label_新設とその他の別"
        Me.Label_新設とその他の別.Size = New System.Drawing.Size(119, 12)
        Me.Label_新設とその他の別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_新設とその他の別.TabIndex = 0
        Me.Label_新設とその他の別.Text = "ﾛ．新設又はその他の別"
        Me.Label_新設とその他の別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_新設とその他の別_新設_新築
        '
        Me.RadioButton_新設とその他の別_新設_新築.AutoSize = True
        Me.RadioButton_新設とその他の別_新設_新築.CancelEnable = True
        Me.RadioButton_新設とその他の別_新設_新築.Location = New System.Drawing.Point(53, 4)
        Me.RadioButton_新設とその他の別_新設_新築.Name = "RadioButton_新設とその他の別_新設_新築"
        Me.RadioButton_新設とその他の別_新設_新築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_新設_新築.TabIndex = 0
        Me.RadioButton_新設とその他の別_新設_新築.TabStop = True
        Me.RadioButton_新設とその他の別_新設_新築.Tag = ""
        Me.RadioButton_新設とその他の別_新設_新築.Text = "新築"
        Me.RadioButton_新設とその他の別_新設_新築.UseVisualStyleBackColor = True
        '
        'Label_建築工法
        '
        Me.Label_建築工法.AutoSize = True
        Me.Label_建築工法.Location = New System.Drawing.Point(0, 6)
        Me.Label_建築工法.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築工法.Name = "Label_建築工法"
        Me.Label_建築工法.Size = New System.Drawing.Size(102, 12)
        Me.Label_建築工法.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築工法.TabIndex = 0
        Me.Label_建築工法.Text = "ﾆ．住宅の建築工法"
        Me.Label_建築工法.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_新設とその他の別_その他
        '
        Me.RadioButton_新設とその他の別_その他.AutoSize = True
        Me.RadioButton_新設とその他の別_その他.CancelEnable = True
        Me.RadioButton_新設とその他の別_その他.Location = New System.Drawing.Point(152, 27)
        Me.RadioButton_新設とその他の別_その他.Name = "RadioButton_新設とその他の別_その他"
        Me.RadioButton_新設とその他の別_その他.Size = New System.Drawing.Size(54, 16)
        Me.RadioButton_新設とその他の別_その他.TabIndex = 1
        Me.RadioButton_新設とその他の別_その他.TabStop = True
        Me.RadioButton_新設とその他の別_その他.Tag = ""
        Me.RadioButton_新設とその他の別_その他.Text = "その他"
        Me.RadioButton_新設とその他の別_その他.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_住宅部分の概要
        '
        Me.TableLayoutPanel_住宅部分の概要.AutoSize = True
        Me.TableLayoutPanel_住宅部分の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_住宅部分の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住宅部分の概要.ColumnCount = 1
        Me.TableLayoutPanel_住宅部分の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 607.0!))
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_戸数, 0, 7)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_住宅の建て方, 0, 5)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_工事部分の床面積の合計, 0, 8)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_種類, 0, 4)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_利用関係, 0, 6)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_建築工法, 0, 3)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_新設とその他の別, 0, 1)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_資金, 0, 2)
        Me.TableLayoutPanel_住宅部分の概要.Controls.Add(Me.Panel_番号, 0, 0)
        Me.TableLayoutPanel_住宅部分の概要.Location = New System.Drawing.Point(3, 43)
        Me.TableLayoutPanel_住宅部分の概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_住宅部分の概要.Name = "TableLayoutPanel_住宅部分の概要"
        Me.TableLayoutPanel_住宅部分の概要.RowCount = 9
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住宅部分の概要.Size = New System.Drawing.Size(609, 276)
        Me.TableLayoutPanel_住宅部分の概要.TabIndex = 1
        '
        'Panel_戸数
        '
        Me.Panel_戸数.Controls.Add(Me.Label_戸数)
        Me.Panel_戸数.Controls.Add(Me.Panel_戸数_1)
        Me.Panel_戸数.Controls.Add(Me.Panel_戸数_2)
        Me.Panel_戸数.Controls.Add(Me.Panel_戸数_3)
        Me.Panel_戸数.Controls.Add(Me.Panel_戸数_4)
        Me.Panel_戸数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_戸数.Location = New System.Drawing.Point(1, 226)
        Me.Panel_戸数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_戸数.Name = "Panel_戸数"
        Me.Panel_戸数.Size = New System.Drawing.Size(607, 24)
        Me.Panel_戸数.TabIndex = 7
        '
        'Label_戸数
        '
        Me.Label_戸数.AutoSize = True
        Me.Label_戸数.Location = New System.Drawing.Point(0, 6)
        Me.Label_戸数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_戸数.Name = "Label_戸数"
        Me.Label_戸数.Size = New System.Drawing.Size(78, 12)
        Me.Label_戸数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_戸数.TabIndex = 9
        Me.Label_戸数.Text = "ﾁ．住宅の戸数"
        Me.Label_戸数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_戸数_1
        '
        Me.Panel_戸数_1.Controls.Add(Me.TextBox_戸数_1)
        Me.Panel_戸数_1.Controls.Add(Me.Label_戸数_1_単位)
        Me.Panel_戸数_1.Enabled = False
        Me.Panel_戸数_1.Location = New System.Drawing.Point(149, 0)
        Me.Panel_戸数_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_戸数_1.Name = "Panel_戸数_1"
        Me.Panel_戸数_1.Size = New System.Drawing.Size(113, 24)
        Me.Panel_戸数_1.TabIndex = 0
        Me.Panel_戸数_1.Tag = ""
        '
        'TextBox_戸数_1
        '
        Me.TextBox_戸数_1.DecimalDigit = 0
        Me.TextBox_戸数_1.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_戸数_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_戸数_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_戸数_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_戸数_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_戸数_1.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_戸数_1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_戸数_1.MaxLength = 4
        Me.TextBox_戸数_1.MinusPermit = True
        Me.TextBox_戸数_1.MultiTextWidthB = 0
        Me.TextBox_戸数_1.Name = "TextBox_戸数_1"
        Me.TextBox_戸数_1.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_戸数_1.TabIndex = 0
        Me.TextBox_戸数_1.Tag = ""
        Me.TextBox_戸数_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_戸数_1.TrimDecimalEndZero = False
        '
        'Label_戸数_1_単位
        '
        Me.Label_戸数_1_単位.AutoSize = True
        Me.Label_戸数_1_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_戸数_1_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_戸数_1_単位.Name = "Label_戸数_1_単位"
        Me.Label_戸数_1_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_戸数_1_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_戸数_1_単位.TabIndex = 15
        Me.Label_戸数_1_単位.Tag = ""
        Me.Label_戸数_1_単位.Text = "戸"
        Me.Label_戸数_1_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_戸数_2
        '
        Me.Panel_戸数_2.Controls.Add(Me.TextBox_戸数_2)
        Me.Panel_戸数_2.Controls.Add(Me.Label_戸数_2_単位)
        Me.Panel_戸数_2.Enabled = False
        Me.Panel_戸数_2.Location = New System.Drawing.Point(262, 0)
        Me.Panel_戸数_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_戸数_2.Name = "Panel_戸数_2"
        Me.Panel_戸数_2.Size = New System.Drawing.Size(113, 24)
        Me.Panel_戸数_2.TabIndex = 1
        Me.Panel_戸数_2.Tag = ""
        '
        'TextBox_戸数_2
        '
        Me.TextBox_戸数_2.DecimalDigit = 0
        Me.TextBox_戸数_2.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_戸数_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_戸数_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_戸数_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_戸数_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_戸数_2.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_戸数_2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_戸数_2.MaxLength = 4
        Me.TextBox_戸数_2.MinusPermit = True
        Me.TextBox_戸数_2.MultiTextWidthB = 0
        Me.TextBox_戸数_2.Name = "TextBox_戸数_2"
        Me.TextBox_戸数_2.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_戸数_2.TabIndex = 0
        Me.TextBox_戸数_2.Tag = ""
        Me.TextBox_戸数_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_戸数_2.TrimDecimalEndZero = False
        '
        'Label_戸数_2_単位
        '
        Me.Label_戸数_2_単位.AutoSize = True
        Me.Label_戸数_2_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_戸数_2_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_戸数_2_単位.Name = "Label_戸数_2_単位"
        Me.Label_戸数_2_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_戸数_2_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_戸数_2_単位.TabIndex = 15
        Me.Label_戸数_2_単位.Tag = ""
        Me.Label_戸数_2_単位.Text = "戸"
        Me.Label_戸数_2_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_戸数_3
        '
        Me.Panel_戸数_3.Controls.Add(Me.TextBox_戸数_3)
        Me.Panel_戸数_3.Controls.Add(Me.Label_戸数_3_単位)
        Me.Panel_戸数_3.Enabled = False
        Me.Panel_戸数_3.Location = New System.Drawing.Point(375, 0)
        Me.Panel_戸数_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_戸数_3.Name = "Panel_戸数_3"
        Me.Panel_戸数_3.Size = New System.Drawing.Size(113, 24)
        Me.Panel_戸数_3.TabIndex = 2
        Me.Panel_戸数_3.Tag = ""
        '
        'TextBox_戸数_3
        '
        Me.TextBox_戸数_3.DecimalDigit = 0
        Me.TextBox_戸数_3.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_戸数_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_戸数_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_戸数_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_戸数_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_戸数_3.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_戸数_3.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_戸数_3.MaxLength = 4
        Me.TextBox_戸数_3.MinusPermit = True
        Me.TextBox_戸数_3.MultiTextWidthB = 0
        Me.TextBox_戸数_3.Name = "TextBox_戸数_3"
        Me.TextBox_戸数_3.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_戸数_3.TabIndex = 0
        Me.TextBox_戸数_3.Tag = ""
        Me.TextBox_戸数_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_戸数_3.TrimDecimalEndZero = False
        '
        'Label_戸数_3_単位
        '
        Me.Label_戸数_3_単位.AutoSize = True
        Me.Label_戸数_3_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_戸数_3_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_戸数_3_単位.Name = "Label_戸数_3_単位"
        Me.Label_戸数_3_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_戸数_3_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_戸数_3_単位.TabIndex = 15
        Me.Label_戸数_3_単位.Tag = ""
        Me.Label_戸数_3_単位.Text = "戸"
        Me.Label_戸数_3_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_戸数_4
        '
        Me.Panel_戸数_4.Controls.Add(Me.TextBox_戸数_4)
        Me.Panel_戸数_4.Controls.Add(Me.Label_戸数_4_単位)
        Me.Panel_戸数_4.Enabled = False
        Me.Panel_戸数_4.Location = New System.Drawing.Point(488, 0)
        Me.Panel_戸数_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_戸数_4.Name = "Panel_戸数_4"
        Me.Panel_戸数_4.Size = New System.Drawing.Size(113, 24)
        Me.Panel_戸数_4.TabIndex = 3
        Me.Panel_戸数_4.Tag = ""
        '
        'TextBox_戸数_4
        '
        Me.TextBox_戸数_4.DecimalDigit = 0
        Me.TextBox_戸数_4.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_戸数_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_戸数_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_戸数_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_戸数_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_戸数_4.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_戸数_4.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_戸数_4.MaxLength = 4
        Me.TextBox_戸数_4.MinusPermit = True
        Me.TextBox_戸数_4.MultiTextWidthB = 0
        Me.TextBox_戸数_4.Name = "TextBox_戸数_4"
        Me.TextBox_戸数_4.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_戸数_4.TabIndex = 1
        Me.TextBox_戸数_4.Tag = ""
        Me.TextBox_戸数_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_戸数_4.TrimDecimalEndZero = False
        '
        'Label_戸数_4_単位
        '
        Me.Label_戸数_4_単位.AutoSize = True
        Me.Label_戸数_4_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_戸数_4_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_戸数_4_単位.Name = "Label_戸数_4_単位"
        Me.Label_戸数_4_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_戸数_4_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_戸数_4_単位.TabIndex = 15
        Me.Label_戸数_4_単位.Tag = ""
        Me.Label_戸数_4_単位.Text = "戸"
        Me.Label_戸数_4_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住宅の建て方
        '
        Me.Panel_住宅の建て方.Controls.Add(Me.RadioButton_住宅の建て方_共同住宅)
        Me.Panel_住宅の建て方.Controls.Add(Me.RadioButton_住宅の建て方_一戸建住宅)
        Me.Panel_住宅の建て方.Controls.Add(Me.RadioButton_住宅の建て方_長屋建住宅)
        Me.Panel_住宅の建て方.Controls.Add(Me.Label_住宅の建て方)
        Me.Panel_住宅の建て方.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住宅の建て方.Location = New System.Drawing.Point(1, 176)
        Me.Panel_住宅の建て方.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住宅の建て方.Name = "Panel_住宅の建て方"
        Me.Panel_住宅の建て方.Size = New System.Drawing.Size(609, 24)
        Me.Panel_住宅の建て方.TabIndex = 5
        '
        'RadioButton_住宅の建て方_共同住宅
        '
        Me.RadioButton_住宅の建て方_共同住宅.AutoSize = True
        Me.RadioButton_住宅の建て方_共同住宅.CancelEnable = True
        Me.RadioButton_住宅の建て方_共同住宅.Location = New System.Drawing.Point(380, 3)
        Me.RadioButton_住宅の建て方_共同住宅.Name = "RadioButton_住宅の建て方_共同住宅"
        Me.RadioButton_住宅の建て方_共同住宅.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_住宅の建て方_共同住宅.TabIndex = 2
        Me.RadioButton_住宅の建て方_共同住宅.TabStop = True
        Me.RadioButton_住宅の建て方_共同住宅.Tag = ""
        Me.RadioButton_住宅の建て方_共同住宅.Text = "共同住宅"
        Me.RadioButton_住宅の建て方_共同住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅の建て方_一戸建住宅
        '
        Me.RadioButton_住宅の建て方_一戸建住宅.AutoSize = True
        Me.RadioButton_住宅の建て方_一戸建住宅.CancelEnable = True
        Me.RadioButton_住宅の建て方_一戸建住宅.Location = New System.Drawing.Point(152, 4)
        Me.RadioButton_住宅の建て方_一戸建住宅.Name = "RadioButton_住宅の建て方_一戸建住宅"
        Me.RadioButton_住宅の建て方_一戸建住宅.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_住宅の建て方_一戸建住宅.TabIndex = 0
        Me.RadioButton_住宅の建て方_一戸建住宅.TabStop = True
        Me.RadioButton_住宅の建て方_一戸建住宅.Tag = ""
        Me.RadioButton_住宅の建て方_一戸建住宅.Text = "一戸建住宅"
        Me.RadioButton_住宅の建て方_一戸建住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅の建て方_長屋建住宅
        '
        Me.RadioButton_住宅の建て方_長屋建住宅.AutoSize = True
        Me.RadioButton_住宅の建て方_長屋建住宅.CancelEnable = True
        Me.RadioButton_住宅の建て方_長屋建住宅.Location = New System.Drawing.Point(265, 3)
        Me.RadioButton_住宅の建て方_長屋建住宅.Name = "RadioButton_住宅の建て方_長屋建住宅"
        Me.RadioButton_住宅の建て方_長屋建住宅.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_住宅の建て方_長屋建住宅.TabIndex = 1
        Me.RadioButton_住宅の建て方_長屋建住宅.TabStop = True
        Me.RadioButton_住宅の建て方_長屋建住宅.Tag = ""
        Me.RadioButton_住宅の建て方_長屋建住宅.Text = "長屋建住宅"
        Me.RadioButton_住宅の建て方_長屋建住宅.UseVisualStyleBackColor = True
        '
        'Label_住宅の建て方
        '
        Me.Label_住宅の建て方.AutoSize = True
        Me.Label_住宅の建て方.Location = New System.Drawing.Point(0, 6)
        Me.Label_住宅の建て方.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅の建て方.Name = "Label_住宅の建て方"
        Me.Label_住宅の建て方.Size = New System.Drawing.Size(87, 12)
        Me.Label_住宅の建て方.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅の建て方.TabIndex = 0
        Me.Label_住宅の建て方.Text = "ﾍ．住宅の建て方"
        Me.Label_住宅の建て方.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事部分の床面積の合計
        '
        Me.Panel_工事部分の床面積の合計.Controls.Add(Me.Label_工事部分の床面積の合計)
        Me.Panel_工事部分の床面積の合計.Controls.Add(Me.Panel_工事部分の床面積の合計_1)
        Me.Panel_工事部分の床面積の合計.Controls.Add(Me.Panel_工事部分の床面積の合計_2)
        Me.Panel_工事部分の床面積の合計.Controls.Add(Me.Panel_工事部分の床面積の合計_3)
        Me.Panel_工事部分の床面積の合計.Controls.Add(Me.Panel_工事部分の床面積の合計_4)
        Me.Panel_工事部分の床面積の合計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事部分の床面積の合計.Location = New System.Drawing.Point(1, 251)
        Me.Panel_工事部分の床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の床面積の合計.Name = "Panel_工事部分の床面積の合計"
        Me.Panel_工事部分の床面積の合計.Size = New System.Drawing.Size(607, 24)
        Me.Panel_工事部分の床面積の合計.TabIndex = 8
        '
        'Label_工事部分の床面積の合計
        '
        Me.Label_工事部分の床面積の合計.AutoSize = True
        Me.Label_工事部分の床面積の合計.Location = New System.Drawing.Point(0, 6)
        Me.Label_工事部分の床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の床面積の合計.Name = "Label_工事部分の床面積の合計"
        Me.Label_工事部分の床面積の合計.Size = New System.Drawing.Size(147, 12)
        Me.Label_工事部分の床面積の合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の床面積の合計.TabIndex = 10
        Me.Label_工事部分の床面積の合計.Text = "ﾘ．工事部分の床面積の合計"
        Me.Label_工事部分の床面積の合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事部分の床面積の合計_1
        '
        Me.Panel_工事部分の床面積の合計_1.Controls.Add(Me.Label_工事部分の床面積の合計_1_単位)
        Me.Panel_工事部分の床面積の合計_1.Controls.Add(Me.TextBox_工事部分の床面積の合計_1)
        Me.Panel_工事部分の床面積の合計_1.Enabled = False
        Me.Panel_工事部分の床面積の合計_1.Location = New System.Drawing.Point(149, 0)
        Me.Panel_工事部分の床面積の合計_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の床面積の合計_1.Name = "Panel_工事部分の床面積の合計_1"
        Me.Panel_工事部分の床面積の合計_1.Size = New System.Drawing.Size(113, 24)
        Me.Panel_工事部分の床面積の合計_1.TabIndex = 0
        '
        'Label_工事部分の床面積の合計_1_単位
        '
        Me.Label_工事部分の床面積の合計_1_単位.AutoSize = True
        Me.Label_工事部分の床面積の合計_1_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_工事部分の床面積の合計_1_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の床面積の合計_1_単位.Name = "Label_工事部分の床面積の合計_1_単位"
        Me.Label_工事部分の床面積の合計_1_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事部分の床面積の合計_1_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の床面積の合計_1_単位.TabIndex = 13
        Me.Label_工事部分の床面積の合計_1_単位.Tag = ""
        Me.Label_工事部分の床面積の合計_1_単位.Text = "㎡"
        Me.Label_工事部分の床面積の合計_1_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事部分の床面積の合計_1
        '
        Me.TextBox_工事部分の床面積の合計_1.DecimalDigit = 2
        Me.TextBox_工事部分の床面積の合計_1.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_工事部分の床面積の合計_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事部分の床面積の合計_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事部分の床面積の合計_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工事部分の床面積の合計_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工事部分の床面積の合計_1.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_工事部分の床面積の合計_1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_工事部分の床面積の合計_1.MaxLength = 13
        Me.TextBox_工事部分の床面積の合計_1.MinusPermit = True
        Me.TextBox_工事部分の床面積の合計_1.MultiTextWidthB = 0
        Me.TextBox_工事部分の床面積の合計_1.Name = "TextBox_工事部分の床面積の合計_1"
        Me.TextBox_工事部分の床面積の合計_1.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_工事部分の床面積の合計_1.TabIndex = 0
        Me.TextBox_工事部分の床面積の合計_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_工事部分の床面積の合計_1.TrimDecimalEndZero = False
        '
        'Panel_工事部分の床面積の合計_2
        '
        Me.Panel_工事部分の床面積の合計_2.Controls.Add(Me.Label_工事部分の床面積の合計_2_単位)
        Me.Panel_工事部分の床面積の合計_2.Controls.Add(Me.TextBox_工事部分の床面積の合計_2)
        Me.Panel_工事部分の床面積の合計_2.Enabled = False
        Me.Panel_工事部分の床面積の合計_2.Location = New System.Drawing.Point(262, 0)
        Me.Panel_工事部分の床面積の合計_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の床面積の合計_2.Name = "Panel_工事部分の床面積の合計_2"
        Me.Panel_工事部分の床面積の合計_2.Size = New System.Drawing.Size(113, 24)
        Me.Panel_工事部分の床面積の合計_2.TabIndex = 1
        '
        'Label_工事部分の床面積の合計_2_単位
        '
        Me.Label_工事部分の床面積の合計_2_単位.AutoSize = True
        Me.Label_工事部分の床面積の合計_2_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_工事部分の床面積の合計_2_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の床面積の合計_2_単位.Name = "Label_工事部分の床面積の合計_2_単位"
        Me.Label_工事部分の床面積の合計_2_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事部分の床面積の合計_2_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の床面積の合計_2_単位.TabIndex = 13
        Me.Label_工事部分の床面積の合計_2_単位.Text = "㎡"
        Me.Label_工事部分の床面積の合計_2_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事部分の床面積の合計_2
        '
        Me.TextBox_工事部分の床面積の合計_2.DecimalDigit = 2
        Me.TextBox_工事部分の床面積の合計_2.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_工事部分の床面積の合計_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事部分の床面積の合計_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事部分の床面積の合計_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工事部分の床面積の合計_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工事部分の床面積の合計_2.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_工事部分の床面積の合計_2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_工事部分の床面積の合計_2.MaxLength = 13
        Me.TextBox_工事部分の床面積の合計_2.MinusPermit = True
        Me.TextBox_工事部分の床面積の合計_2.MultiTextWidthB = 0
        Me.TextBox_工事部分の床面積の合計_2.Name = "TextBox_工事部分の床面積の合計_2"
        Me.TextBox_工事部分の床面積の合計_2.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_工事部分の床面積の合計_2.TabIndex = 0
        Me.TextBox_工事部分の床面積の合計_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_工事部分の床面積の合計_2.TrimDecimalEndZero = False
        '
        'Panel_工事部分の床面積の合計_3
        '
        Me.Panel_工事部分の床面積の合計_3.Controls.Add(Me.Label_工事部分の床面積の合計_3_単位)
        Me.Panel_工事部分の床面積の合計_3.Controls.Add(Me.TextBox_工事部分の床面積の合計_3)
        Me.Panel_工事部分の床面積の合計_3.Enabled = False
        Me.Panel_工事部分の床面積の合計_3.Location = New System.Drawing.Point(375, 0)
        Me.Panel_工事部分の床面積の合計_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の床面積の合計_3.Name = "Panel_工事部分の床面積の合計_3"
        Me.Panel_工事部分の床面積の合計_3.Size = New System.Drawing.Size(113, 24)
        Me.Panel_工事部分の床面積の合計_3.TabIndex = 2
        '
        'Label_工事部分の床面積の合計_3_単位
        '
        Me.Label_工事部分の床面積の合計_3_単位.AutoSize = True
        Me.Label_工事部分の床面積の合計_3_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_工事部分の床面積の合計_3_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の床面積の合計_3_単位.Name = "Label_工事部分の床面積の合計_3_単位"
        Me.Label_工事部分の床面積の合計_3_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事部分の床面積の合計_3_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の床面積の合計_3_単位.TabIndex = 13
        Me.Label_工事部分の床面積の合計_3_単位.Text = "㎡"
        Me.Label_工事部分の床面積の合計_3_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事部分の床面積の合計_3
        '
        Me.TextBox_工事部分の床面積の合計_3.DecimalDigit = 2
        Me.TextBox_工事部分の床面積の合計_3.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_工事部分の床面積の合計_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事部分の床面積の合計_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事部分の床面積の合計_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工事部分の床面積の合計_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工事部分の床面積の合計_3.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_工事部分の床面積の合計_3.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_工事部分の床面積の合計_3.MaxLength = 13
        Me.TextBox_工事部分の床面積の合計_3.MinusPermit = True
        Me.TextBox_工事部分の床面積の合計_3.MultiTextWidthB = 0
        Me.TextBox_工事部分の床面積の合計_3.Name = "TextBox_工事部分の床面積の合計_3"
        Me.TextBox_工事部分の床面積の合計_3.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_工事部分の床面積の合計_3.TabIndex = 0
        Me.TextBox_工事部分の床面積の合計_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_工事部分の床面積の合計_3.TrimDecimalEndZero = False
        '
        'Panel_工事部分の床面積の合計_4
        '
        Me.Panel_工事部分の床面積の合計_4.Controls.Add(Me.Label_工事部分の床面積の合計_4_単位)
        Me.Panel_工事部分の床面積の合計_4.Controls.Add(Me.TextBox_工事部分の床面積の合計_4)
        Me.Panel_工事部分の床面積の合計_4.Enabled = False
        Me.Panel_工事部分の床面積の合計_4.Location = New System.Drawing.Point(488, 0)
        Me.Panel_工事部分の床面積の合計_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の床面積の合計_4.Name = "Panel_工事部分の床面積の合計_4"
        Me.Panel_工事部分の床面積の合計_4.Size = New System.Drawing.Size(113, 24)
        Me.Panel_工事部分の床面積の合計_4.TabIndex = 3
        '
        'Label_工事部分の床面積の合計_4_単位
        '
        Me.Label_工事部分の床面積の合計_4_単位.AutoSize = True
        Me.Label_工事部分の床面積の合計_4_単位.Location = New System.Drawing.Point(94, 6)
        Me.Label_工事部分の床面積の合計_4_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の床面積の合計_4_単位.Name = "Label_工事部分の床面積の合計_4_単位"
        Me.Label_工事部分の床面積の合計_4_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_工事部分の床面積の合計_4_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の床面積の合計_4_単位.TabIndex = 13
        Me.Label_工事部分の床面積の合計_4_単位.Text = "㎡"
        Me.Label_工事部分の床面積の合計_4_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事部分の床面積の合計_4
        '
        Me.TextBox_工事部分の床面積の合計_4.DecimalDigit = 2
        Me.TextBox_工事部分の床面積の合計_4.DecimalValue = CType(Nothing, System.Nullable(Of Decimal))
        Me.TextBox_工事部分の床面積の合計_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事部分の床面積の合計_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事部分の床面積の合計_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工事部分の床面積の合計_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工事部分の床面積の合計_4.IntegerValue = CType(Nothing, System.Nullable(Of Integer))
        Me.TextBox_工事部分の床面積の合計_4.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_工事部分の床面積の合計_4.MaxLength = 13
        Me.TextBox_工事部分の床面積の合計_4.MinusPermit = True
        Me.TextBox_工事部分の床面積の合計_4.MultiTextWidthB = 0
        Me.TextBox_工事部分の床面積の合計_4.Name = "TextBox_工事部分の床面積の合計_4"
        Me.TextBox_工事部分の床面積の合計_4.Size = New System.Drawing.Size(90, 19)
        Me.TextBox_工事部分の床面積の合計_4.TabIndex = 0
        Me.TextBox_工事部分の床面積の合計_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_工事部分の床面積の合計_4.TrimDecimalEndZero = False
        '
        'Panel_種類
        '
        Me.Panel_種類.Controls.Add(Me.RadioButton_住宅の種類_その他の住宅)
        Me.Panel_種類.Controls.Add(Me.RadioButton_住宅の種類_併用住宅)
        Me.Panel_種類.Controls.Add(Me.RadioButton_住宅の種類_専用住宅)
        Me.Panel_種類.Controls.Add(Me.Label_種類)
        Me.Panel_種類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_種類.Location = New System.Drawing.Point(1, 151)
        Me.Panel_種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_種類.Name = "Panel_種類"
        Me.Panel_種類.Size = New System.Drawing.Size(607, 24)
        Me.Panel_種類.TabIndex = 4
        '
        'RadioButton_住宅の種類_その他の住宅
        '
        Me.RadioButton_住宅の種類_その他の住宅.AutoSize = True
        Me.RadioButton_住宅の種類_その他の住宅.CancelEnable = True
        Me.RadioButton_住宅の種類_その他の住宅.Location = New System.Drawing.Point(380, 4)
        Me.RadioButton_住宅の種類_その他の住宅.Name = "RadioButton_住宅の種類_その他の住宅"
        Me.RadioButton_住宅の種類_その他の住宅.Size = New System.Drawing.Size(88, 16)
        Me.RadioButton_住宅の種類_その他の住宅.TabIndex = 2
        Me.RadioButton_住宅の種類_その他の住宅.TabStop = True
        Me.RadioButton_住宅の種類_その他の住宅.Tag = ""
        Me.RadioButton_住宅の種類_その他の住宅.Text = "その他の住宅"
        Me.RadioButton_住宅の種類_その他の住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅の種類_併用住宅
        '
        Me.RadioButton_住宅の種類_併用住宅.AutoSize = True
        Me.RadioButton_住宅の種類_併用住宅.CancelEnable = True
        Me.RadioButton_住宅の種類_併用住宅.Location = New System.Drawing.Point(265, 4)
        Me.RadioButton_住宅の種類_併用住宅.Name = "RadioButton_住宅の種類_併用住宅"
        Me.RadioButton_住宅の種類_併用住宅.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_住宅の種類_併用住宅.TabIndex = 1
        Me.RadioButton_住宅の種類_併用住宅.TabStop = True
        Me.RadioButton_住宅の種類_併用住宅.Tag = ""
        Me.RadioButton_住宅の種類_併用住宅.Text = "併用住宅"
        Me.RadioButton_住宅の種類_併用住宅.UseVisualStyleBackColor = True
        '
        'RadioButton_住宅の種類_専用住宅
        '
        Me.RadioButton_住宅の種類_専用住宅.AutoSize = True
        Me.RadioButton_住宅の種類_専用住宅.CancelEnable = True
        Me.RadioButton_住宅の種類_専用住宅.Location = New System.Drawing.Point(152, 4)
        Me.RadioButton_住宅の種類_専用住宅.Name = "RadioButton_住宅の種類_専用住宅"
        Me.RadioButton_住宅の種類_専用住宅.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_住宅の種類_専用住宅.TabIndex = 0
        Me.RadioButton_住宅の種類_専用住宅.TabStop = True
        Me.RadioButton_住宅の種類_専用住宅.Tag = ""
        Me.RadioButton_住宅の種類_専用住宅.Text = "専用住宅"
        Me.RadioButton_住宅の種類_専用住宅.UseVisualStyleBackColor = True
        '
        'Label_種類
        '
        Me.Label_種類.AutoSize = True
        Me.Label_種類.Location = New System.Drawing.Point(0, 6)
        Me.Label_種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種類.Name = "Label_種類"
        Me.Label_種類.Size = New System.Drawing.Size(79, 12)
        Me.Label_種類.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_種類.TabIndex = 7
        Me.Label_種類.Text = "ﾎ．住宅の種類"
        Me.Label_種類.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_利用関係
        '
        Me.Panel_利用関係.Controls.Add(Me.Label_利用関係)
        Me.Panel_利用関係.Controls.Add(Me.CheckBox_利用関係_分譲住宅)
        Me.Panel_利用関係.Controls.Add(Me.CheckBox_利用関係_給与住宅)
        Me.Panel_利用関係.Controls.Add(Me.CheckBox_利用関係_貸家)
        Me.Panel_利用関係.Controls.Add(Me.CheckBox_利用関係_持家)
        Me.Panel_利用関係.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_利用関係.Location = New System.Drawing.Point(1, 201)
        Me.Panel_利用関係.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_利用関係.Name = "Panel_利用関係"
        Me.Panel_利用関係.Size = New System.Drawing.Size(607, 24)
        Me.Panel_利用関係.TabIndex = 6
        '
        'Label_利用関係
        '
        Me.Label_利用関係.AutoSize = True
        Me.Label_利用関係.Location = New System.Drawing.Point(0, 6)
        Me.Label_利用関係.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_利用関係.Name = "Label_利用関係"
        Me.Label_利用関係.Size = New System.Drawing.Size(67, 12)
        Me.Label_利用関係.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_利用関係.TabIndex = 8
        Me.Label_利用関係.Text = "ﾄ．利用関係"
        Me.Label_利用関係.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_利用関係_分譲住宅
        '
        Me.CheckBox_利用関係_分譲住宅.AutoSize = True
        Me.CheckBox_利用関係_分譲住宅.Location = New System.Drawing.Point(495, 5)
        Me.CheckBox_利用関係_分譲住宅.Name = "CheckBox_利用関係_分譲住宅"
        Me.CheckBox_利用関係_分譲住宅.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_利用関係_分譲住宅.TabIndex = 3
        Me.CheckBox_利用関係_分譲住宅.Tag = ""
        Me.CheckBox_利用関係_分譲住宅.Text = "分譲住宅"
        Me.CheckBox_利用関係_分譲住宅.UseVisualStyleBackColor = True
        '
        'CheckBox_利用関係_給与住宅
        '
        Me.CheckBox_利用関係_給与住宅.AutoSize = True
        Me.CheckBox_利用関係_給与住宅.Location = New System.Drawing.Point(380, 5)
        Me.CheckBox_利用関係_給与住宅.Name = "CheckBox_利用関係_給与住宅"
        Me.CheckBox_利用関係_給与住宅.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_利用関係_給与住宅.TabIndex = 2
        Me.CheckBox_利用関係_給与住宅.Tag = ""
        Me.CheckBox_利用関係_給与住宅.Text = "給与住宅"
        Me.CheckBox_利用関係_給与住宅.UseVisualStyleBackColor = True
        '
        'CheckBox_利用関係_貸家
        '
        Me.CheckBox_利用関係_貸家.AutoSize = True
        Me.CheckBox_利用関係_貸家.Location = New System.Drawing.Point(265, 5)
        Me.CheckBox_利用関係_貸家.Name = "CheckBox_利用関係_貸家"
        Me.CheckBox_利用関係_貸家.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_利用関係_貸家.TabIndex = 1
        Me.CheckBox_利用関係_貸家.Tag = ""
        Me.CheckBox_利用関係_貸家.Text = "貸家"
        Me.CheckBox_利用関係_貸家.UseVisualStyleBackColor = True
        '
        'CheckBox_利用関係_持家
        '
        Me.CheckBox_利用関係_持家.AutoSize = True
        Me.CheckBox_利用関係_持家.Location = New System.Drawing.Point(152, 5)
        Me.CheckBox_利用関係_持家.Name = "CheckBox_利用関係_持家"
        Me.CheckBox_利用関係_持家.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_利用関係_持家.TabIndex = 0
        Me.CheckBox_利用関係_持家.Tag = ""
        Me.CheckBox_利用関係_持家.Text = "持家"
        Me.CheckBox_利用関係_持家.UseVisualStyleBackColor = True
        '
        'Panel_建築工法
        '
        Me.Panel_建築工法.Controls.Add(Me.RadioButton_建築工法_枠組壁工法)
        Me.Panel_建築工法.Controls.Add(Me.RadioButton_建築工法_在来工法)
        Me.Panel_建築工法.Controls.Add(Me.RadioButton_建築工法_プレハブ工法)
        Me.Panel_建築工法.Controls.Add(Me.Label_建築工法)
        Me.Panel_建築工法.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築工法.Location = New System.Drawing.Point(1, 126)
        Me.Panel_建築工法.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築工法.Name = "Panel_建築工法"
        Me.Panel_建築工法.Size = New System.Drawing.Size(607, 24)
        Me.Panel_建築工法.TabIndex = 3
        '
        'RadioButton_建築工法_枠組壁工法
        '
        Me.RadioButton_建築工法_枠組壁工法.AutoSize = True
        Me.RadioButton_建築工法_枠組壁工法.CancelEnable = True
        Me.RadioButton_建築工法_枠組壁工法.Location = New System.Drawing.Point(380, 4)
        Me.RadioButton_建築工法_枠組壁工法.Name = "RadioButton_建築工法_枠組壁工法"
        Me.RadioButton_建築工法_枠組壁工法.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton_建築工法_枠組壁工法.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton_建築工法_枠組壁工法.TabIndex = 2
        Me.RadioButton_建築工法_枠組壁工法.TabStop = True
        Me.RadioButton_建築工法_枠組壁工法.Tag = ""
        Me.RadioButton_建築工法_枠組壁工法.Text = "枠組壁工法"
        Me.RadioButton_建築工法_枠組壁工法.UseVisualStyleBackColor = True
        '
        'RadioButton_建築工法_在来工法
        '
        Me.RadioButton_建築工法_在来工法.AutoSize = True
        Me.RadioButton_建築工法_在来工法.CancelEnable = True
        Me.RadioButton_建築工法_在来工法.Location = New System.Drawing.Point(152, 4)
        Me.RadioButton_建築工法_在来工法.Name = "RadioButton_建築工法_在来工法"
        Me.RadioButton_建築工法_在来工法.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_建築工法_在来工法.TabIndex = 0
        Me.RadioButton_建築工法_在来工法.TabStop = True
        Me.RadioButton_建築工法_在来工法.Tag = ""
        Me.RadioButton_建築工法_在来工法.Text = "在来工法"
        Me.RadioButton_建築工法_在来工法.UseVisualStyleBackColor = True
        '
        'RadioButton_建築工法_プレハブ工法
        '
        Me.RadioButton_建築工法_プレハブ工法.AutoSize = True
        Me.RadioButton_建築工法_プレハブ工法.CancelEnable = True
        Me.RadioButton_建築工法_プレハブ工法.Location = New System.Drawing.Point(265, 4)
        Me.RadioButton_建築工法_プレハブ工法.Name = "RadioButton_建築工法_プレハブ工法"
        Me.RadioButton_建築工法_プレハブ工法.Size = New System.Drawing.Size(84, 16)
        Me.RadioButton_建築工法_プレハブ工法.TabIndex = 1
        Me.RadioButton_建築工法_プレハブ工法.TabStop = True
        Me.RadioButton_建築工法_プレハブ工法.Tag = ""
        Me.RadioButton_建築工法_プレハブ工法.Text = "プレハブ工法"
        Me.RadioButton_建築工法_プレハブ工法.UseVisualStyleBackColor = True
        '
        'Panel_新設とその他の別
        '
        Me.Panel_新設とその他の別.Controls.Add(Me.Panel_新設とその他の別_その他)
        Me.Panel_新設とその他の別.Controls.Add(Me.Panel_新設とその他の別_新設)
        Me.Panel_新設とその他の別.Controls.Add(Me.RadioButton_新設とその他の別_その他)
        Me.Panel_新設とその他の別.Controls.Add(Me.RadioButton_新設とその他の別_新設)
        Me.Panel_新設とその他の別.Controls.Add(Me.Label_新設とその他の別)
        Me.Panel_新設とその他の別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_新設とその他の別.Location = New System.Drawing.Point(1, 26)
        Me.Panel_新設とその他の別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_新設とその他の別.Name = "Panel_新設とその他の別"
        Me.Panel_新設とその他の別.Size = New System.Drawing.Size(607, 49)
        Me.Panel_新設とその他の別.TabIndex = 1
        Me.Panel_新設とその他の別.Tag = ""
        '
        'Panel_新設とその他の別_その他
        '
        Me.Panel_新設とその他の別_その他.Controls.Add(Me.Label__新設とその他の別_その他2)
        Me.Panel_新設とその他の別_その他.Controls.Add(Me.Label__新設とその他の別_その他1)
        Me.Panel_新設とその他の別_その他.Controls.Add(Me.RadioButton_新設とその他の別_その他_改築)
        Me.Panel_新設とその他の別_その他.Controls.Add(Me.RadioButton_新設とその他の別_その他_増築)
        Me.Panel_新設とその他の別_その他.Enabled = False
        Me.Panel_新設とその他の別_その他.Location = New System.Drawing.Point(235, 25)
        Me.Panel_新設とその他の別_その他.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_新設とその他の別_その他.Name = "Panel_新設とその他の別_その他"
        Me.Panel_新設とその他の別_その他.Size = New System.Drawing.Size(309, 24)
        Me.Panel_新設とその他の別_その他.TabIndex = 3
        Me.Panel_新設とその他の別_その他.Tag = ""
        '
        'Label__新設とその他の別_その他2
        '
        Me.Label__新設とその他の別_その他2.AutoSize = True
        Me.Label__新設とその他の別_その他2.Location = New System.Drawing.Point(287, 6)
        Me.Label__新設とその他の別_その他2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__新設とその他の別_その他2.Name = "Label__新設とその他の別_その他2"
        Me.Label__新設とその他の別_その他2.Size = New System.Drawing.Size(11, 12)
        Me.Label__新設とその他の別_その他2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label__新設とその他の別_その他2.TabIndex = 19
        Me.Label__新設とその他の別_その他2.Tag = ""
        Me.Label__新設とその他の別_その他2.Text = "）"
        Me.Label__新設とその他の別_その他2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label__新設とその他の別_その他1
        '
        Me.Label__新設とその他の別_その他1.AutoSize = True
        Me.Label__新設とその他の別_その他1.Location = New System.Drawing.Point(11, 6)
        Me.Label__新設とその他の別_その他1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label__新設とその他の別_その他1.Name = "Label__新設とその他の別_その他1"
        Me.Label__新設とその他の別_その他1.Size = New System.Drawing.Size(11, 12)
        Me.Label__新設とその他の別_その他1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label__新設とその他の別_その他1.TabIndex = 17
        Me.Label__新設とその他の別_その他1.Tag = ""
        Me.Label__新設とその他の別_その他1.Text = "（"
        Me.Label__新設とその他の別_その他1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_新設とその他の別_その他_増築
        '
        Me.RadioButton_新設とその他の別_その他_増築.AutoSize = True
        Me.RadioButton_新設とその他の別_その他_増築.CancelEnable = True
        Me.RadioButton_新設とその他の別_その他_増築.Location = New System.Drawing.Point(131, 4)
        Me.RadioButton_新設とその他の別_その他_増築.Name = "RadioButton_新設とその他の別_その他_増築"
        Me.RadioButton_新設とその他の別_その他_増築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_その他_増築.TabIndex = 0
        Me.RadioButton_新設とその他の別_その他_増築.TabStop = True
        Me.RadioButton_新設とその他の別_その他_増築.Tag = ""
        Me.RadioButton_新設とその他の別_その他_増築.Text = "増築"
        Me.RadioButton_新設とその他の別_その他_増築.UseVisualStyleBackColor = True
        '
        'Panel_新設とその他の別_新設
        '
        Me.Panel_新設とその他の別_新設.Controls.Add(Me.Label_新設とその他の別_新設2)
        Me.Panel_新設とその他の別_新設.Controls.Add(Me.Label_新設とその他の別_新設1)
        Me.Panel_新設とその他の別_新設.Controls.Add(Me.RadioButton_新設とその他の別_新設_新築)
        Me.Panel_新設とその他の別_新設.Controls.Add(Me.RadioButton_新設とその他の別_新設_改築)
        Me.Panel_新設とその他の別_新設.Controls.Add(Me.RadioButton_新設とその他の別_新設_増築)
        Me.Panel_新設とその他の別_新設.Enabled = False
        Me.Panel_新設とその他の別_新設.Location = New System.Drawing.Point(235, 0)
        Me.Panel_新設とその他の別_新設.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_新設とその他の別_新設.Name = "Panel_新設とその他の別_新設"
        Me.Panel_新設とその他の別_新設.Size = New System.Drawing.Size(309, 24)
        Me.Panel_新設とその他の別_新設.TabIndex = 2
        Me.Panel_新設とその他の別_新設.Tag = ""
        '
        'Label_新設とその他の別_新設2
        '
        Me.Label_新設とその他の別_新設2.AutoSize = True
        Me.Label_新設とその他の別_新設2.Location = New System.Drawing.Point(287, 6)
        Me.Label_新設とその他の別_新設2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_新設とその他の別_新設2.Name = "Label_新設とその他の別_新設2"
        Me.Label_新設とその他の別_新設2.Size = New System.Drawing.Size(11, 12)
        Me.Label_新設とその他の別_新設2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_新設とその他の別_新設2.TabIndex = 18
        Me.Label_新設とその他の別_新設2.Tag = ""
        Me.Label_新設とその他の別_新設2.Text = "）"
        Me.Label_新設とその他の別_新設2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_新設とその他の別_新設1
        '
        Me.Label_新設とその他の別_新設1.AutoSize = True
        Me.Label_新設とその他の別_新設1.Location = New System.Drawing.Point(11, 6)
        Me.Label_新設とその他の別_新設1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_新設とその他の別_新設1.Name = "Label_新設とその他の別_新設1"
        Me.Label_新設とその他の別_新設1.Size = New System.Drawing.Size(11, 12)
        Me.Label_新設とその他の別_新設1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_新設とその他の別_新設1.TabIndex = 16
        Me.Label_新設とその他の別_新設1.Tag = ""
        Me.Label_新設とその他の別_新設1.Text = "（"
        Me.Label_新設とその他の別_新設1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_新設とその他の別_新設_改築
        '
        Me.RadioButton_新設とその他の別_新設_改築.AutoSize = True
        Me.RadioButton_新設とその他の別_新設_改築.CancelEnable = True
        Me.RadioButton_新設とその他の別_新設_改築.Location = New System.Drawing.Point(209, 4)
        Me.RadioButton_新設とその他の別_新設_改築.Name = "RadioButton_新設とその他の別_新設_改築"
        Me.RadioButton_新設とその他の別_新設_改築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_新設_改築.TabIndex = 2
        Me.RadioButton_新設とその他の別_新設_改築.TabStop = True
        Me.RadioButton_新設とその他の別_新設_改築.Tag = ""
        Me.RadioButton_新設とその他の別_新設_改築.Text = "改築"
        Me.RadioButton_新設とその他の別_新設_改築.UseVisualStyleBackColor = True
        '
        'RadioButton_新設とその他の別_新設_増築
        '
        Me.RadioButton_新設とその他の別_新設_増築.AutoSize = True
        Me.RadioButton_新設とその他の別_新設_増築.CancelEnable = True
        Me.RadioButton_新設とその他の別_新設_増築.Location = New System.Drawing.Point(131, 4)
        Me.RadioButton_新設とその他の別_新設_増築.Name = "RadioButton_新設とその他の別_新設_増築"
        Me.RadioButton_新設とその他の別_新設_増築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_新設_増築.TabIndex = 1
        Me.RadioButton_新設とその他の別_新設_増築.TabStop = True
        Me.RadioButton_新設とその他の別_新設_増築.Tag = ""
        Me.RadioButton_新設とその他の別_新設_増築.Text = "増築"
        Me.RadioButton_新設とその他の別_新設_増築.UseVisualStyleBackColor = True
        '
        'RadioButton_新設とその他の別_新設
        '
        Me.RadioButton_新設とその他の別_新設.AutoSize = True
        Me.RadioButton_新設とその他の別_新設.CancelEnable = True
        Me.RadioButton_新設とその他の別_新設.Location = New System.Drawing.Point(152, 4)
        Me.RadioButton_新設とその他の別_新設.Name = "RadioButton_新設とその他の別_新設"
        Me.RadioButton_新設とその他の別_新設.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_新設とその他の別_新設.TabIndex = 0
        Me.RadioButton_新設とその他の別_新設.TabStop = True
        Me.RadioButton_新設とその他の別_新設.Tag = ""
        Me.RadioButton_新設とその他の別_新設.Text = "新設"
        Me.RadioButton_新設とその他の別_新設.UseVisualStyleBackColor = True
        '
        'Panel_資金
        '
        Me.Panel_資金.Controls.Add(Me.CheckBox_資金_独立行政法人都市再生機構)
        Me.Panel_資金.Controls.Add(Me.CheckBox_資金_その他)
        Me.Panel_資金.Controls.Add(Me.CheckBox_資金_独立行政法人住宅金融支援機構)
        Me.Panel_資金.Controls.Add(Me.CheckBox_資金_公営)
        Me.Panel_資金.Controls.Add(Me.CheckBox_資金_民間資金)
        Me.Panel_資金.Controls.Add(Me.Label_資金)
        Me.Panel_資金.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_資金.Location = New System.Drawing.Point(1, 76)
        Me.Panel_資金.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_資金.Name = "Panel_資金"
        Me.Panel_資金.Size = New System.Drawing.Size(607, 49)
        Me.Panel_資金.TabIndex = 2
        '
        'CheckBox_資金_独立行政法人都市再生機構
        '
        Me.CheckBox_資金_独立行政法人都市再生機構.AutoSize = True
        Me.CheckBox_資金_独立行政法人都市再生機構.Location = New System.Drawing.Point(152, 27)
        Me.CheckBox_資金_独立行政法人都市再生機構.Name = "CheckBox_資金_独立行政法人都市再生機構"
        Me.CheckBox_資金_独立行政法人都市再生機構.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox_資金_独立行政法人都市再生機構.TabIndex = 3
        Me.CheckBox_資金_独立行政法人都市再生機構.Tag = ""
        Me.CheckBox_資金_独立行政法人都市再生機構.Text = "都市再生機構住宅"
        Me.CheckBox_資金_独立行政法人都市再生機構.UseVisualStyleBackColor = True
        '
        'CheckBox_資金_その他
        '
        Me.CheckBox_資金_その他.AutoSize = True
        Me.CheckBox_資金_その他.Location = New System.Drawing.Point(290, 27)
        Me.CheckBox_資金_その他.Name = "CheckBox_資金_その他"
        Me.CheckBox_資金_その他.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_資金_その他.TabIndex = 4
        Me.CheckBox_資金_その他.Tag = ""
        Me.CheckBox_資金_その他.Text = "その他"
        Me.CheckBox_資金_その他.UseVisualStyleBackColor = True
        '
        'CheckBox_資金_独立行政法人住宅金融支援機構
        '
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.AutoSize = True
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.Location = New System.Drawing.Point(399, 5)
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.Name = "CheckBox_資金_独立行政法人住宅金融支援機構"
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.TabIndex = 2
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.Tag = ""
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.Text = "住宅金融支援機構住宅"
        Me.CheckBox_資金_独立行政法人住宅金融支援機構.UseVisualStyleBackColor = True
        '
        'CheckBox_資金_公営
        '
        Me.CheckBox_資金_公営.AutoSize = True
        Me.CheckBox_資金_公営.Location = New System.Drawing.Point(290, 5)
        Me.CheckBox_資金_公営.Name = "CheckBox_資金_公営"
        Me.CheckBox_資金_公営.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_資金_公営.TabIndex = 1
        Me.CheckBox_資金_公営.Tag = ""
        Me.CheckBox_資金_公営.Text = "公営住宅"
        Me.CheckBox_資金_公営.UseVisualStyleBackColor = True
        '
        'CheckBox_資金_民間資金
        '
        Me.CheckBox_資金_民間資金.AutoSize = True
        Me.CheckBox_資金_民間資金.Location = New System.Drawing.Point(152, 5)
        Me.CheckBox_資金_民間資金.Name = "CheckBox_資金_民間資金"
        Me.CheckBox_資金_民間資金.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_資金_民間資金.TabIndex = 0
        Me.CheckBox_資金_民間資金.Tag = ""
        Me.CheckBox_資金_民間資金.Text = "民間資金住宅"
        Me.CheckBox_資金_民間資金.UseVisualStyleBackColor = True
        '
        'Panel_番号
        '
        Me.Panel_番号.Controls.Add(Me.ComboBox_番号)
        Me.Panel_番号.Controls.Add(Me.Label_番号)
        Me.Panel_番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(607, 24)
        Me.Panel_番号.TabIndex = 0
        '
        'ComboBox_番号
        '
        Me.ComboBox_番号.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_番号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_番号.FormattingEnabled = True
        Me.ComboBox_番号.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_番号.Location = New System.Drawing.Point(152, 3)
        Me.ComboBox_番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ComboBox_番号.Name = "ComboBox_番号"
        Me.ComboBox_番号.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox_番号.TabIndex = 0
        '
        'FlowLayoutPanel_住宅部分の概要
        '
        Me.FlowLayoutPanel_住宅部分の概要.AutoSize = True
        Me.FlowLayoutPanel_住宅部分の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_住宅部分の概要.Controls.Add(Me.ClearButton)
        Me.FlowLayoutPanel_住宅部分の概要.Controls.Add(Me.TableLayoutPanel_住宅部分の概要)
        Me.FlowLayoutPanel_住宅部分の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_住宅部分の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_住宅部分の概要.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_住宅部分の概要.Name = "FlowLayoutPanel_住宅部分の概要"
        Me.FlowLayoutPanel_住宅部分の概要.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_住宅部分の概要.Size = New System.Drawing.Size(615, 339)
        Me.FlowLayoutPanel_住宅部分の概要.TabIndex = 0
        Me.FlowLayoutPanel_住宅部分の概要.WrapContents = False
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearButton.Location = New System.Drawing.Point(537, 10)
        Me.ClearButton.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton.TabIndex = 0
        Me.ClearButton.Text = "クリア"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'Label_住宅部分の概要
        '
        Me.Label_住宅部分の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_住宅部分の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_住宅部分の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅部分の概要.ForeColor = System.Drawing.Color.White
        Me.Label_住宅部分の概要.Location = New System.Drawing.Point(0, 0)
        Me.Label_住宅部分の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅部分の概要.Name = "Label_住宅部分の概要"
        Me.Label_住宅部分の概要.Size = New System.Drawing.Size(615, 25)
        Me.Label_住宅部分の概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住宅部分の概要.TabIndex = 10
        Me.Label_住宅部分の概要.Text = "　住宅部分の概要"
        Me.Label_住宅部分の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_住宅部分の概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_住宅部分の概要)
        Me.Controls.Add(Me.Label_住宅部分の概要)
        Me.Name = "入力フォーム_住宅部分の概要"
        Me.Size = New System.Drawing.Size(615, 364)
        Me.TableLayoutPanel_住宅部分の概要.ResumeLayout(False)
        Me.Panel_戸数.ResumeLayout(False)
        Me.Panel_戸数.PerformLayout()
        Me.Panel_戸数_1.ResumeLayout(False)
        Me.Panel_戸数_1.PerformLayout()
        Me.Panel_戸数_2.ResumeLayout(False)
        Me.Panel_戸数_2.PerformLayout()
        Me.Panel_戸数_3.ResumeLayout(False)
        Me.Panel_戸数_3.PerformLayout()
        Me.Panel_戸数_4.ResumeLayout(False)
        Me.Panel_戸数_4.PerformLayout()
        Me.Panel_住宅の建て方.ResumeLayout(False)
        Me.Panel_住宅の建て方.PerformLayout()
        Me.Panel_工事部分の床面積の合計.ResumeLayout(False)
        Me.Panel_工事部分の床面積の合計.PerformLayout()
        Me.Panel_工事部分の床面積の合計_1.ResumeLayout(False)
        Me.Panel_工事部分の床面積の合計_1.PerformLayout()
        Me.Panel_工事部分の床面積の合計_2.ResumeLayout(False)
        Me.Panel_工事部分の床面積の合計_2.PerformLayout()
        Me.Panel_工事部分の床面積の合計_3.ResumeLayout(False)
        Me.Panel_工事部分の床面積の合計_3.PerformLayout()
        Me.Panel_工事部分の床面積の合計_4.ResumeLayout(False)
        Me.Panel_工事部分の床面積の合計_4.PerformLayout()
        Me.Panel_種類.ResumeLayout(False)
        Me.Panel_種類.PerformLayout()
        Me.Panel_利用関係.ResumeLayout(False)
        Me.Panel_利用関係.PerformLayout()
        Me.Panel_建築工法.ResumeLayout(False)
        Me.Panel_建築工法.PerformLayout()
        Me.Panel_新設とその他の別.ResumeLayout(False)
        Me.Panel_新設とその他の別.PerformLayout()
        Me.Panel_新設とその他の別_その他.ResumeLayout(False)
        Me.Panel_新設とその他の別_その他.PerformLayout()
        Me.Panel_新設とその他の別_新設.ResumeLayout(False)
        Me.Panel_新設とその他の別_新設.PerformLayout()
        Me.Panel_資金.ResumeLayout(False)
        Me.Panel_資金.PerformLayout()
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_番号.PerformLayout()
        Me.FlowLayoutPanel_住宅部分の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_住宅部分の概要.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_資金 As CALMETRO.NormalLabel
    Friend WithEvents RadioButton_新設とその他の別_その他_改築 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_新設とその他の別 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_住宅部分の概要 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_資金 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_資金_その他 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_資金_独立行政法人住宅金融支援機構 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_資金_公営 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_資金_民間資金 As CALMETRO.NormalCheckBox
    Friend WithEvents Label_建築工法 As CALMETRO.NormalLabel
    Friend WithEvents Panel_新設とその他の別 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_新設とその他の別_その他_増築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_新設とその他の別_新設_増築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_新設とその他の別_新設_新築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_新設とその他の別_その他 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_新設とその他の別_新設_改築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_新設とその他の別_新設 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_建築工法 As System.Windows.Forms.Panel
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_戸数_1 As CALMETRO.NumberTextBox
    Friend WithEvents TextBox_工事部分の床面積の合計_1 As CALMETRO.NumberTextBox
    Friend WithEvents FlowLayoutPanel_住宅部分の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_住宅部分の概要 As CALMETRO.NormalLabel
    Friend WithEvents CheckBox_資金_独立行政法人都市再生機構 As CALMETRO.NormalCheckBox
    Friend WithEvents RadioButton_建築工法_枠組壁工法 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_建築工法_在来工法 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_建築工法_プレハブ工法 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_工事部分の床面積の合計_1_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_種類 As CALMETRO.NormalLabel
    Friend WithEvents Panel_新設とその他の別_新設 As System.Windows.Forms.Panel
    Friend WithEvents Panel_種類 As System.Windows.Forms.Panel
    Friend WithEvents Panel_戸数_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_新設とその他の別_その他 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_住宅の建て方_一戸建住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_住宅の建て方_共同住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_住宅の建て方_長屋建住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_住宅の種類_その他の住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_住宅の種類_併用住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_住宅の種類_専用住宅 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_利用関係 As CALMETRO.NormalLabel
    Friend WithEvents Label_戸数 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事部分の床面積の合計 As CALMETRO.NormalLabel
    Friend WithEvents CheckBox_利用関係_持家 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_利用関係_貸家 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_利用関係_給与住宅 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_利用関係_分譲住宅 As CALMETRO.NormalCheckBox
    Friend WithEvents Panel_工事部分の床面積の合計_4 As System.Windows.Forms.Panel
    Friend WithEvents Label_工事部分の床面積の合計_4_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_工事部分の床面積の合計_4 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_工事部分の床面積の合計_3 As System.Windows.Forms.Panel
    Friend WithEvents Label_工事部分の床面積の合計_3_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_工事部分の床面積の合計_3 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_工事部分の床面積の合計_2 As System.Windows.Forms.Panel
    Friend WithEvents Label_工事部分の床面積の合計_2_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_工事部分の床面積の合計_2 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_戸数_4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_戸数_4 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_戸数_3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_戸数_3 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_戸数_2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_戸数_2 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_工事部分の床面積の合計_1 As System.Windows.Forms.Panel
    Friend WithEvents Label_戸数_4_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_戸数_3_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_戸数_2_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_戸数_1_単位 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_番号 As CALMETRO.NormalComboBox
    Friend WithEvents Label__新設とその他の別_その他2 As CALMETRO.NormalLabel
    Friend WithEvents Label__新設とその他の別_その他1 As CALMETRO.NormalLabel
    Friend WithEvents Label_新設とその他の別_新設2 As CALMETRO.NormalLabel
    Friend WithEvents Label_新設とその他の別_新設1 As CALMETRO.NormalLabel
    Friend WithEvents Panel_利用関係 As System.Windows.Forms.Panel
    Friend WithEvents Panel_戸数 As System.Windows.Forms.Panel
    Friend WithEvents Panel_工事部分の床面積の合計 As System.Windows.Forms.Panel
    Friend WithEvents ClearButton As CALMETRO.NormalButton
    Friend WithEvents Panel_住宅の建て方 As System.Windows.Forms.Panel
    Friend WithEvents Label_住宅の建て方 As CALMETRO.NormalLabel
End Class
