<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_工作物2_第二面
    Inherits CALMETRO.MasterControl

    'このユーザー コントロールをデザイナでドラッグしているときに Dispose が必要です。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.入力フォーム_特定工程終了予定年月日 = New CALMETRO.入力フォーム_特定工程終了予定年月日()
        Me.TextBox_敷地の位置_地名地番_区町村 = New CALMETRO.NormalTextBox()
        Me.JapaneseCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.TextBox_敷地の位置_地名地番_番地 = New CALMETRO.NormalTextBox()
        Me.Label_敷地の位置_住居表示_郵便番号 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_工事着手予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_敷地の位置_住居表示_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_住居表示_区町村 = New CALMETRO.NormalLabel()
        Me.Label_工事着手予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_住居表示_番地 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工事着手_完了予定年月日 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel_工作物の名称又は工事名 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_工作物の名称又は工事名 = New CALMETRO.NormalTextBox()
        Me.Label_工作物の名称又は工事名 = New CALMETRO.NormalLabel()
        Me.TabPage_他の築造主 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の築造主 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.入力フォーム_その他の設計者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.入力フォーム_他の工事施工者 = New CALMETRO.入力フォーム_他の工事施工者()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.TabPage_工作物の概要 = New System.Windows.Forms.TabPage()
        Me.CopyOutlineButton = New CALMETRO.NormalButton()
        Me.入力フォーム_他の工作物の概要2 = New CALMETRO.入力フォーム_他の工作物の概要2()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.TextBox_敷地の位置_地名地番_市区郡 = New CALMETRO.NormalTextBox()
        Me.TabPage_他の工事施工者 = New System.Windows.Forms.TabPage()
        Me.ComboBox_敷地の位置_地名地番_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_敷地の位置_地名地番_市区郡 = New CALMETRO.NormalLabel()
        Me.Button_敷地の位置_地名地番_住所検索 = New CALMETRO.AddressSearchButton()
        Me.入力フォーム_築造主 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_設計者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.TextBox_敷地の位置_住居表示_番地 = New CALMETRO.NormalTextBox()
        Me.TextBox_敷地の位置_住居表示_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_敷地の位置_住居表示_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_敷地の位置_住居表示_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_敷地の位置_住居表示_市区郡 = New CALMETRO.NormalLabel()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.FlowLayoutPanel_築造主等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_工事施工者 = New CALMETRO.入力フォーム_工事施工者()
        Me.Label_敷地の位置 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_設置する建築物または工作物 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_敷地の位置_地名地番_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地の位置_地名地番_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Label_敷地の位置_地名地番_番地 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_区町村 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_郵便番号 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置_地名地番_都道府県 = New CALMETRO.NormalLabel()
        Me.Panel_敷地の位置_住居表示_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地の位置_住居表示_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_敷地の位置_住居表示_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Label_敷地の位置_住居表示 = New CALMETRO.NormalLabel()
        Me.Panel_敷地の位置_用途地域 = New System.Windows.Forms.Panel()
        Me.Label_敷地の位置_用途地域 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の位置_用途地域 = New CALMETRO.NormalTextBox()
        Me.Panel_敷地の位置_その他の区域又は地区 = New System.Windows.Forms.Panel()
        Me.Label_敷地の位置_その他の区域又は地区 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の位置_その他の区域又は地区 = New CALMETRO.NormalTextBox()
        Me.入力フォーム_工作物の概要2 = New CALMETRO.入力フォーム_工作物の概要2()
        Me.入力フォーム_許可等 = New CALMETRO.入力フォーム_許可_認定等()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_築造主等の概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.TabPage_他の特定工程 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の特定工程 = New CALMETRO.入力フォーム_他の特定工程()
        Me.TabPage_他の許可等 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の許可等 = New CALMETRO.入力フォーム_他の許可_認定等()
        Me.TableLayoutPanel_工事着手_完了予定年月日.SuspendLayout()
        Me.TableLayoutPanel_工作物の名称又は工事名.SuspendLayout()
        Me.TabPage_他の築造主.SuspendLayout()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_工作物の概要.SuspendLayout()
        Me.TabPage_他の工事施工者.SuspendLayout()
        Me.FlowLayoutPanel_築造主等の概要.SuspendLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.SuspendLayout()
        Me.Panel_敷地の位置_地名地番_郵便番号.SuspendLayout()
        Me.Panel_敷地の位置_住居表示_郵便番号.SuspendLayout()
        Me.Panel_敷地の位置_用途地域.SuspendLayout()
        Me.Panel_敷地の位置_その他の区域又は地区.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPage_築造主等の概要.SuspendLayout()
        Me.TabPage_他の特定工程.SuspendLayout()
        Me.TabPage_他の許可等.SuspendLayout()
        Me.SuspendLayout()
        '
        '入力フォーム_特定工程終了予定年月日
        '
        Me.入力フォーム_特定工程終了予定年月日.AutoSize = True
        Me.入力フォーム_特定工程終了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_特定工程終了予定年月日.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_特定工程終了予定年月日.InputInfo = False
        Me.入力フォーム_特定工程終了予定年月日.Location = New System.Drawing.Point(13, 2413)
        Me.入力フォーム_特定工程終了予定年月日.Name = "入力フォーム_特定工程終了予定年月日"
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = Nothing
        Me.入力フォーム_特定工程終了予定年月日.Size = New System.Drawing.Size(717, 168)
        Me.入力フォーム_特定工程終了予定年月日.TabIndex = 7
        Me.入力フォーム_特定工程終了予定年月日.出力数 = 2
        Me.入力フォーム_特定工程終了予定年月日.区分 = GlobalConst.区分.工作物２
        '
        'TextBox_敷地の位置_地名地番_区町村
        '
        Me.TextBox_敷地の位置_地名地番_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_区町村.Location = New System.Drawing.Point(205, 72)
        Me.TextBox_敷地の位置_地名地番_区町村.MaxLength = 40
        Me.TextBox_敷地の位置_地名地番_区町村.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_区町村.Name = "TextBox_敷地の位置_地名地番_区町村"
        Me.TextBox_敷地の位置_地名地番_区町村.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_地名地番_区町村.TabIndex = 4
        Me.TextBox_敷地の位置_地名地番_区町村.Tag = ""
        '
        'JapaneseCalendarControl_工事完了予定年月日
        '
        Me.JapaneseCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(206, 30)
        Me.JapaneseCalendarControl_工事完了予定年月日.Name = "JapaneseCalendarControl_工事完了予定年月日"
        Me.JapaneseCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事完了予定年月日.TabIndex = 1
        '
        'TextBox_敷地の位置_地名地番_番地
        '
        Me.TextBox_敷地の位置_地名地番_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_番地.Location = New System.Drawing.Point(205, 97)
        Me.TextBox_敷地の位置_地名地番_番地.MaxLength = 100
        Me.TextBox_敷地の位置_地名地番_番地.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_番地.Name = "TextBox_敷地の位置_地名地番_番地"
        Me.TextBox_敷地の位置_地名地番_番地.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_地名地番_番地.TabIndex = 5
        Me.TextBox_敷地の位置_地名地番_番地.Tag = ""
        '
        'Label_敷地の位置_住居表示_郵便番号
        '
        Me.Label_敷地の位置_住居表示_郵便番号.AutoSize = True
        Me.Label_敷地の位置_住居表示_郵便番号.Location = New System.Drawing.Point(44, 26)
        Me.Label_敷地の位置_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_郵便番号.Name = "Label_敷地の位置_住居表示_郵便番号"
        Me.Label_敷地の位置_住居表示_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_住居表示_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_郵便番号.TabIndex = 7
        Me.Label_敷地の位置_住居表示_郵便番号.Tag = ""
        Me.Label_敷地の位置_住居表示_郵便番号.Text = "郵便番号"
        Me.Label_敷地の位置_住居表示_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_工事着手予定年月日
        '
        Me.JapaneseCalendarControl_工事着手予定年月日.Location = New System.Drawing.Point(206, 4)
        Me.JapaneseCalendarControl_工事着手予定年月日.Name = "JapaneseCalendarControl_工事着手予定年月日"
        Me.JapaneseCalendarControl_工事着手予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事着手予定年月日.TabIndex = 0
        '
        'Label_敷地の位置_住居表示_都道府県
        '
        Me.Label_敷地の位置_住居表示_都道府県.AutoSize = True
        Me.Label_敷地の位置_住居表示_都道府県.Location = New System.Drawing.Point(44, 50)
        Me.Label_敷地の位置_住居表示_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_都道府県.Name = "Label_敷地の位置_住居表示_都道府県"
        Me.Label_敷地の位置_住居表示_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_住居表示_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_都道府県.TabIndex = 8
        Me.Label_敷地の位置_住居表示_都道府県.Tag = ""
        Me.Label_敷地の位置_住居表示_都道府県.Text = "都道府県"
        Me.Label_敷地の位置_住居表示_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_住居表示_区町村
        '
        Me.Label_敷地の位置_住居表示_区町村.AutoSize = True
        Me.Label_敷地の位置_住居表示_区町村.Location = New System.Drawing.Point(44, 75)
        Me.Label_敷地の位置_住居表示_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_区町村.Name = "Label_敷地の位置_住居表示_区町村"
        Me.Label_敷地の位置_住居表示_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_住居表示_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_区町村.TabIndex = 9
        Me.Label_敷地の位置_住居表示_区町村.Tag = ""
        Me.Label_敷地の位置_住居表示_区町村.Text = "区町村"
        Me.Label_敷地の位置_住居表示_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事着手予定年月日
        '
        Me.Label_工事着手予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事着手予定年月日, 2)
        Me.Label_工事着手予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事着手予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事着手予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事着手予定年月日.Location = New System.Drawing.Point(1, 1)
        Me.Label_工事着手予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事着手予定年月日.Name = "Label_工事着手予定年月日"
        Me.Label_工事着手予定年月日.Size = New System.Drawing.Size(201, 25)
        Me.Label_工事着手予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事着手予定年月日.TabIndex = 59
        Me.Label_工事着手予定年月日.Text = "　7．工事着手予定年月日"
        Me.Label_工事着手予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_工事完了予定年月日
        '
        Me.Label_工事完了予定年月日.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_工事着手_完了予定年月日.SetColumnSpan(Me.Label_工事完了予定年月日, 2)
        Me.Label_工事完了予定年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_工事完了予定年月日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事完了予定年月日.ForeColor = System.Drawing.Color.White
        Me.Label_工事完了予定年月日.Location = New System.Drawing.Point(1, 27)
        Me.Label_工事完了予定年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事完了予定年月日.Name = "Label_工事完了予定年月日"
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(201, 25)
        Me.Label_工事完了予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 60
        Me.Label_工事完了予定年月日.Text = "　8．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_住居表示_番地
        '
        Me.Label_敷地の位置_住居表示_番地.AutoSize = True
        Me.Label_敷地の位置_住居表示_番地.Location = New System.Drawing.Point(44, 100)
        Me.Label_敷地の位置_住居表示_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_番地.Name = "Label_敷地の位置_住居表示_番地"
        Me.Label_敷地の位置_住居表示_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_敷地の位置_住居表示_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_番地.TabIndex = 10
        Me.Label_敷地の位置_住居表示_番地.Tag = ""
        Me.Label_敷地の位置_住居表示_番地.Text = "番地"
        Me.Label_敷地の位置_住居表示_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工事着手_完了予定年月日
        '
        Me.TableLayoutPanel_工事着手_完了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_工事着手_完了予定年月日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnCount = 3
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事完了予定年月日, 0, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.Label_工事着手予定年月日, 0, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事完了予定年月日, 2, 1)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Controls.Add(Me.JapaneseCalendarControl_工事着手予定年月日, 2, 0)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Location = New System.Drawing.Point(13, 2347)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Name = "TableLayoutPanel_工事着手_完了予定年月日"
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowCount = 2
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.Size = New System.Drawing.Size(693, 53)
        Me.TableLayoutPanel_工事着手_完了予定年月日.TabIndex = 6
        '
        'TableLayoutPanel_工作物の名称又は工事名
        '
        Me.TableLayoutPanel_工作物の名称又は工事名.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工作物の名称又は工事名.ColumnCount = 3
        Me.TableLayoutPanel_工作物の名称又は工事名.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工作物の名称又は工事名.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_工作物の名称又は工事名.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_工作物の名称又は工事名.Controls.Add(Me.TextBox_工作物の名称又は工事名, 2, 0)
        Me.TableLayoutPanel_工作物の名称又は工事名.Controls.Add(Me.Label_工作物の名称又は工事名, 0, 0)
        Me.TableLayoutPanel_工作物の名称又は工事名.Location = New System.Drawing.Point(13, 2741)
        Me.TableLayoutPanel_工作物の名称又は工事名.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工作物の名称又は工事名.Name = "TableLayoutPanel_工作物の名称又は工事名"
        Me.TableLayoutPanel_工作物の名称又は工事名.RowCount = 1
        Me.TableLayoutPanel_工作物の名称又は工事名.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_工作物の名称又は工事名.Size = New System.Drawing.Size(693, 27)
        Me.TableLayoutPanel_工作物の名称又は工事名.TabIndex = 9
        '
        'TextBox_工作物の名称又は工事名
        '
        Me.TextBox_工作物の名称又は工事名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工作物の名称又は工事名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工作物の名称又は工事名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_工作物の名称又は工事名.Location = New System.Drawing.Point(206, 4)
        Me.TextBox_工作物の名称又は工事名.MaxLength = 100
        Me.TextBox_工作物の名称又は工事名.MultiTextWidthB = 0
        Me.TextBox_工作物の名称又は工事名.Name = "TextBox_工作物の名称又は工事名"
        Me.TextBox_工作物の名称又は工事名.Size = New System.Drawing.Size(483, 19)
        Me.TextBox_工作物の名称又は工事名.TabIndex = 0
        Me.TextBox_工作物の名称又は工事名.Tag = ""
        '
        'Label_工作物の名称又は工事名
        '
        Me.Label_工作物の名称又は工事名.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_工作物の名称又は工事名.SetColumnSpan(Me.Label_工作物の名称又は工事名, 2)
        Me.Label_工作物の名称又は工事名.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工作物の名称又は工事名.ForeColor = System.Drawing.Color.White
        Me.Label_工作物の名称又は工事名.Location = New System.Drawing.Point(1, 1)
        Me.Label_工作物の名称又は工事名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工作物の名称又は工事名.Name = "Label_工作物の名称又は工事名"
        Me.Label_工作物の名称又は工事名.Size = New System.Drawing.Size(201, 26)
        Me.Label_工作物の名称又は工事名.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工作物の名称又は工事名.TabIndex = 59
        Me.Label_工作物の名称又は工事名.Tag = ""
        Me.Label_工作物の名称又は工事名.Text = "　工作物の名称又は工事名"
        Me.Label_工作物の名称又は工事名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_他の築造主
        '
        Me.TabPage_他の築造主.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の築造主.Controls.Add(Me.入力フォーム_他の築造主)
        Me.TabPage_他の築造主.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の築造主.Name = "TabPage_他の築造主"
        Me.TabPage_他の築造主.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の築造主.TabIndex = 1
        Me.TabPage_他の築造主.Text = "他の築造主"
        '
        '入力フォーム_他の築造主
        '
        Me.入力フォーム_他の築造主.ClearVisible = True
        Me.入力フォーム_他の築造主.CurrentIndex = 0
        Me.入力フォーム_他の築造主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の築造主.EndNumber = 99
        Me.入力フォーム_他の築造主.FormName = "他の築造主"
        Me.入力フォーム_他の築造主.IndexCount = 10
        Me.入力フォーム_他の築造主.IndexSize = 10
        Me.入力フォーム_他の築造主.InputInfo = False
        Me.入力フォーム_他の築造主.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の築造主.Name = "入力フォーム_他の築造主"
        Me.入力フォーム_他の築造主.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の築造主.StartNumber = 2
        Me.入力フォーム_他の築造主.TabIndex = 0
        Me.入力フォーム_他の築造主.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_他の築造主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.築造主
        '
        '入力フォーム_その他の設計者
        '
        Me.入力フォーム_その他の設計者.ClearVisible = True
        Me.入力フォーム_その他の設計者.CurrentIndex = 0
        Me.入力フォーム_その他の設計者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の設計者.EndNumber = 99
        Me.入力フォーム_その他の設計者.FormName = "その他の設計者"
        Me.入力フォーム_その他の設計者.IndexCount = 10
        Me.入力フォーム_その他の設計者.IndexSize = 10
        Me.入力フォーム_その他の設計者.InputInfo = False
        Me.入力フォーム_その他の設計者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の設計者.Name = "入力フォーム_その他の設計者"
        Me.入力フォーム_その他の設計者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_その他の設計者.StartNumber = 2
        Me.入力フォーム_その他の設計者.TabIndex = 0
        Me.入力フォーム_その他の設計者.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_その他の設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_その他の設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
        '
        '入力フォーム_他の工事施工者
        '
        Me.入力フォーム_他の工事施工者.ClearVisible = True
        Me.入力フォーム_他の工事施工者.CurrentIndex = 0
        Me.入力フォーム_他の工事施工者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の工事施工者.EndNumber = 99
        Me.入力フォーム_他の工事施工者.FormName = "他の工事施工者"
        Me.入力フォーム_他の工事施工者.IndexCount = 10
        Me.入力フォーム_他の工事施工者.IndexSize = 10
        Me.入力フォーム_他の工事施工者.InputInfo = False
        Me.入力フォーム_他の工事施工者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の工事施工者.Name = "入力フォーム_他の工事施工者"
        Me.入力フォーム_他の工事施工者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の工事施工者.StartNumber = 2
        Me.入力フォーム_他の工事施工者.TabIndex = 0
        Me.入力フォーム_他の工事施工者.区分 = GlobalConst.区分.工作物２
        '
        'TabPage_その他の設計者
        '
        Me.TabPage_その他の設計者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の設計者.Controls.Add(Me.入力フォーム_その他の設計者)
        Me.TabPage_その他の設計者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_その他の設計者.Name = "TabPage_その他の設計者"
        Me.TabPage_その他の設計者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_その他の設計者.TabIndex = 2
        Me.TabPage_その他の設計者.Text = "その他の設計者"
        '
        'TabPage_工作物の概要
        '
        Me.TabPage_工作物の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_工作物の概要.Controls.Add(Me.CopyOutlineButton)
        Me.TabPage_工作物の概要.Controls.Add(Me.入力フォーム_他の工作物の概要2)
        Me.TabPage_工作物の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_工作物の概要.Name = "TabPage_工作物の概要"
        Me.TabPage_工作物の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_工作物の概要.TabIndex = 4
        Me.TabPage_工作物の概要.Text = "工作物の概要"
        '
        'CopyOutlineButton
        '
        Me.CopyOutlineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CopyOutlineButton.Location = New System.Drawing.Point(634, 15)
        Me.CopyOutlineButton.Name = "CopyOutlineButton"
        Me.CopyOutlineButton.Size = New System.Drawing.Size(75, 23)
        Me.CopyOutlineButton.TabIndex = 7
        Me.CopyOutlineButton.Text = "コピー"
        Me.CopyOutlineButton.UseVisualStyleBackColor = True
        '
        '入力フォーム_他の工作物の概要2
        '
        Me.入力フォーム_他の工作物の概要2.ClearVisible = False
        Me.入力フォーム_他の工作物の概要2.CurrentIndex = 0
        Me.入力フォーム_他の工作物の概要2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の工作物の概要2.EndNumber = 99
        Me.入力フォーム_他の工作物の概要2.FormName = Nothing
        Me.入力フォーム_他の工作物の概要2.IndexCount = 10
        Me.入力フォーム_他の工作物の概要2.IndexSize = 10
        Me.入力フォーム_他の工作物の概要2.InputInfo = False
        Me.入力フォーム_他の工作物の概要2.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の工作物の概要2.Name = "入力フォーム_他の工作物の概要2"
        Me.入力フォーム_他の工作物の概要2.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の工作物の概要2.StartNumber = 2
        Me.入力フォーム_他の工作物の概要2.TabIndex = 0
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 2813)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 108
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(660, 46)
        Me.TextBox_備考.TabIndex = 10
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(13, 2889)
        Me.Label_変更概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_変更概要.Name = "Label_変更概要"
        Me.Label_変更概要.Size = New System.Drawing.Size(717, 25)
        Me.Label_変更概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_変更概要.TabIndex = 75
        Me.Label_変更概要.Text = "　計画変更の概要"
        Me.Label_変更概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_変更概要.Visible = False
        '
        'TextBox_変更概要
        '
        Me.TextBox_変更概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更概要.Location = New System.Drawing.Point(16, 2924)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_変更概要.MaxLength = 300
        Me.TextBox_変更概要.Multiline = True
        Me.TextBox_変更概要.MultiTextWidthB = 108
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(660, 46)
        Me.TextBox_変更概要.TabIndex = 11
        Me.TextBox_変更概要.Visible = False
        '
        'TextBox_敷地の位置_地名地番_市区郡
        '
        Me.TextBox_敷地の位置_地名地番_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_地名地番_市区郡.Location = New System.Drawing.Point(383, 47)
        Me.TextBox_敷地の位置_地名地番_市区郡.MaxLength = 16
        Me.TextBox_敷地の位置_地名地番_市区郡.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_地名地番_市区郡.Name = "TextBox_敷地の位置_地名地番_市区郡"
        Me.TextBox_敷地の位置_地名地番_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_敷地の位置_地名地番_市区郡.TabIndex = 3
        Me.TextBox_敷地の位置_地名地番_市区郡.Tag = ""
        '
        'TabPage_他の工事施工者
        '
        Me.TabPage_他の工事施工者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の工事施工者.Controls.Add(Me.入力フォーム_他の工事施工者)
        Me.TabPage_他の工事施工者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の工事施工者.Name = "TabPage_他の工事施工者"
        Me.TabPage_他の工事施工者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の工事施工者.TabIndex = 3
        Me.TabPage_他の工事施工者.Text = "他の工事施工者"
        '
        'ComboBox_敷地の位置_地名地番_都道府県
        '
        Me.ComboBox_敷地の位置_地名地番_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地の位置_地名地番_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地の位置_地名地番_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地の位置_地名地番_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地の位置_地名地番_都道府県.FormattingEnabled = True
        Me.ComboBox_敷地の位置_地名地番_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地の位置_地名地番_都道府県.Location = New System.Drawing.Point(205, 47)
        Me.ComboBox_敷地の位置_地名地番_都道府県.Name = "ComboBox_敷地の位置_地名地番_都道府県"
        Me.ComboBox_敷地の位置_地名地番_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_敷地の位置_地名地番_都道府県.TabIndex = 2
        Me.ComboBox_敷地の位置_地名地番_都道府県.Tag = ""
        '
        'Label_敷地の位置_地名地番_市区郡
        '
        Me.Label_敷地の位置_地名地番_市区郡.AutoSize = True
        Me.Label_敷地の位置_地名地番_市区郡.Location = New System.Drawing.Point(333, 50)
        Me.Label_敷地の位置_地名地番_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_市区郡.Name = "Label_敷地の位置_地名地番_市区郡"
        Me.Label_敷地の位置_地名地番_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_地名地番_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_市区郡.TabIndex = 0
        Me.Label_敷地の位置_地名地番_市区郡.Tag = ""
        Me.Label_敷地の位置_地名地番_市区郡.Text = "市区郡"
        Me.Label_敷地の位置_地名地番_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_敷地の位置_地名地番_住所検索
        '
        Me.Button_敷地の位置_地名地番_住所検索.Location = New System.Drawing.Point(311, 21)
        Me.Button_敷地の位置_地名地番_住所検索.Name = "Button_敷地の位置_地名地番_住所検索"
        Me.Button_敷地の位置_地名地番_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_敷地の位置_地名地番_住所検索.TabIndex = 1
        Me.Button_敷地の位置_地名地番_住所検索.Text = "住所検索"
        Me.Button_敷地の位置_地名地番_住所検索.UseVisualStyleBackColor = True
        '
        '入力フォーム_築造主
        '
        Me.入力フォーム_築造主.AutoSize = True
        Me.入力フォーム_築造主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_築造主.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_築造主.InputInfo = False
        Me.入力フォーム_築造主.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_築造主.Name = "入力フォーム_築造主"
        Me.入力フォーム_築造主.Size = New System.Drawing.Size(717, 440)
        Me.入力フォーム_築造主.TabIndex = 0
        Me.入力フォーム_築造主.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_築造主.番号 = CType(Nothing, Integer?)
        Me.入力フォーム_築造主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.築造主
        '
        '入力フォーム_設計者
        '
        Me.入力フォーム_設計者.AutoSize = True
        Me.入力フォーム_設計者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_設計者.InputInfo = False
        Me.入力フォーム_設計者.Location = New System.Drawing.Point(13, 851)
        Me.入力フォーム_設計者.Name = "入力フォーム_設計者"
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_設計者.TabIndex = 2
        Me.入力フォーム_設計者.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_設計者.番号 = CType(Nothing, Integer?)
        Me.入力フォーム_設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
        '
        'TextBox_敷地の位置_住居表示_番地
        '
        Me.TextBox_敷地の位置_住居表示_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_番地.Location = New System.Drawing.Point(205, 97)
        Me.TextBox_敷地の位置_住居表示_番地.MaxLength = 100
        Me.TextBox_敷地の位置_住居表示_番地.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_番地.Name = "TextBox_敷地の位置_住居表示_番地"
        Me.TextBox_敷地の位置_住居表示_番地.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_住居表示_番地.TabIndex = 5
        Me.TextBox_敷地の位置_住居表示_番地.Tag = ""
        '
        'TextBox_敷地の位置_住居表示_区町村
        '
        Me.TextBox_敷地の位置_住居表示_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_区町村.Location = New System.Drawing.Point(205, 72)
        Me.TextBox_敷地の位置_住居表示_区町村.MaxLength = 40
        Me.TextBox_敷地の位置_住居表示_区町村.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_区町村.Name = "TextBox_敷地の位置_住居表示_区町村"
        Me.TextBox_敷地の位置_住居表示_区町村.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_住居表示_区町村.TabIndex = 4
        Me.TextBox_敷地の位置_住居表示_区町村.Tag = ""
        '
        'TextBox_敷地の位置_住居表示_市区郡
        '
        Me.TextBox_敷地の位置_住居表示_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_住居表示_市区郡.Location = New System.Drawing.Point(383, 47)
        Me.TextBox_敷地の位置_住居表示_市区郡.MaxLength = 16
        Me.TextBox_敷地の位置_住居表示_市区郡.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_住居表示_市区郡.Name = "TextBox_敷地の位置_住居表示_市区郡"
        Me.TextBox_敷地の位置_住居表示_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_敷地の位置_住居表示_市区郡.TabIndex = 3
        Me.TextBox_敷地の位置_住居表示_市区郡.Tag = ""
        '
        'ComboBox_敷地の位置_住居表示_都道府県
        '
        Me.ComboBox_敷地の位置_住居表示_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地の位置_住居表示_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地の位置_住居表示_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地の位置_住居表示_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地の位置_住居表示_都道府県.FormattingEnabled = True
        Me.ComboBox_敷地の位置_住居表示_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地の位置_住居表示_都道府県.Location = New System.Drawing.Point(205, 47)
        Me.ComboBox_敷地の位置_住居表示_都道府県.Name = "ComboBox_敷地の位置_住居表示_都道府県"
        Me.ComboBox_敷地の位置_住居表示_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_敷地の位置_住居表示_都道府県.TabIndex = 2
        Me.ComboBox_敷地の位置_住居表示_都道府県.Tag = ""
        '
        'Label_敷地の位置_住居表示_市区郡
        '
        Me.Label_敷地の位置_住居表示_市区郡.AutoSize = True
        Me.Label_敷地の位置_住居表示_市区郡.Location = New System.Drawing.Point(333, 50)
        Me.Label_敷地の位置_住居表示_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示_市区郡.Name = "Label_敷地の位置_住居表示_市区郡"
        Me.Label_敷地の位置_住居表示_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_住居表示_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示_市区郡.TabIndex = 0
        Me.Label_敷地の位置_住居表示_市区郡.Tag = ""
        Me.Label_敷地の位置_住居表示_市区郡.Text = "市区郡"
        Me.Label_敷地の位置_住居表示_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_代理者
        '
        Me.入力フォーム_代理者.AutoSize = True
        Me.入力フォーム_代理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_代理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_代理者.InputInfo = False
        Me.入力フォーム_代理者.Location = New System.Drawing.Point(13, 459)
        Me.入力フォーム_代理者.Name = "入力フォーム_代理者"
        Me.入力フォーム_代理者.Size = New System.Drawing.Size(717, 386)
        Me.入力フォーム_代理者.TabIndex = 1
        Me.入力フォーム_代理者.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_代理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_代理者.番号 = CType(Nothing, Integer?)
        Me.入力フォーム_代理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.代理者
        '
        'FlowLayoutPanel_築造主等の概要
        '
        Me.FlowLayoutPanel_築造主等の概要.AutoScroll = True
        Me.FlowLayoutPanel_築造主等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_築造主)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_設計者)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_工事施工者)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.Label_敷地の位置)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.TableLayoutPanel_設置する建築物または工作物)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_工作物の概要2)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.TableLayoutPanel_工事着手_完了予定年月日)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_特定工程終了予定年月日)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.入力フォーム_許可等)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.TableLayoutPanel_工作物の名称又は工事名)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.Label_変更概要)
        Me.FlowLayoutPanel_築造主等の概要.Controls.Add(Me.TextBox_変更概要)
        Me.FlowLayoutPanel_築造主等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_築造主等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_築造主等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_築造主等の概要.Name = "FlowLayoutPanel_築造主等の概要"
        Me.FlowLayoutPanel_築造主等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_築造主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_築造主等の概要.TabIndex = 0
        Me.FlowLayoutPanel_築造主等の概要.WrapContents = False
        '
        '入力フォーム_工事施工者
        '
        Me.入力フォーム_工事施工者.AutoSize = True
        Me.入力フォーム_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工事施工者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工事施工者.InputInfo = False
        Me.入力フォーム_工事施工者.Location = New System.Drawing.Point(13, 1301)
        Me.入力フォーム_工事施工者.Name = "入力フォーム_工事施工者"
        Me.入力フォーム_工事施工者.Size = New System.Drawing.Size(717, 392)
        Me.入力フォーム_工事施工者.TabIndex = 3
        Me.入力フォーム_工事施工者.区分 = GlobalConst.区分.工作物２
        Me.入力フォーム_工事施工者.画面種別 = CALMETRO.入力フォーム_工事施工者.Enum_画面種別.申請書作成画面_昇降機_工作物
        Me.入力フォーム_工事施工者.番号 = CType(Nothing, Integer?)
        '
        'Label_敷地の位置
        '
        Me.Label_敷地の位置.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_敷地の位置.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_敷地の位置.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_敷地の位置.ForeColor = System.Drawing.Color.White
        Me.Label_敷地の位置.Location = New System.Drawing.Point(13, 1696)
        Me.Label_敷地の位置.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_敷地の位置.Name = "Label_敷地の位置"
        Me.Label_敷地の位置.Size = New System.Drawing.Size(717, 25)
        Me.Label_敷地の位置.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_敷地の位置.TabIndex = 57
        Me.Label_敷地の位置.Text = "　5．敷地の位置"
        Me.Label_敷地の位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設置する建築物または工作物
        '
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSize = True
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_設置する建築物または工作物.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnCount = 3
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 405.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_敷地の位置_地名地番_郵便番号, 0, 0)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_敷地の位置_住居表示_郵便番号, 0, 4)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_敷地の位置_用途地域, 0, 8)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_敷地の位置_その他の区域又は地区, 0, 9)
        Me.TableLayoutPanel_設置する建築物または工作物.Location = New System.Drawing.Point(16, 1731)
        Me.TableLayoutPanel_設置する建築物または工作物.Margin = New System.Windows.Forms.Padding(6, 0, 3, 23)
        Me.TableLayoutPanel_設置する建築物または工作物.Name = "TableLayoutPanel_設置する建築物または工作物"
        Me.TableLayoutPanel_設置する建築物または工作物.RowCount = 10
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.Size = New System.Drawing.Size(609, 299)
        Me.TableLayoutPanel_設置する建築物または工作物.TabIndex = 4
        '
        'Panel_敷地の位置_地名地番_郵便番号
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_敷地の位置_地名地番_郵便番号, 3)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.TextBox_敷地の位置_地名地番_市区郡)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.TextBox_敷地の位置_地名地番_郵便番号)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.ComboBox_敷地の位置_地名地番_都道府県)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Button_敷地の位置_地名地番_住所検索)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.TextBox_敷地の位置_地名地番_番地)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.TextBox_敷地の位置_地名地番_区町村)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番_番地)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番_区町村)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番_市区郡)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番_郵便番号)
        Me.Panel_敷地の位置_地名地番_郵便番号.Controls.Add(Me.Label_敷地の位置_地名地番_都道府県)
        Me.Panel_敷地の位置_地名地番_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_地名地番_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_敷地の位置_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_地名地番_郵便番号.Name = "Panel_敷地の位置_地名地番_郵便番号"
        Me.TableLayoutPanel_設置する建築物または工作物.SetRowSpan(Me.Panel_敷地の位置_地名地番_郵便番号, 4)
        Me.Panel_敷地の位置_地名地番_郵便番号.Size = New System.Drawing.Size(607, 123)
        Me.Panel_敷地の位置_地名地番_郵便番号.TabIndex = 0
        Me.Panel_敷地の位置_地名地番_郵便番号.Tag = ""
        '
        'TextBox_敷地の位置_地名地番_郵便番号
        '
        Me.TextBox_敷地の位置_地名地番_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_地名地番_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_地名地番_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地の位置_地名地番_郵便番号.Location = New System.Drawing.Point(205, 23)
        Me.TextBox_敷地の位置_地名地番_郵便番号.Mask = "000-0000"
        Me.TextBox_敷地の位置_地名地番_郵便番号.Name = "TextBox_敷地の位置_地名地番_郵便番号"
        Me.TextBox_敷地の位置_地名地番_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_敷地の位置_地名地番_郵便番号.TabIndex = 0
        Me.TextBox_敷地の位置_地名地番_郵便番号.Tag = ""
        '
        'Label_敷地の位置_地名地番_番地
        '
        Me.Label_敷地の位置_地名地番_番地.AutoSize = True
        Me.Label_敷地の位置_地名地番_番地.Location = New System.Drawing.Point(44, 100)
        Me.Label_敷地の位置_地名地番_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_番地.Name = "Label_敷地の位置_地名地番_番地"
        Me.Label_敷地の位置_地名地番_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_敷地の位置_地名地番_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_番地.TabIndex = 0
        Me.Label_敷地の位置_地名地番_番地.Tag = ""
        Me.Label_敷地の位置_地名地番_番地.Text = "番地"
        Me.Label_敷地の位置_地名地番_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_区町村
        '
        Me.Label_敷地の位置_地名地番_区町村.AutoSize = True
        Me.Label_敷地の位置_地名地番_区町村.Location = New System.Drawing.Point(44, 75)
        Me.Label_敷地の位置_地名地番_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_区町村.Name = "Label_敷地の位置_地名地番_区町村"
        Me.Label_敷地の位置_地名地番_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_敷地の位置_地名地番_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_区町村.TabIndex = 0
        Me.Label_敷地の位置_地名地番_区町村.Tag = ""
        Me.Label_敷地の位置_地名地番_区町村.Text = "区町村"
        Me.Label_敷地の位置_地名地番_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番
        '
        Me.Label_敷地の位置_地名地番.AutoSize = True
        Me.Label_敷地の位置_地名地番.Location = New System.Drawing.Point(2, 7)
        Me.Label_敷地の位置_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番.Name = "Label_敷地の位置_地名地番"
        Me.Label_敷地の位置_地名地番.Size = New System.Drawing.Size(68, 12)
        Me.Label_敷地の位置_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番.TabIndex = 0
        Me.Label_敷地の位置_地名地番.Tag = ""
        Me.Label_敷地の位置_地名地番.Text = "ｲ．地名地番"
        Me.Label_敷地の位置_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_郵便番号
        '
        Me.Label_敷地の位置_地名地番_郵便番号.AutoSize = True
        Me.Label_敷地の位置_地名地番_郵便番号.Location = New System.Drawing.Point(44, 26)
        Me.Label_敷地の位置_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_郵便番号.Name = "Label_敷地の位置_地名地番_郵便番号"
        Me.Label_敷地の位置_地名地番_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_地名地番_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_郵便番号.TabIndex = 0
        Me.Label_敷地の位置_地名地番_郵便番号.Tag = ""
        Me.Label_敷地の位置_地名地番_郵便番号.Text = "郵便番号"
        Me.Label_敷地の位置_地名地番_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置_地名地番_都道府県
        '
        Me.Label_敷地の位置_地名地番_都道府県.AutoSize = True
        Me.Label_敷地の位置_地名地番_都道府県.Location = New System.Drawing.Point(44, 50)
        Me.Label_敷地の位置_地名地番_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_地名地番_都道府県.Name = "Label_敷地の位置_地名地番_都道府県"
        Me.Label_敷地の位置_地名地番_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_敷地の位置_地名地番_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_地名地番_都道府県.TabIndex = 0
        Me.Label_敷地の位置_地名地番_都道府県.Tag = ""
        Me.Label_敷地の位置_地名地番_都道府県.Text = "都道府県"
        Me.Label_敷地の位置_地名地番_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地の位置_住居表示_郵便番号
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_敷地の位置_住居表示_郵便番号, 3)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.TextBox_敷地の位置_住居表示_市区郡)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.TextBox_敷地の位置_住居表示_番地)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.TextBox_敷地の位置_住居表示_郵便番号)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.TextBox_敷地の位置_住居表示_区町村)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.ComboBox_敷地の位置_住居表示_都道府県)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Button_敷地の位置_住居表示_住所検索)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示_番地)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示_区町村)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示_市区郡)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示_郵便番号)
        Me.Panel_敷地の位置_住居表示_郵便番号.Controls.Add(Me.Label_敷地の位置_住居表示_都道府県)
        Me.Panel_敷地の位置_住居表示_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_住居表示_郵便番号.Location = New System.Drawing.Point(1, 125)
        Me.Panel_敷地の位置_住居表示_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_住居表示_郵便番号.Name = "Panel_敷地の位置_住居表示_郵便番号"
        Me.TableLayoutPanel_設置する建築物または工作物.SetRowSpan(Me.Panel_敷地の位置_住居表示_郵便番号, 4)
        Me.Panel_敷地の位置_住居表示_郵便番号.Size = New System.Drawing.Size(607, 123)
        Me.Panel_敷地の位置_住居表示_郵便番号.TabIndex = 1
        Me.Panel_敷地の位置_住居表示_郵便番号.Tag = ""
        '
        'TextBox_敷地の位置_住居表示_郵便番号
        '
        Me.TextBox_敷地の位置_住居表示_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_住居表示_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_住居表示_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地の位置_住居表示_郵便番号.Location = New System.Drawing.Point(205, 23)
        Me.TextBox_敷地の位置_住居表示_郵便番号.Mask = "000-0000"
        Me.TextBox_敷地の位置_住居表示_郵便番号.Name = "TextBox_敷地の位置_住居表示_郵便番号"
        Me.TextBox_敷地の位置_住居表示_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_敷地の位置_住居表示_郵便番号.TabIndex = 0
        Me.TextBox_敷地の位置_住居表示_郵便番号.Tag = ""
        '
        'Button_敷地の位置_住居表示_住所検索
        '
        Me.Button_敷地の位置_住居表示_住所検索.Location = New System.Drawing.Point(311, 21)
        Me.Button_敷地の位置_住居表示_住所検索.Name = "Button_敷地の位置_住居表示_住所検索"
        Me.Button_敷地の位置_住居表示_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_敷地の位置_住居表示_住所検索.TabIndex = 1
        Me.Button_敷地の位置_住居表示_住所検索.Tag = ""
        Me.Button_敷地の位置_住居表示_住所検索.Text = "住所検索"
        Me.Button_敷地の位置_住居表示_住所検索.UseVisualStyleBackColor = True
        '
        'Label_敷地の位置_住居表示
        '
        Me.Label_敷地の位置_住居表示.AutoSize = True
        Me.Label_敷地の位置_住居表示.Location = New System.Drawing.Point(2, 7)
        Me.Label_敷地の位置_住居表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_住居表示.Name = "Label_敷地の位置_住居表示"
        Me.Label_敷地の位置_住居表示.Size = New System.Drawing.Size(68, 12)
        Me.Label_敷地の位置_住居表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_住居表示.TabIndex = 11
        Me.Label_敷地の位置_住居表示.Tag = ""
        Me.Label_敷地の位置_住居表示.Text = "ﾛ．住居表示"
        Me.Label_敷地の位置_住居表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地の位置_用途地域
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_敷地の位置_用途地域, 3)
        Me.Panel_敷地の位置_用途地域.Controls.Add(Me.Label_敷地の位置_用途地域)
        Me.Panel_敷地の位置_用途地域.Controls.Add(Me.TextBox_敷地の位置_用途地域)
        Me.Panel_敷地の位置_用途地域.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_用途地域.Location = New System.Drawing.Point(1, 249)
        Me.Panel_敷地の位置_用途地域.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_用途地域.Name = "Panel_敷地の位置_用途地域"
        Me.Panel_敷地の位置_用途地域.Size = New System.Drawing.Size(607, 24)
        Me.Panel_敷地の位置_用途地域.TabIndex = 2
        '
        'Label_敷地の位置_用途地域
        '
        Me.Label_敷地の位置_用途地域.AutoSize = True
        Me.Label_敷地の位置_用途地域.Location = New System.Drawing.Point(2, 6)
        Me.Label_敷地の位置_用途地域.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_用途地域.Name = "Label_敷地の位置_用途地域"
        Me.Label_敷地の位置_用途地域.Size = New System.Drawing.Size(69, 12)
        Me.Label_敷地の位置_用途地域.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_用途地域.TabIndex = 12
        Me.Label_敷地の位置_用途地域.Tag = ""
        Me.Label_敷地の位置_用途地域.Text = "ﾊ．用途地域"
        Me.Label_敷地の位置_用途地域.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の位置_用途地域
        '
        Me.TextBox_敷地の位置_用途地域.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_用途地域.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_用途地域.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_用途地域.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_敷地の位置_用途地域.MaxLength = 100
        Me.TextBox_敷地の位置_用途地域.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_用途地域.Name = "TextBox_敷地の位置_用途地域"
        Me.TextBox_敷地の位置_用途地域.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_用途地域.TabIndex = 0
        Me.TextBox_敷地の位置_用途地域.Tag = ""
        '
        'Panel_敷地の位置_その他の区域又は地区
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_敷地の位置_その他の区域又は地区, 3)
        Me.Panel_敷地の位置_その他の区域又は地区.Controls.Add(Me.Label_敷地の位置_その他の区域又は地区)
        Me.Panel_敷地の位置_その他の区域又は地区.Controls.Add(Me.TextBox_敷地の位置_その他の区域又は地区)
        Me.Panel_敷地の位置_その他の区域又は地区.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の位置_その他の区域又は地区.Location = New System.Drawing.Point(1, 274)
        Me.Panel_敷地の位置_その他の区域又は地区.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の位置_その他の区域又は地区.Name = "Panel_敷地の位置_その他の区域又は地区"
        Me.Panel_敷地の位置_その他の区域又は地区.Size = New System.Drawing.Size(607, 24)
        Me.Panel_敷地の位置_その他の区域又は地区.TabIndex = 3
        '
        'Label_敷地の位置_その他の区域又は地区
        '
        Me.Label_敷地の位置_その他の区域又は地区.AutoSize = True
        Me.Label_敷地の位置_その他の区域又は地区.Location = New System.Drawing.Point(2, 6)
        Me.Label_敷地の位置_その他の区域又は地区.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の位置_その他の区域又は地区.Name = "Label_敷地の位置_その他の区域又は地区"
        Me.Label_敷地の位置_その他の区域又は地区.Size = New System.Drawing.Size(131, 12)
        Me.Label_敷地の位置_その他の区域又は地区.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の位置_その他の区域又は地区.TabIndex = 13
        Me.Label_敷地の位置_その他の区域又は地区.Tag = ""
        Me.Label_敷地の位置_その他の区域又は地区.Text = "ﾆ．その他の区域又は地区"
        Me.Label_敷地の位置_その他の区域又は地区.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の位置_その他の区域又は地区
        '
        Me.TextBox_敷地の位置_その他の区域又は地区.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の位置_その他の区域又は地区.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の位置_その他の区域又は地区.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の位置_その他の区域又は地区.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_敷地の位置_その他の区域又は地区.MaxLength = 100
        Me.TextBox_敷地の位置_その他の区域又は地区.MultiTextWidthB = 0
        Me.TextBox_敷地の位置_その他の区域又は地区.Name = "TextBox_敷地の位置_その他の区域又は地区"
        Me.TextBox_敷地の位置_その他の区域又は地区.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_敷地の位置_その他の区域又は地区.TabIndex = 0
        Me.TextBox_敷地の位置_その他の区域又は地区.Tag = ""
        '
        '入力フォーム_工作物の概要2
        '
        Me.入力フォーム_工作物の概要2.AutoSize = True
        Me.入力フォーム_工作物の概要2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工作物の概要2.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工作物の概要2.InputInfo = False
        Me.入力フォーム_工作物の概要2.Location = New System.Drawing.Point(13, 2056)
        Me.入力フォーム_工作物の概要2.Name = "入力フォーム_工作物の概要2"
        Me.入力フォーム_工作物の概要2.Size = New System.Drawing.Size(717, 288)
        Me.入力フォーム_工作物の概要2.TabIndex = 5
        Me.入力フォーム_工作物の概要2.番号 = New Integer?(1)
        '
        '入力フォーム_許可等
        '
        Me.入力フォーム_許可等.AutoSize = True
        Me.入力フォーム_許可等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_許可等.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_許可等.InputInfo = False
        Me.入力フォーム_許可等.Location = New System.Drawing.Point(13, 2587)
        Me.入力フォーム_許可等.Name = "入力フォーム_許可等"
        Me.入力フォーム_許可等.Size = New System.Drawing.Size(717, 151)
        Me.入力フォーム_許可等.TabIndex = 8
        Me.入力フォーム_許可等.出力数 = 2
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 2778)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(717, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 74
        Me.Label_備考.Text = "　11．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_築造主等の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の築造主)
        Me.TabControl.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl.Controls.Add(Me.TabPage_他の工事施工者)
        Me.TabControl.Controls.Add(Me.TabPage_工作物の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の特定工程)
        Me.TabControl.Controls.Add(Me.TabPage_他の許可等)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_築造主等の概要
        '
        Me.TabPage_築造主等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_築造主等の概要.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_築造主等の概要.Controls.Add(Me.FlowLayoutPanel_築造主等の概要)
        Me.TabPage_築造主等の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_築造主等の概要.Name = "TabPage_築造主等の概要"
        Me.TabPage_築造主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_築造主等の概要.TabIndex = 0
        Me.TabPage_築造主等の概要.Text = "築造主等の概要"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 1
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'TabPage_他の特定工程
        '
        Me.TabPage_他の特定工程.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の特定工程.Controls.Add(Me.入力フォーム_他の特定工程)
        Me.TabPage_他の特定工程.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の特定工程.Name = "TabPage_他の特定工程"
        Me.TabPage_他の特定工程.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の特定工程.TabIndex = 6
        Me.TabPage_他の特定工程.Tag = ""
        Me.TabPage_他の特定工程.Text = "他の特定工程"
        '
        '入力フォーム_他の特定工程
        '
        Me.入力フォーム_他の特定工程.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の特定工程.InputInfo = False
        Me.入力フォーム_他の特定工程.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の特定工程.Name = "入力フォーム_他の特定工程"
        Me.入力フォーム_他の特定工程.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の特定工程.TabIndex = 0
        Me.入力フォーム_他の特定工程.出力開始 = 3
        Me.入力フォーム_他の特定工程.出力限界 = 99
        Me.入力フォーム_他の特定工程.区分 = GlobalConst.区分.工作物２
        '
        'TabPage_他の許可等
        '
        Me.TabPage_他の許可等.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の許可等.Controls.Add(Me.入力フォーム_他の許可等)
        Me.TabPage_他の許可等.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の許可等.Name = "TabPage_他の許可等"
        Me.TabPage_他の許可等.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の許可等.TabIndex = 7
        Me.TabPage_他の許可等.Text = "他の許可等"
        '
        '入力フォーム_他の許可等
        '
        Me.入力フォーム_他の許可等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の許可等.InputInfo = False
        Me.入力フォーム_他の許可等.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の許可等.Name = "入力フォーム_他の許可等"
        Me.入力フォーム_他の許可等.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の許可等.TabIndex = 1
        Me.入力フォーム_他の許可等.出力開始 = 3
        Me.入力フォーム_他の許可等.出力限界 = 99
        Me.入力フォーム_他の許可等.改行入力 = False
        '
        '申請書作成画面_確認申請書_工作物2_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_工作物2_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TableLayoutPanel_工事着手_完了予定年月日.ResumeLayout(False)
        Me.TableLayoutPanel_工作物の名称又は工事名.ResumeLayout(False)
        Me.TableLayoutPanel_工作物の名称又は工事名.PerformLayout()
        Me.TabPage_他の築造主.ResumeLayout(False)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_工作物の概要.ResumeLayout(False)
        Me.TabPage_他の工事施工者.ResumeLayout(False)
        Me.FlowLayoutPanel_築造主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_築造主等の概要.PerformLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.ResumeLayout(False)
        Me.Panel_敷地の位置_地名地番_郵便番号.ResumeLayout(False)
        Me.Panel_敷地の位置_地名地番_郵便番号.PerformLayout()
        Me.Panel_敷地の位置_住居表示_郵便番号.ResumeLayout(False)
        Me.Panel_敷地の位置_住居表示_郵便番号.PerformLayout()
        Me.Panel_敷地の位置_用途地域.ResumeLayout(False)
        Me.Panel_敷地の位置_用途地域.PerformLayout()
        Me.Panel_敷地の位置_その他の区域又は地区.ResumeLayout(False)
        Me.Panel_敷地の位置_その他の区域又は地区.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_築造主等の概要.ResumeLayout(False)
        Me.TabPage_他の特定工程.ResumeLayout(False)
        Me.TabPage_他の許可等.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 入力フォーム_特定工程終了予定年月日 As CALMETRO.入力フォーム_特定工程終了予定年月日
    Friend WithEvents TextBox_敷地の位置_地名地番_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents JapaneseCalendarControl_工事完了予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents TextBox_敷地の位置_地名地番_番地 As CALMETRO.NormalTextBox
    Friend WithEvents Label_敷地の位置_住居表示_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_工事着手予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_敷地の位置_住居表示_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_住居表示_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事着手予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_工事着手_完了予定年月日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_工事完了予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_住居表示_番地 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_工作物の名称又は工事名 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_工作物の名称又は工事名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_工作物の名称又は工事名 As CALMETRO.NormalLabel
    Friend WithEvents TabPage_他の築造主 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の築造主 As CALMETRO.入力フォーム_他の建築主_設置者_築造主
    Friend WithEvents 入力フォーム_その他の設計者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents 入力フォーム_他の工事施工者 As CALMETRO.入力フォーム_他の工事施工者
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_工作物の概要 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_変更概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_変更概要 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_敷地の位置_地名地番_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents TabPage_他の工事施工者 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_敷地の位置_地名地番_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_敷地の位置_地名地番_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents Button_敷地の位置_地名地番_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents 入力フォーム_築造主 As CALMETRO.入力フォーム_建築主_設置者_築造主
    Friend WithEvents 入力フォーム_設計者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents TextBox_敷地の位置_住居表示_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_敷地の位置_住居表示_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_敷地の位置_住居表示_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_敷地の位置_住居表示_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_敷地の位置_住居表示_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents 入力フォーム_代理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents FlowLayoutPanel_築造主等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_工事施工者 As CALMETRO.入力フォーム_工事施工者
    Friend WithEvents Label_敷地の位置 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_設置する建築物または工作物 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_敷地の位置_住居表示_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_敷地の位置_住居表示_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_敷地の位置_住居表示_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Label_敷地の位置_住居表示 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_地名地番_番地 As CALMETRO.NormalLabel
    Friend WithEvents Panel_敷地の位置_地名地番_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_敷地の位置_地名地番_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_築造主等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_工作物の概要2 As CALMETRO.入力フォーム_工作物の概要2
    Friend WithEvents 入力フォーム_許可等 As CALMETRO.入力フォーム_許可_認定等
    Friend WithEvents TextBox_敷地の位置_用途地域 As CALMETRO.NormalTextBox
    Friend WithEvents Label_敷地の位置_その他の区域又は地区 As CALMETRO.NormalLabel
    Friend WithEvents Label_敷地の位置_用途地域 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_敷地の位置_その他の区域又は地区 As CALMETRO.NormalTextBox
    Friend WithEvents TabPage_他の特定工程 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の特定工程 As CALMETRO.入力フォーム_他の特定工程
    Friend WithEvents 入力フォーム_他の工作物の概要2 As CALMETRO.入力フォーム_他の工作物の概要2
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents TabPage_他の許可等 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の許可等 As CALMETRO.入力フォーム_他の許可_認定等
    Friend WithEvents CopyOutlineButton As CALMETRO.NormalButton
    Friend WithEvents Panel_敷地の位置_用途地域 As System.Windows.Forms.Panel
    Friend WithEvents Panel_敷地の位置_その他の区域又は地区 As System.Windows.Forms.Panel

End Class
