<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_昇降機の概要
    Inherits 入力フォーム_昇降機の概要_Base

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
        Me.InputPanel = New System.Windows.Forms.Panel
        Me.TableLayoutPanel_昇降機の概要 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_積載荷重 = New System.Windows.Forms.Panel
        Me.TextBox_積載荷重 = New CALMETRO.NumberTextBox
        Me.Label_積載荷重_単位 = New CALMETRO.NormalLabel
        Me.Label_積載荷重 = New CALMETRO.NormalLabel
        Me.Panel_最大定員 = New System.Windows.Forms.Panel
        Me.TextBox_最大定員 = New CALMETRO.NumberTextBox
        Me.Label_最大定員_単位 = New CALMETRO.NormalLabel
        Me.Label_最大定員 = New CALMETRO.NormalLabel
        Me.Panel_その他必要な事項 = New System.Windows.Forms.Panel
        Me.TextBox_その他必要な事項 = New CALMETRO.NormalTextBox
        Me.Label_その他必要な事項 = New CALMETRO.NormalLabel
        Me.Label_認証番号 = New CALMETRO.NormalLabel
        Me.TextBox_認証番号 = New CALMETRO.NormalTextBox
        Me.Panel_用途 = New System.Windows.Forms.Panel
        Me.TextBox_用途 = New CALMETRO.NormalTextBox
        Me.Label_用途 = New CALMETRO.NormalLabel
        Me.ComboBox_用途 = New CALMETRO.NormalComboBox
        Me.Panel_種別 = New System.Windows.Forms.Panel
        Me.TextBox_種別 = New CALMETRO.NormalTextBox
        Me.ComboBox_種別 = New CALMETRO.NormalComboBox
        Me.Label_種別 = New CALMETRO.NormalLabel
        Me.Panel_番号 = New System.Windows.Forms.Panel
        Me.Label_番号_項目名 = New CALMETRO.NormalLabel
        Me.Label_番号 = New CALMETRO.NormalLabel
        Me.Panel_定格速度 = New System.Windows.Forms.Panel
        Me.Panel_定格速度_自由記載_追記 = New System.Windows.Forms.Panel
        Me.Button_定格速度_自由記載_追記_切替式 = New CALMETRO.NormalButton
        Me.Button_定格速度_自由記載_追記_単位 = New CALMETRO.NormalButton
        Me.Label_定格速度_自由記載_追記 = New CALMETRO.NormalLabel
        Me.TextBox_定格速度_自由記載 = New CALMETRO.NormalTextBox
        Me.CheckBox_定格速度が複数ある場合 = New CALMETRO.NormalCheckBox
        Me.TextBox_定格速度 = New CALMETRO.NumberTextBox
        Me.Label_定格速度_単位 = New CALMETRO.NormalLabel
        Me.Label_定格速度 = New CALMETRO.NormalLabel
        Me.Button_複数台設置の機種概要を入力 = New CALMETRO.NormalButton
        Me.FlowLayoutPanel_昇降機の概要 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label_昇降機の概要 = New CALMETRO.NormalLabel
        Me.InputPanel.SuspendLayout()
        Me.TableLayoutPanel_昇降機の概要.SuspendLayout()
        Me.Panel_積載荷重.SuspendLayout()
        Me.Panel_最大定員.SuspendLayout()
        Me.Panel_その他必要な事項.SuspendLayout()
        Me.Panel_用途.SuspendLayout()
        Me.Panel_種別.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.Panel_定格速度.SuspendLayout()
        Me.Panel_定格速度_自由記載_追記.SuspendLayout()
        Me.FlowLayoutPanel_昇降機の概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_昇降機の概要)
        Me.InputPanel.Location = New System.Drawing.Point(3, 10)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(659, 299)
        Me.InputPanel.TabIndex = 0
        '
        'TableLayoutPanel_昇降機の概要
        '
        Me.TableLayoutPanel_昇降機の概要.AutoSize = True
        Me.TableLayoutPanel_昇降機の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_昇降機の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_昇降機の概要.ColumnCount = 3
        Me.TableLayoutPanel_昇降機の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_昇降機の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_昇降機の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 452.0!))
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_積載荷重, 0, 3)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_最大定員, 0, 4)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_その他必要な事項, 0, 6)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_用途, 0, 2)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_種別, 0, 1)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_番号, 0, 0)
        Me.TableLayoutPanel_昇降機の概要.Controls.Add(Me.Panel_定格速度, 0, 5)
        Me.TableLayoutPanel_昇降機の概要.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_昇降機の概要.Name = "TableLayoutPanel_昇降機の概要"
        Me.TableLayoutPanel_昇降機の概要.RowCount = 7
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_昇降機の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_昇降機の概要.Size = New System.Drawing.Size(656, 296)
        Me.TableLayoutPanel_昇降機の概要.TabIndex = 0
        '
        'Panel_積載荷重
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_積載荷重, 3)
        Me.Panel_積載荷重.Controls.Add(Me.TextBox_積載荷重)
        Me.Panel_積載荷重.Controls.Add(Me.Label_積載荷重_単位)
        Me.Panel_積載荷重.Controls.Add(Me.Label_積載荷重)
        Me.Panel_積載荷重.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_積載荷重.Location = New System.Drawing.Point(1, 76)
        Me.Panel_積載荷重.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_積載荷重.Name = "Panel_積載荷重"
        Me.Panel_積載荷重.Size = New System.Drawing.Size(654, 24)
        Me.Panel_積載荷重.TabIndex = 3
        '
        'TextBox_積載荷重
        '
        Me.TextBox_積載荷重.DecimalDigit = 2
        Me.TextBox_積載荷重.DecimalValue = Nothing
        Me.TextBox_積載荷重.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_積載荷重.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_積載荷重.ForeColor = System.Drawing.Color.Black
        Me.TextBox_積載荷重.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_積載荷重.IntegerValue = Nothing
        Me.TextBox_積載荷重.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_積載荷重.MaxLength = 11
        Me.TextBox_積載荷重.MinusPermit = True
        Me.TextBox_積載荷重.MultiTextWidthB = 0
        Me.TextBox_積載荷重.Name = "TextBox_積載荷重"
        Me.TextBox_積載荷重.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_積載荷重.TabIndex = 0
        Me.TextBox_積載荷重.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_積載荷重.TrimDecimalEndZero = True
        '
        'Label_積載荷重_単位
        '
        Me.Label_積載荷重_単位.AutoSize = True
        Me.Label_積載荷重_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_積載荷重_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_積載荷重_単位.Name = "Label_積載荷重_単位"
        Me.Label_積載荷重_単位.Size = New System.Drawing.Size(13, 12)
        Me.Label_積載荷重_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_積載荷重_単位.TabIndex = 13
        Me.Label_積載荷重_単位.Text = "N"
        Me.Label_積載荷重_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_積載荷重
        '
        Me.Label_積載荷重.AutoSize = True
        Me.Label_積載荷重.Location = New System.Drawing.Point(0, 6)
        Me.Label_積載荷重.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_積載荷重.Name = "Label_積載荷重"
        Me.Label_積載荷重.Size = New System.Drawing.Size(69, 12)
        Me.Label_積載荷重.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_積載荷重.TabIndex = 0
        Me.Label_積載荷重.Text = "ﾊ．積載荷重"
        Me.Label_積載荷重.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_最大定員
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_最大定員, 3)
        Me.Panel_最大定員.Controls.Add(Me.TextBox_最大定員)
        Me.Panel_最大定員.Controls.Add(Me.Label_最大定員_単位)
        Me.Panel_最大定員.Controls.Add(Me.Label_最大定員)
        Me.Panel_最大定員.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_最大定員.Location = New System.Drawing.Point(1, 101)
        Me.Panel_最大定員.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_最大定員.Name = "Panel_最大定員"
        Me.Panel_最大定員.Size = New System.Drawing.Size(654, 24)
        Me.Panel_最大定員.TabIndex = 4
        '
        'TextBox_最大定員
        '
        Me.TextBox_最大定員.DecimalDigit = 0
        Me.TextBox_最大定員.DecimalValue = Nothing
        Me.TextBox_最大定員.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_最大定員.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_最大定員.ForeColor = System.Drawing.Color.Black
        Me.TextBox_最大定員.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_最大定員.IntegerValue = Nothing
        Me.TextBox_最大定員.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_最大定員.MaxLength = 3
        Me.TextBox_最大定員.MinusPermit = True
        Me.TextBox_最大定員.MultiTextWidthB = 0
        Me.TextBox_最大定員.Name = "TextBox_最大定員"
        Me.TextBox_最大定員.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_最大定員.TabIndex = 0
        Me.TextBox_最大定員.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_最大定員.TrimDecimalEndZero = False
        '
        'Label_最大定員_単位
        '
        Me.Label_最大定員_単位.AutoSize = True
        Me.Label_最大定員_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_最大定員_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_最大定員_単位.Name = "Label_最大定員_単位"
        Me.Label_最大定員_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_最大定員_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_最大定員_単位.TabIndex = 15
        Me.Label_最大定員_単位.Text = "人"
        Me.Label_最大定員_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_最大定員
        '
        Me.Label_最大定員.AutoSize = True
        Me.Label_最大定員.Location = New System.Drawing.Point(0, 6)
        Me.Label_最大定員.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_最大定員.Name = "Label_最大定員"
        Me.Label_最大定員.Size = New System.Drawing.Size(68, 12)
        Me.Label_最大定員.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_最大定員.TabIndex = 0
        Me.Label_最大定員.Text = "ﾆ．最大定員"
        Me.Label_最大定員.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_その他必要な事項
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_その他必要な事項, 3)
        Me.Panel_その他必要な事項.Controls.Add(Me.TextBox_その他必要な事項)
        Me.Panel_その他必要な事項.Controls.Add(Me.Label_その他必要な事項)
        Me.Panel_その他必要な事項.Controls.Add(Me.Label_認証番号)
        Me.Panel_その他必要な事項.Controls.Add(Me.TextBox_認証番号)
        Me.Panel_その他必要な事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_その他必要な事項.Location = New System.Drawing.Point(1, 223)
        Me.Panel_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_その他必要な事項.Name = "Panel_その他必要な事項"
        Me.Panel_その他必要な事項.Size = New System.Drawing.Size(654, 72)
        Me.Panel_その他必要な事項.TabIndex = 6
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_その他必要な事項.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_その他必要な事項.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_その他必要な事項.Location = New System.Drawing.Point(205, 25)
        Me.TextBox_その他必要な事項.MaxLength = 100
        Me.TextBox_その他必要な事項.MultiTextWidthB = 0
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Size = New System.Drawing.Size(446, 19)
        Me.TextBox_その他必要な事項.TabIndex = 0
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.AutoSize = True
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(1, 6)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(109, 12)
        Me.Label_その他必要な事項.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_その他必要な事項.TabIndex = 0
        Me.Label_その他必要な事項.Text = "ﾍ．その他必要な事項"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_認証番号
        '
        Me.Label_認証番号.AutoSize = True
        Me.Label_認証番号.Location = New System.Drawing.Point(35, 53)
        Me.Label_認証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_認証番号.Name = "Label_認証番号"
        Me.Label_認証番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_認証番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_認証番号.TabIndex = 12
        Me.Label_認証番号.Text = "認証番号"
        Me.Label_認証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_認証番号
        '
        Me.TextBox_認証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_認証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_認証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_認証番号.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_認証番号.MaxLength = 100
        Me.TextBox_認証番号.MultiTextWidthB = 0
        Me.TextBox_認証番号.Name = "TextBox_認証番号"
        Me.TextBox_認証番号.Size = New System.Drawing.Size(446, 19)
        Me.TextBox_認証番号.TabIndex = 1
        '
        'Panel_用途
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_用途, 3)
        Me.Panel_用途.Controls.Add(Me.TextBox_用途)
        Me.Panel_用途.Controls.Add(Me.Label_用途)
        Me.Panel_用途.Controls.Add(Me.ComboBox_用途)
        Me.Panel_用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_用途.Location = New System.Drawing.Point(1, 51)
        Me.Panel_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_用途.Name = "Panel_用途"
        Me.Panel_用途.Size = New System.Drawing.Size(654, 24)
        Me.Panel_用途.TabIndex = 2
        '
        'TextBox_用途
        '
        Me.TextBox_用途.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_用途.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_用途.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_用途.Location = New System.Drawing.Point(394, 2)
        Me.TextBox_用途.MaxLength = 100
        Me.TextBox_用途.MultiTextWidthB = 0
        Me.TextBox_用途.Name = "TextBox_用途"
        Me.TextBox_用途.Size = New System.Drawing.Size(257, 19)
        Me.TextBox_用途.TabIndex = 1
        '
        'Label_用途
        '
        Me.Label_用途.AutoSize = True
        Me.Label_用途.Location = New System.Drawing.Point(0, 6)
        Me.Label_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_用途.Name = "Label_用途"
        Me.Label_用途.Size = New System.Drawing.Size(44, 12)
        Me.Label_用途.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_用途.TabIndex = 8
        Me.Label_用途.Text = "ﾛ．用途"
        Me.Label_用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_用途
        '
        Me.ComboBox_用途.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_用途.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_用途.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_用途.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_用途.FormattingEnabled = True
        Me.ComboBox_用途.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_用途.Location = New System.Drawing.Point(205, 3)
        Me.ComboBox_用途.MaxLength = 50
        Me.ComboBox_用途.Name = "ComboBox_用途"
        Me.ComboBox_用途.Size = New System.Drawing.Size(183, 20)
        Me.ComboBox_用途.TabIndex = 0
        '
        'Panel_種別
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_種別, 3)
        Me.Panel_種別.Controls.Add(Me.TextBox_種別)
        Me.Panel_種別.Controls.Add(Me.ComboBox_種別)
        Me.Panel_種別.Controls.Add(Me.Label_種別)
        Me.Panel_種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_種別.Location = New System.Drawing.Point(1, 26)
        Me.Panel_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_種別.Name = "Panel_種別"
        Me.Panel_種別.Size = New System.Drawing.Size(654, 24)
        Me.Panel_種別.TabIndex = 1
        '
        'TextBox_種別
        '
        Me.TextBox_種別.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_種別.Location = New System.Drawing.Point(394, 3)
        Me.TextBox_種別.MaxLength = 60
        Me.TextBox_種別.MultiTextWidthB = 0
        Me.TextBox_種別.Name = "TextBox_種別"
        Me.TextBox_種別.Size = New System.Drawing.Size(257, 19)
        Me.TextBox_種別.TabIndex = 1
        '
        'ComboBox_種別
        '
        Me.ComboBox_種別.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_種別.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_種別.FormattingEnabled = True
        Me.ComboBox_種別.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_種別.Location = New System.Drawing.Point(205, 3)
        Me.ComboBox_種別.MaxLength = 30
        Me.ComboBox_種別.Name = "ComboBox_種別"
        Me.ComboBox_種別.Size = New System.Drawing.Size(183, 20)
        Me.ComboBox_種別.TabIndex = 0
        '
        'Label_種別
        '
        Me.Label_種別.AutoSize = True
        Me.Label_種別.Location = New System.Drawing.Point(0, 6)
        Me.Label_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種別.Name = "Label_種別"
        Me.Label_種別.Size = New System.Drawing.Size(44, 12)
        Me.Label_種別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_種別.TabIndex = 0
        Me.Label_種別.Text = "ｲ．種別"
        Me.Label_種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_番号
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_番号, 3)
        Me.Panel_番号.Controls.Add(Me.Label_番号_項目名)
        Me.Panel_番号.Controls.Add(Me.Label_番号)
        Me.Panel_番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(654, 24)
        Me.Panel_番号.TabIndex = 0
        '
        'Label_番号_項目名
        '
        Me.Label_番号_項目名.AutoSize = True
        Me.Label_番号_項目名.Location = New System.Drawing.Point(15, 6)
        Me.Label_番号_項目名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_項目名.Name = "Label_番号_項目名"
        Me.Label_番号_項目名.Size = New System.Drawing.Size(29, 12)
        Me.Label_番号_項目名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号_項目名.TabIndex = 0
        Me.Label_番号_項目名.Text = "番号"
        Me.Label_番号_項目名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_番号
        '
        Me.Label_番号.AutoSize = True
        Me.Label_番号.Location = New System.Drawing.Point(203, 6)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(11, 12)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号.TabIndex = 10
        Me.Label_番号.Text = "1"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_定格速度
        '
        Me.TableLayoutPanel_昇降機の概要.SetColumnSpan(Me.Panel_定格速度, 3)
        Me.Panel_定格速度.Controls.Add(Me.Panel_定格速度_自由記載_追記)
        Me.Panel_定格速度.Controls.Add(Me.TextBox_定格速度_自由記載)
        Me.Panel_定格速度.Controls.Add(Me.CheckBox_定格速度が複数ある場合)
        Me.Panel_定格速度.Controls.Add(Me.TextBox_定格速度)
        Me.Panel_定格速度.Controls.Add(Me.Label_定格速度_単位)
        Me.Panel_定格速度.Controls.Add(Me.Label_定格速度)
        Me.Panel_定格速度.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_定格速度.Location = New System.Drawing.Point(1, 126)
        Me.Panel_定格速度.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_定格速度.Name = "Panel_定格速度"
        Me.Panel_定格速度.Size = New System.Drawing.Size(654, 96)
        Me.Panel_定格速度.TabIndex = 5
        '
        'Panel_定格速度_自由記載_追記
        '
        Me.Panel_定格速度_自由記載_追記.Controls.Add(Me.Button_定格速度_自由記載_追記_切替式)
        Me.Panel_定格速度_自由記載_追記.Controls.Add(Me.Button_定格速度_自由記載_追記_単位)
        Me.Panel_定格速度_自由記載_追記.Controls.Add(Me.Label_定格速度_自由記載_追記)
        Me.Panel_定格速度_自由記載_追記.Location = New System.Drawing.Point(205, 70)
        Me.Panel_定格速度_自由記載_追記.Name = "Panel_定格速度_自由記載_追記"
        Me.Panel_定格速度_自由記載_追記.Size = New System.Drawing.Size(446, 23)
        Me.Panel_定格速度_自由記載_追記.TabIndex = 4
        '
        'Button_定格速度_自由記載_追記_切替式
        '
        Me.Button_定格速度_自由記載_追記_切替式.Location = New System.Drawing.Point(70, 2)
        Me.Button_定格速度_自由記載_追記_切替式.Name = "Button_定格速度_自由記載_追記_切替式"
        Me.Button_定格速度_自由記載_追記_切替式.Size = New System.Drawing.Size(50, 20)
        Me.Button_定格速度_自由記載_追記_切替式.TabIndex = 2
        Me.Button_定格速度_自由記載_追記_切替式.Text = "切替式"
        Me.Button_定格速度_自由記載_追記_切替式.UseVisualStyleBackColor = True
        '
        'Button_定格速度_自由記載_追記_単位
        '
        Me.Button_定格速度_自由記載_追記_単位.Location = New System.Drawing.Point(10, 2)
        Me.Button_定格速度_自由記載_追記_単位.Name = "Button_定格速度_自由記載_追記_単位"
        Me.Button_定格速度_自由記載_追記_単位.Size = New System.Drawing.Size(50, 20)
        Me.Button_定格速度_自由記載_追記_単位.TabIndex = 1
        Me.Button_定格速度_自由記載_追記_単位.Text = "m/min"
        Me.Button_定格速度_自由記載_追記_単位.UseVisualStyleBackColor = True
        '
        'Label_定格速度_自由記載_追記
        '
        Me.Label_定格速度_自由記載_追記.AutoSize = True
        Me.Label_定格速度_自由記載_追記.Location = New System.Drawing.Point(130, 6)
        Me.Label_定格速度_自由記載_追記.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_定格速度_自由記載_追記.Name = "Label_定格速度_自由記載_追記"
        Me.Label_定格速度_自由記載_追記.Size = New System.Drawing.Size(162, 12)
        Me.Label_定格速度_自由記載_追記.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_定格速度_自由記載_追記.TabIndex = 0
        Me.Label_定格速度_自由記載_追記.Text = "※ クリックした内容を追記します。"
        Me.Label_定格速度_自由記載_追記.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_定格速度_自由記載
        '
        Me.TextBox_定格速度_自由記載.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_定格速度_自由記載.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_定格速度_自由記載.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_定格速度_自由記載.MaxLength = 100
        Me.TextBox_定格速度_自由記載.MultiTextWidthB = 0
        Me.TextBox_定格速度_自由記載.Name = "TextBox_定格速度_自由記載"
        Me.TextBox_定格速度_自由記載.Size = New System.Drawing.Size(446, 19)
        Me.TextBox_定格速度_自由記載.TabIndex = 3
        '
        'CheckBox_定格速度が複数ある場合
        '
        Me.CheckBox_定格速度が複数ある場合.AutoSize = True
        Me.CheckBox_定格速度が複数ある場合.Location = New System.Drawing.Point(385, 28)
        Me.CheckBox_定格速度が複数ある場合.Name = "CheckBox_定格速度が複数ある場合"
        Me.CheckBox_定格速度が複数ある場合.Size = New System.Drawing.Size(149, 16)
        Me.CheckBox_定格速度が複数ある場合.TabIndex = 2
        Me.CheckBox_定格速度が複数ある場合.Text = "定格速度が複数ある場合"
        Me.CheckBox_定格速度が複数ある場合.UseVisualStyleBackColor = True
        '
        'TextBox_定格速度
        '
        Me.TextBox_定格速度.DecimalDigit = 2
        Me.TextBox_定格速度.DecimalValue = Nothing
        Me.TextBox_定格速度.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_定格速度.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_定格速度.ForeColor = System.Drawing.Color.Black
        Me.TextBox_定格速度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_定格速度.IntegerValue = Nothing
        Me.TextBox_定格速度.Location = New System.Drawing.Point(205, 25)
        Me.TextBox_定格速度.MaxLength = 8
        Me.TextBox_定格速度.MinusPermit = True
        Me.TextBox_定格速度.MultiTextWidthB = 0
        Me.TextBox_定格速度.Name = "TextBox_定格速度"
        Me.TextBox_定格速度.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_定格速度.TabIndex = 1
        Me.TextBox_定格速度.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_定格速度.TrimDecimalEndZero = True
        '
        'Label_定格速度_単位
        '
        Me.Label_定格速度_単位.AutoSize = True
        Me.Label_定格速度_単位.Location = New System.Drawing.Point(311, 28)
        Me.Label_定格速度_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_定格速度_単位.Name = "Label_定格速度_単位"
        Me.Label_定格速度_単位.Size = New System.Drawing.Size(38, 12)
        Me.Label_定格速度_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_定格速度_単位.TabIndex = 0
        Me.Label_定格速度_単位.Text = "m/min"
        Me.Label_定格速度_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_定格速度
        '
        Me.Label_定格速度.AutoSize = True
        Me.Label_定格速度.Location = New System.Drawing.Point(0, 6)
        Me.Label_定格速度.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_定格速度.Name = "Label_定格速度"
        Me.Label_定格速度.Size = New System.Drawing.Size(69, 12)
        Me.Label_定格速度.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_定格速度.TabIndex = 0
        Me.Label_定格速度.Text = "ﾎ．定格速度"
        Me.Label_定格速度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_複数台設置の機種概要を入力
        '
        Me.Button_複数台設置の機種概要を入力.AutoSize = True
        Me.Button_複数台設置の機種概要を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_複数台設置の機種概要を入力.Location = New System.Drawing.Point(3, 319)
        Me.Button_複数台設置の機種概要を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_複数台設置の機種概要を入力.Name = "Button_複数台設置の機種概要を入力"
        Me.Button_複数台設置の機種概要を入力.Size = New System.Drawing.Size(178, 22)
        Me.Button_複数台設置の機種概要を入力.TabIndex = 1
        Me.Button_複数台設置の機種概要を入力.Text = "「複数台設置の機種概要」を入力"
        Me.Button_複数台設置の機種概要を入力.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_昇降機の概要
        '
        Me.FlowLayoutPanel_昇降機の概要.AutoSize = True
        Me.FlowLayoutPanel_昇降機の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_昇降機の概要.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_昇降機の概要.Controls.Add(Me.Button_複数台設置の機種概要を入力)
        Me.FlowLayoutPanel_昇降機の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_昇降機の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_昇降機の概要.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_昇降機の概要.Name = "FlowLayoutPanel_昇降機の概要"
        Me.FlowLayoutPanel_昇降機の概要.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_昇降機の概要.Size = New System.Drawing.Size(665, 361)
        Me.FlowLayoutPanel_昇降機の概要.TabIndex = 5
        Me.FlowLayoutPanel_昇降機の概要.WrapContents = False
        '
        'Label_昇降機の概要
        '
        Me.Label_昇降機の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_昇降機の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_昇降機の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_昇降機の概要.ForeColor = System.Drawing.Color.White
        Me.Label_昇降機の概要.Location = New System.Drawing.Point(0, 0)
        Me.Label_昇降機の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_昇降機の概要.Name = "Label_昇降機の概要"
        Me.Label_昇降機の概要.Size = New System.Drawing.Size(665, 25)
        Me.Label_昇降機の概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_昇降機の概要.TabIndex = 6
        Me.Label_昇降機の概要.Text = "　6．昇降機の概要"
        Me.Label_昇降機の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_昇降機の概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_昇降機の概要)
        Me.Controls.Add(Me.Label_昇降機の概要)
        Me.Name = "入力フォーム_昇降機の概要"
        Me.Size = New System.Drawing.Size(665, 386)
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.TableLayoutPanel_昇降機の概要.ResumeLayout(False)
        Me.Panel_積載荷重.ResumeLayout(False)
        Me.Panel_積載荷重.PerformLayout()
        Me.Panel_最大定員.ResumeLayout(False)
        Me.Panel_最大定員.PerformLayout()
        Me.Panel_その他必要な事項.ResumeLayout(False)
        Me.Panel_その他必要な事項.PerformLayout()
        Me.Panel_用途.ResumeLayout(False)
        Me.Panel_用途.PerformLayout()
        Me.Panel_種別.ResumeLayout(False)
        Me.Panel_種別.PerformLayout()
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_番号.PerformLayout()
        Me.Panel_定格速度.ResumeLayout(False)
        Me.Panel_定格速度.PerformLayout()
        Me.Panel_定格速度_自由記載_追記.ResumeLayout(False)
        Me.Panel_定格速度_自由記載_追記.PerformLayout()
        Me.FlowLayoutPanel_昇降機の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_昇降機の概要.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_昇降機の概要 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_番号_項目名 As CALMETRO.NormalLabel
    Friend WithEvents Label_種別 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_種別 As CALMETRO.NormalComboBox
    Friend WithEvents Label_積載荷重 As CALMETRO.NormalLabel
    Friend WithEvents Label_最大定員 As CALMETRO.NormalLabel
    Friend WithEvents Label_定格速度 As CALMETRO.NormalLabel
    Friend WithEvents Label_その他必要な事項 As CALMETRO.NormalLabel
    Friend WithEvents Panel_積載荷重 As System.Windows.Forms.Panel
    Friend WithEvents Panel_最大定員 As System.Windows.Forms.Panel
    Friend WithEvents Button_複数台設置の機種概要を入力 As CALMETRO.NormalButton
    Friend WithEvents FlowLayoutPanel_昇降機の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_昇降機の概要 As CALMETRO.NormalLabel
    Friend WithEvents Label_用途 As CALMETRO.NormalLabel
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_認証番号 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_用途 As CALMETRO.NormalComboBox
    Friend WithEvents TextBox_その他必要な事項 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_その他必要な事項 As System.Windows.Forms.Panel
    Friend WithEvents Panel_定格速度 As System.Windows.Forms.Panel
    Friend WithEvents Label_定格速度_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_積載荷重_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_最大定員_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_認証番号 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_定格速度 As CALMETRO.NumberTextBox
    Friend WithEvents TextBox_積載荷重 As CALMETRO.NumberTextBox
    Friend WithEvents TextBox_最大定員 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_種別 As System.Windows.Forms.Panel
    Friend WithEvents Panel_用途 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_定格速度が複数ある場合 As CALMETRO.NormalCheckBox
    Friend WithEvents TextBox_用途 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_種別 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_定格速度_自由記載 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_定格速度_自由記載_追記 As System.Windows.Forms.Panel
    Friend WithEvents Label_定格速度_自由記載_追記 As CALMETRO.NormalLabel
    Friend WithEvents Button_定格速度_自由記載_追記_切替式 As CALMETRO.NormalButton
    Friend WithEvents Button_定格速度_自由記載_追記_単位 As CALMETRO.NormalButton
End Class
