<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_建築工事届_第二面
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
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_第二面 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_第二面 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_着工及び工事完了の予定期日 = New CALMETRO.NormalLabel()
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_着工及び工事完了の予定期日 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_工事完了予定期日 = New System.Windows.Forms.Panel()
        Me.Label_工事完了予定期日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_工事完了予定期日 = New CALMETRO.JapaneseCalendarControl()
        Me.Panel_着工予定期日 = New System.Windows.Forms.Panel()
        Me.Label_着工予定期日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_着工予定期日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_建築主 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築主 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_種別 = New System.Windows.Forms.Panel()
        Me.RadioButton_種別_個人 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_種別_都道府県 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_種別_会社でない団体 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_種別_国 = New CALMETRO.NormalRadioButton()
        Me.Label_種別 = New CALMETRO.NormalLabel()
        Me.RadioButton_種別_会社 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_種別_市区町村 = New CALMETRO.NormalRadioButton()
        Me.Panel_建築工事費予定額 = New System.Windows.Forms.Panel()
        Me.RadioButton_資本の額又は出資の総額_100000_x = New CALMETRO.NormalRadioButton()
        Me.RadioButton_資本の額又は出資の総額_10000_100000 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_資本の額又は出資の総額_3000_10000 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_資本の額又は出資の総額_1000_3000 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_資本の額又は出資の総額_0_1000 = New CALMETRO.NormalRadioButton()
        Me.Label_資本の額又は出資の総額 = New CALMETRO.NormalLabel()
        Me.Label_敷地の位置 = New CALMETRO.NormalLabel()
        Me.Panel_敷地の位置_Button = New System.Windows.Forms.Panel()
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー = New CALMETRO.NormalButton()
        Me.Button_敷地の位置_地名地番の内容をコピー = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_敷地の位置 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_地名地番 = New System.Windows.Forms.Panel()
        Me.Label_地名地番 = New CALMETRO.NormalLabel()
        Me.TextBox_地名地番 = New CALMETRO.NormalTextBox()
        Me.Panel_工事部分の構造 = New System.Windows.Forms.Panel()
        Me.Label_工事部分の構造 = New CALMETRO.NormalLabel()
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_市街化調整区域 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_準都市計画区域 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事部分の構造_市街化区域 = New CALMETRO.NormalCheckBox()
        Me.Label_工事種別 = New CALMETRO.NormalLabel()
        Me.Button_工事種別の内容をコピー = New CALMETRO.NormalButton()
        Me.Panel_工事種別 = New System.Windows.Forms.Panel()
        Me.RadioButton_工事種別_移転 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_工事種別_増築 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_工事種別_改築 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_工事種別_新築 = New CALMETRO.NormalRadioButton()
        Me.Label_主要用途 = New CALMETRO.NormalLabel()
        Me.Panel_主要用途 = New System.Windows.Forms.Panel()
        Me.Button_区分選択 = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_主要用途 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_主要用途_産業専用建築物 = New CALMETRO.NormalLabel()
        Me.Label_主要用途_居住産業併用建築物 = New CALMETRO.NormalLabel()
        Me.RadioButton_主要用途_居住専用建築物 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_主要用途_居住産業併用建築物 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_主要用途_産業専用建築物 = New CALMETRO.NormalRadioButton()
        Me.Label_主要用途_居住専用建築物 = New CALMETRO.NormalLabel()
        Me.入力フォーム_一の建築物ごとの内容1 = New CALMETRO.入力フォーム_一の建築物ごとの内容()
        Me.入力フォーム_一の建築物ごとの内容2 = New CALMETRO.入力フォーム_一の建築物ごとの内容()
        Me.入力フォーム_一の建築物ごとの内容3 = New CALMETRO.入力フォーム_一の建築物ごとの内容()
        Me.Label_新築工事の場合における敷地面積 = New CALMETRO.NormalLabel()
        Me.Panel_新築工事の場合における敷地面積 = New System.Windows.Forms.Panel()
        Me.TextBox_新築工事の場合における敷地面積 = New CALMETRO.NumberTextBox()
        Me.Label_新築工事の場合における敷地面積_単位 = New CALMETRO.NormalLabel()
        Me.TabPage_他の一の建築物ごとの内容 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の一の建築物ごとの内容 = New CALMETRO.入力フォーム_他の一の建築物ごとの内容()
        Me.TabControl.SuspendLayout()
        Me.TabPage_第二面.SuspendLayout()
        Me.FlowLayoutPanel_第二面.SuspendLayout()
        Me.TableLayoutPanel_着工及び工事完了の予定期日.SuspendLayout()
        Me.Panel_工事完了予定期日.SuspendLayout()
        Me.Panel_着工予定期日.SuspendLayout()
        Me.TableLayoutPanel_建築主.SuspendLayout()
        Me.Panel_種別.SuspendLayout()
        Me.Panel_建築工事費予定額.SuspendLayout()
        Me.Panel_敷地の位置_Button.SuspendLayout()
        Me.TableLayoutPanel_敷地の位置.SuspendLayout()
        Me.Panel_地名地番.SuspendLayout()
        Me.Panel_工事部分の構造.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.Panel_主要用途.SuspendLayout()
        Me.TableLayoutPanel_主要用途.SuspendLayout()
        Me.Panel_新築工事の場合における敷地面積.SuspendLayout()
        Me.TabPage_他の一の建築物ごとの内容.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_第二面)
        Me.TabControl.Controls.Add(Me.TabPage_他の一の建築物ごとの内容)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_第二面
        '
        Me.TabPage_第二面.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_第二面.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_第二面.Controls.Add(Me.FlowLayoutPanel_第二面)
        Me.TabPage_第二面.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_第二面.Name = "TabPage_第二面"
        Me.TabPage_第二面.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_第二面.TabIndex = 0
        Me.TabPage_第二面.Text = "第二面"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 13
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_第二面
        '
        Me.FlowLayoutPanel_第二面.AutoScroll = True
        Me.FlowLayoutPanel_第二面.AutoSize = True
        Me.FlowLayoutPanel_第二面.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_第二面.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_着工及び工事完了の予定期日)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.TableLayoutPanel_着工及び工事完了の予定期日)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_建築主)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.TableLayoutPanel_建築主)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_敷地の位置)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Panel_敷地の位置_Button)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.TableLayoutPanel_敷地の位置)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_工事種別)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Button_工事種別の内容をコピー)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Panel_工事種別)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_主要用途)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Panel_主要用途)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.入力フォーム_一の建築物ごとの内容1)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.入力フォーム_一の建築物ごとの内容2)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.入力フォーム_一の建築物ごとの内容3)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Label_新築工事の場合における敷地面積)
        Me.FlowLayoutPanel_第二面.Controls.Add(Me.Panel_新築工事の場合における敷地面積)
        Me.FlowLayoutPanel_第二面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_第二面.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_第二面.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_第二面.Name = "FlowLayoutPanel_第二面"
        Me.FlowLayoutPanel_第二面.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_第二面.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_第二面.TabIndex = 0
        Me.FlowLayoutPanel_第二面.WrapContents = False
        '
        'Label_着工及び工事完了の予定期日
        '
        Me.Label_着工及び工事完了の予定期日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_着工及び工事完了の予定期日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_着工及び工事完了の予定期日.ForeColor = System.Drawing.Color.White
        Me.Label_着工及び工事完了の予定期日.Location = New System.Drawing.Point(13, 10)
        Me.Label_着工及び工事完了の予定期日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_着工及び工事完了の予定期日.Name = "Label_着工及び工事完了の予定期日"
        Me.Label_着工及び工事完了の予定期日.Size = New System.Drawing.Size(673, 25)
        Me.Label_着工及び工事完了の予定期日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_着工及び工事完了の予定期日.TabIndex = 0
        Me.Label_着工及び工事完了の予定期日.Text = "　1．着工及び工事完了の予定期日"
        Me.Label_着工及び工事完了の予定期日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_工事着手予定年月日_工事完了予定年月日の内容をコピー
        '
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.AutoSize = True
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Location = New System.Drawing.Point(16, 45)
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Name = "Button_工事着手予定年月日_工事完了予定年月日の内容をコピー"
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Size = New System.Drawing.Size(243, 34)
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.TabIndex = 1
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.Text = "確認申請書（第三面）「工事着手予定年月日」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「工事完了予定年月日」の内容をコピー"
        Me.Button_工事着手予定年月日_工事完了予定年月日の内容をコピー.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_着工及び工事完了の予定期日
        '
        Me.TableLayoutPanel_着工及び工事完了の予定期日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_着工及び工事完了の予定期日.ColumnCount = 1
        Me.TableLayoutPanel_着工及び工事完了の予定期日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_着工及び工事完了の予定期日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_着工及び工事完了の予定期日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Controls.Add(Me.Panel_工事完了予定期日, 0, 1)
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Controls.Add(Me.Panel_着工予定期日, 0, 0)
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Location = New System.Drawing.Point(16, 89)
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Name = "TableLayoutPanel_着工及び工事完了の予定期日"
        Me.TableLayoutPanel_着工及び工事完了の予定期日.RowCount = 2
        Me.TableLayoutPanel_着工及び工事完了の予定期日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_着工及び工事完了の予定期日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_着工及び工事完了の予定期日.Size = New System.Drawing.Size(500, 51)
        Me.TableLayoutPanel_着工及び工事完了の予定期日.TabIndex = 2
        '
        'Panel_工事完了予定期日
        '
        Me.Panel_工事完了予定期日.Controls.Add(Me.Label_工事完了予定期日)
        Me.Panel_工事完了予定期日.Controls.Add(Me.JapaneseCalendarControl_工事完了予定期日)
        Me.Panel_工事完了予定期日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事完了予定期日.Location = New System.Drawing.Point(1, 26)
        Me.Panel_工事完了予定期日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事完了予定期日.Name = "Panel_工事完了予定期日"
        Me.Panel_工事完了予定期日.Size = New System.Drawing.Size(498, 24)
        Me.Panel_工事完了予定期日.TabIndex = 2
        Me.Panel_工事完了予定期日.Tag = ""
        '
        'Label_工事完了予定期日
        '
        Me.Label_工事完了予定期日.AutoSize = True
        Me.Label_工事完了予定期日.Location = New System.Drawing.Point(0, 6)
        Me.Label_工事完了予定期日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事完了予定期日.Name = "Label_工事完了予定期日"
        Me.Label_工事完了予定期日.Size = New System.Drawing.Size(116, 12)
        Me.Label_工事完了予定期日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事完了予定期日.TabIndex = 0
        Me.Label_工事完了予定期日.Text = "ﾛ．工事完了予定期日"
        Me.Label_工事完了予定期日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_工事完了予定期日
        '
        Me.JapaneseCalendarControl_工事完了予定期日.Location = New System.Drawing.Point(196, 3)
        Me.JapaneseCalendarControl_工事完了予定期日.Name = "JapaneseCalendarControl_工事完了予定期日"
        Me.JapaneseCalendarControl_工事完了予定期日.Size = New System.Drawing.Size(238, 19)
        Me.JapaneseCalendarControl_工事完了予定期日.TabIndex = 1
        '
        'Panel_着工予定期日
        '
        Me.Panel_着工予定期日.Controls.Add(Me.Label_着工予定期日)
        Me.Panel_着工予定期日.Controls.Add(Me.JapaneseCalendarControl_着工予定期日)
        Me.Panel_着工予定期日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_着工予定期日.Location = New System.Drawing.Point(1, 1)
        Me.Panel_着工予定期日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_着工予定期日.Name = "Panel_着工予定期日"
        Me.Panel_着工予定期日.Size = New System.Drawing.Size(498, 24)
        Me.Panel_着工予定期日.TabIndex = 1
        Me.Panel_着工予定期日.Tag = ""
        '
        'Label_着工予定期日
        '
        Me.Label_着工予定期日.AutoSize = True
        Me.Label_着工予定期日.Location = New System.Drawing.Point(0, 6)
        Me.Label_着工予定期日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_着工予定期日.Name = "Label_着工予定期日"
        Me.Label_着工予定期日.Size = New System.Drawing.Size(92, 12)
        Me.Label_着工予定期日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_着工予定期日.TabIndex = 0
        Me.Label_着工予定期日.Text = "ｲ．着工予定期日"
        Me.Label_着工予定期日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_着工予定期日
        '
        Me.JapaneseCalendarControl_着工予定期日.Location = New System.Drawing.Point(196, 3)
        Me.JapaneseCalendarControl_着工予定期日.Name = "JapaneseCalendarControl_着工予定期日"
        Me.JapaneseCalendarControl_着工予定期日.Size = New System.Drawing.Size(238, 19)
        Me.JapaneseCalendarControl_着工予定期日.TabIndex = 1
        '
        'Label_建築主
        '
        Me.Label_建築主.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築主.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築主.ForeColor = System.Drawing.Color.White
        Me.Label_建築主.Location = New System.Drawing.Point(13, 153)
        Me.Label_建築主.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_建築主.Name = "Label_建築主"
        Me.Label_建築主.Size = New System.Drawing.Size(673, 25)
        Me.Label_建築主.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築主.TabIndex = 0
        Me.Label_建築主.Text = "　2．建築主"
        Me.Label_建築主.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築主
        '
        Me.TableLayoutPanel_建築主.AutoSize = True
        Me.TableLayoutPanel_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築主.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築主.ColumnCount = 2
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 623.0!))
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_種別, 0, 0)
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel_建築工事費予定額, 0, 1)
        Me.TableLayoutPanel_建築主.Location = New System.Drawing.Point(16, 188)
        Me.TableLayoutPanel_建築主.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_建築主.Name = "TableLayoutPanel_建築主"
        Me.TableLayoutPanel_建築主.RowCount = 2
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel_建築主.Size = New System.Drawing.Size(675, 119)
        Me.TableLayoutPanel_建築主.TabIndex = 3
        '
        'Panel_種別
        '
        Me.TableLayoutPanel_建築主.SetColumnSpan(Me.Panel_種別, 2)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_個人)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_都道府県)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_会社でない団体)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_国)
        Me.Panel_種別.Controls.Add(Me.Label_種別)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_会社)
        Me.Panel_種別.Controls.Add(Me.RadioButton_種別_市区町村)
        Me.Panel_種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_種別.Location = New System.Drawing.Point(1, 1)
        Me.Panel_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_種別.Name = "Panel_種別"
        Me.Panel_種別.Size = New System.Drawing.Size(668, 48)
        Me.Panel_種別.TabIndex = 0
        '
        'RadioButton_種別_個人
        '
        Me.RadioButton_種別_個人.AutoSize = True
        Me.RadioButton_種別_個人.CancelEnable = False
        Me.RadioButton_種別_個人.Location = New System.Drawing.Point(494, 26)
        Me.RadioButton_種別_個人.Name = "RadioButton_種別_個人"
        Me.RadioButton_種別_個人.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_種別_個人.TabIndex = 6
        Me.RadioButton_種別_個人.TabStop = True
        Me.RadioButton_種別_個人.Text = "個人"
        Me.RadioButton_種別_個人.UseVisualStyleBackColor = True
        '
        'RadioButton_種別_都道府県
        '
        Me.RadioButton_種別_都道府県.AutoSize = True
        Me.RadioButton_種別_都道府県.CancelEnable = False
        Me.RadioButton_種別_都道府県.Location = New System.Drawing.Point(327, 6)
        Me.RadioButton_種別_都道府県.Name = "RadioButton_種別_都道府県"
        Me.RadioButton_種別_都道府県.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_種別_都道府県.TabIndex = 2
        Me.RadioButton_種別_都道府県.TabStop = True
        Me.RadioButton_種別_都道府県.Text = "都道府県"
        Me.RadioButton_種別_都道府県.UseVisualStyleBackColor = True
        '
        'RadioButton_種別_会社でない団体
        '
        Me.RadioButton_種別_会社でない団体.AutoSize = True
        Me.RadioButton_種別_会社でない団体.CancelEnable = False
        Me.RadioButton_種別_会社でない団体.Location = New System.Drawing.Point(327, 26)
        Me.RadioButton_種別_会社でない団体.Name = "RadioButton_種別_会社でない団体"
        Me.RadioButton_種別_会社でない団体.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton_種別_会社でない団体.TabIndex = 5
        Me.RadioButton_種別_会社でない団体.TabStop = True
        Me.RadioButton_種別_会社でない団体.Text = "会社でない団体"
        Me.RadioButton_種別_会社でない団体.UseVisualStyleBackColor = True
        '
        'RadioButton_種別_国
        '
        Me.RadioButton_種別_国.AutoSize = True
        Me.RadioButton_種別_国.CancelEnable = False
        Me.RadioButton_種別_国.Location = New System.Drawing.Point(196, 6)
        Me.RadioButton_種別_国.Name = "RadioButton_種別_国"
        Me.RadioButton_種別_国.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_種別_国.TabIndex = 1
        Me.RadioButton_種別_国.TabStop = True
        Me.RadioButton_種別_国.Text = "国"
        Me.RadioButton_種別_国.UseVisualStyleBackColor = True
        '
        'Label_種別
        '
        Me.Label_種別.AutoSize = True
        Me.Label_種別.Location = New System.Drawing.Point(0, 15)
        Me.Label_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種別.Name = "Label_種別"
        Me.Label_種別.Size = New System.Drawing.Size(90, 12)
        Me.Label_種別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_種別.TabIndex = 0
        Me.Label_種別.Text = "ｲ．建築主の種別"
        Me.Label_種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_種別_会社
        '
        Me.RadioButton_種別_会社.AutoSize = True
        Me.RadioButton_種別_会社.CancelEnable = False
        Me.RadioButton_種別_会社.Location = New System.Drawing.Point(196, 26)
        Me.RadioButton_種別_会社.Name = "RadioButton_種別_会社"
        Me.RadioButton_種別_会社.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_種別_会社.TabIndex = 4
        Me.RadioButton_種別_会社.TabStop = True
        Me.RadioButton_種別_会社.Text = "会社"
        Me.RadioButton_種別_会社.UseVisualStyleBackColor = True
        '
        'RadioButton_種別_市区町村
        '
        Me.RadioButton_種別_市区町村.AutoSize = True
        Me.RadioButton_種別_市区町村.CancelEnable = False
        Me.RadioButton_種別_市区町村.Location = New System.Drawing.Point(494, 6)
        Me.RadioButton_種別_市区町村.Name = "RadioButton_種別_市区町村"
        Me.RadioButton_種別_市区町村.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_種別_市区町村.TabIndex = 3
        Me.RadioButton_種別_市区町村.TabStop = True
        Me.RadioButton_種別_市区町村.Text = "市区町村"
        Me.RadioButton_種別_市区町村.UseVisualStyleBackColor = True
        '
        'Panel_建築工事費予定額
        '
        Me.TableLayoutPanel_建築主.SetColumnSpan(Me.Panel_建築工事費予定額, 2)
        Me.Panel_建築工事費予定額.Controls.Add(Me.RadioButton_資本の額又は出資の総額_100000_x)
        Me.Panel_建築工事費予定額.Controls.Add(Me.RadioButton_資本の額又は出資の総額_10000_100000)
        Me.Panel_建築工事費予定額.Controls.Add(Me.RadioButton_資本の額又は出資の総額_3000_10000)
        Me.Panel_建築工事費予定額.Controls.Add(Me.RadioButton_資本の額又は出資の総額_1000_3000)
        Me.Panel_建築工事費予定額.Controls.Add(Me.RadioButton_資本の額又は出資の総額_0_1000)
        Me.Panel_建築工事費予定額.Controls.Add(Me.Label_資本の額又は出資の総額)
        Me.Panel_建築工事費予定額.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築工事費予定額.Location = New System.Drawing.Point(1, 50)
        Me.Panel_建築工事費予定額.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築工事費予定額.Name = "Panel_建築工事費予定額"
        Me.Panel_建築工事費予定額.Size = New System.Drawing.Size(668, 68)
        Me.Panel_建築工事費予定額.TabIndex = 2
        '
        'RadioButton_資本の額又は出資の総額_100000_x
        '
        Me.RadioButton_資本の額又は出資の総額_100000_x.AutoSize = True
        Me.RadioButton_資本の額又は出資の総額_100000_x.CancelEnable = True
        Me.RadioButton_資本の額又は出資の総額_100000_x.Location = New System.Drawing.Point(196, 46)
        Me.RadioButton_資本の額又は出資の総額_100000_x.Name = "RadioButton_資本の額又は出資の総額_100000_x"
        Me.RadioButton_資本の額又は出資の総額_100000_x.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton_資本の額又は出資の総額_100000_x.TabIndex = 5
        Me.RadioButton_資本の額又は出資の総額_100000_x.TabStop = True
        Me.RadioButton_資本の額又は出資の総額_100000_x.Text = "10億円超"
        Me.RadioButton_資本の額又は出資の総額_100000_x.UseVisualStyleBackColor = True
        '
        'RadioButton_資本の額又は出資の総額_10000_100000
        '
        Me.RadioButton_資本の額又は出資の総額_10000_100000.AutoSize = True
        Me.RadioButton_資本の額又は出資の総額_10000_100000.CancelEnable = True
        Me.RadioButton_資本の額又は出資の総額_10000_100000.Location = New System.Drawing.Point(380, 26)
        Me.RadioButton_資本の額又は出資の総額_10000_100000.Name = "RadioButton_資本の額又は出資の総額_10000_100000"
        Me.RadioButton_資本の額又は出資の総額_10000_100000.Size = New System.Drawing.Size(145, 16)
        Me.RadioButton_資本の額又は出資の総額_10000_100000.TabIndex = 4
        Me.RadioButton_資本の額又は出資の総額_10000_100000.TabStop = True
        Me.RadioButton_資本の額又は出資の総額_10000_100000.Text = "1億円超 ～ 10億円以下"
        Me.RadioButton_資本の額又は出資の総額_10000_100000.UseVisualStyleBackColor = True
        '
        'RadioButton_資本の額又は出資の総額_3000_10000
        '
        Me.RadioButton_資本の額又は出資の総額_3000_10000.AutoSize = True
        Me.RadioButton_資本の額又は出資の総額_3000_10000.CancelEnable = True
        Me.RadioButton_資本の額又は出資の総額_3000_10000.Location = New System.Drawing.Point(196, 26)
        Me.RadioButton_資本の額又は出資の総額_3000_10000.Name = "RadioButton_資本の額又は出資の総額_3000_10000"
        Me.RadioButton_資本の額又は出資の総額_3000_10000.Size = New System.Drawing.Size(159, 16)
        Me.RadioButton_資本の額又は出資の総額_3000_10000.TabIndex = 3
        Me.RadioButton_資本の額又は出資の総額_3000_10000.TabStop = True
        Me.RadioButton_資本の額又は出資の総額_3000_10000.Text = "3,000万円超 ～ 1億円以下"
        Me.RadioButton_資本の額又は出資の総額_3000_10000.UseVisualStyleBackColor = True
        '
        'RadioButton_資本の額又は出資の総額_1000_3000
        '
        Me.RadioButton_資本の額又は出資の総額_1000_3000.AutoSize = True
        Me.RadioButton_資本の額又は出資の総額_1000_3000.CancelEnable = True
        Me.RadioButton_資本の額又は出資の総額_1000_3000.Location = New System.Drawing.Point(380, 6)
        Me.RadioButton_資本の額又は出資の総額_1000_3000.Name = "RadioButton_資本の額又は出資の総額_1000_3000"
        Me.RadioButton_資本の額又は出資の総額_1000_3000.Size = New System.Drawing.Size(179, 16)
        Me.RadioButton_資本の額又は出資の総額_1000_3000.TabIndex = 2
        Me.RadioButton_資本の額又は出資の総額_1000_3000.TabStop = True
        Me.RadioButton_資本の額又は出資の総額_1000_3000.Text = "1,000万円超 ～ 3,000万円以下"
        Me.RadioButton_資本の額又は出資の総額_1000_3000.UseVisualStyleBackColor = True
        '
        'RadioButton_資本の額又は出資の総額_0_1000
        '
        Me.RadioButton_資本の額又は出資の総額_0_1000.AutoSize = True
        Me.RadioButton_資本の額又は出資の総額_0_1000.CancelEnable = True
        Me.RadioButton_資本の額又は出資の総額_0_1000.Location = New System.Drawing.Point(196, 6)
        Me.RadioButton_資本の額又は出資の総額_0_1000.Name = "RadioButton_資本の額又は出資の総額_0_1000"
        Me.RadioButton_資本の額又は出資の総額_0_1000.Size = New System.Drawing.Size(97, 16)
        Me.RadioButton_資本の額又は出資の総額_0_1000.TabIndex = 1
        Me.RadioButton_資本の額又は出資の総額_0_1000.TabStop = True
        Me.RadioButton_資本の額又は出資の総額_0_1000.Text = "1,000万円以下"
        Me.RadioButton_資本の額又は出資の総額_0_1000.UseVisualStyleBackColor = True
        '
        'Label_資本の額又は出資の総額
        '
        Me.Label_資本の額又は出資の総額.AutoSize = True
        Me.Label_資本の額又は出資の総額.Location = New System.Drawing.Point(0, 6)
        Me.Label_資本の額又は出資の総額.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資本の額又は出資の総額.Name = "Label_資本の額又は出資の総額"
        Me.Label_資本の額又は出資の総額.Size = New System.Drawing.Size(146, 12)
        Me.Label_資本の額又は出資の総額.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資本の額又は出資の総額.TabIndex = 0
        Me.Label_資本の額又は出資の総額.Text = "ﾛ．資本の額又は出資の総額"
        Me.Label_資本の額又は出資の総額.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地の位置
        '
        Me.Label_敷地の位置.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_敷地の位置.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_敷地の位置.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_敷地の位置.ForeColor = System.Drawing.Color.White
        Me.Label_敷地の位置.Location = New System.Drawing.Point(13, 317)
        Me.Label_敷地の位置.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_敷地の位置.Name = "Label_敷地の位置"
        Me.Label_敷地の位置.Size = New System.Drawing.Size(673, 25)
        Me.Label_敷地の位置.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_敷地の位置.TabIndex = 13
        Me.Label_敷地の位置.Text = "　3．敷地の位置"
        Me.Label_敷地の位置.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地の位置_Button
        '
        Me.Panel_敷地の位置_Button.AutoSize = True
        Me.Panel_敷地の位置_Button.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_敷地の位置_Button.Controls.Add(Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー)
        Me.Panel_敷地の位置_Button.Controls.Add(Me.Button_敷地の位置_地名地番の内容をコピー)
        Me.Panel_敷地の位置_Button.Location = New System.Drawing.Point(16, 352)
        Me.Panel_敷地の位置_Button.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_敷地の位置_Button.Name = "Panel_敷地の位置_Button"
        Me.Panel_敷地の位置_Button.Size = New System.Drawing.Size(523, 34)
        Me.Panel_敷地の位置_Button.TabIndex = 4
        '
        'Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー
        '
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.AutoSize = True
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Location = New System.Drawing.Point(280, 0)
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Name = "Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー"
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Size = New System.Drawing.Size(243, 34)
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.TabIndex = 13
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.Text = "確認申請書（第三面）「都市計画区域及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "準都市計画区域の内外の別等」の内容をコピー"
        Me.Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー.UseVisualStyleBackColor = True
        '
        'Button_敷地の位置_地名地番の内容をコピー
        '
        Me.Button_敷地の位置_地名地番の内容をコピー.AutoSize = True
        Me.Button_敷地の位置_地名地番の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_敷地の位置_地名地番の内容をコピー.Location = New System.Drawing.Point(0, 0)
        Me.Button_敷地の位置_地名地番の内容をコピー.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_敷地の位置_地名地番の内容をコピー.Name = "Button_敷地の位置_地名地番の内容をコピー"
        Me.Button_敷地の位置_地名地番の内容をコピー.Size = New System.Drawing.Size(253, 22)
        Me.Button_敷地の位置_地名地番の内容をコピー.TabIndex = 12
        Me.Button_敷地の位置_地名地番の内容をコピー.Text = "確認申請書（第三面）「地名地番」の内容をコピー"
        Me.Button_敷地の位置_地名地番の内容をコピー.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_敷地の位置
        '
        Me.TableLayoutPanel_敷地の位置.AutoSize = True
        Me.TableLayoutPanel_敷地の位置.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_敷地の位置.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_敷地の位置.ColumnCount = 2
        Me.TableLayoutPanel_敷地の位置.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 623.0!))
        Me.TableLayoutPanel_敷地の位置.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel_敷地の位置.Controls.Add(Me.Panel_地名地番, 0, 0)
        Me.TableLayoutPanel_敷地の位置.Controls.Add(Me.Panel_工事部分の構造, 0, 1)
        Me.TableLayoutPanel_敷地の位置.Location = New System.Drawing.Point(16, 396)
        Me.TableLayoutPanel_敷地の位置.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_敷地の位置.Name = "TableLayoutPanel_敷地の位置"
        Me.TableLayoutPanel_敷地の位置.RowCount = 2
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_敷地の位置.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_敷地の位置.Size = New System.Drawing.Size(670, 75)
        Me.TableLayoutPanel_敷地の位置.TabIndex = 5
        '
        'Panel_地名地番
        '
        Me.TableLayoutPanel_敷地の位置.SetColumnSpan(Me.Panel_地名地番, 2)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番)
        Me.Panel_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地名地番.Location = New System.Drawing.Point(1, 1)
        Me.Panel_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番.Name = "Panel_地名地番"
        Me.Panel_地名地番.Size = New System.Drawing.Size(668, 24)
        Me.Panel_地名地番.TabIndex = 0
        '
        'Label_地名地番
        '
        Me.Label_地名地番.AutoSize = True
        Me.Label_地名地番.Location = New System.Drawing.Point(0, 6)
        Me.Label_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番.Name = "Label_地名地番"
        Me.Label_地名地番.Size = New System.Drawing.Size(68, 12)
        Me.Label_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番.TabIndex = 0
        Me.Label_地名地番.Tag = ""
        Me.Label_地名地番.Text = "ｲ．地名地番"
        Me.Label_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_地名地番
        '
        Me.TextBox_地名地番.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_地名地番.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番.Location = New System.Drawing.Point(196, 3)
        Me.TextBox_地名地番.MaxLength = 256
        Me.TextBox_地名地番.MultiTextWidthB = 0
        Me.TextBox_地名地番.Name = "TextBox_地名地番"
        Me.TextBox_地名地番.Size = New System.Drawing.Size(469, 19)
        Me.TextBox_地名地番.TabIndex = 0
        Me.TextBox_地名地番.Tag = ""
        '
        'Panel_工事部分の構造
        '
        Me.TableLayoutPanel_敷地の位置.SetColumnSpan(Me.Panel_工事部分の構造, 2)
        Me.Panel_工事部分の構造.Controls.Add(Me.Label_工事部分の構造)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_市街化調整区域)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_準都市計画区域)
        Me.Panel_工事部分の構造.Controls.Add(Me.CheckBox_工事部分の構造_市街化区域)
        Me.Panel_工事部分の構造.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事部分の構造.Location = New System.Drawing.Point(1, 26)
        Me.Panel_工事部分の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事部分の構造.Name = "Panel_工事部分の構造"
        Me.Panel_工事部分の構造.Size = New System.Drawing.Size(668, 48)
        Me.Panel_工事部分の構造.TabIndex = 1
        Me.Panel_工事部分の構造.Tag = ""
        '
        'Label_工事部分の構造
        '
        Me.Label_工事部分の構造.AutoSize = True
        Me.Label_工事部分の構造.Location = New System.Drawing.Point(0, 18)
        Me.Label_工事部分の構造.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事部分の構造.Name = "Label_工事部分の構造"
        Me.Label_工事部分の構造.Size = New System.Drawing.Size(68, 12)
        Me.Label_工事部分の構造.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事部分の構造.TabIndex = 0
        Me.Label_工事部分の構造.Tag = ""
        Me.Label_工事部分の構造.Text = "ﾛ．都市計画"
        Me.Label_工事部分の構造.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_工事部分の構造_区域区分非設定都市計画区域
        '
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.AutoSize = True
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Location = New System.Drawing.Point(441, 5)
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Name = "CheckBox_工事部分の構造_区域区分非設定都市計画区域"
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Size = New System.Drawing.Size(180, 16)
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.TabIndex = 2
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Tag = ""
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.Text = "区域区分非設定都市計画区域"
        Me.CheckBox_工事部分の構造_区域区分非設定都市計画区域.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外
        '
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.AutoSize = True
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Location = New System.Drawing.Point(308, 27)
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Name = "CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外"
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Size = New System.Drawing.Size(214, 16)
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.TabIndex = 4
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Tag = ""
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.Text = "都市計画区域及び準都市計画区域外"
        Me.CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_市街化調整区域
        '
        Me.CheckBox_工事部分の構造_市街化調整区域.AutoSize = True
        Me.CheckBox_工事部分の構造_市街化調整区域.Location = New System.Drawing.Point(308, 5)
        Me.CheckBox_工事部分の構造_市街化調整区域.Name = "CheckBox_工事部分の構造_市街化調整区域"
        Me.CheckBox_工事部分の構造_市街化調整区域.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_工事部分の構造_市街化調整区域.TabIndex = 1
        Me.CheckBox_工事部分の構造_市街化調整区域.Tag = ""
        Me.CheckBox_工事部分の構造_市街化調整区域.Text = "市街化調整区域"
        Me.CheckBox_工事部分の構造_市街化調整区域.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_準都市計画区域
        '
        Me.CheckBox_工事部分の構造_準都市計画区域.AutoSize = True
        Me.CheckBox_工事部分の構造_準都市計画区域.Location = New System.Drawing.Point(196, 27)
        Me.CheckBox_工事部分の構造_準都市計画区域.Name = "CheckBox_工事部分の構造_準都市計画区域"
        Me.CheckBox_工事部分の構造_準都市計画区域.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_工事部分の構造_準都市計画区域.TabIndex = 3
        Me.CheckBox_工事部分の構造_準都市計画区域.Tag = ""
        Me.CheckBox_工事部分の構造_準都市計画区域.Text = "準都市計画区域"
        Me.CheckBox_工事部分の構造_準都市計画区域.UseVisualStyleBackColor = True
        '
        'CheckBox_工事部分の構造_市街化区域
        '
        Me.CheckBox_工事部分の構造_市街化区域.AutoSize = True
        Me.CheckBox_工事部分の構造_市街化区域.Location = New System.Drawing.Point(196, 5)
        Me.CheckBox_工事部分の構造_市街化区域.Name = "CheckBox_工事部分の構造_市街化区域"
        Me.CheckBox_工事部分の構造_市街化区域.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_工事部分の構造_市街化区域.TabIndex = 0
        Me.CheckBox_工事部分の構造_市街化区域.Tag = ""
        Me.CheckBox_工事部分の構造_市街化区域.Text = "市街化区域"
        Me.CheckBox_工事部分の構造_市街化区域.UseVisualStyleBackColor = True
        '
        'Label_工事種別
        '
        Me.Label_工事種別.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事種別.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事種別.ForeColor = System.Drawing.Color.White
        Me.Label_工事種別.Location = New System.Drawing.Point(13, 481)
        Me.Label_工事種別.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_工事種別.Name = "Label_工事種別"
        Me.Label_工事種別.Size = New System.Drawing.Size(673, 25)
        Me.Label_工事種別.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事種別.TabIndex = 0
        Me.Label_工事種別.Text = "　4．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_工事種別の内容をコピー
        '
        Me.Button_工事種別の内容をコピー.AutoSize = True
        Me.Button_工事種別の内容をコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_工事種別の内容をコピー.Location = New System.Drawing.Point(16, 516)
        Me.Button_工事種別の内容をコピー.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_工事種別の内容をコピー.Name = "Button_工事種別の内容をコピー"
        Me.Button_工事種別の内容をコピー.Size = New System.Drawing.Size(253, 22)
        Me.Button_工事種別の内容をコピー.TabIndex = 6
        Me.Button_工事種別の内容をコピー.Text = "確認申請書（第三面）「工事種別」の内容をコピー"
        Me.Button_工事種別の内容をコピー.UseVisualStyleBackColor = True
        '
        'Panel_工事種別
        '
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_移転)
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_増築)
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_改築)
        Me.Panel_工事種別.Controls.Add(Me.RadioButton_工事種別_新築)
        Me.Panel_工事種別.Location = New System.Drawing.Point(16, 548)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(417, 24)
        Me.Panel_工事種別.TabIndex = 7
        '
        'RadioButton_工事種別_移転
        '
        Me.RadioButton_工事種別_移転.AutoSize = True
        Me.RadioButton_工事種別_移転.CancelEnable = False
        Me.RadioButton_工事種別_移転.Location = New System.Drawing.Point(289, 4)
        Me.RadioButton_工事種別_移転.Name = "RadioButton_工事種別_移転"
        Me.RadioButton_工事種別_移転.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_移転.TabIndex = 3
        Me.RadioButton_工事種別_移転.TabStop = True
        Me.RadioButton_工事種別_移転.Tag = ""
        Me.RadioButton_工事種別_移転.Text = "移転"
        Me.RadioButton_工事種別_移転.UseVisualStyleBackColor = True
        '
        'RadioButton_工事種別_増築
        '
        Me.RadioButton_工事種別_増築.AutoSize = True
        Me.RadioButton_工事種別_増築.CancelEnable = False
        Me.RadioButton_工事種別_増築.Location = New System.Drawing.Point(109, 4)
        Me.RadioButton_工事種別_増築.Name = "RadioButton_工事種別_増築"
        Me.RadioButton_工事種別_増築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_増築.TabIndex = 2
        Me.RadioButton_工事種別_増築.TabStop = True
        Me.RadioButton_工事種別_増築.Tag = ""
        Me.RadioButton_工事種別_増築.Text = "増築"
        Me.RadioButton_工事種別_増築.UseVisualStyleBackColor = True
        '
        'RadioButton_工事種別_改築
        '
        Me.RadioButton_工事種別_改築.AutoSize = True
        Me.RadioButton_工事種別_改築.CancelEnable = False
        Me.RadioButton_工事種別_改築.Location = New System.Drawing.Point(199, 4)
        Me.RadioButton_工事種別_改築.Name = "RadioButton_工事種別_改築"
        Me.RadioButton_工事種別_改築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_改築.TabIndex = 1
        Me.RadioButton_工事種別_改築.TabStop = True
        Me.RadioButton_工事種別_改築.Tag = ""
        Me.RadioButton_工事種別_改築.Text = "改築"
        Me.RadioButton_工事種別_改築.UseVisualStyleBackColor = True
        '
        'RadioButton_工事種別_新築
        '
        Me.RadioButton_工事種別_新築.AutoSize = True
        Me.RadioButton_工事種別_新築.CancelEnable = False
        Me.RadioButton_工事種別_新築.Location = New System.Drawing.Point(19, 4)
        Me.RadioButton_工事種別_新築.Name = "RadioButton_工事種別_新築"
        Me.RadioButton_工事種別_新築.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton_工事種別_新築.TabIndex = 0
        Me.RadioButton_工事種別_新築.TabStop = True
        Me.RadioButton_工事種別_新築.Tag = ""
        Me.RadioButton_工事種別_新築.Text = "新築"
        Me.RadioButton_工事種別_新築.UseVisualStyleBackColor = True
        '
        'Label_主要用途
        '
        Me.Label_主要用途.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_主要用途.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_主要用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_主要用途.ForeColor = System.Drawing.Color.White
        Me.Label_主要用途.Location = New System.Drawing.Point(13, 582)
        Me.Label_主要用途.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_主要用途.Name = "Label_主要用途"
        Me.Label_主要用途.Size = New System.Drawing.Size(673, 25)
        Me.Label_主要用途.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_主要用途.TabIndex = 0
        Me.Label_主要用途.Text = "　5．主要用途"
        Me.Label_主要用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_主要用途
        '
        Me.Panel_主要用途.Controls.Add(Me.Button_区分選択)
        Me.Panel_主要用途.Controls.Add(Me.TableLayoutPanel_主要用途)
        Me.Panel_主要用途.Location = New System.Drawing.Point(16, 617)
        Me.Panel_主要用途.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_主要用途.Name = "Panel_主要用途"
        Me.Panel_主要用途.Size = New System.Drawing.Size(300, 77)
        Me.Panel_主要用途.TabIndex = 8
        '
        'Button_区分選択
        '
        Me.Button_区分選択.Enabled = False
        Me.Button_区分選択.Location = New System.Drawing.Point(206, 2)
        Me.Button_区分選択.Name = "Button_区分選択"
        Me.Button_区分選択.Size = New System.Drawing.Size(75, 23)
        Me.Button_区分選択.TabIndex = 1
        Me.Button_区分選択.Text = "区分選択"
        Me.Button_区分選択.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_主要用途
        '
        Me.TableLayoutPanel_主要用途.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_主要用途.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_主要用途.ColumnCount = 2
        Me.TableLayoutPanel_主要用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel_主要用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.Label_主要用途_産業専用建築物, 1, 2)
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.Label_主要用途_居住産業併用建築物, 1, 1)
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.RadioButton_主要用途_居住専用建築物, 0, 0)
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.RadioButton_主要用途_居住産業併用建築物, 0, 1)
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.RadioButton_主要用途_産業専用建築物, 0, 2)
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.Label_主要用途_居住専用建築物, 1, 0)
        Me.TableLayoutPanel_主要用途.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_主要用途.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_主要用途.Name = "TableLayoutPanel_主要用途"
        Me.TableLayoutPanel_主要用途.RowCount = 3
        Me.TableLayoutPanel_主要用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_主要用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_主要用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_主要用途.Size = New System.Drawing.Size(196, 76)
        Me.TableLayoutPanel_主要用途.TabIndex = 0
        '
        'Label_主要用途_産業専用建築物
        '
        Me.Label_主要用途_産業専用建築物.AutoSize = True
        Me.Label_主要用途_産業専用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_産業専用建築物.Location = New System.Drawing.Point(157, 51)
        Me.Label_主要用途_産業専用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_産業専用建築物.Name = "Label_主要用途_産業専用建築物"
        Me.Label_主要用途_産業専用建築物.Size = New System.Drawing.Size(38, 24)
        Me.Label_主要用途_産業専用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_産業専用建築物.TabIndex = 3
        Me.Label_主要用途_産業専用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_主要用途_居住産業併用建築物
        '
        Me.Label_主要用途_居住産業併用建築物.AutoSize = True
        Me.Label_主要用途_居住産業併用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_居住産業併用建築物.Location = New System.Drawing.Point(157, 26)
        Me.Label_主要用途_居住産業併用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_居住産業併用建築物.Name = "Label_主要用途_居住産業併用建築物"
        Me.Label_主要用途_居住産業併用建築物.Size = New System.Drawing.Size(38, 24)
        Me.Label_主要用途_居住産業併用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_居住産業併用建築物.TabIndex = 2
        Me.Label_主要用途_居住産業併用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_主要用途_居住専用建築物
        '
        Me.RadioButton_主要用途_居住専用建築物.AutoSize = True
        Me.RadioButton_主要用途_居住専用建築物.CancelEnable = False
        Me.RadioButton_主要用途_居住専用建築物.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton_主要用途_居住専用建築物.Name = "RadioButton_主要用途_居住専用建築物"
        Me.RadioButton_主要用途_居住専用建築物.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_主要用途_居住専用建築物.TabIndex = 0
        Me.RadioButton_主要用途_居住専用建築物.TabStop = True
        Me.RadioButton_主要用途_居住専用建築物.Tag = ""
        Me.RadioButton_主要用途_居住専用建築物.Text = "居住専用建築物"
        Me.RadioButton_主要用途_居住専用建築物.UseVisualStyleBackColor = True
        '
        'RadioButton_主要用途_居住産業併用建築物
        '
        Me.RadioButton_主要用途_居住産業併用建築物.AutoSize = True
        Me.RadioButton_主要用途_居住産業併用建築物.CancelEnable = False
        Me.RadioButton_主要用途_居住産業併用建築物.Location = New System.Drawing.Point(4, 29)
        Me.RadioButton_主要用途_居住産業併用建築物.Name = "RadioButton_主要用途_居住産業併用建築物"
        Me.RadioButton_主要用途_居住産業併用建築物.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton_主要用途_居住産業併用建築物.TabIndex = 0
        Me.RadioButton_主要用途_居住産業併用建築物.TabStop = True
        Me.RadioButton_主要用途_居住産業併用建築物.Tag = ""
        Me.RadioButton_主要用途_居住産業併用建築物.Text = "居住産業併用建築物"
        Me.RadioButton_主要用途_居住産業併用建築物.UseVisualStyleBackColor = True
        '
        'RadioButton_主要用途_産業専用建築物
        '
        Me.RadioButton_主要用途_産業専用建築物.AutoSize = True
        Me.RadioButton_主要用途_産業専用建築物.CancelEnable = False
        Me.RadioButton_主要用途_産業専用建築物.Location = New System.Drawing.Point(4, 54)
        Me.RadioButton_主要用途_産業専用建築物.Name = "RadioButton_主要用途_産業専用建築物"
        Me.RadioButton_主要用途_産業専用建築物.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_主要用途_産業専用建築物.TabIndex = 0
        Me.RadioButton_主要用途_産業専用建築物.TabStop = True
        Me.RadioButton_主要用途_産業専用建築物.Tag = ""
        Me.RadioButton_主要用途_産業専用建築物.Text = "産業専用建築物"
        Me.RadioButton_主要用途_産業専用建築物.UseVisualStyleBackColor = True
        '
        'Label_主要用途_居住専用建築物
        '
        Me.Label_主要用途_居住専用建築物.AutoSize = True
        Me.Label_主要用途_居住専用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_居住専用建築物.Location = New System.Drawing.Point(157, 1)
        Me.Label_主要用途_居住専用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_居住専用建築物.Name = "Label_主要用途_居住専用建築物"
        Me.Label_主要用途_居住専用建築物.Size = New System.Drawing.Size(38, 24)
        Me.Label_主要用途_居住専用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_居住専用建築物.TabIndex = 1
        Me.Label_主要用途_居住専用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '入力フォーム_一の建築物ごとの内容1
        '
        Me.入力フォーム_一の建築物ごとの内容1.AutoSize = True
        Me.入力フォーム_一の建築物ごとの内容1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_一の建築物ごとの内容1.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_一の建築物ごとの内容1.InputInfo = False
        Me.入力フォーム_一の建築物ごとの内容1.Location = New System.Drawing.Point(13, 707)
        Me.入力フォーム_一の建築物ごとの内容1.Name = "入力フォーム_一の建築物ごとの内容1"
        Me.入力フォーム_一の建築物ごとの内容1.Size = New System.Drawing.Size(673, 360)
        Me.入力フォーム_一の建築物ごとの内容1.TabIndex = 9
        Me.入力フォーム_一の建築物ごとの内容1.番号 = CType(1, Integer?)
        '
        '入力フォーム_一の建築物ごとの内容2
        '
        Me.入力フォーム_一の建築物ごとの内容2.AutoSize = True
        Me.入力フォーム_一の建築物ごとの内容2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_一の建築物ごとの内容2.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_一の建築物ごとの内容2.InputInfo = False
        Me.入力フォーム_一の建築物ごとの内容2.Location = New System.Drawing.Point(13, 1073)
        Me.入力フォーム_一の建築物ごとの内容2.Name = "入力フォーム_一の建築物ごとの内容2"
        Me.入力フォーム_一の建築物ごとの内容2.Size = New System.Drawing.Size(673, 360)
        Me.入力フォーム_一の建築物ごとの内容2.TabIndex = 10
        Me.入力フォーム_一の建築物ごとの内容2.番号 = CType(2, Integer?)
        '
        '入力フォーム_一の建築物ごとの内容3
        '
        Me.入力フォーム_一の建築物ごとの内容3.AutoSize = True
        Me.入力フォーム_一の建築物ごとの内容3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_一の建築物ごとの内容3.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_一の建築物ごとの内容3.InputInfo = False
        Me.入力フォーム_一の建築物ごとの内容3.Location = New System.Drawing.Point(13, 1439)
        Me.入力フォーム_一の建築物ごとの内容3.Name = "入力フォーム_一の建築物ごとの内容3"
        Me.入力フォーム_一の建築物ごとの内容3.Size = New System.Drawing.Size(673, 360)
        Me.入力フォーム_一の建築物ごとの内容3.TabIndex = 11
        Me.入力フォーム_一の建築物ごとの内容3.番号 = CType(3, Integer?)
        '
        'Label_新築工事の場合における敷地面積
        '
        Me.Label_新築工事の場合における敷地面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_新築工事の場合における敷地面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_新築工事の場合における敷地面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_新築工事の場合における敷地面積.ForeColor = System.Drawing.Color.White
        Me.Label_新築工事の場合における敷地面積.Location = New System.Drawing.Point(13, 1802)
        Me.Label_新築工事の場合における敷地面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_新築工事の場合における敷地面積.Name = "Label_新築工事の場合における敷地面積"
        Me.Label_新築工事の場合における敷地面積.Size = New System.Drawing.Size(673, 25)
        Me.Label_新築工事の場合における敷地面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_新築工事の場合における敷地面積.TabIndex = 0
        Me.Label_新築工事の場合における敷地面積.Text = "　7．新築工事の場合における敷地面積"
        Me.Label_新築工事の場合における敷地面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_新築工事の場合における敷地面積
        '
        Me.Panel_新築工事の場合における敷地面積.AutoSize = True
        Me.Panel_新築工事の場合における敷地面積.Controls.Add(Me.TextBox_新築工事の場合における敷地面積)
        Me.Panel_新築工事の場合における敷地面積.Controls.Add(Me.Label_新築工事の場合における敷地面積_単位)
        Me.Panel_新築工事の場合における敷地面積.Location = New System.Drawing.Point(16, 1837)
        Me.Panel_新築工事の場合における敷地面積.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.Panel_新築工事の場合における敷地面積.Name = "Panel_新築工事の場合における敷地面積"
        Me.Panel_新築工事の場合における敷地面積.Size = New System.Drawing.Size(126, 24)
        Me.Panel_新築工事の場合における敷地面積.TabIndex = 12
        '
        'TextBox_新築工事の場合における敷地面積
        '
        Me.TextBox_新築工事の場合における敷地面積.DecimalDigit = 2
        Me.TextBox_新築工事の場合における敷地面積.DecimalValue = Nothing
        Me.TextBox_新築工事の場合における敷地面積.Enabled = False
        Me.TextBox_新築工事の場合における敷地面積.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_新築工事の場合における敷地面積.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_新築工事の場合における敷地面積.ForeColor = System.Drawing.Color.Black
        Me.TextBox_新築工事の場合における敷地面積.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_新築工事の場合における敷地面積.IntegerValue = Nothing
        Me.TextBox_新築工事の場合における敷地面積.Location = New System.Drawing.Point(3, 2)
        Me.TextBox_新築工事の場合における敷地面積.MaxLength = 13
        Me.TextBox_新築工事の場合における敷地面積.MinusPermit = True
        Me.TextBox_新築工事の場合における敷地面積.MultiTextWidthB = 0
        Me.TextBox_新築工事の場合における敷地面積.Name = "TextBox_新築工事の場合における敷地面積"
        Me.TextBox_新築工事の場合における敷地面積.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_新築工事の場合における敷地面積.TabIndex = 0
        Me.TextBox_新築工事の場合における敷地面積.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_新築工事の場合における敷地面積.TrimDecimalEndZero = False
        '
        'Label_新築工事の場合における敷地面積_単位
        '
        Me.Label_新築工事の場合における敷地面積_単位.AutoSize = True
        Me.Label_新築工事の場合における敷地面積_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_新築工事の場合における敷地面積_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_新築工事の場合における敷地面積_単位.Name = "Label_新築工事の場合における敷地面積_単位"
        Me.Label_新築工事の場合における敷地面積_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_新築工事の場合における敷地面積_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_新築工事の場合における敷地面積_単位.TabIndex = 15
        Me.Label_新築工事の場合における敷地面積_単位.Text = "㎡"
        Me.Label_新築工事の場合における敷地面積_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_他の一の建築物ごとの内容
        '
        Me.TabPage_他の一の建築物ごとの内容.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の一の建築物ごとの内容.Controls.Add(Me.入力フォーム_他の一の建築物ごとの内容)
        Me.TabPage_他の一の建築物ごとの内容.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の一の建築物ごとの内容.Name = "TabPage_他の一の建築物ごとの内容"
        Me.TabPage_他の一の建築物ごとの内容.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の一の建築物ごとの内容.TabIndex = 1
        Me.TabPage_他の一の建築物ごとの内容.Text = "他の一の建築物ごとの内容"
        '
        '入力フォーム_他の一の建築物ごとの内容
        '
        Me.入力フォーム_他の一の建築物ごとの内容.ClearVisible = False
        Me.入力フォーム_他の一の建築物ごとの内容.CurrentIndex = 0
        Me.入力フォーム_他の一の建築物ごとの内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の一の建築物ごとの内容.EndNumber = 99
        Me.入力フォーム_他の一の建築物ごとの内容.FormName = Nothing
        Me.入力フォーム_他の一の建築物ごとの内容.IndexCount = 10
        Me.入力フォーム_他の一の建築物ごとの内容.IndexSize = 10
        Me.入力フォーム_他の一の建築物ごとの内容.InputInfo = False
        Me.入力フォーム_他の一の建築物ごとの内容.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の一の建築物ごとの内容.Name = "入力フォーム_他の一の建築物ごとの内容"
        Me.入力フォーム_他の一の建築物ごとの内容.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の一の建築物ごとの内容.StartNumber = 4
        Me.入力フォーム_他の一の建築物ごとの内容.TabIndex = 0
        '
        '申請書作成画面_建築工事届_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_建築工事届_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_第二面.ResumeLayout(False)
        Me.TabPage_第二面.PerformLayout()
        Me.FlowLayoutPanel_第二面.ResumeLayout(False)
        Me.FlowLayoutPanel_第二面.PerformLayout()
        Me.TableLayoutPanel_着工及び工事完了の予定期日.ResumeLayout(False)
        Me.Panel_工事完了予定期日.ResumeLayout(False)
        Me.Panel_工事完了予定期日.PerformLayout()
        Me.Panel_着工予定期日.ResumeLayout(False)
        Me.Panel_着工予定期日.PerformLayout()
        Me.TableLayoutPanel_建築主.ResumeLayout(False)
        Me.Panel_種別.ResumeLayout(False)
        Me.Panel_種別.PerformLayout()
        Me.Panel_建築工事費予定額.ResumeLayout(False)
        Me.Panel_建築工事費予定額.PerformLayout()
        Me.Panel_敷地の位置_Button.ResumeLayout(False)
        Me.Panel_敷地の位置_Button.PerformLayout()
        Me.TableLayoutPanel_敷地の位置.ResumeLayout(False)
        Me.Panel_地名地番.ResumeLayout(False)
        Me.Panel_地名地番.PerformLayout()
        Me.Panel_工事部分の構造.ResumeLayout(False)
        Me.Panel_工事部分の構造.PerformLayout()
        Me.Panel_工事種別.ResumeLayout(False)
        Me.Panel_工事種別.PerformLayout()
        Me.Panel_主要用途.ResumeLayout(False)
        Me.TableLayoutPanel_主要用途.ResumeLayout(False)
        Me.TableLayoutPanel_主要用途.PerformLayout()
        Me.Panel_新築工事の場合における敷地面積.ResumeLayout(False)
        Me.Panel_新築工事の場合における敷地面積.PerformLayout()
        Me.TabPage_他の一の建築物ごとの内容.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_第二面 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の一の建築物ごとの内容 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の一の建築物ごとの内容 As CALMETRO.入力フォーム_他の一の建築物ごとの内容
    Friend WithEvents FlowLayoutPanel_第二面 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_建築主 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_建築主 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_敷地の位置 As CALMETRO.NormalLabel
    Friend WithEvents Panel_敷地の位置_Button As System.Windows.Forms.Panel
    Friend WithEvents Button_敷地の位置_都市計画区域及び準都市計画区域の内外の別等の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Button_敷地の位置_地名地番の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents TableLayoutPanel_敷地の位置 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_着工及び工事完了の予定期日 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_着工及び工事完了の予定期日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_着工予定期日 As System.Windows.Forms.Panel
    Friend WithEvents JapaneseCalendarControl_着工予定期日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents JapaneseCalendarControl_工事完了予定期日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_工事種別 As CALMETRO.NormalLabel
    Friend WithEvents Button_工事種別の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents Panel_工事種別 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_工事種別_移転 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_工事種別_増築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_工事種別_改築 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_工事種別_新築 As CALMETRO.NormalRadioButton
    Friend WithEvents Label_主要用途 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_主要用途 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_主要用途_産業専用建築物 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_主要用途_居住産業併用建築物 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_主要用途_居住専用建築物 As CALMETRO.NormalRadioButton
    Friend WithEvents 入力フォーム_一の建築物ごとの内容1 As CALMETRO.入力フォーム_一の建築物ごとの内容
    Friend WithEvents 入力フォーム_一の建築物ごとの内容2 As CALMETRO.入力フォーム_一の建築物ごとの内容
    Friend WithEvents 入力フォーム_一の建築物ごとの内容3 As CALMETRO.入力フォーム_一の建築物ごとの内容
    Friend WithEvents Label_新築工事の場合における敷地面積 As CALMETRO.NormalLabel
    Friend WithEvents Panel_新築工事の場合における敷地面積 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_新築工事の場合における敷地面積 As CALMETRO.NumberTextBox
    Friend WithEvents Label_新築工事の場合における敷地面積_単位 As CALMETRO.NormalLabel
    Friend WithEvents Panel_工事部分の構造 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_工事部分の構造_区域区分非設定都市計画区域 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_都市計画区域及び準都市計画区域外 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_市街化調整区域 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_準都市計画区域 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_工事部分の構造_市街化区域 As CALMETRO.NormalCheckBox
    Friend WithEvents Label_地名地番 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事部分の構造 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_地名地番 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_建築工事費予定額 As System.Windows.Forms.Panel
    Friend WithEvents Label_資本の額又は出資の総額 As CALMETRO.NormalLabel
    Friend WithEvents Label_種別 As CALMETRO.NormalLabel
    Friend WithEvents Panel_種別 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_種別_個人 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_種別_都道府県 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_種別_会社でない団体 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_種別_国 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_種別_会社 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_種別_市区町村 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_地名地番 As System.Windows.Forms.Panel
    Friend WithEvents Panel_主要用途 As System.Windows.Forms.Panel
    Friend WithEvents Button_区分選択 As CALMETRO.NormalButton
    Friend WithEvents Label_主要用途_産業専用建築物 As CALMETRO.NormalLabel
    Friend WithEvents Label_主要用途_居住産業併用建築物 As CALMETRO.NormalLabel
    Friend WithEvents Label_主要用途_居住専用建築物 As CALMETRO.NormalLabel
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents Panel_工事完了予定期日 As System.Windows.Forms.Panel
    Friend WithEvents Label_工事完了予定期日 As CALMETRO.NormalLabel
    Friend WithEvents Label_着工予定期日 As CALMETRO.NormalLabel
    Friend WithEvents Button_工事着手予定年月日_工事完了予定年月日の内容をコピー As CALMETRO.NormalButton
    Friend WithEvents RadioButton_資本の額又は出資の総額_0_1000 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_資本の額又は出資の総額_100000_x As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_資本の額又は出資の総額_10000_100000 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_資本の額又は出資の総額_3000_10000 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_資本の額又は出資の総額_1000_3000 As CALMETRO.NormalRadioButton
End Class
