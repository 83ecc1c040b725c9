<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_工事施工者
    Inherits 入力フォーム_工事施工者_Base

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.Label_郵便番号 = New CALMETRO.NormalLabel()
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
        Me.Panel_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_郵便番号検索 = New CALMETRO.PostSearchButton()
        Me.Button_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Panel_氏名 = New System.Windows.Forms.Panel()
        Me.Label_氏名 = New CALMETRO.NormalLabel()
        Me.TextBox_氏名 = New CALMETRO.NormalTextBox()
        Me.Button_参照 = New CALMETRO.NormalButton()
        Me.Button_他の工事施工者 = New CALMETRO.NormalButton()
        Me.Button_登録 = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_工事施工者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel_コピーボタン = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_未定 = New CALMETRO.NormalCheckBox()
        Me.FlowLayoutPanel_コピーボタン = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_代表となる工事施工者の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_代理者の内容を工事施工者にコピー = New CALMETRO.NormalButton()
        Me.Button_設計者の内容を工事施工者にコピー = New CALMETRO.NormalButton()
        Me.PanelHeaderMasterButton = New System.Windows.Forms.Panel()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.Label_工事施工者 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工事施工者.SuspendLayout()
        Me.Panel_営業所名.SuspendLayout()
        Me.Panel_都道府県.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.Panel_郵便番号.SuspendLayout()
        Me.Panel_氏名.SuspendLayout()
        Me.FlowLayoutPanel_工事施工者.SuspendLayout()
        Me.TableLayoutPanel_コピーボタン.SuspendLayout()
        Me.FlowLayoutPanel_コピーボタン.SuspendLayout()
        Me.PanelHeaderMasterButton.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_郵便番号
        '
        Me.Label_郵便番号.AutoSize = True
        Me.Label_郵便番号.Location = New System.Drawing.Point(1, 6)
        Me.Label_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号.Name = "Label_郵便番号"
        Me.Label_郵便番号.Size = New System.Drawing.Size(69, 12)
        Me.Label_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号.TabIndex = 0
        Me.Label_郵便番号.Text = "ﾊ．郵便番号"
        Me.Label_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工事施工者
        '
        Me.TableLayoutPanel_工事施工者.AutoSize = True
        Me.TableLayoutPanel_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事施工者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事施工者.ColumnCount = 1
        Me.TableLayoutPanel_工事施工者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 705.0!))
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_営業所名, 0, 1)
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_都道府県, 0, 3)
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_電話番号, 0, 4)
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_郵便番号, 0, 2)
        Me.TableLayoutPanel_工事施工者.Controls.Add(Me.Panel_氏名, 0, 0)
        Me.TableLayoutPanel_工事施工者.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_工事施工者.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_工事施工者.Name = "TableLayoutPanel_工事施工者"
        Me.TableLayoutPanel_工事施工者.RowCount = 5
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel_工事施工者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_工事施工者.Size = New System.Drawing.Size(707, 273)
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
        Me.Panel_営業所名.Location = New System.Drawing.Point(1, 26)
        Me.Panel_営業所名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_営業所名.Name = "Panel_営業所名"
        Me.Panel_営業所名.Size = New System.Drawing.Size(705, 73)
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
        Me.Panel_都道府県.Location = New System.Drawing.Point(1, 125)
        Me.Panel_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_都道府県.Name = "Panel_都道府県"
        Me.Panel_都道府県.Size = New System.Drawing.Size(705, 98)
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
        Me.Panel_電話番号.Size = New System.Drawing.Size(705, 48)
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
        'Panel_郵便番号
        '
        Me.Panel_郵便番号.Controls.Add(Me.TextBox_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_郵便番号検索)
        Me.Panel_郵便番号.Controls.Add(Me.Button_住所検索)
        Me.Panel_郵便番号.Controls.Add(Me.Label_郵便番号)
        Me.Panel_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_郵便番号.Location = New System.Drawing.Point(1, 100)
        Me.Panel_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_郵便番号.Name = "Panel_郵便番号"
        Me.Panel_郵便番号.Size = New System.Drawing.Size(705, 24)
        Me.Panel_郵便番号.TabIndex = 2
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_郵便番号.Location = New System.Drawing.Point(206, 3)
        Me.TextBox_郵便番号.Mask = "000-0000"
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_郵便番号.TabIndex = 0
        '
        'Button_郵便番号検索
        '
        Me.Button_郵便番号検索.Location = New System.Drawing.Point(400, 1)
        Me.Button_郵便番号検索.Name = "Button_郵便番号検索"
        Me.Button_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_郵便番号検索.TabIndex = 2
        Me.Button_郵便番号検索.Text = "郵便番号検索"
        Me.Button_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Button_住所検索
        '
        Me.Button_住所検索.Location = New System.Drawing.Point(308, 1)
        Me.Button_住所検索.Name = "Button_住所検索"
        Me.Button_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住所検索.TabIndex = 1
        Me.Button_住所検索.Text = "住所検索"
        Me.Button_住所検索.UseVisualStyleBackColor = True
        '
        'Panel_氏名
        '
        Me.Panel_氏名.Controls.Add(Me.Label_氏名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_氏名)
        Me.Panel_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名.Name = "Panel_氏名"
        Me.Panel_氏名.Size = New System.Drawing.Size(705, 24)
        Me.Panel_氏名.TabIndex = 0
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(1, 6)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(44, 12)
        Me.Label_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 0
        Me.Label_氏名.Text = "ｲ．氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(206, 3)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(496, 19)
        Me.TextBox_氏名.TabIndex = 0
        '
        'Button_参照
        '
        Me.Button_参照.Location = New System.Drawing.Point(22, 0)
        Me.Button_参照.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_参照.Name = "Button_参照"
        Me.Button_参照.Size = New System.Drawing.Size(75, 22)
        Me.Button_参照.TabIndex = 1
        Me.Button_参照.Text = "参照"
        Me.Button_参照.UseVisualStyleBackColor = True
        '
        'Button_他の工事施工者
        '
        Me.Button_他の工事施工者.AutoSize = True
        Me.Button_他の工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_他の工事施工者.Location = New System.Drawing.Point(3, 325)
        Me.Button_他の工事施工者.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_他の工事施工者.Name = "Button_他の工事施工者"
        Me.Button_他の工事施工者.Size = New System.Drawing.Size(142, 22)
        Me.Button_他の工事施工者.TabIndex = 3
        Me.Button_他の工事施工者.Text = "「他の工事施工者」を入力"
        Me.Button_他の工事施工者.UseVisualStyleBackColor = True
        '
        'Button_登録
        '
        Me.Button_登録.Location = New System.Drawing.Point(100, 0)
        Me.Button_登録.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_登録.Name = "Button_登録"
        Me.Button_登録.Size = New System.Drawing.Size(75, 22)
        Me.Button_登録.TabIndex = 2
        Me.Button_登録.Text = "登録"
        Me.Button_登録.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_工事施工者
        '
        Me.FlowLayoutPanel_工事施工者.AutoSize = True
        Me.FlowLayoutPanel_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_工事施工者.Controls.Add(Me.TableLayoutPanel_コピーボタン)
        Me.FlowLayoutPanel_工事施工者.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_工事施工者.Controls.Add(Me.Button_他の工事施工者)
        Me.FlowLayoutPanel_工事施工者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_工事施工者.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_工事施工者.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_工事施工者.Name = "FlowLayoutPanel_工事施工者"
        Me.FlowLayoutPanel_工事施工者.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_工事施工者.Size = New System.Drawing.Size(713, 367)
        Me.FlowLayoutPanel_工事施工者.TabIndex = 3
        Me.FlowLayoutPanel_工事施工者.WrapContents = False
        '
        'TableLayoutPanel_コピーボタン
        '
        Me.TableLayoutPanel_コピーボタン.AutoSize = True
        Me.TableLayoutPanel_コピーボタン.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_コピーボタン.ColumnCount = 3
        Me.TableLayoutPanel_コピーボタン.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 467.0!))
        Me.TableLayoutPanel_コピーボタン.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel_コピーボタン.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 179.0!))
        Me.TableLayoutPanel_コピーボタン.Controls.Add(Me.CheckBox_未定, 1, 0)
        Me.TableLayoutPanel_コピーボタン.Controls.Add(Me.FlowLayoutPanel_コピーボタン, 0, 0)
        Me.TableLayoutPanel_コピーボタン.Controls.Add(Me.PanelHeaderMasterButton, 2, 0)
        Me.TableLayoutPanel_コピーボタン.Location = New System.Drawing.Point(3, 10)
        Me.TableLayoutPanel_コピーボタン.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_コピーボタン.Name = "TableLayoutPanel_コピーボタン"
        Me.TableLayoutPanel_コピーボタン.RowCount = 1
        Me.TableLayoutPanel_コピーボタン.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel_コピーボタン.Size = New System.Drawing.Size(707, 22)
        Me.TableLayoutPanel_コピーボタン.TabIndex = 0
        '
        'CheckBox_未定
        '
        Me.CheckBox_未定.AutoSize = True
        Me.CheckBox_未定.Location = New System.Drawing.Point(470, 3)
        Me.CheckBox_未定.Name = "CheckBox_未定"
        Me.CheckBox_未定.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_未定.TabIndex = 0
        Me.CheckBox_未定.Text = "未定"
        Me.CheckBox_未定.UseVisualStyleBackColor = True
        Me.CheckBox_未定.Visible = False
        '
        'FlowLayoutPanel_コピーボタン
        '
        Me.FlowLayoutPanel_コピーボタン.Controls.Add(Me.Button_代表となる工事施工者の内容をコピー)
        Me.FlowLayoutPanel_コピーボタン.Controls.Add(Me.Button_代理者の内容を工事施工者にコピー)
        Me.FlowLayoutPanel_コピーボタン.Controls.Add(Me.Button_設計者の内容を工事施工者にコピー)
        Me.FlowLayoutPanel_コピーボタン.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_コピーボタン.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel_コピーボタン.Name = "FlowLayoutPanel_コピーボタン"
        Me.FlowLayoutPanel_コピーボタン.Size = New System.Drawing.Size(467, 22)
        Me.FlowLayoutPanel_コピーボタン.TabIndex = 1
        '
        'Button_代表となる工事施工者の内容をコピー
        '
        Me.Button_代表となる工事施工者の内容をコピー.AutoSize = True
        Me.Button_代表となる工事施工者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代表となる工事施工者の内容をコピー.Location = New System.Drawing.Point(3, 0)
        Me.Button_代表となる工事施工者の内容をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_代表となる工事施工者の内容をコピー.Name = "Button_代表となる工事施工者の内容をコピー"
        Me.Button_代表となる工事施工者の内容をコピー.Size = New System.Drawing.Size(208, 22)
        Me.Button_代表となる工事施工者の内容をコピー.TabIndex = 0
        Me.Button_代表となる工事施工者の内容をコピー.Text = "「代表となる工事施工者」の内容をコピー"
        Me.Button_代表となる工事施工者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_代理者の内容を工事施工者にコピー
        '
        Me.Button_代理者の内容を工事施工者にコピー.AutoSize = True
        Me.Button_代理者の内容を工事施工者にコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代理者の内容を工事施工者にコピー.Location = New System.Drawing.Point(217, 0)
        Me.Button_代理者の内容を工事施工者にコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_代理者の内容を工事施工者にコピー.Name = "Button_代理者の内容を工事施工者にコピー"
        Me.Button_代理者の内容を工事施工者にコピー.Size = New System.Drawing.Size(214, 22)
        Me.Button_代理者の内容を工事施工者にコピー.TabIndex = 1
        Me.Button_代理者の内容を工事施工者にコピー.Text = "「代理者」の内容を「工事施工者」にコピー"
        Me.Button_代理者の内容を工事施工者にコピー.UseVisualStyleBackColor = True
        '
        'Button_設計者の内容を工事施工者にコピー
        '
        Me.Button_設計者の内容を工事施工者にコピー.AutoSize = True
        Me.Button_設計者の内容を工事施工者にコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_設計者の内容を工事施工者にコピー.Location = New System.Drawing.Point(3, 32)
        Me.Button_設計者の内容を工事施工者にコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_設計者の内容を工事施工者にコピー.Name = "Button_設計者の内容を工事施工者にコピー"
        Me.Button_設計者の内容を工事施工者にコピー.Size = New System.Drawing.Size(214, 22)
        Me.Button_設計者の内容を工事施工者にコピー.TabIndex = 2
        Me.Button_設計者の内容を工事施工者にコピー.Text = "「設計者」の内容を「工事施工者」にコピー"
        Me.Button_設計者の内容を工事施工者にコピー.UseVisualStyleBackColor = True
        '
        'PanelHeaderMasterButton
        '
        Me.PanelHeaderMasterButton.Controls.Add(Me.Button_登録)
        Me.PanelHeaderMasterButton.Controls.Add(Me.Button_参照)
        Me.PanelHeaderMasterButton.Location = New System.Drawing.Point(528, 0)
        Me.PanelHeaderMasterButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelHeaderMasterButton.Name = "PanelHeaderMasterButton"
        Me.PanelHeaderMasterButton.Size = New System.Drawing.Size(179, 22)
        Me.PanelHeaderMasterButton.TabIndex = 2
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_工事施工者)
        Me.InputPanel.Location = New System.Drawing.Point(3, 42)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(707, 273)
        Me.InputPanel.TabIndex = 2
        '
        'Label_工事施工者
        '
        Me.Label_工事施工者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事施工者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事施工者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事施工者.ForeColor = System.Drawing.Color.White
        Me.Label_工事施工者.Location = New System.Drawing.Point(0, 0)
        Me.Label_工事施工者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事施工者.Name = "Label_工事施工者"
        Me.Label_工事施工者.Size = New System.Drawing.Size(713, 25)
        Me.Label_工事施工者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事施工者.TabIndex = 4
        Me.Label_工事施工者.Text = "　6．工事施工者"
        Me.Label_工事施工者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_工事施工者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_工事施工者)
        Me.Controls.Add(Me.Label_工事施工者)
        Me.Name = "入力フォーム_工事施工者"
        Me.Size = New System.Drawing.Size(713, 392)
        Me.TableLayoutPanel_工事施工者.ResumeLayout(False)
        Me.Panel_営業所名.ResumeLayout(False)
        Me.Panel_営業所名.PerformLayout()
        Me.Panel_都道府県.ResumeLayout(False)
        Me.Panel_都道府県.PerformLayout()
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.Panel_郵便番号.ResumeLayout(False)
        Me.Panel_郵便番号.PerformLayout()
        Me.Panel_氏名.ResumeLayout(False)
        Me.Panel_氏名.PerformLayout()
        Me.FlowLayoutPanel_工事施工者.ResumeLayout(False)
        Me.FlowLayoutPanel_工事施工者.PerformLayout()
        Me.TableLayoutPanel_コピーボタン.ResumeLayout(False)
        Me.TableLayoutPanel_コピーボタン.PerformLayout()
        Me.FlowLayoutPanel_コピーボタン.ResumeLayout(False)
        Me.FlowLayoutPanel_コピーボタン.PerformLayout()
        Me.PanelHeaderMasterButton.ResumeLayout(False)
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_郵便番号 As NormalLabel
    Friend WithEvents TableLayoutPanel_工事施工者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_営業所名 As NormalTextBox
    Friend WithEvents Label_営業所名 As NormalLabel
    Friend WithEvents Label_氏名 As NormalLabel
    Friend WithEvents TextBox_氏名 As NormalTextBox
    Friend WithEvents Panel_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_郵便番号 As NormalMaskedTextBox
    Friend WithEvents Button_郵便番号検索 As PostSearchButton
    Friend WithEvents Button_住所検索 As AddressSearchButton
    Friend WithEvents Label_所在地 As NormalLabel
    Friend WithEvents Label_都道府県 As NormalLabel
    Friend WithEvents Label_区町村 As NormalLabel
    Friend WithEvents Label_番地 As NormalLabel
    Friend WithEvents Panel_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_所在地_市区郡 As NormalTextBox
    Friend WithEvents ComboBox_所在地_都道府県 As NormalComboBox
    Friend WithEvents Label_市区郡 As NormalLabel
    Friend WithEvents TextBox_所在地_区町村 As NormalTextBox
    Friend WithEvents TextBox_所在地_番地 As NormalTextBox
    Friend WithEvents Label_電話番号 As NormalLabel
    Friend WithEvents Button_参照 As NormalButton
    Friend WithEvents Button_他の工事施工者 As NormalButton
    Friend WithEvents Button_登録 As NormalButton
    Friend WithEvents FlowLayoutPanel_工事施工者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents Label_工事施工者 As NormalLabel
    Friend WithEvents Panel_営業所名 As System.Windows.Forms.Panel
    Friend WithEvents Label_営業所名_登録番号2 As NormalLabel
    Friend WithEvents Label_営業所名_登録番号1 As NormalLabel
    Friend WithEvents ComboBox_営業所名_建設業許可 As NormalComboBox
    Friend WithEvents Label_営業所名_建設業の許可 As NormalLabel
    Friend WithEvents TextBox_営業所名_登録番号 As NormalTextBox
    Friend WithEvents Button_代表となる工事施工者の内容をコピー As NormalButton
    Friend WithEvents FlowLayoutPanel_コピーボタン As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_代理者の内容を工事施工者にコピー As NormalButton
    Friend WithEvents Button_設計者の内容を工事施工者にコピー As NormalButton
    Friend WithEvents TextBox_電話番号 As TelNumberTextBox
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Label_TelCaution As System.Windows.Forms.Label
    Friend WithEvents CheckBox_未定 As NormalCheckBox
    Friend WithEvents TableLayoutPanel_コピーボタン As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelHeaderMasterButton As System.Windows.Forms.Panel
End Class
