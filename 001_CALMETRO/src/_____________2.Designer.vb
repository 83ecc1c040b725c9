<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_工作物の概要2
    Inherits 入力フォーム_工作物の概要2_Base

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
        Me.TextBox_その他必要な事項 = New CALMETRO.NormalTextBox()
        Me.Label_高さ = New CALMETRO.NormalLabel()
        Me.Label_番号 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工作物の概要2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_工作物の数_申請部分 = New System.Windows.Forms.Panel()
        Me.Label_工作物の数_合計 = New CALMETRO.NormalLabel()
        Me.TextBox_工作物の数_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.TextBox_工作物の数_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_工作物の数 = New CALMETRO.NormalLabel()
        Me.Panel_その他必要な事項 = New System.Windows.Forms.Panel()
        Me.Label_その他必要な事項 = New CALMETRO.NormalLabel()
        Me.Panel_築造面積 = New System.Windows.Forms.Panel()
        Me.Label_築造面積_合計 = New CALMETRO.NormalLabel()
        Me.Label_築造面積_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_築造面積_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_築造面積_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_築造面積_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_築造面積_申請部分_単位 = New CALMETRO.NormalLabel()
        Me.Label_築造面積 = New CALMETRO.NormalLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_合計 = New CALMETRO.NormalLabel()
        Me.Label_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.Panel_工事種別 = New System.Windows.Forms.Panel()
        Me.CheckBox_工事種別_その他 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_改築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_増築 = New CALMETRO.NormalCheckBox()
        Me.TextBox_工事種別_その他概要 = New CALMETRO.NormalTextBox()
        Me.CheckBox_工事種別_新築 = New CALMETRO.NormalCheckBox()
        Me.Label_工事種別 = New CALMETRO.NormalLabel()
        Me.Panel_高さ = New System.Windows.Forms.Panel()
        Me.TextBox_高さ = New CALMETRO.NumberTextBox()
        Me.Label_高さ_単位 = New CALMETRO.NormalLabel()
        Me.Panel_用途 = New System.Windows.Forms.Panel()
        Me.TextBox_用途_用途名称 = New CALMETRO.NormalTextBox()
        Me.Label_用途_区分 = New CALMETRO.NormalLabel()
        Me.ComboBox_用途_用途区分コード = New CALMETRO.NormalComboBox()
        Me.Label_用途 = New CALMETRO.NormalLabel()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.Label_番号_表示 = New CALMETRO.NormalLabel()
        Me.Button_工作物の概要を入力 = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_工作物の概要2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_工作物の概要2 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工作物の概要2.SuspendLayout()
        Me.Panel_工作物の数_申請部分.SuspendLayout()
        Me.Panel_その他必要な事項.SuspendLayout()
        Me.Panel_築造面積.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.Panel_高さ.SuspendLayout()
        Me.Panel_用途.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.FlowLayoutPanel_工作物の概要2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他必要な事項.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他必要な事項.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他必要な事項.Location = New System.Drawing.Point(155, 3)
        Me.TextBox_その他必要な事項.MaxLength = 100
        Me.TextBox_その他必要な事項.MultiTextWidthB = 0
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Size = New System.Drawing.Size(443, 19)
        Me.TextBox_その他必要な事項.TabIndex = 0
        '
        'Label_高さ
        '
        Me.Label_高さ.AutoSize = True
        Me.Label_高さ.Location = New System.Drawing.Point(0, 6)
        Me.Label_高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_高さ.Name = "Label_高さ"
        Me.Label_高さ.Size = New System.Drawing.Size(40, 12)
        Me.Label_高さ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_高さ.TabIndex = 8
        Me.Label_高さ.Tag = ""
        Me.Label_高さ.Text = "ﾛ．高さ"
        Me.Label_高さ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_番号
        '
        Me.Label_番号.AutoSize = True
        Me.Label_番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(29, 12)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号.TabIndex = 0
        Me.Label_番号.Tag = ""
        Me.Label_番号.Text = "番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工作物の概要2
        '
        Me.TableLayoutPanel_工作物の概要2.AutoSize = True
        Me.TableLayoutPanel_工作物の概要2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工作物の概要2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工作物の概要2.ColumnCount = 4
        Me.TableLayoutPanel_工作物の概要2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel_工作物の概要2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel_工作物の概要2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel_工作物の概要2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 153.0!))
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_工作物の数_申請部分, 0, 6)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_その他必要な事項, 0, 7)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_築造面積, 0, 5)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel1, 0, 4)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_工事種別, 0, 3)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_高さ, 0, 2)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_用途, 0, 1)
        Me.TableLayoutPanel_工作物の概要2.Controls.Add(Me.Panel_番号, 0, 0)
        Me.TableLayoutPanel_工作物の概要2.Location = New System.Drawing.Point(3, 10)
        Me.TableLayoutPanel_工作物の概要2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工作物の概要2.Name = "TableLayoutPanel_工作物の概要2"
        Me.TableLayoutPanel_工作物の概要2.RowCount = 8
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工作物の概要2.Size = New System.Drawing.Size(606, 201)
        Me.TableLayoutPanel_工作物の概要2.TabIndex = 0
        '
        'Panel_工作物の数_申請部分
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_工作物の数_申請部分, 4)
        Me.Panel_工作物の数_申請部分.Controls.Add(Me.Label_工作物の数_合計)
        Me.Panel_工作物の数_申請部分.Controls.Add(Me.TextBox_工作物の数_申請以外の部分)
        Me.Panel_工作物の数_申請部分.Controls.Add(Me.TextBox_工作物の数_申請部分)
        Me.Panel_工作物の数_申請部分.Controls.Add(Me.Label_工作物の数)
        Me.Panel_工作物の数_申請部分.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工作物の数_申請部分.Location = New System.Drawing.Point(1, 151)
        Me.Panel_工作物の数_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工作物の数_申請部分.Name = "Panel_工作物の数_申請部分"
        Me.Panel_工作物の数_申請部分.Size = New System.Drawing.Size(604, 24)
        Me.Panel_工作物の数_申請部分.TabIndex = 6
        Me.Panel_工作物の数_申請部分.Tag = ""
        '
        'Label_工作物の数_合計
        '
        Me.Label_工作物の数_合計.Location = New System.Drawing.Point(482, 6)
        Me.Label_工作物の数_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工作物の数_合計.Name = "Label_工作物の数_合計"
        Me.Label_工作物の数_合計.Size = New System.Drawing.Size(96, 12)
        Me.Label_工作物の数_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工作物の数_合計.TabIndex = 18
        Me.Label_工作物の数_合計.Tag = ""
        Me.Label_工作物の数_合計.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_工作物の数_申請以外の部分
        '
        Me.TextBox_工作物の数_申請以外の部分.DecimalDigit = 0
        Me.TextBox_工作物の数_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_工作物の数_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工作物の数_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工作物の数_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工作物の数_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工作物の数_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_工作物の数_申請以外の部分.Location = New System.Drawing.Point(320, 3)
        Me.TextBox_工作物の数_申請以外の部分.MaxLength = 3
        Me.TextBox_工作物の数_申請以外の部分.MinusPermit = True
        Me.TextBox_工作物の数_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_工作物の数_申請以外の部分.Name = "TextBox_工作物の数_申請以外の部分"
        Me.TextBox_工作物の数_申請以外の部分.Size = New System.Drawing.Size(125, 19)
        Me.TextBox_工作物の数_申請以外の部分.TabIndex = 1
        Me.TextBox_工作物の数_申請以外の部分.Tag = ""
        Me.TextBox_工作物の数_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_工作物の数_申請部分
        '
        Me.TextBox_工作物の数_申請部分.DecimalDigit = 0
        Me.TextBox_工作物の数_申請部分.DecimalValue = Nothing
        Me.TextBox_工作物の数_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工作物の数_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工作物の数_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工作物の数_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工作物の数_申請部分.IntegerValue = Nothing
        Me.TextBox_工作物の数_申請部分.Location = New System.Drawing.Point(155, 3)
        Me.TextBox_工作物の数_申請部分.MaxLength = 3
        Me.TextBox_工作物の数_申請部分.MinusPermit = True
        Me.TextBox_工作物の数_申請部分.MultiTextWidthB = 0
        Me.TextBox_工作物の数_申請部分.Name = "TextBox_工作物の数_申請部分"
        Me.TextBox_工作物の数_申請部分.Size = New System.Drawing.Size(125, 19)
        Me.TextBox_工作物の数_申請部分.TabIndex = 0
        Me.TextBox_工作物の数_申請部分.Tag = ""
        Me.TextBox_工作物の数_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_工作物の数
        '
        Me.Label_工作物の数.AutoSize = True
        Me.Label_工作物の数.Location = New System.Drawing.Point(0, 6)
        Me.Label_工作物の数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工作物の数.Name = "Label_工作物の数"
        Me.Label_工作物の数.Size = New System.Drawing.Size(79, 12)
        Me.Label_工作物の数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工作物の数.TabIndex = 15
        Me.Label_工作物の数.Tag = ""
        Me.Label_工作物の数.Text = "ﾎ．工作物の数"
        Me.Label_工作物の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_その他必要な事項
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_その他必要な事項, 4)
        Me.Panel_その他必要な事項.Controls.Add(Me.TextBox_その他必要な事項)
        Me.Panel_その他必要な事項.Controls.Add(Me.Label_その他必要な事項)
        Me.Panel_その他必要な事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_その他必要な事項.Location = New System.Drawing.Point(1, 176)
        Me.Panel_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_その他必要な事項.Name = "Panel_その他必要な事項"
        Me.Panel_その他必要な事項.Size = New System.Drawing.Size(604, 24)
        Me.Panel_その他必要な事項.TabIndex = 7
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.AutoSize = True
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(0, 6)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(109, 12)
        Me.Label_その他必要な事項.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_その他必要な事項.TabIndex = 0
        Me.Label_その他必要な事項.Tag = ""
        Me.Label_その他必要な事項.Text = "ﾍ．その他必要な事項"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_築造面積
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_築造面積, 4)
        Me.Panel_築造面積.Controls.Add(Me.Label_築造面積_合計)
        Me.Panel_築造面積.Controls.Add(Me.Label_築造面積_合計_単位)
        Me.Panel_築造面積.Controls.Add(Me.TextBox_築造面積_申請以外の部分)
        Me.Panel_築造面積.Controls.Add(Me.Label_築造面積_申請以外の部分)
        Me.Panel_築造面積.Controls.Add(Me.TextBox_築造面積_申請部分)
        Me.Panel_築造面積.Controls.Add(Me.Label_築造面積_申請部分_単位)
        Me.Panel_築造面積.Controls.Add(Me.Label_築造面積)
        Me.Panel_築造面積.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_築造面積.Location = New System.Drawing.Point(1, 126)
        Me.Panel_築造面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_築造面積.Name = "Panel_築造面積"
        Me.Panel_築造面積.Size = New System.Drawing.Size(604, 24)
        Me.Panel_築造面積.TabIndex = 5
        Me.Panel_築造面積.Tag = ""
        '
        'Label_築造面積_合計
        '
        Me.Label_築造面積_合計.Location = New System.Drawing.Point(482, 6)
        Me.Label_築造面積_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_築造面積_合計.Name = "Label_築造面積_合計"
        Me.Label_築造面積_合計.Size = New System.Drawing.Size(96, 12)
        Me.Label_築造面積_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_築造面積_合計.TabIndex = 17
        Me.Label_築造面積_合計.Tag = ""
        Me.Label_築造面積_合計.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_築造面積_合計_単位
        '
        Me.Label_築造面積_合計_単位.AutoSize = True
        Me.Label_築造面積_合計_単位.Location = New System.Drawing.Point(586, 6)
        Me.Label_築造面積_合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_築造面積_合計_単位.Name = "Label_築造面積_合計_単位"
        Me.Label_築造面積_合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_築造面積_合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_築造面積_合計_単位.TabIndex = 13
        Me.Label_築造面積_合計_単位.Tag = ""
        Me.Label_築造面積_合計_単位.Text = "㎡"
        Me.Label_築造面積_合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_築造面積_申請以外の部分
        '
        Me.TextBox_築造面積_申請以外の部分.DecimalDigit = 2
        Me.TextBox_築造面積_申請以外の部分.DecimalValue = Nothing
        Me.TextBox_築造面積_申請以外の部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_築造面積_申請以外の部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_築造面積_申請以外の部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_築造面積_申請以外の部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_築造面積_申請以外の部分.IntegerValue = Nothing
        Me.TextBox_築造面積_申請以外の部分.Location = New System.Drawing.Point(320, 3)
        Me.TextBox_築造面積_申請以外の部分.MaxLength = 12
        Me.TextBox_築造面積_申請以外の部分.MinusPermit = True
        Me.TextBox_築造面積_申請以外の部分.MultiTextWidthB = 0
        Me.TextBox_築造面積_申請以外の部分.Name = "TextBox_築造面積_申請以外の部分"
        Me.TextBox_築造面積_申請以外の部分.Size = New System.Drawing.Size(125, 19)
        Me.TextBox_築造面積_申請以外の部分.TabIndex = 1
        Me.TextBox_築造面積_申請以外の部分.Tag = ""
        Me.TextBox_築造面積_申請以外の部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_築造面積_申請以外の部分
        '
        Me.Label_築造面積_申請以外の部分.AutoSize = True
        Me.Label_築造面積_申請以外の部分.Location = New System.Drawing.Point(448, 6)
        Me.Label_築造面積_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_築造面積_申請以外の部分.Name = "Label_築造面積_申請以外の部分"
        Me.Label_築造面積_申請以外の部分.Size = New System.Drawing.Size(17, 12)
        Me.Label_築造面積_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_築造面積_申請以外の部分.TabIndex = 13
        Me.Label_築造面積_申請以外の部分.Tag = ""
        Me.Label_築造面積_申請以外の部分.Text = "㎡"
        Me.Label_築造面積_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_築造面積_申請部分
        '
        Me.TextBox_築造面積_申請部分.DecimalDigit = 2
        Me.TextBox_築造面積_申請部分.DecimalValue = Nothing
        Me.TextBox_築造面積_申請部分.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_築造面積_申請部分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_築造面積_申請部分.ForeColor = System.Drawing.Color.Black
        Me.TextBox_築造面積_申請部分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_築造面積_申請部分.IntegerValue = Nothing
        Me.TextBox_築造面積_申請部分.Location = New System.Drawing.Point(155, 2)
        Me.TextBox_築造面積_申請部分.MaxLength = 12
        Me.TextBox_築造面積_申請部分.MinusPermit = True
        Me.TextBox_築造面積_申請部分.MultiTextWidthB = 0
        Me.TextBox_築造面積_申請部分.Name = "TextBox_築造面積_申請部分"
        Me.TextBox_築造面積_申請部分.Size = New System.Drawing.Size(125, 19)
        Me.TextBox_築造面積_申請部分.TabIndex = 0
        Me.TextBox_築造面積_申請部分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_築造面積_申請部分_単位
        '
        Me.Label_築造面積_申請部分_単位.AutoSize = True
        Me.Label_築造面積_申請部分_単位.Location = New System.Drawing.Point(283, 5)
        Me.Label_築造面積_申請部分_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_築造面積_申請部分_単位.Name = "Label_築造面積_申請部分_単位"
        Me.Label_築造面積_申請部分_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_築造面積_申請部分_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_築造面積_申請部分_単位.TabIndex = 13
        Me.Label_築造面積_申請部分_単位.Tag = ""
        Me.Label_築造面積_申請部分_単位.Text = "㎡"
        Me.Label_築造面積_申請部分_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_築造面積
        '
        Me.Label_築造面積.AutoSize = True
        Me.Label_築造面積.Location = New System.Drawing.Point(0, 6)
        Me.Label_築造面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_築造面積.Name = "Label_築造面積"
        Me.Label_築造面積.Size = New System.Drawing.Size(68, 12)
        Me.Label_築造面積.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_築造面積.TabIndex = 14
        Me.Label_築造面積.Tag = ""
        Me.Label_築造面積.Text = "ﾆ．築造面積"
        Me.Label_築造面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel1, 4)
        Me.Panel1.Controls.Add(Me.Label_申請部分)
        Me.Panel1.Controls.Add(Me.Label_合計)
        Me.Panel1.Controls.Add(Me.Label_申請以外の部分)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 101)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(604, 24)
        Me.Panel1.TabIndex = 4
        '
        'Label_申請部分
        '
        Me.Label_申請部分.AutoSize = True
        Me.Label_申請部分.Location = New System.Drawing.Point(153, 6)
        Me.Label_申請部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請部分.Name = "Label_申請部分"
        Me.Label_申請部分.Size = New System.Drawing.Size(53, 12)
        Me.Label_申請部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請部分.TabIndex = 11
        Me.Label_申請部分.Tag = ""
        Me.Label_申請部分.Text = "申請部分"
        Me.Label_申請部分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_合計
        '
        Me.Label_合計.AutoSize = True
        Me.Label_合計.Location = New System.Drawing.Point(480, 6)
        Me.Label_合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_合計.Name = "Label_合計"
        Me.Label_合計.Size = New System.Drawing.Size(29, 12)
        Me.Label_合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_合計.TabIndex = 13
        Me.Label_合計.Tag = ""
        Me.Label_合計.Text = "合計"
        Me.Label_合計.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_申請以外の部分
        '
        Me.Label_申請以外の部分.AutoSize = True
        Me.Label_申請以外の部分.Location = New System.Drawing.Point(318, 6)
        Me.Label_申請以外の部分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請以外の部分.Name = "Label_申請以外の部分"
        Me.Label_申請以外の部分.Size = New System.Drawing.Size(87, 12)
        Me.Label_申請以外の部分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請以外の部分.TabIndex = 12
        Me.Label_申請以外の部分.Tag = ""
        Me.Label_申請以外の部分.Text = "申請以外の部分"
        Me.Label_申請以外の部分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_工事種別
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_工事種別, 4)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_その他)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_改築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_増築)
        Me.Panel_工事種別.Controls.Add(Me.TextBox_工事種別_その他概要)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_新築)
        Me.Panel_工事種別.Controls.Add(Me.Label_工事種別)
        Me.Panel_工事種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事種別.Location = New System.Drawing.Point(1, 76)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(604, 24)
        Me.Panel_工事種別.TabIndex = 3
        '
        'CheckBox_工事種別_その他
        '
        Me.CheckBox_工事種別_その他.AutoSize = True
        Me.CheckBox_工事種別_その他.Location = New System.Drawing.Point(317, 4)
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
        Me.CheckBox_工事種別_改築.Location = New System.Drawing.Point(263, 4)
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
        Me.CheckBox_工事種別_増築.Location = New System.Drawing.Point(209, 4)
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
        Me.TextBox_工事種別_その他概要.Location = New System.Drawing.Point(378, 3)
        Me.TextBox_工事種別_その他概要.MaxLength = 100
        Me.TextBox_工事種別_その他概要.MultiTextWidthB = 0
        Me.TextBox_工事種別_その他概要.Name = "TextBox_工事種別_その他概要"
        Me.TextBox_工事種別_その他概要.Size = New System.Drawing.Size(220, 19)
        Me.TextBox_工事種別_その他概要.TabIndex = 4
        Me.TextBox_工事種別_その他概要.Tag = ""
        '
        'CheckBox_工事種別_新築
        '
        Me.CheckBox_工事種別_新築.AutoSize = True
        Me.CheckBox_工事種別_新築.Location = New System.Drawing.Point(155, 4)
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
        Me.Label_工事種別.Size = New System.Drawing.Size(69, 12)
        Me.Label_工事種別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事種別.TabIndex = 0
        Me.Label_工事種別.Tag = ""
        Me.Label_工事種別.Text = "ﾊ．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_高さ
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_高さ, 4)
        Me.Panel_高さ.Controls.Add(Me.TextBox_高さ)
        Me.Panel_高さ.Controls.Add(Me.Label_高さ_単位)
        Me.Panel_高さ.Controls.Add(Me.Label_高さ)
        Me.Panel_高さ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_高さ.Location = New System.Drawing.Point(1, 51)
        Me.Panel_高さ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_高さ.Name = "Panel_高さ"
        Me.Panel_高さ.Size = New System.Drawing.Size(604, 24)
        Me.Panel_高さ.TabIndex = 2
        Me.Panel_高さ.Tag = ""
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
        Me.TextBox_高さ.Location = New System.Drawing.Point(155, 3)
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
        Me.Label_高さ_単位.Location = New System.Drawing.Point(261, 6)
        Me.Label_高さ_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_高さ_単位.Name = "Label_高さ_単位"
        Me.Label_高さ_単位.Size = New System.Drawing.Size(16, 12)
        Me.Label_高さ_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_高さ_単位.TabIndex = 13
        Me.Label_高さ_単位.Text = "ｍ"
        Me.Label_高さ_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_用途
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_用途, 4)
        Me.Panel_用途.Controls.Add(Me.TextBox_用途_用途名称)
        Me.Panel_用途.Controls.Add(Me.Label_用途_区分)
        Me.Panel_用途.Controls.Add(Me.ComboBox_用途_用途区分コード)
        Me.Panel_用途.Controls.Add(Me.Label_用途)
        Me.Panel_用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_用途.Location = New System.Drawing.Point(1, 26)
        Me.Panel_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_用途.Name = "Panel_用途"
        Me.Panel_用途.Size = New System.Drawing.Size(604, 24)
        Me.Panel_用途.TabIndex = 1
        '
        'TextBox_用途_用途名称
        '
        Me.TextBox_用途_用途名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_用途_用途名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_用途_用途名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_用途_用途名称.Location = New System.Drawing.Point(309, 3)
        Me.TextBox_用途_用途名称.MaxLength = 100
        Me.TextBox_用途_用途名称.MultiTextWidthB = 0
        Me.TextBox_用途_用途名称.Name = "TextBox_用途_用途名称"
        Me.TextBox_用途_用途名称.Size = New System.Drawing.Size(288, 19)
        Me.TextBox_用途_用途名称.TabIndex = 1
        '
        'Label_用途_区分
        '
        Me.Label_用途_区分.AutoSize = True
        Me.Label_用途_区分.Location = New System.Drawing.Point(154, 6)
        Me.Label_用途_区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_用途_区分.Name = "Label_用途_区分"
        Me.Label_用途_区分.Size = New System.Drawing.Size(29, 12)
        Me.Label_用途_区分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_用途_区分.TabIndex = 13
        Me.Label_用途_区分.Tag = ""
        Me.Label_用途_区分.Text = "区分"
        Me.Label_用途_区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_用途_用途区分コード
        '
        Me.ComboBox_用途_用途区分コード.DisplayMember = "_種類"
        Me.ComboBox_用途_用途区分コード.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_用途_用途区分コード.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_用途_用途区分コード.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_用途_用途区分コード.FormattingEnabled = True
        Me.ComboBox_用途_用途区分コード.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_用途_用途区分コード.Location = New System.Drawing.Point(184, 2)
        Me.ComboBox_用途_用途区分コード.MaxLength = 5
        Me.ComboBox_用途_用途区分コード.Name = "ComboBox_用途_用途区分コード"
        Me.ComboBox_用途_用途区分コード.Size = New System.Drawing.Size(119, 20)
        Me.ComboBox_用途_用途区分コード.TabIndex = 0
        '
        'Label_用途
        '
        Me.Label_用途.AutoSize = True
        Me.Label_用途.Location = New System.Drawing.Point(0, 6)
        Me.Label_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_用途.Name = "Label_用途"
        Me.Label_用途.Size = New System.Drawing.Size(44, 12)
        Me.Label_用途.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_用途.TabIndex = 0
        Me.Label_用途.Tag = ""
        Me.Label_用途.Text = "ｲ．用途"
        Me.Label_用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_番号
        '
        Me.TableLayoutPanel_工作物の概要2.SetColumnSpan(Me.Panel_番号, 4)
        Me.Panel_番号.Controls.Add(Me.Label_番号)
        Me.Panel_番号.Controls.Add(Me.Label_番号_表示)
        Me.Panel_番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(604, 24)
        Me.Panel_番号.TabIndex = 0
        '
        'Label_番号_表示
        '
        Me.Label_番号_表示.AutoSize = True
        Me.Label_番号_表示.Location = New System.Drawing.Point(155, 6)
        Me.Label_番号_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_表示.Name = "Label_番号_表示"
        Me.Label_番号_表示.Size = New System.Drawing.Size(11, 12)
        Me.Label_番号_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号_表示.TabIndex = 10
        Me.Label_番号_表示.Text = "1"
        Me.Label_番号_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_工作物の概要を入力
        '
        Me.Button_工作物の概要を入力.AutoSize = True
        Me.Button_工作物の概要を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工作物の概要を入力.Location = New System.Drawing.Point(3, 221)
        Me.Button_工作物の概要を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_工作物の概要を入力.Name = "Button_工作物の概要を入力"
        Me.Button_工作物の概要を入力.Size = New System.Drawing.Size(130, 22)
        Me.Button_工作物の概要を入力.TabIndex = 1
        Me.Button_工作物の概要を入力.Text = "「工作物の概要」を入力"
        Me.Button_工作物の概要を入力.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_工作物の概要2
        '
        Me.FlowLayoutPanel_工作物の概要2.AutoSize = True
        Me.FlowLayoutPanel_工作物の概要2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_工作物の概要2.Controls.Add(Me.TableLayoutPanel_工作物の概要2)
        Me.FlowLayoutPanel_工作物の概要2.Controls.Add(Me.Button_工作物の概要を入力)
        Me.FlowLayoutPanel_工作物の概要2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_工作物の概要2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_工作物の概要2.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_工作物の概要2.Name = "FlowLayoutPanel_工作物の概要2"
        Me.FlowLayoutPanel_工作物の概要2.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_工作物の概要2.Size = New System.Drawing.Size(612, 263)
        Me.FlowLayoutPanel_工作物の概要2.TabIndex = 0
        Me.FlowLayoutPanel_工作物の概要2.Tag = "_単位"
        Me.FlowLayoutPanel_工作物の概要2.WrapContents = False
        '
        'Label_工作物の概要2
        '
        Me.Label_工作物の概要2.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工作物の概要2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工作物の概要2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工作物の概要2.ForeColor = System.Drawing.Color.White
        Me.Label_工作物の概要2.Location = New System.Drawing.Point(0, 0)
        Me.Label_工作物の概要2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工作物の概要2.Name = "Label_工作物の概要2"
        Me.Label_工作物の概要2.Size = New System.Drawing.Size(612, 25)
        Me.Label_工作物の概要2.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工作物の概要2.TabIndex = 10
        Me.Label_工作物の概要2.Text = "　6．工作物の概要"
        Me.Label_工作物の概要2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_工作物の概要2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_工作物の概要2)
        Me.Controls.Add(Me.Label_工作物の概要2)
        Me.Name = "入力フォーム_工作物の概要2"
        Me.Size = New System.Drawing.Size(612, 288)
        Me.TableLayoutPanel_工作物の概要2.ResumeLayout(False)
        Me.Panel_工作物の数_申請部分.ResumeLayout(False)
        Me.Panel_工作物の数_申請部分.PerformLayout()
        Me.Panel_その他必要な事項.ResumeLayout(False)
        Me.Panel_その他必要な事項.PerformLayout()
        Me.Panel_築造面積.ResumeLayout(False)
        Me.Panel_築造面積.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.Panel_高さ.ResumeLayout(False)
        Me.Panel_高さ.PerformLayout()
        Me.Panel_用途.ResumeLayout(False)
        Me.Panel_用途.PerformLayout()
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_番号.PerformLayout()
        Me.FlowLayoutPanel_工作物の概要2.ResumeLayout(False)
        Me.FlowLayoutPanel_工作物の概要2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox_その他必要な事項 As CALMETRO.NormalTextBox
    Friend WithEvents Label_高さ As CALMETRO.NormalLabel
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_工作物の概要2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_工事種別 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_工事種別_その他 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事種別_改築 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事種別_増築 As CALMETRO.NormalCheckBox
    Friend WithEvents TextBox_工事種別_その他概要 As CALMETRO.NormalTextBox
    Friend WithEvents CheckBox_工事種別_新築 As CALMETRO.NormalCheckBox
    Friend WithEvents Label_用途 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事種別 As CALMETRO.NormalLabel
    Friend WithEvents Label_その他必要な事項 As CALMETRO.NormalLabel
    Friend WithEvents Panel_高さ As System.Windows.Forms.Panel
    Friend WithEvents TextBox_高さ As CALMETRO.NumberTextBox
    Friend WithEvents Label_高さ_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_用途 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_用途_用途名称 As CALMETRO.NormalTextBox
    Friend WithEvents Label_用途_区分 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_用途_用途区分コード As CALMETRO.NormalComboBox
    Friend WithEvents Label_番号_表示 As CALMETRO.NormalLabel
    Friend WithEvents Button_工作物の概要を入力 As CALMETRO.NormalButton
    Friend WithEvents FlowLayoutPanel_工作物の概要2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_工作物の概要2 As CALMETRO.NormalLabel
    Friend WithEvents Label_申請部分 As CALMETRO.NormalLabel
    Friend WithEvents Label_申請以外の部分 As CALMETRO.NormalLabel
    Friend WithEvents Label_合計 As CALMETRO.NormalLabel
    Friend WithEvents Label_築造面積_合計_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_工作物の数_申請以外の部分 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_工作物の数_申請部分 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_工作物の数_申請部分 As CALMETRO.NumberTextBox
    Friend WithEvents TextBox_築造面積_申請以外の部分 As CALMETRO.NumberTextBox
    Friend WithEvents Label_築造面積_申請以外の部分 As CALMETRO.NormalLabel
    Friend WithEvents Label_工作物の数 As CALMETRO.NormalLabel
    Friend WithEvents Label_築造面積 As CALMETRO.NormalLabel
    Friend WithEvents Panel_築造面積 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_築造面積_申請部分 As CALMETRO.NumberTextBox
    Friend WithEvents Label_築造面積_申請部分_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_その他必要な事項 As System.Windows.Forms.Panel
    Friend WithEvents Label_工作物の数_合計 As CALMETRO.NormalLabel
    Friend WithEvents Label_築造面積_合計 As CALMETRO.NormalLabel
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
