<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_工作物の概要
    Inherits 入力フォーム_工作物の概要_Base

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
        Me.TableLayoutPanel_工作物の概要 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_高さ = New System.Windows.Forms.Panel()
        Me.TextBox_高さ = New NumberTextBox()
        Me.Label_高さ_単位 = New NormalLabel()
        Me.Label_高さ = New NormalLabel()
        Me.Panel_工事種別 = New System.Windows.Forms.Panel()
        Me.CheckBox_工事種別_その他 = New NormalCheckBox()
        Me.CheckBox_工事種別_改築 = New NormalCheckBox()
        Me.CheckBox_工事種別_増築 = New NormalCheckBox()
        Me.TextBox_工事種別_その他概要 = New NormalTextBox()
        Me.CheckBox_工事種別_新築 = New NormalCheckBox()
        Me.Label_工事種別 = New NormalLabel()
        Me.Panel_種類 = New System.Windows.Forms.Panel()
        Me.TextBox_種類_種類名称 = New NormalTextBox()
        Me.Label_種類_区分 = New NormalLabel()
        Me.ComboBox_種類_種類区分コード = New NormalComboBox()
        Me.Label_種類 = New NormalLabel()
        Me.Panel_その他必要な事項 = New System.Windows.Forms.Panel()
        Me.Label_その他必要な事項 = New NormalLabel()
        Me.TextBox_その他必要な事項 = New NormalTextBox()
        Me.Panel_構造 = New System.Windows.Forms.Panel()
        Me.Label_構造 = New NormalLabel()
        Me.TextBox_構造 = New NormalTextBox()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.Label_番号 = New NormalLabel()
        Me.Label_番号_表示 = New NormalLabel()
        Me.FlowLayoutPanel_工作物の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_工作物の概要を入力 = New NormalButton()
        Me.Label_工作物の概要 = New NormalLabel()
        Me.TableLayoutPanel_工作物の概要.SuspendLayout()
        Me.Panel_高さ.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.Panel_種類.SuspendLayout()
        Me.Panel_その他必要な事項.SuspendLayout()
        Me.Panel_構造.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.FlowLayoutPanel_工作物の概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_工作物の概要
        '
        Me.TableLayoutPanel_工作物の概要.AutoSize = True
        Me.TableLayoutPanel_工作物の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工作物の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工作物の概要.ColumnCount = 2
        Me.TableLayoutPanel_工作物の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel_工作物の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 452.0!))
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_高さ, 0, 2)
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_工事種別, 0, 4)
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_種類, 0, 1)
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_その他必要な事項, 0, 5)
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_構造, 0, 3)
        Me.TableLayoutPanel_工作物の概要.Controls.Add(Me.Panel_番号, 0, 0)
        Me.TableLayoutPanel_工作物の概要.Location = New System.Drawing.Point(3, 10)
        Me.TableLayoutPanel_工作物の概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工作物の概要.Name = "TableLayoutPanel_工作物の概要"
        Me.TableLayoutPanel_工作物の概要.RowCount = 6
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要.Size = New System.Drawing.Size(605, 151)
        Me.TableLayoutPanel_工作物の概要.TabIndex = 0
        '
        'Panel_高さ
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_高さ, 2)
        Me.Panel_高さ.Controls.Add(Me.TextBox_高さ)
        Me.Panel_高さ.Controls.Add(Me.Label_高さ_単位)
        Me.Panel_高さ.Controls.Add(Me.Label_高さ)
        Me.Panel_高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_高さ.Location = New System.Drawing.Point(1, 51)
        Me.Panel_高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_高さ.Name = "Panel_高さ"
        Me.Panel_高さ.Size = New System.Drawing.Size(603, 24)
        Me.Panel_高さ.TabIndex = 2
        '
        'TextBox_高さ
        '
        Me.TextBox_高さ.DecimalDigit = 3
        Me.TextBox_高さ.DecimalValue = Nothing
        Me.TextBox_高さ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_高さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_高さ.ForeColor = System.Drawing.Color.Black
        Me.TextBox_高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_高さ.IntegerValue = Nothing
        Me.TextBox_高さ.Location = New System.Drawing.Point(154, 3)
        Me.TextBox_高さ.MaxLength = 11
        Me.TextBox_高さ.MinusPermit = True
        Me.TextBox_高さ.MultiTextWidthB = 0
        Me.TextBox_高さ.Name = "TextBox_高さ"
        Me.TextBox_高さ.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_高さ.TabIndex = 0
        Me.TextBox_高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_高さ_単位
        '
        Me.Label_高さ_単位.AutoSize = True
        Me.Label_高さ_単位.Location = New System.Drawing.Point(260, 6)
        Me.Label_高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_高さ_単位.Name = "Label_高さ_単位"
        Me.Label_高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_高さ_単位.Style = NormalLabel.EnumStyle.Normal
        Me.Label_高さ_単位.TabIndex = 13
        Me.Label_高さ_単位.Text = "ｍ"
        Me.Label_高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_高さ
        '
        Me.Label_高さ.AutoSize = True
        Me.Label_高さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_高さ.Name = "Label_高さ"
        Me.Label_高さ.Size = New System.Drawing.Size(40, 12)
        Me.Label_高さ.Style = NormalLabel.EnumStyle.Normal
        Me.Label_高さ.TabIndex = 8
        Me.Label_高さ.Tag = ""
        Me.Label_高さ.Text = "ﾛ．高さ"
        Me.Label_高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事種別
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_工事種別, 2)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_その他)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_改築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_増築)
        Me.Panel_工事種別.Controls.Add(Me.TextBox_工事種別_その他概要)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_新築)
        Me.Panel_工事種別.Controls.Add(Me.Label_工事種別)
        Me.Panel_工事種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事種別.Location = New System.Drawing.Point(1, 101)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(603, 24)
        Me.Panel_工事種別.TabIndex = 4
        '
        'CheckBox_工事種別_その他
        '
        Me.CheckBox_工事種別_その他.AutoSize = True
        Me.CheckBox_工事種別_その他.Location = New System.Drawing.Point(316, 4)
        Me.CheckBox_工事種別_その他.Name = "CheckBox_工事種別_その他"
        Me.CheckBox_工事種別_その他.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_工事種別_その他.TabIndex = 3
        Me.CheckBox_工事種別_その他.Tag = ""
        Me.CheckBox_工事種別_その他.Text = "その他"
        Me.CheckBox_工事種別_その他.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_改築
        '
        Me.CheckBox_工事種別_改築.AutoSize = True
        Me.CheckBox_工事種別_改築.Location = New System.Drawing.Point(262, 4)
        Me.CheckBox_工事種別_改築.Name = "CheckBox_工事種別_改築"
        Me.CheckBox_工事種別_改築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_改築.TabIndex = 2
        Me.CheckBox_工事種別_改築.Tag = ""
        Me.CheckBox_工事種別_改築.Text = "改築"
        Me.CheckBox_工事種別_改築.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_増築
        '
        Me.CheckBox_工事種別_増築.AutoSize = True
        Me.CheckBox_工事種別_増築.Location = New System.Drawing.Point(208, 4)
        Me.CheckBox_工事種別_増築.Name = "CheckBox_工事種別_増築"
        Me.CheckBox_工事種別_増築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_増築.TabIndex = 1
        Me.CheckBox_工事種別_増築.Tag = ""
        Me.CheckBox_工事種別_増築.Text = "増築"
        Me.CheckBox_工事種別_増築.UseVisualStyleBackColor = True
        '
        'TextBox_工事種別_その他概要
        '
        Me.TextBox_工事種別_その他概要.Enabled = False
        Me.TextBox_工事種別_その他概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事種別_その他概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事種別_その他概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_工事種別_その他概要.Location = New System.Drawing.Point(377, 3)
        Me.TextBox_工事種別_その他概要.MaxLength = 100
        Me.TextBox_工事種別_その他概要.MultiTextWidthB = 0
        Me.TextBox_工事種別_その他概要.Name = "TextBox_工事種別_その他概要"
        Me.TextBox_工事種別_その他概要.Size = New System.Drawing.Size(221, 19)
        Me.TextBox_工事種別_その他概要.TabIndex = 4
        Me.TextBox_工事種別_その他概要.Tag = ""
        '
        'CheckBox_工事種別_新築
        '
        Me.CheckBox_工事種別_新築.AutoSize = True
        Me.CheckBox_工事種別_新築.Location = New System.Drawing.Point(154, 4)
        Me.CheckBox_工事種別_新築.Name = "CheckBox_工事種別_新築"
        Me.CheckBox_工事種別_新築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_新築.TabIndex = 0
        Me.CheckBox_工事種別_新築.Tag = ""
        Me.CheckBox_工事種別_新築.Text = "新築"
        Me.CheckBox_工事種別_新築.UseVisualStyleBackColor = True
        '
        'Label_工事種別
        '
        Me.Label_工事種別.AutoSize = True
        Me.Label_工事種別.Location = New System.Drawing.Point(0, 6)
        Me.Label_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事種別.Name = "Label_工事種別"
        Me.Label_工事種別.Size = New System.Drawing.Size(68, 12)
        Me.Label_工事種別.Style = NormalLabel.EnumStyle.Normal
        Me.Label_工事種別.TabIndex = 0
        Me.Label_工事種別.Tag = ""
        Me.Label_工事種別.Text = "ﾆ．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_種類
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_種類, 2)
        Me.Panel_種類.Controls.Add(Me.TextBox_種類_種類名称)
        Me.Panel_種類.Controls.Add(Me.Label_種類_区分)
        Me.Panel_種類.Controls.Add(Me.ComboBox_種類_種類区分コード)
        Me.Panel_種類.Controls.Add(Me.Label_種類)
        Me.Panel_種類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_種類.Location = New System.Drawing.Point(1, 26)
        Me.Panel_種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_種類.Name = "Panel_種類"
        Me.Panel_種類.Size = New System.Drawing.Size(603, 24)
        Me.Panel_種類.TabIndex = 1
        '
        'TextBox_種類_種類名称
        '
        Me.TextBox_種類_種類名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_種類_種類名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_種類_種類名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_種類_種類名称.Location = New System.Drawing.Point(309, 3)
        Me.TextBox_種類_種類名称.MaxLength = 100
        Me.TextBox_種類_種類名称.MultiTextWidthB = 0
        Me.TextBox_種類_種類名称.Name = "TextBox_種類_種類名称"
        Me.TextBox_種類_種類名称.Size = New System.Drawing.Size(289, 19)
        Me.TextBox_種類_種類名称.TabIndex = 1
        '
        'Label_種類_区分
        '
        Me.Label_種類_区分.AutoSize = True
        Me.Label_種類_区分.Location = New System.Drawing.Point(154, 6)
        Me.Label_種類_区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種類_区分.Name = "Label_種類_区分"
        Me.Label_種類_区分.Size = New System.Drawing.Size(29, 12)
        Me.Label_種類_区分.Style = NormalLabel.EnumStyle.Normal
        Me.Label_種類_区分.TabIndex = 13
        Me.Label_種類_区分.Tag = ""
        Me.Label_種類_区分.Text = "区分"
        Me.Label_種類_区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_種類_種類区分コード
        '
        Me.ComboBox_種類_種類区分コード.DisplayMember = "_種類"
        Me.ComboBox_種類_種類区分コード.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_種類_種類区分コード.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_種類_種類区分コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_種類_種類区分コード.FormattingEnabled = True
        Me.ComboBox_種類_種類区分コード.ListStyle = NormalComboBox.EnumStyle.Normal
        Me.ComboBox_種類_種類区分コード.Location = New System.Drawing.Point(184, 2)
        Me.ComboBox_種類_種類区分コード.MaxLength = 5
        Me.ComboBox_種類_種類区分コード.Name = "ComboBox_種類_種類区分コード"
        Me.ComboBox_種類_種類区分コード.Size = New System.Drawing.Size(119, 20)
        Me.ComboBox_種類_種類区分コード.TabIndex = 0
        '
        'Label_種類
        '
        Me.Label_種類.AutoSize = True
        Me.Label_種類.Location = New System.Drawing.Point(0, 6)
        Me.Label_種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種類.Name = "Label_種類"
        Me.Label_種類.Size = New System.Drawing.Size(44, 12)
        Me.Label_種類.Style = NormalLabel.EnumStyle.Normal
        Me.Label_種類.TabIndex = 0
        Me.Label_種類.Tag = ""
        Me.Label_種類.Text = "ｲ．種類"
        Me.Label_種類.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_その他必要な事項
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_その他必要な事項, 2)
        Me.Panel_その他必要な事項.Controls.Add(Me.Label_その他必要な事項)
        Me.Panel_その他必要な事項.Controls.Add(Me.TextBox_その他必要な事項)
        Me.Panel_その他必要な事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_その他必要な事項.Location = New System.Drawing.Point(1, 126)
        Me.Panel_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_その他必要な事項.Name = "Panel_その他必要な事項"
        Me.Panel_その他必要な事項.Size = New System.Drawing.Size(603, 24)
        Me.Panel_その他必要な事項.TabIndex = 5
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.AutoSize = True
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(0, 6)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(110, 12)
        Me.Label_その他必要な事項.Style = NormalLabel.EnumStyle.Normal
        Me.Label_その他必要な事項.TabIndex = 0
        Me.Label_その他必要な事項.Tag = ""
        Me.Label_その他必要な事項.Text = "ﾎ．その他必要な事項"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他必要な事項.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他必要な事項.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他必要な事項.Location = New System.Drawing.Point(154, 2)
        Me.TextBox_その他必要な事項.MaxLength = 100
        Me.TextBox_その他必要な事項.MultiTextWidthB = 0
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Size = New System.Drawing.Size(444, 19)
        Me.TextBox_その他必要な事項.TabIndex = 0
        '
        'Panel_構造
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_構造, 2)
        Me.Panel_構造.Controls.Add(Me.Label_構造)
        Me.Panel_構造.Controls.Add(Me.TextBox_構造)
        Me.Panel_構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_構造.Location = New System.Drawing.Point(1, 76)
        Me.Panel_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_構造.Name = "Panel_構造"
        Me.Panel_構造.Size = New System.Drawing.Size(603, 24)
        Me.Panel_構造.TabIndex = 3
        '
        'Label_構造
        '
        Me.Label_構造.AutoSize = True
        Me.Label_構造.Location = New System.Drawing.Point(0, 6)
        Me.Label_構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造.Name = "Label_構造"
        Me.Label_構造.Size = New System.Drawing.Size(45, 12)
        Me.Label_構造.Style = NormalLabel.EnumStyle.Normal
        Me.Label_構造.TabIndex = 0
        Me.Label_構造.Tag = ""
        Me.Label_構造.Text = "ﾊ．構造"
        Me.Label_構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_構造
        '
        Me.TextBox_構造.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_構造.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_構造.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_構造.Location = New System.Drawing.Point(154, 2)
        Me.TextBox_構造.MaxLength = 100
        Me.TextBox_構造.MultiTextWidthB = 0
        Me.TextBox_構造.Name = "TextBox_構造"
        Me.TextBox_構造.Size = New System.Drawing.Size(444, 19)
        Me.TextBox_構造.TabIndex = 0
        Me.TextBox_構造.Tag = ""
        '
        'Panel_番号
        '
        Me.TableLayoutPanel_工作物の概要.SetColumnSpan(Me.Panel_番号, 2)
        Me.Panel_番号.Controls.Add(Me.Label_番号)
        Me.Panel_番号.Controls.Add(Me.Label_番号_表示)
        Me.Panel_番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(603, 24)
        Me.Panel_番号.TabIndex = 0
        '
        'Label_番号
        '
        Me.Label_番号.AutoSize = True
        Me.Label_番号.Location = New System.Drawing.Point(16, 6)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(29, 12)
        Me.Label_番号.Style = NormalLabel.EnumStyle.Normal
        Me.Label_番号.TabIndex = 0
        Me.Label_番号.Tag = ""
        Me.Label_番号.Text = "番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_番号_表示
        '
        Me.Label_番号_表示.AutoSize = True
        Me.Label_番号_表示.Location = New System.Drawing.Point(154, 6)
        Me.Label_番号_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_表示.Name = "Label_番号_表示"
        Me.Label_番号_表示.Size = New System.Drawing.Size(11, 12)
        Me.Label_番号_表示.Style = NormalLabel.EnumStyle.Normal
        Me.Label_番号_表示.TabIndex = 10
        Me.Label_番号_表示.Text = "1"
        Me.Label_番号_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_工作物の概要
        '
        Me.FlowLayoutPanel_工作物の概要.AutoSize = True
        Me.FlowLayoutPanel_工作物の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_工作物の概要.Controls.Add(Me.TableLayoutPanel_工作物の概要)
        Me.FlowLayoutPanel_工作物の概要.Controls.Add(Me.Button_工作物の概要を入力)
        Me.FlowLayoutPanel_工作物の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_工作物の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_工作物の概要.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_工作物の概要.Name = "FlowLayoutPanel_工作物の概要"
        Me.FlowLayoutPanel_工作物の概要.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_工作物の概要.Size = New System.Drawing.Size(611, 213)
        Me.FlowLayoutPanel_工作物の概要.TabIndex = 7
        Me.FlowLayoutPanel_工作物の概要.WrapContents = False
        '
        'Button_工作物の概要を入力
        '
        Me.Button_工作物の概要を入力.AutoSize = True
        Me.Button_工作物の概要を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工作物の概要を入力.Location = New System.Drawing.Point(3, 171)
        Me.Button_工作物の概要を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_工作物の概要を入力.Name = "Button_工作物の概要を入力"
        Me.Button_工作物の概要を入力.Size = New System.Drawing.Size(130, 22)
        Me.Button_工作物の概要を入力.TabIndex = 1
        Me.Button_工作物の概要を入力.Text = "「工作物の概要」を入力"
        Me.Button_工作物の概要を入力.UseVisualStyleBackColor = True
        '
        'Label_工作物の概要
        '
        Me.Label_工作物の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工作物の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工作物の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工作物の概要.ForeColor = System.Drawing.Color.White
        Me.Label_工作物の概要.Location = New System.Drawing.Point(0, 0)
        Me.Label_工作物の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工作物の概要.Name = "Label_工作物の概要"
        Me.Label_工作物の概要.Size = New System.Drawing.Size(611, 25)
        Me.Label_工作物の概要.Style = NormalLabel.EnumStyle.Title
        Me.Label_工作物の概要.TabIndex = 8
        Me.Label_工作物の概要.Text = "　6．工作物の概要"
        Me.Label_工作物の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_工作物の概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_工作物の概要)
        Me.Controls.Add(Me.Label_工作物の概要)
        Me.Name = "入力フォーム_工作物の概要"
        Me.Size = New System.Drawing.Size(611, 238)
        Me.TableLayoutPanel_工作物の概要.ResumeLayout(False)
        Me.Panel_高さ.ResumeLayout(False)
        Me.Panel_高さ.PerformLayout()
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.Panel_種類.ResumeLayout(False)
        Me.Panel_種類.PerformLayout()
        Me.Panel_その他必要な事項.ResumeLayout(False)
        Me.Panel_その他必要な事項.PerformLayout()
        Me.Panel_構造.ResumeLayout(False)
        Me.Panel_構造.PerformLayout()
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_番号.PerformLayout()
        Me.FlowLayoutPanel_工作物の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_工作物の概要.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_工作物の概要 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComboBox_種類_種類区分コード As NormalComboBox
    Friend WithEvents Label_高さ As NormalLabel
    Friend WithEvents Label_番号 As NormalLabel
    Friend WithEvents Label_種類 As NormalLabel
    Friend WithEvents Label_構造 As NormalLabel
    Friend WithEvents Label_工事種別 As NormalLabel
    Friend WithEvents Label_その他必要な事項 As NormalLabel
    Friend WithEvents Panel_高さ As System.Windows.Forms.Panel
    Friend WithEvents TextBox_高さ As NumberTextBox
    Friend WithEvents Label_高さ_単位 As NormalLabel
    Friend WithEvents Label_番号_表示 As NormalLabel
    Friend WithEvents FlowLayoutPanel_工作物の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_工作物の概要を入力 As NormalButton
    Friend WithEvents Label_工作物の概要 As NormalLabel
    Friend WithEvents Label_種類_区分 As NormalLabel
    Friend WithEvents Panel_工事種別 As System.Windows.Forms.Panel
    Friend WithEvents Panel_種類 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_その他必要な事項 As NormalTextBox
    Friend WithEvents TextBox_種類_種類名称 As NormalTextBox
    Friend WithEvents TextBox_構造 As NormalTextBox
    Friend WithEvents TextBox_工事種別_その他概要 As NormalTextBox
    Friend WithEvents CheckBox_工事種別_その他 As NormalCheckBox
    Friend WithEvents CheckBox_工事種別_改築 As NormalCheckBox
    Friend WithEvents CheckBox_工事種別_増築 As NormalCheckBox
    Friend WithEvents CheckBox_工事種別_新築 As NormalCheckBox
    Friend WithEvents Panel_その他必要な事項 As System.Windows.Forms.Panel
    Friend WithEvents Panel_構造 As System.Windows.Forms.Panel
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
End Class
