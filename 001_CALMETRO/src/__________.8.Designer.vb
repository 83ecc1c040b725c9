<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_委任状
    Inherits CALMETRO.MasterControl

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_委任状 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_申請書の建築主等の内容をコピー = New CALMETRO.NormalButton()
        Me.Panel_敷地の地名地番 = New System.Windows.Forms.Panel()
        Me.Label_敷地の地名地番_説明 = New System.Windows.Forms.Label()
        Me.Label_敷地の地名地番 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地の地名地番 = New CALMETRO.NormalTextBox()
        Me.Panel_建築物等の名称 = New System.Windows.Forms.Panel()
        Me.Label_建築物等の名称_説明 = New System.Windows.Forms.Label()
        Me.Label_建築物等の名称 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物等の名称 = New CALMETRO.NormalTextBox()
        Me.Panel_委任者 = New System.Windows.Forms.Panel()
        Me.Label_委任者_住所_説明 = New System.Windows.Forms.Label()
        Me.Label_委任者 = New CALMETRO.NormalLabel()
        Me.Label_委任者_氏名 = New CALMETRO.NormalLabel()
        Me.Label_委任者_住所 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_委任者_日付 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_委任者_日付 = New CALMETRO.NormalLabel()
        Me.TextBox_委任者_住所 = New CALMETRO.NormalTextBox()
        Me.TextBox_委任者_氏名 = New CALMETRO.NormalTextBox()
        Me.Panel_委任先 = New System.Windows.Forms.Panel()
        Me.Label_委任先_住所_説明 = New System.Windows.Forms.Label()
        Me.Label_委任先 = New CALMETRO.NormalLabel()
        Me.Label_委任先_氏名 = New CALMETRO.NormalLabel()
        Me.Label_委任先_住所 = New CALMETRO.NormalLabel()
        Me.Label_委任先_会社名 = New CALMETRO.NormalLabel()
        Me.TextBox_委任先_氏名 = New CALMETRO.NormalTextBox()
        Me.TextBox_委任先_住所 = New CALMETRO.NormalTextBox()
        Me.TextBox_委任先_会社名 = New CALMETRO.NormalTextBox()
        Me.Button_申請書の建築物等の名称の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_申請書の地名地番の内容をコピー = New CALMETRO.NormalButton()
        Me.Panel_委任する業務 = New System.Windows.Forms.Panel()
        Me.CheckBox_委任する業務_軽微な変更説明書 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任する業務_工事監理者届 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任する業務_工事施工者届 = New CALMETRO.NormalCheckBox()
        Me.Label_各種届出等 = New CALMETRO.NormalLabel()
        Me.CheckBox_委任する業務_計画変更確認申請 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任する業務_仮使用認定申請 = New CALMETRO.NormalCheckBox()
        Me.Label_委任する業務 = New CALMETRO.NormalLabel()
        Me.CheckBox_委任する業務_完了検査申請 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任する業務_中間検査申請 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任する業務_確認申請 = New CALMETRO.NormalCheckBox()
        Me.Button_申請書の代理者の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_クリア = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_委任状 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_TopButton = New System.Windows.Forms.Panel()
        Me.Button_注意事項 = New CALMETRO.NormalButton()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.Button_その他の委任者を入力 = New CALMETRO.NormalButton()
        Me.InputPanel.SuspendLayout()
        Me.TableLayoutPanel_委任状.SuspendLayout()
        Me.Panel_敷地の地名地番.SuspendLayout()
        Me.Panel_建築物等の名称.SuspendLayout()
        Me.Panel_委任者.SuspendLayout()
        Me.Panel_委任先.SuspendLayout()
        Me.Panel_委任する業務.SuspendLayout()
        Me.FlowLayoutPanel_委任状.SuspendLayout()
        Me.Panel_TopButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_委任状)
        Me.InputPanel.Location = New System.Drawing.Point(3, 55)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(793, 633)
        Me.InputPanel.TabIndex = 0
        '
        'TableLayoutPanel_委任状
        '
        Me.TableLayoutPanel_委任状.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_委任状.ColumnCount = 2
        Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 610.0!))
        Me.TableLayoutPanel_委任状.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Button_申請書の建築主等の内容をコピー, 1, 4)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_敷地の地名地番, 0, 2)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_建築物等の名称, 0, 1)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任者, 0, 4)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任先, 0, 3)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Button_申請書の建築物等の名称の内容をコピー, 1, 1)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Button_申請書の地名地番の内容をコピー, 1, 2)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Panel_委任する業務, 0, 0)
        Me.TableLayoutPanel_委任状.Controls.Add(Me.Button_申請書の代理者の内容をコピー, 1, 3)
        Me.TableLayoutPanel_委任状.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_委任状.Name = "TableLayoutPanel_委任状"
        Me.TableLayoutPanel_委任状.RowCount = 5
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel_委任状.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel_委任状.Size = New System.Drawing.Size(790, 630)
        Me.TableLayoutPanel_委任状.TabIndex = 1
        '
        'Button_申請書の建築主等の内容をコピー
        '
        Me.Button_申請書の建築主等の内容をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_申請書の建築主等の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_申請書の建築主等の内容をコピー.Location = New System.Drawing.Point(627, 524)
        Me.Button_申請書の建築主等の内容をコピー.Name = "Button_申請書の建築主等の内容をコピー"
        Me.Button_申請書の建築主等の内容をコピー.Size = New System.Drawing.Size(150, 60)
        Me.Button_申請書の建築主等の内容をコピー.TabIndex = 8
        Me.Button_申請書の建築主等の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「建築主等」の内容をコピー"
        Me.Button_申請書の建築主等の内容をコピー.UseVisualStyleBackColor = True
        '
        'Panel_敷地の地名地番
        '
        Me.Panel_敷地の地名地番.Controls.Add(Me.Label_敷地の地名地番_説明)
        Me.Panel_敷地の地名地番.Controls.Add(Me.Label_敷地の地名地番)
        Me.Panel_敷地の地名地番.Controls.Add(Me.TextBox_敷地の地名地番)
        Me.Panel_敷地の地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_敷地の地名地番.Location = New System.Drawing.Point(1, 203)
        Me.Panel_敷地の地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地の地名地番.Name = "Panel_敷地の地名地番"
        Me.Panel_敷地の地名地番.Size = New System.Drawing.Size(610, 105)
        Me.Panel_敷地の地名地番.TabIndex = 3
        '
        'Label_敷地の地名地番_説明
        '
        Me.Label_敷地の地名地番_説明.AutoSize = True
        Me.Label_敷地の地名地番_説明.Location = New System.Drawing.Point(185, 80)
        Me.Label_敷地の地名地番_説明.Name = "Label_敷地の地名地番_説明"
        Me.Label_敷地の地名地番_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_敷地の地名地番_説明.TabIndex = 0
        Me.Label_敷地の地名地番_説明.Text = "※ 最大5行、全角128文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_敷地の地名地番
        '
        Me.Label_敷地の地名地番.AutoSize = True
        Me.Label_敷地の地名地番.Location = New System.Drawing.Point(16, 31)
        Me.Label_敷地の地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地の地名地番.Name = "Label_敷地の地名地番"
        Me.Label_敷地の地名地番.Size = New System.Drawing.Size(87, 12)
        Me.Label_敷地の地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地の地名地番.TabIndex = 0
        Me.Label_敷地の地名地番.Text = "敷地の地名地番"
        Me.Label_敷地の地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地の地名地番
        '
        Me.TextBox_敷地の地名地番.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地の地名地番.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地の地名地番.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地の地名地番.Location = New System.Drawing.Point(185, 10)
        Me.TextBox_敷地の地名地番.MaxLength = 0
        Me.TextBox_敷地の地名地番.Multiline = True
        Me.TextBox_敷地の地名地番.MultiTextWidthB = 68
        Me.TextBox_敷地の地名地番.Name = "TextBox_敷地の地名地番"
        Me.TextBox_敷地の地名地番.Size = New System.Drawing.Size(420, 67)
        Me.TextBox_敷地の地名地番.TabIndex = 0
        '
        'Panel_建築物等の名称
        '
        Me.Panel_建築物等の名称.Controls.Add(Me.Label_建築物等の名称_説明)
        Me.Panel_建築物等の名称.Controls.Add(Me.Label_建築物等の名称)
        Me.Panel_建築物等の名称.Controls.Add(Me.TextBox_建築物等の名称)
        Me.Panel_建築物等の名称.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物等の名称.Location = New System.Drawing.Point(1, 122)
        Me.Panel_建築物等の名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物等の名称.Name = "Panel_建築物等の名称"
        Me.Panel_建築物等の名称.Size = New System.Drawing.Size(610, 80)
        Me.Panel_建築物等の名称.TabIndex = 1
        '
        'Label_建築物等の名称_説明
        '
        Me.Label_建築物等の名称_説明.AutoSize = True
        Me.Label_建築物等の名称_説明.Location = New System.Drawing.Point(185, 56)
        Me.Label_建築物等の名称_説明.Name = "Label_建築物等の名称_説明"
        Me.Label_建築物等の名称_説明.Size = New System.Drawing.Size(368, 12)
        Me.Label_建築物等の名称_説明.TabIndex = 0
        Me.Label_建築物等の名称_説明.Text = "※ 最大3行、全角50文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_建築物等の名称
        '
        Me.Label_建築物等の名称.AutoSize = True
        Me.Label_建築物等の名称.Location = New System.Drawing.Point(16, 25)
        Me.Label_建築物等の名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物等の名称.Name = "Label_建築物等の名称"
        Me.Label_建築物等の名称.Size = New System.Drawing.Size(87, 12)
        Me.Label_建築物等の名称.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物等の名称.TabIndex = 0
        Me.Label_建築物等の名称.Text = "建築物等の名称"
        Me.Label_建築物等の名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築物等の名称
        '
        Me.TextBox_建築物等の名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物等の名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物等の名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物等の名称.Location = New System.Drawing.Point(185, 10)
        Me.TextBox_建築物等の名称.MaxLength = 0
        Me.TextBox_建築物等の名称.Multiline = True
        Me.TextBox_建築物等の名称.MultiTextWidthB = 68
        Me.TextBox_建築物等の名称.Name = "TextBox_建築物等の名称"
        Me.TextBox_建築物等の名称.Size = New System.Drawing.Size(420, 43)
        Me.TextBox_建築物等の名称.TabIndex = 0
        '
        'Panel_委任者
        '
        Me.Panel_委任者.Controls.Add(Me.Label_委任者_住所_説明)
        Me.Panel_委任者.Controls.Add(Me.Label_委任者)
        Me.Panel_委任者.Controls.Add(Me.Label_委任者_氏名)
        Me.Panel_委任者.Controls.Add(Me.Label_委任者_住所)
        Me.Panel_委任者.Controls.Add(Me.JapaneseCalendarControl_委任者_日付)
        Me.Panel_委任者.Controls.Add(Me.Label_委任者_日付)
        Me.Panel_委任者.Controls.Add(Me.TextBox_委任者_住所)
        Me.Panel_委任者.Controls.Add(Me.TextBox_委任者_氏名)
        Me.Panel_委任者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_委任者.Location = New System.Drawing.Point(1, 480)
        Me.Panel_委任者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_委任者.Name = "Panel_委任者"
        Me.Panel_委任者.Size = New System.Drawing.Size(610, 149)
        Me.Panel_委任者.TabIndex = 7
        '
        'Label_委任者_住所_説明
        '
        Me.Label_委任者_住所_説明.AutoSize = True
        Me.Label_委任者_住所_説明.Location = New System.Drawing.Point(185, 96)
        Me.Label_委任者_住所_説明.Name = "Label_委任者_住所_説明"
        Me.Label_委任者_住所_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_委任者_住所_説明.TabIndex = 0
        Me.Label_委任者_住所_説明.Text = "※ 最大3行、全角100文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_委任者
        '
        Me.Label_委任者.AutoSize = True
        Me.Label_委任者.Location = New System.Drawing.Point(16, 6)
        Me.Label_委任者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任者.Name = "Label_委任者"
        Me.Label_委任者.Size = New System.Drawing.Size(41, 12)
        Me.Label_委任者.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任者.TabIndex = 0
        Me.Label_委任者.Text = "委任者"
        Me.Label_委任者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_委任者_氏名
        '
        Me.Label_委任者_氏名.AutoSize = True
        Me.Label_委任者_氏名.Location = New System.Drawing.Point(40, 121)
        Me.Label_委任者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任者_氏名.Name = "Label_委任者_氏名"
        Me.Label_委任者_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_委任者_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任者_氏名.TabIndex = 11
        Me.Label_委任者_氏名.Text = "氏名"
        Me.Label_委任者_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_委任者_住所
        '
        Me.Label_委任者_住所.AutoSize = True
        Me.Label_委任者_住所.Location = New System.Drawing.Point(40, 53)
        Me.Label_委任者_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任者_住所.Name = "Label_委任者_住所"
        Me.Label_委任者_住所.Size = New System.Drawing.Size(29, 12)
        Me.Label_委任者_住所.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任者_住所.TabIndex = 10
        Me.Label_委任者_住所.Text = "住所"
        Me.Label_委任者_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_委任者_日付
        '
        Me.JapaneseCalendarControl_委任者_日付.Location = New System.Drawing.Point(185, 21)
        Me.JapaneseCalendarControl_委任者_日付.Name = "JapaneseCalendarControl_委任者_日付"
        Me.JapaneseCalendarControl_委任者_日付.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_委任者_日付.TabIndex = 0
        '
        'Label_委任者_日付
        '
        Me.Label_委任者_日付.AutoSize = True
        Me.Label_委任者_日付.Location = New System.Drawing.Point(40, 28)
        Me.Label_委任者_日付.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任者_日付.Name = "Label_委任者_日付"
        Me.Label_委任者_日付.Size = New System.Drawing.Size(29, 12)
        Me.Label_委任者_日付.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任者_日付.TabIndex = 0
        Me.Label_委任者_日付.Text = "日付"
        Me.Label_委任者_日付.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_委任者_住所
        '
        Me.TextBox_委任者_住所.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任者_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任者_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任者_住所.Location = New System.Drawing.Point(185, 50)
        Me.TextBox_委任者_住所.MaxLength = 0
        Me.TextBox_委任者_住所.Multiline = True
        Me.TextBox_委任者_住所.MultiTextWidthB = 68
        Me.TextBox_委任者_住所.Name = "TextBox_委任者_住所"
        Me.TextBox_委任者_住所.Size = New System.Drawing.Size(420, 43)
        Me.TextBox_委任者_住所.TabIndex = 1
        '
        'TextBox_委任者_氏名
        '
        Me.TextBox_委任者_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任者_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任者_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任者_氏名.Location = New System.Drawing.Point(185, 118)
        Me.TextBox_委任者_氏名.MaxLength = 100
        Me.TextBox_委任者_氏名.MultiTextWidthB = 0
        Me.TextBox_委任者_氏名.Name = "TextBox_委任者_氏名"
        Me.TextBox_委任者_氏名.Size = New System.Drawing.Size(420, 19)
        Me.TextBox_委任者_氏名.TabIndex = 2
        '
        'Panel_委任先
        '
        Me.Panel_委任先.Controls.Add(Me.Label_委任先_住所_説明)
        Me.Panel_委任先.Controls.Add(Me.Label_委任先)
        Me.Panel_委任先.Controls.Add(Me.Label_委任先_氏名)
        Me.Panel_委任先.Controls.Add(Me.Label_委任先_住所)
        Me.Panel_委任先.Controls.Add(Me.Label_委任先_会社名)
        Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_氏名)
        Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_住所)
        Me.Panel_委任先.Controls.Add(Me.TextBox_委任先_会社名)
        Me.Panel_委任先.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_委任先.Location = New System.Drawing.Point(1, 309)
        Me.Panel_委任先.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_委任先.Name = "Panel_委任先"
        Me.Panel_委任先.Size = New System.Drawing.Size(610, 170)
        Me.Panel_委任先.TabIndex = 5
        '
        'Label_委任先_住所_説明
        '
        Me.Label_委任先_住所_説明.AutoSize = True
        Me.Label_委任先_住所_説明.Location = New System.Drawing.Point(185, 145)
        Me.Label_委任先_住所_説明.Name = "Label_委任先_住所_説明"
        Me.Label_委任先_住所_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_委任先_住所_説明.TabIndex = 0
        Me.Label_委任先_住所_説明.Text = "※ 最大5行、全角100文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_委任先
        '
        Me.Label_委任先.AutoSize = True
        Me.Label_委任先.Location = New System.Drawing.Point(16, 6)
        Me.Label_委任先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任先.Name = "Label_委任先"
        Me.Label_委任先.Size = New System.Drawing.Size(41, 12)
        Me.Label_委任先.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任先.TabIndex = 0
        Me.Label_委任先.Text = "委任先"
        Me.Label_委任先.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_委任先_氏名
        '
        Me.Label_委任先_氏名.AutoSize = True
        Me.Label_委任先_氏名.Location = New System.Drawing.Point(40, 53)
        Me.Label_委任先_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任先_氏名.Name = "Label_委任先_氏名"
        Me.Label_委任先_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_委任先_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任先_氏名.TabIndex = 0
        Me.Label_委任先_氏名.Text = "氏名"
        Me.Label_委任先_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_委任先_住所
        '
        Me.Label_委任先_住所.AutoSize = True
        Me.Label_委任先_住所.Location = New System.Drawing.Point(40, 78)
        Me.Label_委任先_住所.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任先_住所.Name = "Label_委任先_住所"
        Me.Label_委任先_住所.Size = New System.Drawing.Size(29, 12)
        Me.Label_委任先_住所.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任先_住所.TabIndex = 0
        Me.Label_委任先_住所.Text = "住所"
        Me.Label_委任先_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_委任先_会社名
        '
        Me.Label_委任先_会社名.AutoSize = True
        Me.Label_委任先_会社名.Location = New System.Drawing.Point(40, 28)
        Me.Label_委任先_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任先_会社名.Name = "Label_委任先_会社名"
        Me.Label_委任先_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_委任先_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任先_会社名.TabIndex = 0
        Me.Label_委任先_会社名.Text = "会社名"
        Me.Label_委任先_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_委任先_氏名
        '
        Me.TextBox_委任先_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任先_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任先_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任先_氏名.Location = New System.Drawing.Point(185, 50)
        Me.TextBox_委任先_氏名.MaxLength = 100
        Me.TextBox_委任先_氏名.MultiTextWidthB = 0
        Me.TextBox_委任先_氏名.Name = "TextBox_委任先_氏名"
        Me.TextBox_委任先_氏名.Size = New System.Drawing.Size(325, 19)
        Me.TextBox_委任先_氏名.TabIndex = 1
        '
        'TextBox_委任先_住所
        '
        Me.TextBox_委任先_住所.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任先_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任先_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任先_住所.Location = New System.Drawing.Point(185, 75)
        Me.TextBox_委任先_住所.MaxLength = 0
        Me.TextBox_委任先_住所.Multiline = True
        Me.TextBox_委任先_住所.MultiTextWidthB = 52
        Me.TextBox_委任先_住所.Name = "TextBox_委任先_住所"
        Me.TextBox_委任先_住所.Size = New System.Drawing.Size(325, 67)
        Me.TextBox_委任先_住所.TabIndex = 2
        '
        'TextBox_委任先_会社名
        '
        Me.TextBox_委任先_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任先_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任先_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任先_会社名.Location = New System.Drawing.Point(185, 25)
        Me.TextBox_委任先_会社名.MaxLength = 100
        Me.TextBox_委任先_会社名.MultiTextWidthB = 0
        Me.TextBox_委任先_会社名.Name = "TextBox_委任先_会社名"
        Me.TextBox_委任先_会社名.Size = New System.Drawing.Size(325, 19)
        Me.TextBox_委任先_会社名.TabIndex = 0
        '
        'Button_申請書の建築物等の名称の内容をコピー
        '
        Me.Button_申請書の建築物等の名称の内容をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_申請書の建築物等の名称の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_申請書の建築物等の名称の内容をコピー.Location = New System.Drawing.Point(627, 132)
        Me.Button_申請書の建築物等の名称の内容をコピー.Name = "Button_申請書の建築物等の名称の内容をコピー"
        Me.Button_申請書の建築物等の名称の内容をコピー.Size = New System.Drawing.Size(150, 60)
        Me.Button_申請書の建築物等の名称の内容をコピー.TabIndex = 2
        Me.Button_申請書の建築物等の名称の内容をコピー.Text = "申請書の「建築物等の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名称」の内容をコピー"
        Me.Button_申請書の建築物等の名称の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_申請書の地名地番の内容をコピー
        '
        Me.Button_申請書の地名地番の内容をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_申請書の地名地番の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_申請書の地名地番の内容をコピー.Location = New System.Drawing.Point(627, 225)
        Me.Button_申請書の地名地番の内容をコピー.Name = "Button_申請書の地名地番の内容をコピー"
        Me.Button_申請書の地名地番の内容をコピー.Size = New System.Drawing.Size(150, 60)
        Me.Button_申請書の地名地番の内容をコピー.TabIndex = 4
        Me.Button_申請書の地名地番の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「地名地番」の内容をコピー"
        Me.Button_申請書の地名地番の内容をコピー.UseVisualStyleBackColor = True
        '
        'Panel_委任する業務
        '
        Me.TableLayoutPanel_委任状.SetColumnSpan(Me.Panel_委任する業務, 2)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_軽微な変更説明書)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_工事監理者届)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_工事施工者届)
        Me.Panel_委任する業務.Controls.Add(Me.Label_各種届出等)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_計画変更確認申請)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_仮使用認定申請)
        Me.Panel_委任する業務.Controls.Add(Me.Label_委任する業務)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_完了検査申請)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_中間検査申請)
        Me.Panel_委任する業務.Controls.Add(Me.CheckBox_委任する業務_確認申請)
        Me.Panel_委任する業務.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_委任する業務.Location = New System.Drawing.Point(1, 1)
        Me.Panel_委任する業務.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_委任する業務.Name = "Panel_委任する業務"
        Me.Panel_委任する業務.Size = New System.Drawing.Size(791, 120)
        Me.Panel_委任する業務.TabIndex = 0
        '
        'CheckBox_委任する業務_軽微な変更説明書
        '
        Me.CheckBox_委任する業務_軽微な変更説明書.AutoSize = True
        Me.CheckBox_委任する業務_軽微な変更説明書.Location = New System.Drawing.Point(185, 96)
        Me.CheckBox_委任する業務_軽微な変更説明書.Name = "CheckBox_委任する業務_軽微な変更説明書"
        Me.CheckBox_委任する業務_軽微な変更説明書.Size = New System.Drawing.Size(190, 16)
        Me.CheckBox_委任する業務_軽微な変更説明書.TabIndex = 7
        Me.CheckBox_委任する業務_軽微な変更説明書.Text = "軽微な変更説明書（事前報告時）"
        Me.CheckBox_委任する業務_軽微な変更説明書.UseVisualStyleBackColor = True
        '
        'CheckBox_委任する業務_工事監理者届
        '
        Me.CheckBox_委任する業務_工事監理者届.AutoSize = True
        Me.CheckBox_委任する業務_工事監理者届.Location = New System.Drawing.Point(350, 75)
        Me.CheckBox_委任する業務_工事監理者届.Name = "CheckBox_委任する業務_工事監理者届"
        Me.CheckBox_委任する業務_工事監理者届.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_委任する業務_工事監理者届.TabIndex = 6
        Me.CheckBox_委任する業務_工事監理者届.Text = "工事監理者届"
        Me.CheckBox_委任する業務_工事監理者届.UseVisualStyleBackColor = True
        '
        'CheckBox_委任する業務_工事施工者届
        '
        Me.CheckBox_委任する業務_工事施工者届.AutoSize = True
        Me.CheckBox_委任する業務_工事施工者届.Location = New System.Drawing.Point(185, 75)
        Me.CheckBox_委任する業務_工事施工者届.Name = "CheckBox_委任する業務_工事施工者届"
        Me.CheckBox_委任する業務_工事施工者届.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_委任する業務_工事施工者届.TabIndex = 5
        Me.CheckBox_委任する業務_工事施工者届.Text = "工事施工者届"
        Me.CheckBox_委任する業務_工事施工者届.UseVisualStyleBackColor = True
        '
        'Label_各種届出等
        '
        Me.Label_各種届出等.AutoSize = True
        Me.Label_各種届出等.Location = New System.Drawing.Point(183, 53)
        Me.Label_各種届出等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_各種届出等.Name = "Label_各種届出等"
        Me.Label_各種届出等.Size = New System.Drawing.Size(65, 12)
        Me.Label_各種届出等.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_各種届出等.TabIndex = 0
        Me.Label_各種届出等.Text = "各種届出等"
        Me.Label_各種届出等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_委任する業務_計画変更確認申請
        '
        Me.CheckBox_委任する業務_計画変更確認申請.AutoSize = True
        Me.CheckBox_委任する業務_計画変更確認申請.Location = New System.Drawing.Point(350, 6)
        Me.CheckBox_委任する業務_計画変更確認申請.Name = "CheckBox_委任する業務_計画変更確認申請"
        Me.CheckBox_委任する業務_計画変更確認申請.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox_委任する業務_計画変更確認申請.TabIndex = 1
        Me.CheckBox_委任する業務_計画変更確認申請.Text = "計画変更確認申請"
        Me.CheckBox_委任する業務_計画変更確認申請.UseVisualStyleBackColor = True
        '
        'CheckBox_委任する業務_仮使用認定申請
        '
        Me.CheckBox_委任する業務_仮使用認定申請.AutoSize = True
        Me.CheckBox_委任する業務_仮使用認定申請.Location = New System.Drawing.Point(510, 27)
        Me.CheckBox_委任する業務_仮使用認定申請.Name = "CheckBox_委任する業務_仮使用認定申請"
        Me.CheckBox_委任する業務_仮使用認定申請.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_委任する業務_仮使用認定申請.TabIndex = 4
        Me.CheckBox_委任する業務_仮使用認定申請.Text = "仮使用認定申請"
        Me.CheckBox_委任する業務_仮使用認定申請.UseVisualStyleBackColor = True
        '
        'Label_委任する業務
        '
        Me.Label_委任する業務.AutoSize = True
        Me.Label_委任する業務.Location = New System.Drawing.Point(16, 19)
        Me.Label_委任する業務.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任する業務.Name = "Label_委任する業務"
        Me.Label_委任する業務.Size = New System.Drawing.Size(72, 12)
        Me.Label_委任する業務.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任する業務.TabIndex = 0
        Me.Label_委任する業務.Text = "委任する業務"
        Me.Label_委任する業務.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_委任する業務_完了検査申請
        '
        Me.CheckBox_委任する業務_完了検査申請.AutoSize = True
        Me.CheckBox_委任する業務_完了検査申請.Location = New System.Drawing.Point(350, 27)
        Me.CheckBox_委任する業務_完了検査申請.Name = "CheckBox_委任する業務_完了検査申請"
        Me.CheckBox_委任する業務_完了検査申請.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_委任する業務_完了検査申請.TabIndex = 3
        Me.CheckBox_委任する業務_完了検査申請.Text = "完了検査申請"
        Me.CheckBox_委任する業務_完了検査申請.UseVisualStyleBackColor = True
        '
        'CheckBox_委任する業務_中間検査申請
        '
        Me.CheckBox_委任する業務_中間検査申請.AutoSize = True
        Me.CheckBox_委任する業務_中間検査申請.Location = New System.Drawing.Point(185, 27)
        Me.CheckBox_委任する業務_中間検査申請.Name = "CheckBox_委任する業務_中間検査申請"
        Me.CheckBox_委任する業務_中間検査申請.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_委任する業務_中間検査申請.TabIndex = 2
        Me.CheckBox_委任する業務_中間検査申請.Text = "中間検査申請"
        Me.CheckBox_委任する業務_中間検査申請.UseVisualStyleBackColor = True
        '
        'CheckBox_委任する業務_確認申請
        '
        Me.CheckBox_委任する業務_確認申請.AutoSize = True
        Me.CheckBox_委任する業務_確認申請.Location = New System.Drawing.Point(185, 6)
        Me.CheckBox_委任する業務_確認申請.Name = "CheckBox_委任する業務_確認申請"
        Me.CheckBox_委任する業務_確認申請.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_委任する業務_確認申請.TabIndex = 0
        Me.CheckBox_委任する業務_確認申請.Text = "確認申請"
        Me.CheckBox_委任する業務_確認申請.UseVisualStyleBackColor = True
        '
        'Button_申請書の代理者の内容をコピー
        '
        Me.Button_申請書の代理者の内容をコピー.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button_申請書の代理者の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_申請書の代理者の内容をコピー.Location = New System.Drawing.Point(627, 364)
        Me.Button_申請書の代理者の内容をコピー.Name = "Button_申請書の代理者の内容をコピー"
        Me.Button_申請書の代理者の内容をコピー.Size = New System.Drawing.Size(150, 60)
        Me.Button_申請書の代理者の内容をコピー.TabIndex = 6
        Me.Button_申請書の代理者の内容をコピー.Text = "申請書の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「代理者」の内容をコピー"
        Me.Button_申請書の代理者の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_クリア
        '
        Me.Button_クリア.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_クリア.AutoSize = True
        Me.Button_クリア.Location = New System.Drawing.Point(632, 0)
        Me.Button_クリア.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_クリア.Name = "Button_クリア"
        Me.Button_クリア.Size = New System.Drawing.Size(70, 35)
        Me.Button_クリア.TabIndex = 2
        Me.Button_クリア.Text = "クリア"
        Me.Button_クリア.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_委任状
        '
        Me.FlowLayoutPanel_委任状.AutoSize = True
        Me.FlowLayoutPanel_委任状.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_委任状.Controls.Add(Me.Panel_TopButton)
        Me.FlowLayoutPanel_委任状.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_委任状.Controls.Add(Me.Button_その他の委任者を入力)
        Me.FlowLayoutPanel_委任状.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_委任状.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_委任状.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_委任状.Name = "FlowLayoutPanel_委任状"
        Me.FlowLayoutPanel_委任状.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_委任状.Size = New System.Drawing.Size(799, 740)
        Me.FlowLayoutPanel_委任状.TabIndex = 5
        Me.FlowLayoutPanel_委任状.WrapContents = False
        '
        'Panel_TopButton
        '
        Me.Panel_TopButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_TopButton.Controls.Add(Me.Button_注意事項)
        Me.Panel_TopButton.Controls.Add(Me.Button_プレビュー)
        Me.Panel_TopButton.Controls.Add(Me.Button_クリア)
        Me.Panel_TopButton.Location = New System.Drawing.Point(3, 10)
        Me.Panel_TopButton.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Panel_TopButton.Name = "Panel_TopButton"
        Me.Panel_TopButton.Size = New System.Drawing.Size(793, 35)
        Me.Panel_TopButton.TabIndex = 3
        '
        'Button_注意事項
        '
        Me.Button_注意事項.AutoSize = True
        Me.Button_注意事項.ForeColor = System.Drawing.Color.Red
        Me.Button_注意事項.Location = New System.Drawing.Point(5, 0)
        Me.Button_注意事項.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_注意事項.Name = "Button_注意事項"
        Me.Button_注意事項.Size = New System.Drawing.Size(109, 35)
        Me.Button_注意事項.TabIndex = 1
        Me.Button_注意事項.Text = "作成上の注意事項"
        Me.Button_注意事項.UseVisualStyleBackColor = True
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(711, 0)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 3
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'Button_その他の委任者を入力
        '
        Me.Button_その他の委任者を入力.AutoSize = True
        Me.Button_その他の委任者を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_その他の委任者を入力.Location = New System.Drawing.Point(3, 698)
        Me.Button_その他の委任者を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_その他の委任者を入力.Name = "Button_その他の委任者を入力"
        Me.Button_その他の委任者を入力.Size = New System.Drawing.Size(137, 22)
        Me.Button_その他の委任者を入力.TabIndex = 1
        Me.Button_その他の委任者を入力.Text = "「その他の委任者」を入力"
        Me.Button_その他の委任者を入力.UseVisualStyleBackColor = True
        '
        '入力フォーム_委任状
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_委任状)
        Me.Name = "入力フォーム_委任状"
        Me.Size = New System.Drawing.Size(799, 740)
        Me.InputPanel.ResumeLayout(False)
        Me.TableLayoutPanel_委任状.ResumeLayout(False)
        Me.Panel_敷地の地名地番.ResumeLayout(False)
        Me.Panel_敷地の地名地番.PerformLayout()
        Me.Panel_建築物等の名称.ResumeLayout(False)
        Me.Panel_建築物等の名称.PerformLayout()
        Me.Panel_委任者.ResumeLayout(False)
        Me.Panel_委任者.PerformLayout()
        Me.Panel_委任先.ResumeLayout(False)
        Me.Panel_委任先.PerformLayout()
        Me.Panel_委任する業務.ResumeLayout(False)
        Me.Panel_委任する業務.PerformLayout()
        Me.FlowLayoutPanel_委任状.ResumeLayout(False)
        Me.FlowLayoutPanel_委任状.PerformLayout()
        Me.Panel_TopButton.ResumeLayout(False)
        Me.Panel_TopButton.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_委任状 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_委任する業務 As NormalLabel
    Friend WithEvents Label_建築物等の名称 As NormalLabel
    Friend WithEvents Label_委任先 As NormalLabel
    Friend WithEvents Label_委任者 As NormalLabel
    Friend WithEvents Label_委任先_会社名 As NormalLabel
    Friend WithEvents Label_委任先_住所 As NormalLabel
    Friend WithEvents Label_委任者_日付 As NormalLabel
    Friend WithEvents Button_クリア As NormalButton
    Friend WithEvents FlowLayoutPanel_委任状 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_その他の委任者を入力 As NormalButton
    Friend WithEvents Label_敷地の地名地番 As NormalLabel
    Friend WithEvents Label_委任先_氏名 As NormalLabel
    Friend WithEvents Label_委任者_住所 As NormalLabel
    Friend WithEvents Button_申請書の建築物等の名称の内容をコピー As NormalButton
    Friend WithEvents TextBox_建築物等の名称 As NormalTextBox
    Friend WithEvents TextBox_委任先_氏名 As NormalTextBox
    Friend WithEvents TextBox_委任先_会社名 As NormalTextBox
    Friend WithEvents TextBox_敷地の地名地番 As NormalTextBox
    Friend WithEvents TextBox_委任先_住所 As NormalTextBox
    Friend WithEvents TextBox_委任者_住所 As NormalTextBox
    Friend WithEvents Button_申請書の地名地番の内容をコピー As NormalButton
    Friend WithEvents Button_申請書の代理者の内容をコピー As NormalButton
    Friend WithEvents Button_申請書の建築主等の内容をコピー As NormalButton
    Friend WithEvents JapaneseCalendarControl_委任者_日付 As JapaneseCalendarControl
    Friend WithEvents Panel_委任する業務 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_委任する業務_完了検査申請 As NormalCheckBox
    Friend WithEvents CheckBox_委任する業務_中間検査申請 As NormalCheckBox
    Friend WithEvents CheckBox_委任する業務_確認申請 As NormalCheckBox
    Friend WithEvents Label_委任者_氏名 As NormalLabel
    Friend WithEvents TextBox_委任者_氏名 As NormalTextBox
    Friend WithEvents Panel_委任先 As System.Windows.Forms.Panel
    Friend WithEvents Panel_委任者 As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築物等の名称 As System.Windows.Forms.Panel
    Friend WithEvents Panel_敷地の地名地番 As System.Windows.Forms.Panel
    Friend WithEvents Panel_TopButton As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_委任する業務_仮使用認定申請 As NormalCheckBox
    Friend WithEvents CheckBox_委任する業務_計画変更確認申請 As NormalCheckBox
    Friend WithEvents Label_各種届出等 As NormalLabel
    Friend WithEvents CheckBox_委任する業務_軽微な変更説明書 As NormalCheckBox
    Friend WithEvents CheckBox_委任する業務_工事監理者届 As NormalCheckBox
    Friend WithEvents CheckBox_委任する業務_工事施工者届 As NormalCheckBox
    Friend WithEvents Button_プレビュー As NormalButton
    Friend WithEvents Button_注意事項 As NormalButton
    Friend WithEvents Label_委任先_住所_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_敷地の地名地番_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_建築物等の名称_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_委任者_住所_説明 As System.Windows.Forms.Label

End Class
