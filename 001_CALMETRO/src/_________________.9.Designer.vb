<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_一の建築物ごとの内容
    Inherits 入力フォーム_一の建築物ごとの内容_Base

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel_一の建築物ごとの内容 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_工事の予定期間 = New CALMETRO.NumberTextBox()
        Me.Label_工事の予定期間_単位 = New CALMETRO.NormalLabel()
        Me.Label_工事の予定期間 = New CALMETRO.NormalLabel()
        Me.Panel_用途 = New System.Windows.Forms.Panel()
        Me.Label_用途_DELキー注意 = New CALMETRO.NormalLabel()
        Me.RadioButton_用途_その他 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_用途_病院_診療所 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_用途_学校 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_用途_工場_作業場 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_用途_物品販売業を営む店舗等 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_用途_倉庫 = New CALMETRO.NormalRadioButton()
        Me.Label_用途 = New CALMETRO.NormalLabel()
        Me.CheckBox_用途_多用途 = New CALMETRO.NormalCheckBox()
        Me.RadioButton_用途_事務所等 = New CALMETRO.NormalRadioButton()
        Me.Panel_地下の階数 = New System.Windows.Forms.Panel()
        Me.Label_地下の階数 = New CALMETRO.NormalLabel()
        Me.TextBox_地下の階数 = New CALMETRO.NumberTextBox()
        Me.Panel_地上の階数 = New System.Windows.Forms.Panel()
        Me.Label_地上の階数 = New CALMETRO.NormalLabel()
        Me.TextBox_地上の階数 = New CALMETRO.NumberTextBox()
        Me.Panel_建築工事費予定額 = New System.Windows.Forms.Panel()
        Me.TextBox_建築工事費予定額 = New CALMETRO.NumberTextBox()
        Me.Label_建築工事費予定額_単位 = New CALMETRO.NormalLabel()
        Me.Label_その他必要な事項 = New CALMETRO.NormalLabel()
        Me.Panel_床面積の合計 = New System.Windows.Forms.Panel()
        Me.TextBox_床面積の合計 = New CALMETRO.NumberTextBox()
        Me.Label_床面積の合計_単位 = New CALMETRO.NormalLabel()
        Me.Label_床面積の合計 = New CALMETRO.NormalLabel()
        Me.Panel_工事部分の構造 = New System.Windows.Forms.Panel()
        Me.CheckBox_工事部分の構造_その他 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_コンクリートブロック造 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_鉄骨造 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_木造 = New CALMETRO.NormalCheckBox()
        Me.Label_工事部分の構造 = New CALMETRO.NormalLabel()
        Me.Panel_番号 = New System.Windows.Forms.Panel()
        Me.Button_棟情報をコピー = New System.Windows.Forms.Button()
        Me.ComboBox_棟名選択 = New CALMETRO.NormalComboBox()
        Me.Label_番号 = New CALMETRO.NormalLabel()
        Me.Label_番号_表示 = New CALMETRO.NormalLabel()
        Me.FlowLayoutPanel_一の建築物ごとの内容 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button_他の一の建築物ごとの内容を入力 = New CALMETRO.NormalButton()
        Me.Label_一の建築物ごとの内容 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_一の建築物ごとの内容.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_用途.SuspendLayout()
        Me.Panel_地下の階数.SuspendLayout()
        Me.Panel_地上の階数.SuspendLayout()
        Me.Panel_建築工事費予定額.SuspendLayout()
        Me.Panel_床面積の合計.SuspendLayout()
        Me.Panel_工事部分の構造.SuspendLayout()
        Me.Panel_番号.SuspendLayout()
        Me.FlowLayoutPanel_一の建築物ごとの内容.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_一の建築物ごとの内容
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.AutoSize = True
        Me.TableLayoutPanel_一の建築物ごとの内容.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_一の建築物ごとの内容.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_一の建築物ごとの内容.ColumnCount = 4
        Me.TableLayoutPanel_一の建築物ごとの内容.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 535.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel1, 0, 3)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_用途, 0, 1)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_地下の階数, 0, 7)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_地上の階数, 0, 6)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_建築工事費予定額, 0, 5)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_床面積の合計, 0, 4)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_工事部分の構造, 0, 2)
        Me.TableLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Panel_番号, 0, 0)
        Me.TableLayoutPanel_一の建築物ごとの内容.Location = New System.Drawing.Point(3, 10)
        Me.TableLayoutPanel_一の建築物ごとの内容.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_一の建築物ごとの内容.Name = "TableLayoutPanel_一の建築物ごとの内容"
        Me.TableLayoutPanel_一の建築物ごとの内容.RowCount = 8
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_一の建築物ごとの内容.Size = New System.Drawing.Size(656, 273)
        Me.TableLayoutPanel_一の建築物ごとの内容.TabIndex = 1
        '
        'Panel1
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel1, 4)
        Me.Panel1.Controls.Add(Me.TextBox_工事の予定期間)
        Me.Panel1.Controls.Add(Me.Label_工事の予定期間_単位)
        Me.Panel1.Controls.Add(Me.Label_工事の予定期間)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 148)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(655, 24)
        Me.Panel1.TabIndex = 4
        '
        'TextBox_工事の予定期間
        '
        Me.TextBox_工事の予定期間.DecimalDigit = 0
        Me.TextBox_工事の予定期間.DecimalValue = Nothing
        Me.TextBox_工事の予定期間.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事の予定期間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事の予定期間.ForeColor = System.Drawing.Color.Black
        Me.TextBox_工事の予定期間.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_工事の予定期間.IntegerValue = Nothing
        Me.TextBox_工事の予定期間.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_工事の予定期間.MaxLength = 3
        Me.TextBox_工事の予定期間.MinusPermit = True
        Me.TextBox_工事の予定期間.MultiTextWidthB = 0
        Me.TextBox_工事の予定期間.Name = "TextBox_工事の予定期間"
        Me.TextBox_工事の予定期間.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_工事の予定期間.TabIndex = 1
        Me.TextBox_工事の予定期間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_工事の予定期間.TrimDecimalEndZero = False
        '
        'Label_工事の予定期間_単位
        '
        Me.Label_工事の予定期間_単位.AutoSize = True
        Me.Label_工事の予定期間_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_工事の予定期間_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事の予定期間_単位.Name = "Label_工事の予定期間_単位"
        Me.Label_工事の予定期間_単位.Size = New System.Drawing.Size(29, 12)
        Me.Label_工事の予定期間_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事の予定期間_単位.TabIndex = 0
        Me.Label_工事の予定期間_単位.Text = "月間"
        Me.Label_工事の予定期間_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事の予定期間
        '
        Me.Label_工事の予定期間.AutoSize = True
        Me.Label_工事の予定期間.Location = New System.Drawing.Point(0, 6)
        Me.Label_工事の予定期間.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事の予定期間.Name = "Label_工事の予定期間"
        Me.Label_工事の予定期間.Size = New System.Drawing.Size(102, 12)
        Me.Label_工事の予定期間.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事の予定期間.TabIndex = 0
        Me.Label_工事の予定期間.Text = "ﾆ．工事の予定期間"
        Me.Label_工事の予定期間.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_用途
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_用途, 4)
        Me.Panel_用途.Controls.Add(Me.Label_用途_DELキー注意)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_その他)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_病院_診療所)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_学校)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_工場_作業場)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_物品販売業を営む店舗等)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_倉庫)
        Me.Panel_用途.Controls.Add(Me.Label_用途)
        Me.Panel_用途.Controls.Add(Me.CheckBox_用途_多用途)
        Me.Panel_用途.Controls.Add(Me.RadioButton_用途_事務所等)
        Me.Panel_用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_用途.Location = New System.Drawing.Point(1, 26)
        Me.Panel_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_用途.Name = "Panel_用途"
        Me.Panel_用途.Size = New System.Drawing.Size(654, 72)
        Me.Panel_用途.TabIndex = 2
        '
        'Label_用途_DELキー注意
        '
        Me.Label_用途_DELキー注意.AutoSize = True
        Me.Label_用途_DELキー注意.Location = New System.Drawing.Point(405, 53)
        Me.Label_用途_DELキー注意.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_用途_DELキー注意.Name = "Label_用途_DELキー注意"
        Me.Label_用途_DELキー注意.Size = New System.Drawing.Size(240, 12)
        Me.Label_用途_DELキー注意.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_用途_DELキー注意.TabIndex = 0
        Me.Label_用途_DELキー注意.Text = "※選択を解除する際はDeleteキーを押してください"
        Me.Label_用途_DELキー注意.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_用途_その他
        '
        Me.RadioButton_用途_その他.AutoSize = True
        Me.RadioButton_用途_その他.CancelEnable = True
        Me.RadioButton_用途_その他.Location = New System.Drawing.Point(530, 27)
        Me.RadioButton_用途_その他.Name = "RadioButton_用途_その他"
        Me.RadioButton_用途_その他.Size = New System.Drawing.Size(54, 16)
        Me.RadioButton_用途_その他.TabIndex = 7
        Me.RadioButton_用途_その他.TabStop = True
        Me.RadioButton_用途_その他.Text = "その他"
        Me.RadioButton_用途_その他.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_病院_診療所
        '
        Me.RadioButton_用途_病院_診療所.AutoSize = True
        Me.RadioButton_用途_病院_診療所.CancelEnable = True
        Me.RadioButton_用途_病院_診療所.Location = New System.Drawing.Point(415, 27)
        Me.RadioButton_用途_病院_診療所.Name = "RadioButton_用途_病院_診療所"
        Me.RadioButton_用途_病院_診療所.Size = New System.Drawing.Size(91, 16)
        Me.RadioButton_用途_病院_診療所.TabIndex = 6
        Me.RadioButton_用途_病院_診療所.TabStop = True
        Me.RadioButton_用途_病院_診療所.Text = "病院、診療所"
        Me.RadioButton_用途_病院_診療所.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_学校
        '
        Me.RadioButton_用途_学校.AutoSize = True
        Me.RadioButton_用途_学校.CancelEnable = True
        Me.RadioButton_用途_学校.Location = New System.Drawing.Point(315, 27)
        Me.RadioButton_用途_学校.Name = "RadioButton_用途_学校"
        Me.RadioButton_用途_学校.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_用途_学校.TabIndex = 5
        Me.RadioButton_用途_学校.TabStop = True
        Me.RadioButton_用途_学校.Text = "学校"
        Me.RadioButton_用途_学校.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_工場_作業場
        '
        Me.RadioButton_用途_工場_作業場.AutoSize = True
        Me.RadioButton_用途_工場_作業場.CancelEnable = True
        Me.RadioButton_用途_工場_作業場.Location = New System.Drawing.Point(530, 5)
        Me.RadioButton_用途_工場_作業場.Name = "RadioButton_用途_工場_作業場"
        Me.RadioButton_用途_工場_作業場.Size = New System.Drawing.Size(91, 16)
        Me.RadioButton_用途_工場_作業場.TabIndex = 3
        Me.RadioButton_用途_工場_作業場.TabStop = True
        Me.RadioButton_用途_工場_作業場.Text = "工場、作業場"
        Me.RadioButton_用途_工場_作業場.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_物品販売業を営む店舗等
        '
        Me.RadioButton_用途_物品販売業を営む店舗等.AutoSize = True
        Me.RadioButton_用途_物品販売業を営む店舗等.CancelEnable = True
        Me.RadioButton_用途_物品販売業を営む店舗等.Location = New System.Drawing.Point(315, 5)
        Me.RadioButton_用途_物品販売業を営む店舗等.Name = "RadioButton_用途_物品販売業を営む店舗等"
        Me.RadioButton_用途_物品販売業を営む店舗等.Size = New System.Drawing.Size(150, 16)
        Me.RadioButton_用途_物品販売業を営む店舗等.TabIndex = 2
        Me.RadioButton_用途_物品販売業を営む店舗等.TabStop = True
        Me.RadioButton_用途_物品販売業を営む店舗等.Text = "物品販売業を営む店舗等"
        Me.RadioButton_用途_物品販売業を営む店舗等.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_倉庫
        '
        Me.RadioButton_用途_倉庫.AutoSize = True
        Me.RadioButton_用途_倉庫.CancelEnable = True
        Me.RadioButton_用途_倉庫.Location = New System.Drawing.Point(205, 27)
        Me.RadioButton_用途_倉庫.Name = "RadioButton_用途_倉庫"
        Me.RadioButton_用途_倉庫.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_用途_倉庫.TabIndex = 4
        Me.RadioButton_用途_倉庫.TabStop = True
        Me.RadioButton_用途_倉庫.Text = "倉庫"
        Me.RadioButton_用途_倉庫.UseVisualStyleBackColor = True
        '
        'Label_用途
        '
        Me.Label_用途.AutoSize = True
        Me.Label_用途.Location = New System.Drawing.Point(0, 30)
        Me.Label_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_用途.Name = "Label_用途"
        Me.Label_用途.Size = New System.Drawing.Size(44, 12)
        Me.Label_用途.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_用途.TabIndex = 0
        Me.Label_用途.Text = "ﾛ．用途"
        Me.Label_用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_用途_多用途
        '
        Me.CheckBox_用途_多用途.AutoSize = True
        Me.CheckBox_用途_多用途.Location = New System.Drawing.Point(205, 50)
        Me.CheckBox_用途_多用途.Name = "CheckBox_用途_多用途"
        Me.CheckBox_用途_多用途.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_用途_多用途.TabIndex = 8
        Me.CheckBox_用途_多用途.Text = "多用途"
        Me.CheckBox_用途_多用途.UseVisualStyleBackColor = True
        '
        'RadioButton_用途_事務所等
        '
        Me.RadioButton_用途_事務所等.AutoSize = True
        Me.RadioButton_用途_事務所等.CancelEnable = True
        Me.RadioButton_用途_事務所等.Location = New System.Drawing.Point(205, 5)
        Me.RadioButton_用途_事務所等.Name = "RadioButton_用途_事務所等"
        Me.RadioButton_用途_事務所等.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_用途_事務所等.TabIndex = 1
        Me.RadioButton_用途_事務所等.TabStop = True
        Me.RadioButton_用途_事務所等.Text = "事務所等"
        Me.RadioButton_用途_事務所等.UseVisualStyleBackColor = True
        '
        'Panel_地下の階数
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_地下の階数, 4)
        Me.Panel_地下の階数.Controls.Add(Me.Label_地下の階数)
        Me.Panel_地下の階数.Controls.Add(Me.TextBox_地下の階数)
        Me.Panel_地下の階数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地下の階数.Location = New System.Drawing.Point(1, 248)
        Me.Panel_地下の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地下の階数.Name = "Panel_地下の階数"
        Me.Panel_地下の階数.Size = New System.Drawing.Size(654, 24)
        Me.Panel_地下の階数.TabIndex = 8
        '
        'Label_地下の階数
        '
        Me.Label_地下の階数.AutoSize = True
        Me.Label_地下の階数.Location = New System.Drawing.Point(0, 6)
        Me.Label_地下の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地下の階数.Name = "Label_地下の階数"
        Me.Label_地下の階数.Size = New System.Drawing.Size(198, 12)
        Me.Label_地下の階数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地下の階数.TabIndex = 0
        Me.Label_地下の階数.Text = "ﾁ．新築工事の場合における地下の階数"
        Me.Label_地下の階数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_地下の階数
        '
        Me.TextBox_地下の階数.DecimalDigit = 0
        Me.TextBox_地下の階数.DecimalValue = Nothing
        Me.TextBox_地下の階数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地下の階数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地下の階数.ForeColor = System.Drawing.Color.Black
        Me.TextBox_地下の階数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_地下の階数.IntegerValue = Nothing
        Me.TextBox_地下の階数.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_地下の階数.MaxLength = 2
        Me.TextBox_地下の階数.MinusPermit = True
        Me.TextBox_地下の階数.MultiTextWidthB = 0
        Me.TextBox_地下の階数.Name = "TextBox_地下の階数"
        Me.TextBox_地下の階数.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_地下の階数.TabIndex = 1
        Me.TextBox_地下の階数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_地下の階数.TrimDecimalEndZero = False
        '
        'Panel_地上の階数
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_地上の階数, 4)
        Me.Panel_地上の階数.Controls.Add(Me.Label_地上の階数)
        Me.Panel_地上の階数.Controls.Add(Me.TextBox_地上の階数)
        Me.Panel_地上の階数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地上の階数.Location = New System.Drawing.Point(1, 223)
        Me.Panel_地上の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地上の階数.Name = "Panel_地上の階数"
        Me.Panel_地上の階数.Size = New System.Drawing.Size(654, 24)
        Me.Panel_地上の階数.TabIndex = 7
        '
        'Label_地上の階数
        '
        Me.Label_地上の階数.AutoSize = True
        Me.Label_地上の階数.Location = New System.Drawing.Point(0, 6)
        Me.Label_地上の階数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地上の階数.Name = "Label_地上の階数"
        Me.Label_地上の階数.Size = New System.Drawing.Size(197, 12)
        Me.Label_地上の階数.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地上の階数.TabIndex = 0
        Me.Label_地上の階数.Text = "ﾄ．新築工事の場合における地上の階数"
        Me.Label_地上の階数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_地上の階数
        '
        Me.TextBox_地上の階数.DecimalDigit = 0
        Me.TextBox_地上の階数.DecimalValue = Nothing
        Me.TextBox_地上の階数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地上の階数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地上の階数.ForeColor = System.Drawing.Color.Black
        Me.TextBox_地上の階数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_地上の階数.IntegerValue = Nothing
        Me.TextBox_地上の階数.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_地上の階数.MaxLength = 3
        Me.TextBox_地上の階数.MinusPermit = True
        Me.TextBox_地上の階数.MultiTextWidthB = 0
        Me.TextBox_地上の階数.Name = "TextBox_地上の階数"
        Me.TextBox_地上の階数.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_地上の階数.TabIndex = 1
        Me.TextBox_地上の階数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_地上の階数.TrimDecimalEndZero = False
        '
        'Panel_建築工事費予定額
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_建築工事費予定額, 4)
        Me.Panel_建築工事費予定額.Controls.Add(Me.TextBox_建築工事費予定額)
        Me.Panel_建築工事費予定額.Controls.Add(Me.Label_建築工事費予定額_単位)
        Me.Panel_建築工事費予定額.Controls.Add(Me.Label_その他必要な事項)
        Me.Panel_建築工事費予定額.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築工事費予定額.Location = New System.Drawing.Point(1, 198)
        Me.Panel_建築工事費予定額.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築工事費予定額.Name = "Panel_建築工事費予定額"
        Me.Panel_建築工事費予定額.Size = New System.Drawing.Size(654, 24)
        Me.Panel_建築工事費予定額.TabIndex = 6
        '
        'TextBox_建築工事費予定額
        '
        Me.TextBox_建築工事費予定額.DecimalDigit = 0
        Me.TextBox_建築工事費予定額.DecimalValue = Nothing
        Me.TextBox_建築工事費予定額.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築工事費予定額.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築工事費予定額.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築工事費予定額.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築工事費予定額.IntegerValue = Nothing
        Me.TextBox_建築工事費予定額.Location = New System.Drawing.Point(205, 4)
        Me.TextBox_建築工事費予定額.MaxLength = 8
        Me.TextBox_建築工事費予定額.MinusPermit = True
        Me.TextBox_建築工事費予定額.MultiTextWidthB = 0
        Me.TextBox_建築工事費予定額.Name = "TextBox_建築工事費予定額"
        Me.TextBox_建築工事費予定額.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築工事費予定額.TabIndex = 1
        Me.TextBox_建築工事費予定額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築工事費予定額.TrimDecimalEndZero = False
        '
        'Label_建築工事費予定額_単位
        '
        Me.Label_建築工事費予定額_単位.AutoSize = True
        Me.Label_建築工事費予定額_単位.Location = New System.Drawing.Point(311, 7)
        Me.Label_建築工事費予定額_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築工事費予定額_単位.Name = "Label_建築工事費予定額_単位"
        Me.Label_建築工事費予定額_単位.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築工事費予定額_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築工事費予定額_単位.TabIndex = 0
        Me.Label_建築工事費予定額_単位.Text = "万円"
        Me.Label_建築工事費予定額_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_その他必要な事項
        '
        Me.Label_その他必要な事項.AutoSize = True
        Me.Label_その他必要な事項.Location = New System.Drawing.Point(0, 7)
        Me.Label_その他必要な事項.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_その他必要な事項.Name = "Label_その他必要な事項"
        Me.Label_その他必要な事項.Size = New System.Drawing.Size(117, 12)
        Me.Label_その他必要な事項.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_その他必要な事項.TabIndex = 0
        Me.Label_その他必要な事項.Text = "ﾍ．建築工事費予定額"
        Me.Label_その他必要な事項.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_床面積の合計
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_床面積の合計, 4)
        Me.Panel_床面積の合計.Controls.Add(Me.TextBox_床面積の合計)
        Me.Panel_床面積の合計.Controls.Add(Me.Label_床面積の合計_単位)
        Me.Panel_床面積の合計.Controls.Add(Me.Label_床面積の合計)
        Me.Panel_床面積の合計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_床面積の合計.Location = New System.Drawing.Point(1, 173)
        Me.Panel_床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_床面積の合計.Name = "Panel_床面積の合計"
        Me.Panel_床面積の合計.Size = New System.Drawing.Size(654, 24)
        Me.Panel_床面積の合計.TabIndex = 5
        '
        'TextBox_床面積の合計
        '
        Me.TextBox_床面積の合計.DecimalDigit = 2
        Me.TextBox_床面積の合計.DecimalValue = Nothing
        Me.TextBox_床面積の合計.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_床面積の合計.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_床面積の合計.ForeColor = System.Drawing.Color.Black
        Me.TextBox_床面積の合計.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_床面積の合計.IntegerValue = Nothing
        Me.TextBox_床面積の合計.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_床面積の合計.MaxLength = 13
        Me.TextBox_床面積の合計.MinusPermit = True
        Me.TextBox_床面積の合計.MultiTextWidthB = 0
        Me.TextBox_床面積の合計.Name = "TextBox_床面積の合計"
        Me.TextBox_床面積の合計.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_床面積の合計.TabIndex = 1
        Me.TextBox_床面積の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_床面積の合計.TrimDecimalEndZero = False
        '
        'Label_床面積の合計_単位
        '
        Me.Label_床面積の合計_単位.AutoSize = True
        Me.Label_床面積の合計_単位.Location = New System.Drawing.Point(311, 6)
        Me.Label_床面積の合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_床面積の合計_単位.Name = "Label_床面積の合計_単位"
        Me.Label_床面積の合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_床面積の合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_床面積の合計_単位.TabIndex = 0
        Me.Label_床面積の合計_単位.Text = "㎡"
        Me.Label_床面積の合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_床面積の合計
        '
        Me.Label_床面積の合計.AutoSize = True
        Me.Label_床面積の合計.Location = New System.Drawing.Point(0, 6)
        Me.Label_床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_床面積の合計.Name = "Label_床面積の合計"
        Me.Label_床面積の合計.Size = New System.Drawing.Size(148, 12)
        Me.Label_床面積の合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_床面積の合計.TabIndex = 0
        Me.Label_床面積の合計.Text = "ﾎ．工事部分の床面積の合計"
        Me.Label_床面積の合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事部分の構造
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_工事部分の構造, 4)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_その他)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_鉄筋コンクリート造)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_コンクリートブロック造)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_鉄骨造)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_木造)
        Me.Panel_工事部分の構造.Controls.Add(Me.Label_工事部分の構造)
        Me.Panel_工事部分の構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事部分の構造.Location = New System.Drawing.Point(1, 99)
        Me.Panel_工事部分の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の構造.Name = "Panel_工事部分の構造"
        Me.Panel_工事部分の構造.Size = New System.Drawing.Size(654, 48)
        Me.Panel_工事部分の構造.TabIndex = 3
        '
        'CheckBox_工事部分の構造_その他
        '
        Me.CheckBox_工事部分の構造_その他.AutoSize = True
        Me.CheckBox_工事部分の構造_その他.Location = New System.Drawing.Point(495, 27)
        Me.CheckBox_工事部分の構造_その他.Name = "CheckBox_工事部分の構造_その他"
        Me.CheckBox_工事部分の構造_その他.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_工事部分の構造_その他.TabIndex = 6
        Me.CheckBox_工事部分の構造_その他.Text = "その他"
        Me.CheckBox_工事部分の構造_その他.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_鉄筋コンクリート造
        '
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.AutoSize = True
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Location = New System.Drawing.Point(495, 5)
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Name = "CheckBox_工事部分の構造_鉄筋コンクリート造"
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Size = New System.Drawing.Size(110, 16)
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.TabIndex = 3
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.Text = "鉄筋コンクリート造"
        Me.CheckBox_工事部分の構造_鉄筋コンクリート造.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_コンクリートブロック造
        '
        Me.CheckBox_工事部分の構造_コンクリートブロック造.AutoSize = True
        Me.CheckBox_工事部分の構造_コンクリートブロック造.Location = New System.Drawing.Point(315, 27)
        Me.CheckBox_工事部分の構造_コンクリートブロック造.Name = "CheckBox_工事部分の構造_コンクリートブロック造"
        Me.CheckBox_工事部分の構造_コンクリートブロック造.Size = New System.Drawing.Size(119, 16)
        Me.CheckBox_工事部分の構造_コンクリートブロック造.TabIndex = 5
        Me.CheckBox_工事部分の構造_コンクリートブロック造.Text = "コンクリートブロック造"
        Me.CheckBox_工事部分の構造_コンクリートブロック造.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造
        '
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.AutoSize = True
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Location = New System.Drawing.Point(315, 5)
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Name = "CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造"
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Size = New System.Drawing.Size(134, 16)
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.TabIndex = 2
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.Text = "鉄骨鉄筋コンクリート造"
        Me.CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_鉄骨造
        '
        Me.CheckBox_工事部分の構造_鉄骨造.AutoSize = True
        Me.CheckBox_工事部分の構造_鉄骨造.Location = New System.Drawing.Point(205, 27)
        Me.CheckBox_工事部分の構造_鉄骨造.Name = "CheckBox_工事部分の構造_鉄骨造"
        Me.CheckBox_工事部分の構造_鉄骨造.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_工事部分の構造_鉄骨造.TabIndex = 4
        Me.CheckBox_工事部分の構造_鉄骨造.Text = "鉄骨造"
        Me.CheckBox_工事部分の構造_鉄骨造.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_木造
        '
        Me.CheckBox_工事部分の構造_木造.AutoSize = True
        Me.CheckBox_工事部分の構造_木造.Location = New System.Drawing.Point(205, 5)
        Me.CheckBox_工事部分の構造_木造.Name = "CheckBox_工事部分の構造_木造"
        Me.CheckBox_工事部分の構造_木造.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事部分の構造_木造.TabIndex = 1
        Me.CheckBox_工事部分の構造_木造.Text = "木造"
        Me.CheckBox_工事部分の構造_木造.UseVisualStyleBackColor = True
        '
        'Label_工事部分の構造
        '
        Me.Label_工事部分の構造.AutoSize = True
        Me.Label_工事部分の構造.Location = New System.Drawing.Point(0, 19)
        Me.Label_工事部分の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の構造.Name = "Label_工事部分の構造"
        Me.Label_工事部分の構造.Size = New System.Drawing.Size(103, 12)
        Me.Label_工事部分の構造.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の構造.TabIndex = 0
        Me.Label_工事部分の構造.Text = "ﾊ．工事部分の構造"
        Me.Label_工事部分の構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_番号
        '
        Me.TableLayoutPanel_一の建築物ごとの内容.SetColumnSpan(Me.Panel_番号, 4)
        Me.Panel_番号.Controls.Add(Me.Button_棟情報をコピー)
        Me.Panel_番号.Controls.Add(Me.ComboBox_棟名選択)
        Me.Panel_番号.Controls.Add(Me.Label_番号)
        Me.Panel_番号.Controls.Add(Me.Label_番号_表示)
        Me.Panel_番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_番号.Name = "Panel_番号"
        Me.Panel_番号.Size = New System.Drawing.Size(654, 24)
        Me.Panel_番号.TabIndex = 1
        '
        'Button_棟情報をコピー
        '
        Me.Button_棟情報をコピー.AutoSize = True
        Me.Button_棟情報をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_棟情報をコピー.Location = New System.Drawing.Point(459, 1)
        Me.Button_棟情報をコピー.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_棟情報をコピー.Name = "Button_棟情報をコピー"
        Me.Button_棟情報をコピー.Size = New System.Drawing.Size(189, 22)
        Me.Button_棟情報をコピー.TabIndex = 2
        Me.Button_棟情報をコピー.Text = "確認申請書から左記棟情報をコピー"
        Me.Button_棟情報をコピー.UseVisualStyleBackColor = True
        '
        'ComboBox_棟名選択
        '
        Me.ComboBox_棟名選択.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_棟名選択.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_棟名選択.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_棟名選択.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_棟名選択.FormattingEnabled = True
        Me.ComboBox_棟名選択.Items.AddRange(New Object() {"コピーする場合のみ選択"})
        Me.ComboBox_棟名選択.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_棟名選択.Location = New System.Drawing.Point(225, 2)
        Me.ComboBox_棟名選択.Name = "ComboBox_棟名選択"
        Me.ComboBox_棟名選択.Size = New System.Drawing.Size(225, 20)
        Me.ComboBox_棟名選択.TabIndex = 1
        '
        'Label_番号
        '
        Me.Label_番号.AutoSize = True
        Me.Label_番号.Location = New System.Drawing.Point(0, 5)
        Me.Label_番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号.Name = "Label_番号"
        Me.Label_番号.Size = New System.Drawing.Size(44, 12)
        Me.Label_番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号.TabIndex = 0
        Me.Label_番号.Text = "ｲ．番号"
        Me.Label_番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_番号_表示
        '
        Me.Label_番号_表示.AutoSize = True
        Me.Label_番号_表示.Location = New System.Drawing.Point(205, 5)
        Me.Label_番号_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_番号_表示.Name = "Label_番号_表示"
        Me.Label_番号_表示.Size = New System.Drawing.Size(11, 12)
        Me.Label_番号_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_番号_表示.TabIndex = 0
        Me.Label_番号_表示.Text = "1"
        Me.Label_番号_表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_一の建築物ごとの内容
        '
        Me.FlowLayoutPanel_一の建築物ごとの内容.AutoSize = True
        Me.FlowLayoutPanel_一の建築物ごとの内容.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.TableLayoutPanel_一の建築物ごとの内容)
        Me.FlowLayoutPanel_一の建築物ごとの内容.Controls.Add(Me.Button_他の一の建築物ごとの内容を入力)
        Me.FlowLayoutPanel_一の建築物ごとの内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_一の建築物ごとの内容.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_一の建築物ごとの内容.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_一の建築物ごとの内容.Name = "FlowLayoutPanel_一の建築物ごとの内容"
        Me.FlowLayoutPanel_一の建築物ごとの内容.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_一の建築物ごとの内容.Size = New System.Drawing.Size(662, 335)
        Me.FlowLayoutPanel_一の建築物ごとの内容.TabIndex = 0
        Me.FlowLayoutPanel_一の建築物ごとの内容.WrapContents = False
        '
        'Button_他の一の建築物ごとの内容を入力
        '
        Me.Button_他の一の建築物ごとの内容を入力.AutoSize = True
        Me.Button_他の一の建築物ごとの内容を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_他の一の建築物ごとの内容を入力.Location = New System.Drawing.Point(3, 293)
        Me.Button_他の一の建築物ごとの内容を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_他の一の建築物ごとの内容を入力.Name = "Button_他の一の建築物ごとの内容を入力"
        Me.Button_他の一の建築物ごとの内容を入力.Size = New System.Drawing.Size(191, 22)
        Me.Button_他の一の建築物ごとの内容を入力.TabIndex = 2
        Me.Button_他の一の建築物ごとの内容を入力.Text = "「他の一の建築物ごとの内容」を入力"
        Me.Button_他の一の建築物ごとの内容を入力.UseVisualStyleBackColor = True
        '
        'Label_一の建築物ごとの内容
        '
        Me.Label_一の建築物ごとの内容.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_一の建築物ごとの内容.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_一の建築物ごとの内容.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_一の建築物ごとの内容.ForeColor = System.Drawing.Color.White
        Me.Label_一の建築物ごとの内容.Location = New System.Drawing.Point(0, 0)
        Me.Label_一の建築物ごとの内容.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_一の建築物ごとの内容.Name = "Label_一の建築物ごとの内容"
        Me.Label_一の建築物ごとの内容.Size = New System.Drawing.Size(662, 25)
        Me.Label_一の建築物ごとの内容.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_一の建築物ごとの内容.TabIndex = 8
        Me.Label_一の建築物ごとの内容.Text = "　【6.一の建築物ごとの内容】"
        Me.Label_一の建築物ごとの内容.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_一の建築物ごとの内容
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_一の建築物ごとの内容)
        Me.Controls.Add(Me.Label_一の建築物ごとの内容)
        Me.Name = "入力フォーム_一の建築物ごとの内容"
        Me.Size = New System.Drawing.Size(662, 360)
        Me.TableLayoutPanel_一の建築物ごとの内容.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_用途.ResumeLayout(False)
        Me.Panel_用途.PerformLayout()
        Me.Panel_地下の階数.ResumeLayout(False)
        Me.Panel_地下の階数.PerformLayout()
        Me.Panel_地上の階数.ResumeLayout(False)
        Me.Panel_地上の階数.PerformLayout()
        Me.Panel_建築工事費予定額.ResumeLayout(False)
        Me.Panel_建築工事費予定額.PerformLayout()
        Me.Panel_床面積の合計.ResumeLayout(False)
        Me.Panel_床面積の合計.PerformLayout()
        Me.Panel_工事部分の構造.ResumeLayout(False)
        Me.Panel_工事部分の構造.PerformLayout()
        Me.Panel_番号.ResumeLayout(False)
        Me.Panel_番号.PerformLayout()
        Me.FlowLayoutPanel_一の建築物ごとの内容.ResumeLayout(False)
        Me.FlowLayoutPanel_一の建築物ごとの内容.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_一の建築物ごとの内容 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel_一の建築物ごとの内容 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_他の一の建築物ごとの内容を入力 As CALMETRO.NormalButton
    Friend WithEvents Label_一の建築物ごとの内容 As CALMETRO.NormalLabel
    Friend WithEvents Panel_工事部分の構造 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_工事部分の構造_その他 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_鉄筋コンクリート造 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_コンクリートブロック造 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_鉄骨鉄筋コンクリート造 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_鉄骨造 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_木造 As CALMETRO.NormalCheckBox
    Friend WithEvents Label_番号_表示 As CALMETRO.NormalLabel
    Friend WithEvents Panel_建築工事費予定額 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築工事費予定額 As CALMETRO.NumberTextBox
    Friend WithEvents Label_建築工事費予定額_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_地下の階数 As CALMETRO.NormalLabel
    Friend WithEvents Label_地上の階数 As CALMETRO.NormalLabel
    Friend WithEvents Label_床面積の合計 As CALMETRO.NormalLabel
    Friend WithEvents Label_番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_用途 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事部分の構造 As CALMETRO.NormalLabel
    Friend WithEvents Label_その他必要な事項 As CALMETRO.NormalLabel
    Friend WithEvents Panel_用途 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_用途_その他 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_用途_病院_診療所 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_用途_学校 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_用途_工場_作業場 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_用途_物品販売業を営む店舗等 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_用途_倉庫 As CALMETRO.NormalRadioButton
    Friend WithEvents CheckBox_用途_多用途 As CALMETRO.NormalCheckBox
    Friend WithEvents RadioButton_用途_事務所等 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_床面積の合計 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_床面積の合計 As CALMETRO.NumberTextBox
    Friend WithEvents Label_床面積の合計_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_地上の階数 As CALMETRO.NumberTextBox
    Friend WithEvents TextBox_地下の階数 As CALMETRO.NumberTextBox
    Friend WithEvents Panel_番号 As System.Windows.Forms.Panel
    Friend WithEvents Panel_地上の階数 As System.Windows.Forms.Panel
    Friend WithEvents Panel_地下の階数 As System.Windows.Forms.Panel
    Friend WithEvents Button_棟情報をコピー As System.Windows.Forms.Button
    Friend WithEvents ComboBox_棟名選択 As CALMETRO.NormalComboBox
    Friend WithEvents Label_用途_DELキー注意 As CALMETRO.NormalLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_工事の予定期間 As CALMETRO.NumberTextBox
    Friend WithEvents Label_工事の予定期間_単位 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事の予定期間 As CALMETRO.NormalLabel

End Class
