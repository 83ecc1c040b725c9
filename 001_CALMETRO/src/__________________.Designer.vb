<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_建築主_設置者_築造主
    Inherits 入力フォーム_建築主_設置者_築造主_Base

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
        Me.TableLayoutPanel_建築主 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_都道府県 = New System.Windows.Forms.Panel
        Me.TextBox_住所_番地 = New CALMETRO.NormalTextBox
        Me.TextBox_住所_市区郡 = New CALMETRO.NormalTextBox
        Me.TextBox_住所_区町村 = New CALMETRO.NormalTextBox
        Me.ComboBox_住所_都道府県 = New CALMETRO.NormalComboBox
        Me.Label_市区郡 = New CALMETRO.NormalLabel
        Me.Label_番地 = New CALMETRO.NormalLabel
        Me.Label_住所 = New CALMETRO.NormalLabel
        Me.Label_都道府県 = New CALMETRO.NormalLabel
        Me.Label_区町村 = New CALMETRO.NormalLabel
        Me.Panel_氏名のフリガナ = New System.Windows.Forms.Panel
        Me.Label_氏名のフリガナ_氏名 = New CALMETRO.NormalLabel
        Me.Label_氏名フリガナ = New CALMETRO.NormalLabel
        Me.Label_氏名のフリガナ_会社名 = New CALMETRO.NormalLabel
        Me.TextBox_氏名フリガナ = New CALMETRO.NormalTextBox
        Me.TextBox_会社名フリガナ = New CALMETRO.NormalTextBox
        Me.Panel_郵便番号 = New System.Windows.Forms.Panel
        Me.TextBox_郵便番号 = New CALMETRO.NormalMaskedTextBox
        Me.Button_郵便番号検索 = New CALMETRO.PostSearchButton
        Me.Button_住所検索 = New CALMETRO.AddressSearchButton
        Me.Label_郵便番号 = New CALMETRO.NormalLabel
        Me.Panel_電話番号 = New System.Windows.Forms.Panel
        Me.Label_電話番号_説明_国番号なし = New System.Windows.Forms.Label
        Me.Label_電話番号_説明_国番号あり = New System.Windows.Forms.Label
        Me.TextBox_電話番号 = New CALMETRO.TelNumberTextBox
        Me.Label_電話番号 = New CALMETRO.NormalLabel
        Me.Panel_氏名 = New System.Windows.Forms.Panel
        Me.Label_氏名_氏名 = New CALMETRO.NormalLabel
        Me.TextBox_氏名 = New CALMETRO.NormalTextBox
        Me.Label_氏名 = New CALMETRO.NormalLabel
        Me.Label_氏名_会社名 = New CALMETRO.NormalLabel
        Me.TextBox_会社名 = New CALMETRO.NormalTextBox
        Me.Button_他の建築主を入力 = New CALMETRO.NormalButton
        Me.Button_登録 = New CALMETRO.NormalButton
        Me.Button_参照 = New CALMETRO.NormalButton
        Me.Label_建築主 = New CALMETRO.NormalLabel
        Me.FlowLayoutPanel_建築主 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel_ヘッダ = New System.Windows.Forms.Panel
        Me.Button_代表となる建築主の内容をコピー = New CALMETRO.NormalButton
        Me.InputPanel = New System.Windows.Forms.Panel
        Me.TableLayoutPanel_建築主.SuspendLayout()
        Me.Panel_都道府県.SuspendLayout()
        Me.Panel_氏名のフリガナ.SuspendLayout()
        Me.Panel_郵便番号.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.Panel_氏名.SuspendLayout()
        Me.FlowLayoutPanel_建築主.SuspendLayout()
        Me.Panel_ヘッダ.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_建築主
        '
        Me.TableLayoutPanel_建築主.AutoSize = True
        Me.TableLayoutPanel_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築主.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築主.ColumnCount = 1
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 715.0!))
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_都道府県, 0, 3)
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_氏名のフリガナ, 0, 0)
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_郵便番号, 0, 2)
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_電話番号, 0, 4)
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_氏名, 0, 1)
        Me.TableLayoutPanel_建築主.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_建築主.Name = "TableLayoutPanel_建築主"
        Me.TableLayoutPanel_建築主.RowCount = 5
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel_建築主.Size = New System.Drawing.Size(717, 318)
        Me.TableLayoutPanel_建築主.TabIndex = 0
        '
        'Panel_都道府県
        '
        Me.Panel_都道府県.Controls.Add(Me.TextBox_住所_番地)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_住所_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.TextBox_住所_区町村)
        Me.Panel_都道府県.Controls.Add(Me.ComboBox_住所_都道府県)
        Me.Panel_都道府県.Controls.Add(Me.Label_市区郡)
        Me.Panel_都道府県.Controls.Add(Me.Label_番地)
        Me.Panel_都道府県.Controls.Add(Me.Label_住所)
        Me.Panel_都道府県.Controls.Add(Me.Label_都道府県)
        Me.Panel_都道府県.Controls.Add(Me.Label_区町村)
        Me.Panel_都道府県.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_都道府県.Location = New System.Drawing.Point(1, 174)
        Me.Panel_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_都道府県.Name = "Panel_都道府県"
        Me.Panel_都道府県.Size = New System.Drawing.Size(715, 98)
        Me.Panel_都道府県.TabIndex = 3
        '
        'TextBox_住所_番地
        '
        Me.TextBox_住所_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住所_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住所_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住所_番地.Location = New System.Drawing.Point(205, 75)
        Me.TextBox_住所_番地.MaxLength = 100
        Me.TextBox_住所_番地.MultiTextWidthB = 0
        Me.TextBox_住所_番地.Name = "TextBox_住所_番地"
        Me.TextBox_住所_番地.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_住所_番地.TabIndex = 3
        '
        'TextBox_住所_市区郡
        '
        Me.TextBox_住所_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住所_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住所_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住所_市区郡.Location = New System.Drawing.Point(382, 25)
        Me.TextBox_住所_市区郡.MaxLength = 16
        Me.TextBox_住所_市区郡.MultiTextWidthB = 0
        Me.TextBox_住所_市区郡.Name = "TextBox_住所_市区郡"
        Me.TextBox_住所_市区郡.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_住所_市区郡.TabIndex = 1
        '
        'TextBox_住所_区町村
        '
        Me.TextBox_住所_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住所_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住所_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住所_区町村.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_住所_区町村.MaxLength = 40
        Me.TextBox_住所_区町村.MultiTextWidthB = 0
        Me.TextBox_住所_区町村.Name = "TextBox_住所_区町村"
        Me.TextBox_住所_区町村.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_住所_区町村.TabIndex = 2
        '
        'ComboBox_住所_都道府県
        '
        Me.ComboBox_住所_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_住所_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_住所_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_住所_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_住所_都道府県.FormattingEnabled = True
        Me.ComboBox_住所_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_住所_都道府県.Location = New System.Drawing.Point(205, 24)
        Me.ComboBox_住所_都道府県.Name = "ComboBox_住所_都道府県"
        Me.ComboBox_住所_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_住所_都道府県.TabIndex = 0
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(327, 28)
        Me.Label_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_市区郡.Name = "Label_市区郡"
        Me.Label_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_市区郡.TabIndex = 0
        Me.Label_市区郡.Text = "市区郡"
        Me.Label_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Label_住所
        '
        Me.Label_住所.AutoSize = True
        Me.Label_住所.Location = New System.Drawing.Point(1, 6)
        Me.Label_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住所.Name = "Label_住所"
        Me.Label_住所.Size = New System.Drawing.Size(44, 12)
        Me.Label_住所.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住所.TabIndex = 0
        Me.Label_住所.Text = "ﾆ．住所"
        Me.Label_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_都道府県
        '
        Me.Label_都道府県.AutoSize = True
        Me.Label_都道府県.Location = New System.Drawing.Point(40, 27)
        Me.Label_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都道府県.Name = "Label_都道府県"
        Me.Label_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_都道府県.TabIndex = 0
        Me.Label_都道府県.Text = "都道府県"
        Me.Label_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Panel_氏名のフリガナ
        '
        Me.Panel_氏名のフリガナ.Controls.Add(Me.Label_氏名のフリガナ_氏名)
        Me.Panel_氏名のフリガナ.Controls.Add(Me.Label_氏名フリガナ)
        Me.Panel_氏名のフリガナ.Controls.Add(Me.Label_氏名のフリガナ_会社名)
        Me.Panel_氏名のフリガナ.Controls.Add(Me.TextBox_氏名フリガナ)
        Me.Panel_氏名のフリガナ.Controls.Add(Me.TextBox_会社名フリガナ)
        Me.Panel_氏名のフリガナ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名のフリガナ.Location = New System.Drawing.Point(1, 1)
        Me.Panel_氏名のフリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名のフリガナ.Name = "Panel_氏名のフリガナ"
        Me.Panel_氏名のフリガナ.Size = New System.Drawing.Size(715, 73)
        Me.Panel_氏名のフリガナ.TabIndex = 0
        '
        'Label_氏名のフリガナ_氏名
        '
        Me.Label_氏名のフリガナ_氏名.AutoSize = True
        Me.Label_氏名のフリガナ_氏名.Location = New System.Drawing.Point(40, 53)
        Me.Label_氏名のフリガナ_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名のフリガナ_氏名.Name = "Label_氏名のフリガナ_氏名"
        Me.Label_氏名のフリガナ_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名のフリガナ_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名のフリガナ_氏名.TabIndex = 1
        Me.Label_氏名のフリガナ_氏名.Text = "氏名"
        Me.Label_氏名のフリガナ_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_氏名フリガナ
        '
        Me.Label_氏名フリガナ.AutoSize = True
        Me.Label_氏名フリガナ.Location = New System.Drawing.Point(0, 6)
        Me.Label_氏名フリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名フリガナ.Name = "Label_氏名フリガナ"
        Me.Label_氏名フリガナ.Size = New System.Drawing.Size(89, 12)
        Me.Label_氏名フリガナ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名フリガナ.TabIndex = 0
        Me.Label_氏名フリガナ.Text = "ｲ．氏名のフリガナ"
        Me.Label_氏名フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_氏名のフリガナ_会社名
        '
        Me.Label_氏名のフリガナ_会社名.AutoSize = True
        Me.Label_氏名のフリガナ_会社名.Location = New System.Drawing.Point(40, 27)
        Me.Label_氏名のフリガナ_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名のフリガナ_会社名.Name = "Label_氏名のフリガナ_会社名"
        Me.Label_氏名のフリガナ_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_氏名のフリガナ_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名のフリガナ_会社名.TabIndex = 0
        Me.Label_氏名のフリガナ_会社名.Text = "会社名"
        Me.Label_氏名のフリガナ_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_氏名フリガナ
        '
        Me.TextBox_氏名フリガナ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名フリガナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox_氏名フリガナ.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_氏名フリガナ.MaxLength = 100
        Me.TextBox_氏名フリガナ.MultiTextWidthB = 0
        Me.TextBox_氏名フリガナ.Name = "TextBox_氏名フリガナ"
        Me.TextBox_氏名フリガナ.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_氏名フリガナ.TabIndex = 1
        '
        'TextBox_会社名フリガナ
        '
        Me.TextBox_会社名フリガナ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_会社名フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_会社名フリガナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox_会社名フリガナ.Location = New System.Drawing.Point(205, 24)
        Me.TextBox_会社名フリガナ.MaxLength = 100
        Me.TextBox_会社名フリガナ.MultiTextWidthB = 0
        Me.TextBox_会社名フリガナ.Name = "TextBox_会社名フリガナ"
        Me.TextBox_会社名フリガナ.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_会社名フリガナ.TabIndex = 0
        '
        'Panel_郵便番号
        '
        Me.Panel_郵便番号.Controls.Add(Me.TextBox_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_郵便番号検索)
        Me.Panel_郵便番号.Controls.Add(Me.Button_住所検索)
        Me.Panel_郵便番号.Controls.Add(Me.Label_郵便番号)
        Me.Panel_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_郵便番号.Location = New System.Drawing.Point(1, 149)
        Me.Panel_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_郵便番号.Name = "Panel_郵便番号"
        Me.Panel_郵便番号.Size = New System.Drawing.Size(715, 24)
        Me.Panel_郵便番号.TabIndex = 2
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_郵便番号.Location = New System.Drawing.Point(205, 2)
        Me.TextBox_郵便番号.Mask = "000-0000"
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_郵便番号.TabIndex = 0
        '
        'Button_郵便番号検索
        '
        Me.Button_郵便番号検索.Location = New System.Drawing.Point(399, 1)
        Me.Button_郵便番号検索.Name = "Button_郵便番号検索"
        Me.Button_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_郵便番号検索.TabIndex = 2
        Me.Button_郵便番号検索.Text = "郵便番号検索"
        Me.Button_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Button_住所検索
        '
        Me.Button_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_住所検索.Name = "Button_住所検索"
        Me.Button_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住所検索.TabIndex = 1
        Me.Button_住所検索.Text = "住所検索"
        Me.Button_住所検索.UseVisualStyleBackColor = True
        '
        'Label_郵便番号
        '
        Me.Label_郵便番号.AutoSize = True
        Me.Label_郵便番号.Location = New System.Drawing.Point(2, 6)
        Me.Label_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号.Name = "Label_郵便番号"
        Me.Label_郵便番号.Size = New System.Drawing.Size(69, 12)
        Me.Label_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号.TabIndex = 0
        Me.Label_郵便番号.Text = "ﾊ．郵便番号"
        Me.Label_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_電話番号
        '
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号_説明_国番号なし)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号_説明_国番号あり)
        Me.Panel_電話番号.Controls.Add(Me.TextBox_電話番号)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号)
        Me.Panel_電話番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_電話番号.Location = New System.Drawing.Point(1, 273)
        Me.Panel_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_電話番号.Name = "Panel_電話番号"
        Me.Panel_電話番号.Size = New System.Drawing.Size(715, 44)
        Me.Panel_電話番号.TabIndex = 4
        '
        'Label_電話番号_説明_国番号なし
        '
        Me.Label_電話番号_説明_国番号なし.AutoSize = True
        Me.Label_電話番号_説明_国番号なし.Location = New System.Drawing.Point(204, 28)
        Me.Label_電話番号_説明_国番号なし.Name = "Label_電話番号_説明_国番号なし"
        Me.Label_電話番号_説明_国番号なし.Size = New System.Drawing.Size(187, 12)
        Me.Label_電話番号_説明_国番号なし.TabIndex = 8
        Me.Label_電話番号_説明_国番号なし.Text = "※ XX-XXXX-XXXX と入力して下さい"
        '
        'Label_電話番号_説明_国番号あり
        '
        Me.Label_電話番号_説明_国番号あり.AutoSize = True
        Me.Label_電話番号_説明_国番号あり.Location = New System.Drawing.Point(41, 28)
        Me.Label_電話番号_説明_国番号あり.Name = "Label_電話番号_説明_国番号あり"
        Me.Label_電話番号_説明_国番号あり.Size = New System.Drawing.Size(425, 12)
        Me.Label_電話番号_説明_国番号あり.TabIndex = 7
        Me.Label_電話番号_説明_国番号あり.Text = "※ XX-XXXX-XXXX と入力して下さい　海外に居住の場合は国番号から入力してください"
        Me.Label_電話番号_説明_国番号あり.Visible = False
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_電話番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_電話番号.MaxLength = 20
        Me.TextBox_電話番号.MultiTextWidthB = 0
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Size = New System.Drawing.Size(130, 19)
        Me.TextBox_電話番号.TabIndex = 0
        Me.TextBox_電話番号.Tag = ""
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
        'Panel_氏名
        '
        Me.Panel_氏名.Controls.Add(Me.Label_氏名_氏名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_氏名)
        Me.Panel_氏名.Controls.Add(Me.Label_氏名)
        Me.Panel_氏名.Controls.Add(Me.Label_氏名_会社名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_会社名)
        Me.Panel_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名.Location = New System.Drawing.Point(1, 75)
        Me.Panel_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名.Name = "Panel_氏名"
        Me.Panel_氏名.Size = New System.Drawing.Size(715, 73)
        Me.Panel_氏名.TabIndex = 1
        '
        'Label_氏名_氏名
        '
        Me.Label_氏名_氏名.AutoSize = True
        Me.Label_氏名_氏名.Location = New System.Drawing.Point(40, 53)
        Me.Label_氏名_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名_氏名.Name = "Label_氏名_氏名"
        Me.Label_氏名_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名_氏名.TabIndex = 2
        Me.Label_氏名_氏名.Text = "氏名"
        Me.Label_氏名_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_氏名.TabIndex = 1
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(2, 6)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(44, 12)
        Me.Label_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 0
        Me.Label_氏名.Text = "ﾛ．氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_氏名_会社名
        '
        Me.Label_氏名_会社名.AutoSize = True
        Me.Label_氏名_会社名.Location = New System.Drawing.Point(40, 27)
        Me.Label_氏名_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名_会社名.Name = "Label_氏名_会社名"
        Me.Label_氏名_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_氏名_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名_会社名.TabIndex = 0
        Me.Label_氏名_会社名.Text = "会社名"
        Me.Label_氏名_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_会社名
        '
        Me.TextBox_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_会社名.Location = New System.Drawing.Point(205, 24)
        Me.TextBox_会社名.MaxLength = 100
        Me.TextBox_会社名.MultiTextWidthB = 0
        Me.TextBox_会社名.Name = "TextBox_会社名"
        Me.TextBox_会社名.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_会社名.TabIndex = 0
        '
        'Button_他の建築主を入力
        '
        Me.Button_他の建築主を入力.AutoSize = True
        Me.Button_他の建築主を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_他の建築主を入力.Location = New System.Drawing.Point(3, 373)
        Me.Button_他の建築主を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_他の建築主を入力.Name = "Button_他の建築主を入力"
        Me.Button_他の建築主を入力.Size = New System.Drawing.Size(118, 22)
        Me.Button_他の建築主を入力.TabIndex = 2
        Me.Button_他の建築主を入力.Text = "「他の建築主」を入力"
        Me.Button_他の建築主を入力.UseVisualStyleBackColor = True
        '
        'Button_登録
        '
        Me.Button_登録.Location = New System.Drawing.Point(628, 0)
        Me.Button_登録.Name = "Button_登録"
        Me.Button_登録.Size = New System.Drawing.Size(75, 22)
        Me.Button_登録.TabIndex = 2
        Me.Button_登録.Text = "登録"
        Me.Button_登録.UseVisualStyleBackColor = True
        '
        'Button_参照
        '
        Me.Button_参照.Location = New System.Drawing.Point(550, 0)
        Me.Button_参照.Name = "Button_参照"
        Me.Button_参照.Size = New System.Drawing.Size(75, 22)
        Me.Button_参照.TabIndex = 1
        Me.Button_参照.Text = "参照"
        Me.Button_参照.UseVisualStyleBackColor = True
        '
        'Label_建築主
        '
        Me.Label_建築主.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築主.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築主.ForeColor = System.Drawing.Color.White
        Me.Label_建築主.Location = New System.Drawing.Point(0, 0)
        Me.Label_建築主.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築主.Name = "Label_建築主"
        Me.Label_建築主.Size = New System.Drawing.Size(726, 25)
        Me.Label_建築主.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築主.TabIndex = 0
        Me.Label_建築主.Text = "　1．建築主"
        Me.Label_建築主.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_建築主
        '
        Me.FlowLayoutPanel_建築主.AutoSize = True
        Me.FlowLayoutPanel_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築主.Controls.Add(Me.Panel_ヘッダ)
        Me.FlowLayoutPanel_建築主.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_建築主.Controls.Add(Me.Button_他の建築主を入力)
        Me.FlowLayoutPanel_建築主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築主.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築主.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_建築主.Name = "FlowLayoutPanel_建築主"
        Me.FlowLayoutPanel_建築主.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_建築主.Size = New System.Drawing.Size(726, 415)
        Me.FlowLayoutPanel_建築主.TabIndex = 0
        Me.FlowLayoutPanel_建築主.WrapContents = False
        '
        'Panel_ヘッダ
        '
        Me.Panel_ヘッダ.Controls.Add(Me.Button_登録)
        Me.Panel_ヘッダ.Controls.Add(Me.Button_参照)
        Me.Panel_ヘッダ.Controls.Add(Me.Button_代表となる建築主の内容をコピー)
        Me.Panel_ヘッダ.Location = New System.Drawing.Point(3, 10)
        Me.Panel_ヘッダ.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Panel_ヘッダ.Name = "Panel_ヘッダ"
        Me.Panel_ヘッダ.Size = New System.Drawing.Size(707, 22)
        Me.Panel_ヘッダ.TabIndex = 0
        '
        'Button_代表となる建築主の内容をコピー
        '
        Me.Button_代表となる建築主の内容をコピー.AutoSize = True
        Me.Button_代表となる建築主の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代表となる建築主の内容をコピー.Location = New System.Drawing.Point(1, 0)
        Me.Button_代表となる建築主の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_代表となる建築主の内容をコピー.Name = "Button_代表となる建築主の内容をコピー"
        Me.Button_代表となる建築主の内容をコピー.Size = New System.Drawing.Size(184, 22)
        Me.Button_代表となる建築主の内容をコピー.TabIndex = 0
        Me.Button_代表となる建築主の内容をコピー.Text = "「代表となる建築主」の内容をコピー"
        Me.Button_代表となる建築主の内容をコピー.UseVisualStyleBackColor = True
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_建築主)
        Me.InputPanel.Location = New System.Drawing.Point(3, 42)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(720, 321)
        Me.InputPanel.TabIndex = 1
        '
        '入力フォーム_建築主_設置者_築造主
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_建築主)
        Me.Controls.Add(Me.Label_建築主)
        Me.Name = "入力フォーム_建築主_設置者_築造主"
        Me.Size = New System.Drawing.Size(726, 440)
        Me.TableLayoutPanel_建築主.ResumeLayout(False)
        Me.Panel_都道府県.ResumeLayout(False)
        Me.Panel_都道府県.PerformLayout()
        Me.Panel_氏名のフリガナ.ResumeLayout(False)
        Me.Panel_氏名のフリガナ.PerformLayout()
        Me.Panel_郵便番号.ResumeLayout(False)
        Me.Panel_郵便番号.PerformLayout()
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.Panel_氏名.ResumeLayout(False)
        Me.Panel_氏名.PerformLayout()
        Me.FlowLayoutPanel_建築主.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主.PerformLayout()
        Me.Panel_ヘッダ.ResumeLayout(False)
        Me.Panel_ヘッダ.PerformLayout()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_建築主 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_住所_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_住所_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_氏名フリガナ As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_会社名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_電話番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_氏名_会社名 As CALMETRO.NormalLabel
    Friend WithEvents Label_氏名のフリガナ_会社名 As CALMETRO.NormalLabel
    Friend WithEvents Label_住所 As CALMETRO.NormalLabel
    Friend WithEvents Label_氏名フリガナ As CALMETRO.NormalLabel
    Friend WithEvents Label_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Label_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Panel_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_住所_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_住所_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_会社名フリガナ As CALMETRO.NormalTextBox
    Friend WithEvents Panel_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_郵便番号検索 As CALMETRO.PostSearchButton
    Friend WithEvents Button_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Button_登録 As CALMETRO.NormalButton
    Friend WithEvents Button_参照 As CALMETRO.NormalButton
    Friend WithEvents Label_建築主 As CALMETRO.NormalLabel
    Friend WithEvents Button_他の建築主を入力 As CALMETRO.NormalButton
    Friend WithEvents FlowLayoutPanel_建築主 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_代表となる建築主の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox_電話番号 As CALMETRO.TelNumberTextBox
    Friend WithEvents Panel_氏名のフリガナ As System.Windows.Forms.Panel
    Friend WithEvents Label_氏名のフリガナ_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Panel_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Label_氏名_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_電話番号_説明_国番号あり As System.Windows.Forms.Label
    Friend WithEvents Panel_ヘッダ As System.Windows.Forms.Panel
    Friend WithEvents Label_電話番号_説明_国番号なし As System.Windows.Forms.Label

End Class
