<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_建築工事届_建築主等
    Inherits 入力フォーム_建築工事届_建築主等_Base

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
        Me.Label_所在地 = New CALMETRO.NormalLabel()
        Me.FlowLayoutPanel_建築工事届_建築主等 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel_建築工事届_建築主等 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_所在地 = New System.Windows.Forms.Panel()
        Me.TextBox_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_番地 = New CALMETRO.NormalLabel()
        Me.Label_区町村 = New CALMETRO.NormalLabel()
        Me.Label_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.Panel_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_郵便番号検索 = New CALMETRO.PostSearchButton()
        Me.Label_郵便番号 = New CALMETRO.NormalLabel()
        Me.Button_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Panel_氏名 = New System.Windows.Forms.Panel()
        Me.Label_氏名 = New CALMETRO.NormalLabel()
        Me.TextBox_氏名 = New CALMETRO.NormalTextBox()
        Me.Panel_営業所名 = New System.Windows.Forms.Panel()
        Me.Label_営業所名 = New CALMETRO.NormalLabel()
        Me.TextBox_営業所名 = New CALMETRO.NormalTextBox()
        Me.Panel_電話番号 = New System.Windows.Forms.Panel()
        Me.Label_電話番号_説明_国番号なし = New System.Windows.Forms.Label()
        Me.Label_電話番号_説明_国番号あり = New System.Windows.Forms.Label()
        Me.Label_電話番号 = New CALMETRO.NormalLabel()
        Me.TextBox_電話番号 = New CALMETRO.TelNumberTextBox()
        Me.Button_建築主の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_工事施工者の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_設計者の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_代理者の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_工事監理者の内容をコピー = New CALMETRO.NormalButton()
        Me.Label_建築工事届_建築主等 = New CALMETRO.NormalLabel()
        Me.FlowLayoutPanel_建築工事届_建築主等.SuspendLayout()
        Me.TableLayoutPanel_建築工事届_建築主等.SuspendLayout()
        Me.Panel_所在地.SuspendLayout()
        Me.Panel_郵便番号.SuspendLayout()
        Me.Panel_氏名.SuspendLayout()
        Me.Panel_営業所名.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_所在地
        '
        Me.Label_所在地.AutoSize = True
        Me.Label_所在地.Location = New System.Drawing.Point(16, 6)
        Me.Label_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_所在地.Name = "Label_所在地"
        Me.Label_所在地.Size = New System.Drawing.Size(41, 12)
        Me.Label_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_所在地.TabIndex = 0
        Me.Label_所在地.Text = "所在地"
        Me.Label_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_建築工事届_建築主等
        '
        Me.FlowLayoutPanel_建築工事届_建築主等.AutoSize = True
        Me.FlowLayoutPanel_建築工事届_建築主等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.TableLayoutPanel_建築工事届_建築主等)
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Button_建築主の内容をコピー)
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Button_工事施工者の内容をコピー)
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Button_設計者の内容をコピー)
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Button_代理者の内容をコピー)
        Me.FlowLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Button_工事監理者の内容をコピー)
        Me.FlowLayoutPanel_建築工事届_建築主等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築工事届_建築主等.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築工事届_建築主等.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_建築工事届_建築主等.Name = "FlowLayoutPanel_建築工事届_建築主等"
        Me.FlowLayoutPanel_建築工事届_建築主等.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_建築工事届_建築主等.Size = New System.Drawing.Size(607, 414)
        Me.FlowLayoutPanel_建築工事届_建築主等.TabIndex = 5
        Me.FlowLayoutPanel_建築工事届_建築主等.WrapContents = False
        '
        'TableLayoutPanel_建築工事届_建築主等
        '
        Me.TableLayoutPanel_建築工事届_建築主等.AutoSize = True
        Me.TableLayoutPanel_建築工事届_建築主等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築工事届_建築主等.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築工事届_建築主等.ColumnCount = 3
        Me.TableLayoutPanel_建築工事届_建築主等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Panel_所在地, 0, 3)
        Me.TableLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Panel_郵便番号, 0, 2)
        Me.TableLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Panel_氏名, 0, 0)
        Me.TableLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Panel_営業所名, 0, 1)
        Me.TableLayoutPanel_建築工事届_建築主等.Controls.Add(Me.Panel_電話番号, 0, 6)
        Me.TableLayoutPanel_建築工事届_建築主等.Location = New System.Drawing.Point(3, 10)
        Me.TableLayoutPanel_建築工事届_建築主等.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_建築工事届_建築主等.Name = "TableLayoutPanel_建築工事届_建築主等"
        Me.TableLayoutPanel_建築工事届_建築主等.RowCount = 7
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築工事届_建築主等.Size = New System.Drawing.Size(601, 224)
        Me.TableLayoutPanel_建築工事届_建築主等.TabIndex = 0
        '
        'Panel_所在地
        '
        Me.TableLayoutPanel_建築工事届_建築主等.SetColumnSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Controls.Add(Me.TextBox_所在地_市区郡)
        Me.Panel_所在地.Controls.Add(Me.ComboBox_所在地_都道府県)
        Me.Panel_所在地.Controls.Add(Me.Label_市区郡)
        Me.Panel_所在地.Controls.Add(Me.Label_所在地)
        Me.Panel_所在地.Controls.Add(Me.Label_番地)
        Me.Panel_所在地.Controls.Add(Me.Label_区町村)
        Me.Panel_所在地.Controls.Add(Me.Label_都道府県)
        Me.Panel_所在地.Controls.Add(Me.TextBox_所在地_区町村)
        Me.Panel_所在地.Controls.Add(Me.TextBox_所在地_番地)
        Me.Panel_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_所在地.Location = New System.Drawing.Point(1, 76)
        Me.Panel_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_所在地.Name = "Panel_所在地"
        Me.TableLayoutPanel_建築工事届_建築主等.SetRowSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Size = New System.Drawing.Size(599, 98)
        Me.Panel_所在地.TabIndex = 3
        '
        'TextBox_所在地_市区郡
        '
        Me.TextBox_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_市区郡.Location = New System.Drawing.Point(383, 24)
        Me.TextBox_所在地_市区郡.MaxLength = 16
        Me.TextBox_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_所在地_市区郡.Name = "TextBox_所在地_市区郡"
        Me.TextBox_所在地_市区郡.Size = New System.Drawing.Size(212, 19)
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
        Me.ComboBox_所在地_都道府県.Location = New System.Drawing.Point(206, 24)
        Me.ComboBox_所在地_都道府県.Name = "ComboBox_所在地_都道府県"
        Me.ComboBox_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_所在地_都道府県.TabIndex = 0
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(328, 27)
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
        Me.Label_番地.Location = New System.Drawing.Point(40, 77)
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
        Me.Label_区町村.Location = New System.Drawing.Point(40, 52)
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
        Me.Label_都道府県.Location = New System.Drawing.Point(40, 27)
        Me.Label_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_都道府県.Name = "Label_都道府県"
        Me.Label_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_都道府県.TabIndex = 0
        Me.Label_都道府県.Text = "都道府県"
        Me.Label_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_所在地_区町村
        '
        Me.TextBox_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_区町村.Location = New System.Drawing.Point(205, 49)
        Me.TextBox_所在地_区町村.MaxLength = 40
        Me.TextBox_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_所在地_区町村.Name = "TextBox_所在地_区町村"
        Me.TextBox_所在地_区町村.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_所在地_区町村.TabIndex = 2
        '
        'TextBox_所在地_番地
        '
        Me.TextBox_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_番地.Location = New System.Drawing.Point(205, 74)
        Me.TextBox_所在地_番地.MaxLength = 100
        Me.TextBox_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_所在地_番地.Name = "TextBox_所在地_番地"
        Me.TextBox_所在地_番地.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_所在地_番地.TabIndex = 3
        '
        'Panel_郵便番号
        '
        Me.TableLayoutPanel_建築工事届_建築主等.SetColumnSpan(Me.Panel_郵便番号, 3)
        Me.Panel_郵便番号.Controls.Add(Me.TextBox_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_郵便番号検索)
        Me.Panel_郵便番号.Controls.Add(Me.Label_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_住所検索)
        Me.Panel_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_郵便番号.Location = New System.Drawing.Point(1, 51)
        Me.Panel_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_郵便番号.Name = "Panel_郵便番号"
        Me.Panel_郵便番号.Size = New System.Drawing.Size(599, 24)
        Me.Panel_郵便番号.TabIndex = 2
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_郵便番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_郵便番号.Mask = "000-0000"
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_郵便番号.TabIndex = 0
        '
        'Button_郵便番号検索
        '
        Me.Button_郵便番号検索.Location = New System.Drawing.Point(399, 2)
        Me.Button_郵便番号検索.Name = "Button_郵便番号検索"
        Me.Button_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_郵便番号検索.TabIndex = 2
        Me.Button_郵便番号検索.Text = "郵便番号検索"
        Me.Button_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Label_郵便番号
        '
        Me.Label_郵便番号.AutoSize = True
        Me.Label_郵便番号.Location = New System.Drawing.Point(16, 6)
        Me.Label_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号.Name = "Label_郵便番号"
        Me.Label_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号.TabIndex = 0
        Me.Label_郵便番号.Text = "郵便番号"
        Me.Label_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_住所検索
        '
        Me.Button_住所検索.Location = New System.Drawing.Point(307, 2)
        Me.Button_住所検索.Name = "Button_住所検索"
        Me.Button_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住所検索.TabIndex = 1
        Me.Button_住所検索.Text = "住所検索"
        Me.Button_住所検索.UseVisualStyleBackColor = True
        '
        'Panel_氏名
        '
        Me.TableLayoutPanel_建築工事届_建築主等.SetColumnSpan(Me.Panel_氏名, 3)
        Me.Panel_氏名.Controls.Add(Me.Label_氏名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_氏名)
        Me.Panel_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名.Name = "Panel_氏名"
        Me.Panel_氏名.Size = New System.Drawing.Size(599, 24)
        Me.Panel_氏名.TabIndex = 0
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(16, 6)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 0
        Me.Label_氏名.Text = "氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_氏名.TabIndex = 0
        '
        'Panel_営業所名
        '
        Me.TableLayoutPanel_建築工事届_建築主等.SetColumnSpan(Me.Panel_営業所名, 3)
        Me.Panel_営業所名.Controls.Add(Me.Label_営業所名)
        Me.Panel_営業所名.Controls.Add(Me.TextBox_営業所名)
        Me.Panel_営業所名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_営業所名.Location = New System.Drawing.Point(1, 26)
        Me.Panel_営業所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_営業所名.Name = "Panel_営業所名"
        Me.Panel_営業所名.Size = New System.Drawing.Size(599, 24)
        Me.Panel_営業所名.TabIndex = 1
        '
        'Label_営業所名
        '
        Me.Label_営業所名.AutoSize = True
        Me.Label_営業所名.Location = New System.Drawing.Point(16, 6)
        Me.Label_営業所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_営業所名.Name = "Label_営業所名"
        Me.Label_営業所名.Size = New System.Drawing.Size(53, 12)
        Me.Label_営業所名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_営業所名.TabIndex = 0
        Me.Label_営業所名.Text = "営業所名"
        Me.Label_営業所名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_営業所名
        '
        Me.TextBox_営業所名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_営業所名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_営業所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_営業所名.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_営業所名.MaxLength = 100
        Me.TextBox_営業所名.MultiTextWidthB = 0
        Me.TextBox_営業所名.Name = "TextBox_営業所名"
        Me.TextBox_営業所名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_営業所名.TabIndex = 1
        '
        'Panel_電話番号
        '
        Me.TableLayoutPanel_建築工事届_建築主等.SetColumnSpan(Me.Panel_電話番号, 3)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号_説明_国番号なし)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号_説明_国番号あり)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号)
        Me.Panel_電話番号.Controls.Add(Me.TextBox_電話番号)
        Me.Panel_電話番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_電話番号.Location = New System.Drawing.Point(1, 175)
        Me.Panel_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_電話番号.Name = "Panel_電話番号"
        Me.Panel_電話番号.Size = New System.Drawing.Size(599, 48)
        Me.Panel_電話番号.TabIndex = 4
        '
        'Label_電話番号_説明_国番号なし
        '
        Me.Label_電話番号_説明_国番号なし.AutoSize = True
        Me.Label_電話番号_説明_国番号なし.Location = New System.Drawing.Point(203, 28)
        Me.Label_電話番号_説明_国番号なし.Name = "Label_電話番号_説明_国番号なし"
        Me.Label_電話番号_説明_国番号なし.Size = New System.Drawing.Size(187, 12)
        Me.Label_電話番号_説明_国番号なし.TabIndex = 9
        Me.Label_電話番号_説明_国番号なし.Text = "※ XX-XXXX-XXXX と入力して下さい"
        '
        'Label_電話番号_説明_国番号あり
        '
        Me.Label_電話番号_説明_国番号あり.AutoSize = True
        Me.Label_電話番号_説明_国番号あり.Location = New System.Drawing.Point(40, 28)
        Me.Label_電話番号_説明_国番号あり.Name = "Label_電話番号_説明_国番号あり"
        Me.Label_電話番号_説明_国番号あり.Size = New System.Drawing.Size(425, 12)
        Me.Label_電話番号_説明_国番号あり.TabIndex = 8
        Me.Label_電話番号_説明_国番号あり.Text = "※ XX-XXXX-XXXX と入力して下さい　海外に居住の場合は国番号から入力してください"
        Me.Label_電話番号_説明_国番号あり.Visible = False
        '
        'Label_電話番号
        '
        Me.Label_電話番号.AutoSize = True
        Me.Label_電話番号.Location = New System.Drawing.Point(16, 6)
        Me.Label_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_電話番号.Name = "Label_電話番号"
        Me.Label_電話番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_電話番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_電話番号.TabIndex = 0
        Me.Label_電話番号.Text = "電話番号"
        Me.Label_電話番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        '
        'Button_建築主の内容をコピー
        '
        Me.Button_建築主の内容をコピー.AutoSize = True
        Me.Button_建築主の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_建築主の内容をコピー.Location = New System.Drawing.Point(3, 244)
        Me.Button_建築主の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_建築主の内容をコピー.Name = "Button_建築主の内容をコピー"
        Me.Button_建築主の内容をコピー.Size = New System.Drawing.Size(241, 22)
        Me.Button_建築主の内容をコピー.TabIndex = 1
        Me.Button_建築主の内容をコピー.Text = "確認申請書（第二面）「建築主」の内容をコピー"
        Me.Button_建築主の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_工事施工者の内容をコピー
        '
        Me.Button_工事施工者の内容をコピー.AutoSize = True
        Me.Button_工事施工者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工事施工者の内容をコピー.Location = New System.Drawing.Point(3, 276)
        Me.Button_工事施工者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_工事施工者の内容をコピー.Name = "Button_工事施工者の内容をコピー"
        Me.Button_工事施工者の内容をコピー.Size = New System.Drawing.Size(265, 22)
        Me.Button_工事施工者の内容をコピー.TabIndex = 2
        Me.Button_工事施工者の内容をコピー.Text = "確認申請書（第二面）「工事施工者」の内容をコピー"
        Me.Button_工事施工者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_設計者の内容をコピー
        '
        Me.Button_設計者の内容をコピー.AutoSize = True
        Me.Button_設計者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_設計者の内容をコピー.Location = New System.Drawing.Point(3, 308)
        Me.Button_設計者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_設計者の内容をコピー.Name = "Button_設計者の内容をコピー"
        Me.Button_設計者の内容をコピー.Size = New System.Drawing.Size(241, 22)
        Me.Button_設計者の内容をコピー.TabIndex = 3
        Me.Button_設計者の内容をコピー.Text = "確認申請書（第二面）「設計者」の内容をコピー"
        Me.Button_設計者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_代理者の内容をコピー
        '
        Me.Button_代理者の内容をコピー.AutoSize = True
        Me.Button_代理者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代理者の内容をコピー.Location = New System.Drawing.Point(3, 340)
        Me.Button_代理者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_代理者の内容をコピー.Name = "Button_代理者の内容をコピー"
        Me.Button_代理者の内容をコピー.Size = New System.Drawing.Size(241, 22)
        Me.Button_代理者の内容をコピー.TabIndex = 4
        Me.Button_代理者の内容をコピー.Text = "確認申請書（第二面）「代理者」の内容をコピー"
        Me.Button_代理者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_工事監理者の内容をコピー
        '
        Me.Button_工事監理者の内容をコピー.AutoSize = True
        Me.Button_工事監理者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工事監理者の内容をコピー.Location = New System.Drawing.Point(3, 372)
        Me.Button_工事監理者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_工事監理者の内容をコピー.Name = "Button_工事監理者の内容をコピー"
        Me.Button_工事監理者の内容をコピー.Size = New System.Drawing.Size(265, 22)
        Me.Button_工事監理者の内容をコピー.TabIndex = 5
        Me.Button_工事監理者の内容をコピー.Text = "確認申請書（第二面）「工事監理者」の内容をコピー"
        Me.Button_工事監理者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Label_建築工事届_建築主等
        '
        Me.Label_建築工事届_建築主等.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築工事届_建築主等.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築工事届_建築主等.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築工事届_建築主等.ForeColor = System.Drawing.Color.White
        Me.Label_建築工事届_建築主等.Location = New System.Drawing.Point(0, 0)
        Me.Label_建築工事届_建築主等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築工事届_建築主等.Name = "Label_建築工事届_建築主等"
        Me.Label_建築工事届_建築主等.Size = New System.Drawing.Size(607, 25)
        Me.Label_建築工事届_建築主等.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築工事届_建築主等.TabIndex = 6
        Me.Label_建築工事届_建築主等.Text = "　　　建築工事届_建築主等"
        Me.Label_建築工事届_建築主等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_建築工事届_建築主等
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_建築工事届_建築主等)
        Me.Controls.Add(Me.Label_建築工事届_建築主等)
        Me.Name = "入力フォーム_建築工事届_建築主等"
        Me.Size = New System.Drawing.Size(607, 439)
        Me.FlowLayoutPanel_建築工事届_建築主等.ResumeLayout(False)
        Me.FlowLayoutPanel_建築工事届_建築主等.PerformLayout()
        Me.TableLayoutPanel_建築工事届_建築主等.ResumeLayout(False)
        Me.Panel_所在地.ResumeLayout(False)
        Me.Panel_所在地.PerformLayout()
        Me.Panel_郵便番号.ResumeLayout(False)
        Me.Panel_郵便番号.PerformLayout()
        Me.Panel_氏名.ResumeLayout(False)
        Me.Panel_氏名.PerformLayout()
        Me.Panel_営業所名.ResumeLayout(False)
        Me.Panel_営業所名.PerformLayout()
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label_所在地 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_建築工事届_建築主等 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_氏名 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_営業所名 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_営業所名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_電話番号 As CALMETRO.NormalLabel
    Friend WithEvents Panel_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_郵便番号検索 As CALMETRO.PostSearchButton
    Friend WithEvents Button_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Panel_所在地 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_所在地_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_所在地_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_所在地_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_所在地_番地 As CALMETRO.NormalTextBox
    Friend WithEvents FlowLayoutPanel_建築工事届_建築主等 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_建築主の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Button_工事施工者の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Button_設計者の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Label_建築工事届_建築主等 As CALMETRO.NormalLabel
    Friend WithEvents Button_代理者の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Button_工事監理者の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents TextBox_電話番号 As CALMETRO.TelNumberTextBox
    Friend WithEvents Panel_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_営業所名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents Label_電話番号_説明_国番号あり As System.Windows.Forms.Label
    Friend WithEvents Label_電話番号_説明_国番号なし As System.Windows.Forms.Label

End Class
