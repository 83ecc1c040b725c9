<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_建築設備の設計に関し意見を聴いた者
    Inherits 入力フォーム_建築設備の設計に関し意見を聴いた者_Base

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_電話番号 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_電話番号 = New CALMETRO.NormalLabel()
        Me.TextBox_電話番号 = New CALMETRO.TelNumberTextBox()
        Me.Panel_登録番号 = New System.Windows.Forms.Panel()
        Me.Label_登録番号 = New CALMETRO.NormalLabel()
        Me.TextBox_登録番号 = New CALMETRO.NormalTextBox()
        Me.Panel_意見を聴いた設計図書 = New System.Windows.Forms.Panel()
        Me.TextBox_意見を聴いた設計図書 = New CALMETRO.NormalTextBox()
        Me.Label_意見を聴いた設計図書 = New CALMETRO.NormalLabel()
        Me.Panel_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_郵便番号検索 = New CALMETRO.PostSearchButton()
        Me.Button_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Label_郵便番号 = New CALMETRO.NormalLabel()
        Me.Panel_勤務先 = New System.Windows.Forms.Panel()
        Me.Label_勤務先 = New CALMETRO.NormalLabel()
        Me.TextBox_勤務先 = New CALMETRO.NormalTextBox()
        Me.Panel_氏名 = New System.Windows.Forms.Panel()
        Me.Label_氏名 = New CALMETRO.NormalLabel()
        Me.TextBox_氏名 = New CALMETRO.NormalTextBox()
        Me.Panel_所在地 = New System.Windows.Forms.Panel()
        Me.TextBox_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_所在地 = New CALMETRO.NormalLabel()
        Me.Label_番地 = New CALMETRO.NormalLabel()
        Me.Label_区町村 = New CALMETRO.NormalLabel()
        Me.Label_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.Button_登録 = New CALMETRO.NormalButton()
        Me.Button_参照 = New CALMETRO.NormalButton()
        Me.Label_建築設備の設計に関し意見を聴いた者 = New CALMETRO.NormalLabel()
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力 = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_ヘッダ = New System.Windows.Forms.Panel()
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー = New CALMETRO.NormalButton()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.SuspendLayout()
        Me.Panel_電話番号.SuspendLayout()
        Me.Panel_登録番号.SuspendLayout()
        Me.Panel_意見を聴いた設計図書.SuspendLayout()
        Me.Panel_郵便番号.SuspendLayout()
        Me.Panel_勤務先.SuspendLayout()
        Me.Panel_氏名.SuspendLayout()
        Me.Panel_所在地.SuspendLayout()
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.SuspendLayout()
        Me.Panel_ヘッダ.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_建築設備の設計に関し意見を聴いた者
        '
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.ColumnCount = 1
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 707.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_電話番号, 0, 4)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_登録番号, 0, 5)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_意見を聴いた設計図書, 0, 6)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_郵便番号, 0, 2)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_勤務先, 0, 1)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_氏名, 0, 0)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_所在地, 0, 3)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Name = "TableLayoutPanel_建築設備の設計に関し意見を聴いた者"
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowCount = 7
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(709, 274)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.TabIndex = 0
        '
        'Panel_電話番号
        '
        Me.Panel_電話番号.Controls.Add(Me.Label1)
        Me.Panel_電話番号.Controls.Add(Me.Label_電話番号)
        Me.Panel_電話番号.Controls.Add(Me.TextBox_電話番号)
        Me.Panel_電話番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_電話番号.Location = New System.Drawing.Point(1, 175)
        Me.Panel_電話番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_電話番号.Name = "Panel_電話番号"
        Me.Panel_電話番号.Size = New System.Drawing.Size(707, 48)
        Me.Panel_電話番号.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(203, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "※ XX-XXXX-XXXX と入力して下さい"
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
        Me.TextBox_電話番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_電話番号.MaxLength = 20
        Me.TextBox_電話番号.MultiTextWidthB = 0
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_電話番号.TabIndex = 0
        Me.TextBox_電話番号.Tag = ""
        '
        'Panel_登録番号
        '
        Me.Panel_登録番号.Controls.Add(Me.Label_登録番号)
        Me.Panel_登録番号.Controls.Add(Me.TextBox_登録番号)
        Me.Panel_登録番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_登録番号.Location = New System.Drawing.Point(1, 224)
        Me.Panel_登録番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_登録番号.Name = "Panel_登録番号"
        Me.Panel_登録番号.Size = New System.Drawing.Size(707, 24)
        Me.Panel_登録番号.TabIndex = 5
        '
        'Label_登録番号
        '
        Me.Label_登録番号.AutoSize = True
        Me.Label_登録番号.Location = New System.Drawing.Point(1, 6)
        Me.Label_登録番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_登録番号.Name = "Label_登録番号"
        Me.Label_登録番号.Size = New System.Drawing.Size(68, 12)
        Me.Label_登録番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_登録番号.TabIndex = 10
        Me.Label_登録番号.Text = "ﾍ．登録番号"
        Me.Label_登録番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_登録番号
        '
        Me.TextBox_登録番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_登録番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_登録番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_登録番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_登録番号.MaxLength = 20
        Me.TextBox_登録番号.MultiTextWidthB = 0
        Me.TextBox_登録番号.Name = "TextBox_登録番号"
        Me.TextBox_登録番号.Size = New System.Drawing.Size(139, 19)
        Me.TextBox_登録番号.TabIndex = 0
        '
        'Panel_意見を聴いた設計図書
        '
        Me.Panel_意見を聴いた設計図書.Controls.Add(Me.TextBox_意見を聴いた設計図書)
        Me.Panel_意見を聴いた設計図書.Controls.Add(Me.Label_意見を聴いた設計図書)
        Me.Panel_意見を聴いた設計図書.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_意見を聴いた設計図書.Location = New System.Drawing.Point(1, 249)
        Me.Panel_意見を聴いた設計図書.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_意見を聴いた設計図書.Name = "Panel_意見を聴いた設計図書"
        Me.Panel_意見を聴いた設計図書.Size = New System.Drawing.Size(707, 24)
        Me.Panel_意見を聴いた設計図書.TabIndex = 6
        '
        'TextBox_意見を聴いた設計図書
        '
        Me.TextBox_意見を聴いた設計図書.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_意見を聴いた設計図書.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_意見を聴いた設計図書.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_意見を聴いた設計図書.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_意見を聴いた設計図書.MaxLength = 100
        Me.TextBox_意見を聴いた設計図書.MultiTextWidthB = 0
        Me.TextBox_意見を聴いた設計図書.Name = "TextBox_意見を聴いた設計図書"
        Me.TextBox_意見を聴いた設計図書.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_意見を聴いた設計図書.TabIndex = 0
        '
        'Label_意見を聴いた設計図書
        '
        Me.Label_意見を聴いた設計図書.AutoSize = True
        Me.Label_意見を聴いた設計図書.Location = New System.Drawing.Point(1, 6)
        Me.Label_意見を聴いた設計図書.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_意見を聴いた設計図書.Name = "Label_意見を聴いた設計図書"
        Me.Label_意見を聴いた設計図書.Size = New System.Drawing.Size(131, 12)
        Me.Label_意見を聴いた設計図書.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_意見を聴いた設計図書.TabIndex = 11
        Me.Label_意見を聴いた設計図書.Text = "ﾄ．意見を聴いた設計図書"
        Me.Label_意見を聴いた設計図書.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_郵便番号
        '
        Me.Panel_郵便番号.Controls.Add(Me.TextBox_郵便番号)
        Me.Panel_郵便番号.Controls.Add(Me.Button_郵便番号検索)
        Me.Panel_郵便番号.Controls.Add(Me.Button_住所検索)
        Me.Panel_郵便番号.Controls.Add(Me.Label_郵便番号)
        Me.Panel_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_郵便番号.Location = New System.Drawing.Point(1, 51)
        Me.Panel_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_郵便番号.Name = "Panel_郵便番号"
        Me.Panel_郵便番号.Size = New System.Drawing.Size(707, 24)
        Me.Panel_郵便番号.TabIndex = 2
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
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
        'Button_住所検索
        '
        Me.Button_住所検索.Location = New System.Drawing.Point(307, 2)
        Me.Button_住所検索.Name = "Button_住所検索"
        Me.Button_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_住所検索.TabIndex = 1
        Me.Button_住所検索.Text = "住所検索"
        Me.Button_住所検索.UseVisualStyleBackColor = True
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
        'Panel_勤務先
        '
        Me.Panel_勤務先.Controls.Add(Me.Label_勤務先)
        Me.Panel_勤務先.Controls.Add(Me.TextBox_勤務先)
        Me.Panel_勤務先.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_勤務先.Location = New System.Drawing.Point(1, 26)
        Me.Panel_勤務先.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_勤務先.Name = "Panel_勤務先"
        Me.Panel_勤務先.Size = New System.Drawing.Size(707, 24)
        Me.Panel_勤務先.TabIndex = 1
        '
        'Label_勤務先
        '
        Me.Label_勤務先.AutoSize = True
        Me.Label_勤務先.Location = New System.Drawing.Point(1, 6)
        Me.Label_勤務先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_勤務先.Name = "Label_勤務先"
        Me.Label_勤務先.Size = New System.Drawing.Size(56, 12)
        Me.Label_勤務先.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_勤務先.TabIndex = 0
        Me.Label_勤務先.Text = "ﾛ．勤務先"
        Me.Label_勤務先.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_勤務先
        '
        Me.TextBox_勤務先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_勤務先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_勤務先.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_勤務先.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_勤務先.MaxLength = 100
        Me.TextBox_勤務先.MultiTextWidthB = 0
        Me.TextBox_勤務先.Name = "TextBox_勤務先"
        Me.TextBox_勤務先.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_勤務先.TabIndex = 0
        '
        'Panel_氏名
        '
        Me.Panel_氏名.Controls.Add(Me.Label_氏名)
        Me.Panel_氏名.Controls.Add(Me.TextBox_氏名)
        Me.Panel_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_氏名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_氏名.Name = "Panel_氏名"
        Me.Panel_氏名.Size = New System.Drawing.Size(707, 24)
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
        Me.TextBox_氏名.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_氏名.TabIndex = 0
        '
        'Panel_所在地
        '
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
        Me.Panel_所在地.Size = New System.Drawing.Size(707, 98)
        Me.Panel_所在地.TabIndex = 3
        '
        'TextBox_所在地_市区郡
        '
        Me.TextBox_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_市区郡.Location = New System.Drawing.Point(382, 26)
        Me.TextBox_所在地_市区郡.MaxLength = 16
        Me.TextBox_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_所在地_市区郡.Name = "TextBox_所在地_市区郡"
        Me.TextBox_所在地_市区郡.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_所在地_市区郡.TabIndex = 1
        '
        'ComboBox_所在地_都道府県
        '
        Me.ComboBox_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_所在地_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_所在地_都道府県.Location = New System.Drawing.Point(205, 25)
        Me.ComboBox_所在地_都道府県.Name = "ComboBox_所在地_都道府県"
        Me.ComboBox_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_所在地_都道府県.TabIndex = 0
        '
        'Label_市区郡
        '
        Me.Label_市区郡.AutoSize = True
        Me.Label_市区郡.Location = New System.Drawing.Point(327, 29)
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
        'TextBox_所在地_区町村
        '
        Me.TextBox_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_区町村.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_所在地_区町村.MaxLength = 40
        Me.TextBox_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_所在地_区町村.Name = "TextBox_所在地_区町村"
        Me.TextBox_所在地_区町村.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_所在地_区町村.TabIndex = 2
        '
        'TextBox_所在地_番地
        '
        Me.TextBox_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_所在地_番地.Location = New System.Drawing.Point(205, 75)
        Me.TextBox_所在地_番地.MaxLength = 100
        Me.TextBox_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_所在地_番地.Name = "TextBox_所在地_番地"
        Me.TextBox_所在地_番地.Size = New System.Drawing.Size(497, 19)
        Me.TextBox_所在地_番地.TabIndex = 3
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
        'Label_建築設備の設計に関し意見を聴いた者
        '
        Me.Label_建築設備の設計に関し意見を聴いた者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築設備の設計に関し意見を聴いた者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築設備の設計に関し意見を聴いた者.ForeColor = System.Drawing.Color.White
        Me.Label_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(0, 0)
        Me.Label_建築設備の設計に関し意見を聴いた者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築設備の設計に関し意見を聴いた者.Name = "Label_建築設備の設計に関し意見を聴いた者"
        Me.Label_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(715, 25)
        Me.Label_建築設備の設計に関し意見を聴いた者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築設備の設計に関し意見を聴いた者.TabIndex = 2
        Me.Label_建築設備の設計に関し意見を聴いた者.Text = "　4．建築設備の設計に関し意見を聴いた者"
        Me.Label_建築設備の設計に関し意見を聴いた者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_その他の建築設備の設計に関し意見を聴いた者を入力
        '
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.AutoSize = True
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Location = New System.Drawing.Point(3, 326)
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Name = "Button_その他の建築設備の設計に関し意見を聴いた者を入力"
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Size = New System.Drawing.Size(289, 22)
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.TabIndex = 2
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.Text = "「その他の建築設備の設計に関し意見を聴いた者」を入力"
        Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築設備の設計に関し意見を聴いた者
        '
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Panel_ヘッダ)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Controls.Add(Me.Button_その他の建築設備の設計に関し意見を聴いた者を入力)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Name = "FlowLayoutPanel_建築設備の設計に関し意見を聴いた者"
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(715, 368)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.TabIndex = 1
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.WrapContents = False
        '
        'Panel_ヘッダ
        '
        Me.Panel_ヘッダ.Controls.Add(Me.Button_登録)
        Me.Panel_ヘッダ.Controls.Add(Me.Button_参照)
        Me.Panel_ヘッダ.Controls.Add(Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー)
        Me.Panel_ヘッダ.Location = New System.Drawing.Point(3, 10)
        Me.Panel_ヘッダ.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Panel_ヘッダ.Name = "Panel_ヘッダ"
        Me.Panel_ヘッダ.Size = New System.Drawing.Size(707, 22)
        Me.Panel_ヘッダ.TabIndex = 0
        '
        'Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー
        '
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.AutoSize = True
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Location = New System.Drawing.Point(0, 0)
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Name = "Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー"
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Size = New System.Drawing.Size(336, 22)
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.TabIndex = 0
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.Text = "「代表となる建築設備の設計に関し意見を聴いた者」の内容をコピー"
        Me.Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー.UseVisualStyleBackColor = True
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者)
        Me.InputPanel.Location = New System.Drawing.Point(3, 42)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(709, 274)
        Me.InputPanel.TabIndex = 1
        '
        '入力フォーム_建築設備の設計に関し意見を聴いた者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者)
        Me.Controls.Add(Me.Label_建築設備の設計に関し意見を聴いた者)
        Me.Name = "入力フォーム_建築設備の設計に関し意見を聴いた者"
        Me.Size = New System.Drawing.Size(715, 393)
        Me.TableLayoutPanel_建築設備の設計に関し意見を聴いた者.ResumeLayout(False)
        Me.Panel_電話番号.ResumeLayout(False)
        Me.Panel_電話番号.PerformLayout()
        Me.Panel_登録番号.ResumeLayout(False)
        Me.Panel_登録番号.PerformLayout()
        Me.Panel_意見を聴いた設計図書.ResumeLayout(False)
        Me.Panel_意見を聴いた設計図書.PerformLayout()
        Me.Panel_郵便番号.ResumeLayout(False)
        Me.Panel_郵便番号.PerformLayout()
        Me.Panel_勤務先.ResumeLayout(False)
        Me.Panel_勤務先.PerformLayout()
        Me.Panel_氏名.ResumeLayout(False)
        Me.Panel_氏名.PerformLayout()
        Me.Panel_所在地.ResumeLayout(False)
        Me.Panel_所在地.PerformLayout()
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.ResumeLayout(False)
        Me.FlowLayoutPanel_建築設備の設計に関し意見を聴いた者.PerformLayout()
        Me.Panel_ヘッダ.ResumeLayout(False)
        Me.Panel_ヘッダ.PerformLayout()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_建築設備の設計に関し意見を聴いた者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_所在地_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_所在地_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_勤務先 As CALMETRO.NormalTextBox
    Friend WithEvents Label_電話番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_勤務先 As CALMETRO.NormalLabel
    Friend WithEvents Label_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Label_所在地 As CALMETRO.NormalLabel
    Friend WithEvents Label_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Panel_所在地 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_所在地_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_所在地_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents Button_登録 As CALMETRO.NormalButton
    Friend WithEvents Button_参照 As CALMETRO.NormalButton
    Friend WithEvents Label_建築設備の設計に関し意見を聴いた者 As CALMETRO.NormalLabel
    Friend WithEvents Button_その他の建築設備の設計に関し意見を聴いた者を入力 As CALMETRO.NormalButton
    Friend WithEvents FlowLayoutPanel_建築設備の設計に関し意見を聴いた者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_郵便番号検索 As CALMETRO.PostSearchButton
    Friend WithEvents Button_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Label_登録番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_意見を聴いた設計図書 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_登録番号 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_意見を聴いた設計図書 As CALMETRO.NormalTextBox
    Friend WithEvents Button_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents TextBox_電話番号 As CALMETRO.TelNumberTextBox
    Friend WithEvents Panel_氏名 As System.Windows.Forms.Panel
    Friend WithEvents Panel_勤務先 As System.Windows.Forms.Panel
    Friend WithEvents Panel_電話番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_登録番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_意見を聴いた設計図書 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_ヘッダ As System.Windows.Forms.Panel

End Class
