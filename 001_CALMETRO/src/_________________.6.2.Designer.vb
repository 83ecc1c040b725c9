<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_建築工事届_第四面
    Inherits MasterControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_第四面 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_除却建築物 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox_除却工事の有無 = New CALMETRO.NormalCheckBox()
        Me.Panel_除却建築物の概要 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_除却建築物 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の数 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の数 = New CALMETRO.NumberTextBox()
        Me.RadioButton_主要用途_産業専用建築物 = New CALMETRO.NormalRadioButton()
        Me.Label_主要用途_居住産業併用建築物 = New CALMETRO.NormalLabel()
        Me.Label_主要用途_産業専用建築物 = New CALMETRO.NormalLabel()
        Me.Label_主要用途_居住専用建築物 = New CALMETRO.NormalLabel()
        Me.RadioButton_主要用途_居住産業併用建築物 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_主要用途_居住専用建築物 = New CALMETRO.NormalRadioButton()
        Me.Panel_除却要因 = New System.Windows.Forms.Panel()
        Me.CheckBox_除却要因_その他 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_除却要因_老朽化して危険があるため = New CALMETRO.NormalCheckBox()
        Me.Panel_住宅の利用関係 = New System.Windows.Forms.Panel()
        Me.CheckBox_住宅の利用関係_給与住宅 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_住宅の利用関係_貸家 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_住宅の利用関係_持家 = New CALMETRO.NormalCheckBox()
        Me.Panel_建築物の評価額 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の評価額 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の評価額_単位 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の床面積の合計 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の床面積の合計 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の床面積の合計_単位 = New CALMETRO.NormalLabel()
        Me.Panel_住宅の戸数 = New System.Windows.Forms.Panel()
        Me.TextBox_住宅の戸数 = New CALMETRO.NumberTextBox()
        Me.Label_住宅の戸数_単位 = New CALMETRO.NormalLabel()
        Me.Label_建築物の評価額 = New CALMETRO.NormalLabel()
        Me.Label_主要用途 = New CALMETRO.NormalLabel()
        Me.Label_除却要因 = New CALMETRO.NormalLabel()
        Me.Label_構造種別 = New CALMETRO.NormalLabel()
        Me.Label_建築物の数 = New CALMETRO.NormalLabel()
        Me.Label_住宅の戸数 = New CALMETRO.NormalLabel()
        Me.Label_住宅の利用関係 = New CALMETRO.NormalLabel()
        Me.Label_建築物の床面積の合計 = New CALMETRO.NormalLabel()
        Me.Panel_構造種別 = New System.Windows.Forms.Panel()
        Me.CheckBox_構造種別_その他 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_構造種別_木造 = New CALMETRO.NormalCheckBox()
        Me.Button_区分選択 = New CALMETRO.NormalButton()
        Me.TabControl.SuspendLayout()
        Me.TabPage_第四面.SuspendLayout()
        Me.FlowLayoutPanel_除却建築物.SuspendLayout()
        Me.Panel_除却建築物の概要.SuspendLayout()
        Me.TableLayoutPanel_除却建築物.SuspendLayout()
        Me.Panel_建築物の数.SuspendLayout()
        Me.Panel_除却要因.SuspendLayout()
        Me.Panel_住宅の利用関係.SuspendLayout()
        Me.Panel_建築物の評価額.SuspendLayout()
        Me.Panel_建築物の床面積の合計.SuspendLayout()
        Me.Panel_住宅の戸数.SuspendLayout()
        Me.Panel_構造種別.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_第四面)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_第四面
        '
        Me.TabPage_第四面.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_第四面.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_第四面.Controls.Add(Me.FlowLayoutPanel_除却建築物)
        Me.TabPage_第四面.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_第四面.Name = "TabPage_第四面"
        Me.TabPage_第四面.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_第四面.TabIndex = 0
        Me.TabPage_第四面.Text = "第四面"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 6
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_除却建築物
        '
        Me.FlowLayoutPanel_除却建築物.AutoScroll = True
        Me.FlowLayoutPanel_除却建築物.AutoSize = True
        Me.FlowLayoutPanel_除却建築物.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_除却建築物.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_除却建築物.Controls.Add(Me.CheckBox_除却工事の有無)
        Me.FlowLayoutPanel_除却建築物.Controls.Add(Me.Panel_除却建築物の概要)
        Me.FlowLayoutPanel_除却建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_除却建築物.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_除却建築物.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_除却建築物.Name = "FlowLayoutPanel_除却建築物"
        Me.FlowLayoutPanel_除却建築物.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_除却建築物.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_除却建築物.TabIndex = 2
        Me.FlowLayoutPanel_除却建築物.WrapContents = False
        '
        'CheckBox_除却工事の有無
        '
        Me.CheckBox_除却工事の有無.AutoSize = True
        Me.CheckBox_除却工事の有無.Location = New System.Drawing.Point(13, 10)
        Me.CheckBox_除却工事の有無.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.CheckBox_除却工事の有無.Name = "CheckBox_除却工事の有無"
        Me.CheckBox_除却工事の有無.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_除却工事の有無.TabIndex = 0
        Me.CheckBox_除却工事の有無.Text = "除却建築物の有無"
        Me.CheckBox_除却工事の有無.UseVisualStyleBackColor = True
        '
        'Panel_除却建築物の概要
        '
        Me.Panel_除却建築物の概要.AutoSize = True
        Me.Panel_除却建築物の概要.Controls.Add(Me.TableLayoutPanel_除却建築物)
        Me.Panel_除却建築物の概要.Controls.Add(Me.Button_区分選択)
        Me.Panel_除却建築物の概要.Location = New System.Drawing.Point(13, 36)
        Me.Panel_除却建築物の概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Panel_除却建築物の概要.Name = "Panel_除却建築物の概要"
        Me.Panel_除却建築物の概要.Size = New System.Drawing.Size(554, 251)
        Me.Panel_除却建築物の概要.TabIndex = 2
        '
        'TableLayoutPanel_除却建築物
        '
        Me.TableLayoutPanel_除却建築物.AutoSize = True
        Me.TableLayoutPanel_除却建築物.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_除却建築物.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_除却建築物.ColumnCount = 4
        Me.TableLayoutPanel_除却建築物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_除却建築物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_除却建築物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_除却建築物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_建築物の数, 2, 5)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.RadioButton_主要用途_産業専用建築物, 2, 2)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_主要用途_居住産業併用建築物, 3, 1)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_主要用途_産業専用建築物, 3, 2)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_主要用途_居住専用建築物, 3, 0)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.RadioButton_主要用途_居住産業併用建築物, 2, 1)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.RadioButton_主要用途_居住専用建築物, 2, 0)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_除却要因, 2, 3)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_住宅の利用関係, 2, 7)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_建築物の評価額, 2, 9)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_建築物の床面積の合計, 2, 8)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_住宅の戸数, 2, 6)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_建築物の評価額, 0, 9)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_主要用途, 0, 0)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_除却要因, 0, 3)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_構造種別, 0, 4)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_建築物の数, 0, 5)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_住宅の戸数, 0, 6)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_住宅の利用関係, 0, 7)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Label_建築物の床面積の合計, 0, 8)
        Me.TableLayoutPanel_除却建築物.Controls.Add(Me.Panel_構造種別, 2, 4)
        Me.TableLayoutPanel_除却建築物.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_除却建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_除却建築物.Name = "TableLayoutPanel_除却建築物"
        Me.TableLayoutPanel_除却建築物.RowCount = 10
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_除却建築物.Size = New System.Drawing.Size(463, 251)
        Me.TableLayoutPanel_除却建築物.TabIndex = 1
        '
        'Panel_建築物の数
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_建築物の数, 2)
        Me.Panel_建築物の数.Controls.Add(Me.TextBox_建築物の数)
        Me.Panel_建築物の数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の数.Location = New System.Drawing.Point(203, 126)
        Me.Panel_建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の数.Name = "Panel_建築物の数"
        Me.Panel_建築物の数.Size = New System.Drawing.Size(259, 24)
        Me.Panel_建築物の数.TabIndex = 8
        Me.Panel_建築物の数.Tag = ""
        '
        'TextBox_建築物の数
        '
        Me.TextBox_建築物の数.DecimalDigit = 0
        Me.TextBox_建築物の数.DecimalValue = Nothing
        Me.TextBox_建築物の数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の数.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の数.IntegerValue = Nothing
        Me.TextBox_建築物の数.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_建築物の数.MaxLength = 4
        Me.TextBox_建築物の数.MinusPermit = True
        Me.TextBox_建築物の数.MultiTextWidthB = 0
        Me.TextBox_建築物の数.Name = "TextBox_建築物の数"
        Me.TextBox_建築物の数.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の数.TabIndex = 0
        Me.TextBox_建築物の数.Tag = ""
        Me.TextBox_建築物の数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の数.TrimDecimalEndZero = False
        '
        'RadioButton_主要用途_産業専用建築物
        '
        Me.RadioButton_主要用途_産業専用建築物.AutoSize = True
        Me.RadioButton_主要用途_産業専用建築物.CancelEnable = False
        Me.RadioButton_主要用途_産業専用建築物.Location = New System.Drawing.Point(206, 54)
        Me.RadioButton_主要用途_産業専用建築物.Name = "RadioButton_主要用途_産業専用建築物"
        Me.RadioButton_主要用途_産業専用建築物.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_主要用途_産業専用建築物.TabIndex = 4
        Me.RadioButton_主要用途_産業専用建築物.TabStop = True
        Me.RadioButton_主要用途_産業専用建築物.Tag = ""
        Me.RadioButton_主要用途_産業専用建築物.Text = "産業専用建築物"
        Me.RadioButton_主要用途_産業専用建築物.UseVisualStyleBackColor = True
        '
        'Label_主要用途_居住産業併用建築物
        '
        Me.Label_主要用途_居住産業併用建築物.AutoSize = True
        Me.Label_主要用途_居住産業併用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_居住産業併用建築物.Location = New System.Drawing.Point(404, 26)
        Me.Label_主要用途_居住産業併用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_居住産業併用建築物.Name = "Label_主要用途_居住産業併用建築物"
        Me.Label_主要用途_居住産業併用建築物.Size = New System.Drawing.Size(58, 24)
        Me.Label_主要用途_居住産業併用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_居住産業併用建築物.TabIndex = 10
        Me.Label_主要用途_居住産業併用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_主要用途_産業専用建築物
        '
        Me.Label_主要用途_産業専用建築物.AutoSize = True
        Me.Label_主要用途_産業専用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_産業専用建築物.Location = New System.Drawing.Point(404, 51)
        Me.Label_主要用途_産業専用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_産業専用建築物.Name = "Label_主要用途_産業専用建築物"
        Me.Label_主要用途_産業専用建築物.Size = New System.Drawing.Size(58, 24)
        Me.Label_主要用途_産業専用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_産業専用建築物.TabIndex = 11
        Me.Label_主要用途_産業専用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_主要用途_居住専用建築物
        '
        Me.Label_主要用途_居住専用建築物.AutoSize = True
        Me.Label_主要用途_居住専用建築物.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途_居住専用建築物.Location = New System.Drawing.Point(404, 1)
        Me.Label_主要用途_居住専用建築物.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_居住専用建築物.Name = "Label_主要用途_居住専用建築物"
        Me.Label_主要用途_居住専用建築物.Size = New System.Drawing.Size(58, 24)
        Me.Label_主要用途_居住専用建築物.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_居住専用建築物.TabIndex = 9
        Me.Label_主要用途_居住専用建築物.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_主要用途_居住産業併用建築物
        '
        Me.RadioButton_主要用途_居住産業併用建築物.AutoSize = True
        Me.RadioButton_主要用途_居住産業併用建築物.CancelEnable = False
        Me.RadioButton_主要用途_居住産業併用建築物.Location = New System.Drawing.Point(206, 29)
        Me.RadioButton_主要用途_居住産業併用建築物.Name = "RadioButton_主要用途_居住産業併用建築物"
        Me.RadioButton_主要用途_居住産業併用建築物.Size = New System.Drawing.Size(131, 16)
        Me.RadioButton_主要用途_居住産業併用建築物.TabIndex = 2
        Me.RadioButton_主要用途_居住産業併用建築物.TabStop = True
        Me.RadioButton_主要用途_居住産業併用建築物.Tag = ""
        Me.RadioButton_主要用途_居住産業併用建築物.Text = "居住産業併用建築物"
        Me.RadioButton_主要用途_居住産業併用建築物.UseVisualStyleBackColor = True
        '
        'RadioButton_主要用途_居住専用建築物
        '
        Me.RadioButton_主要用途_居住専用建築物.AutoSize = True
        Me.RadioButton_主要用途_居住専用建築物.CancelEnable = False
        Me.RadioButton_主要用途_居住専用建築物.Location = New System.Drawing.Point(206, 4)
        Me.RadioButton_主要用途_居住専用建築物.Name = "RadioButton_主要用途_居住専用建築物"
        Me.RadioButton_主要用途_居住専用建築物.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_主要用途_居住専用建築物.TabIndex = 0
        Me.RadioButton_主要用途_居住専用建築物.TabStop = True
        Me.RadioButton_主要用途_居住専用建築物.Tag = ""
        Me.RadioButton_主要用途_居住専用建築物.Text = "居住専用建築物"
        Me.RadioButton_主要用途_居住専用建築物.UseVisualStyleBackColor = True
        '
        'Panel_除却要因
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_除却要因, 2)
        Me.Panel_除却要因.Controls.Add(Me.CheckBox_除却要因_その他)
        Me.Panel_除却要因.Controls.Add(Me.CheckBox_除却要因_老朽化して危険があるため)
        Me.Panel_除却要因.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_除却要因.Location = New System.Drawing.Point(203, 76)
        Me.Panel_除却要因.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_除却要因.Name = "Panel_除却要因"
        Me.Panel_除却要因.Size = New System.Drawing.Size(259, 24)
        Me.Panel_除却要因.TabIndex = 6
        Me.Panel_除却要因.Tag = ""
        '
        'CheckBox_除却要因_その他
        '
        Me.CheckBox_除却要因_その他.AutoSize = True
        Me.CheckBox_除却要因_その他.Location = New System.Drawing.Point(173, 4)
        Me.CheckBox_除却要因_その他.Name = "CheckBox_除却要因_その他"
        Me.CheckBox_除却要因_その他.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_除却要因_その他.TabIndex = 1
        Me.CheckBox_除却要因_その他.Tag = ""
        Me.CheckBox_除却要因_その他.Text = "その他"
        Me.CheckBox_除却要因_その他.UseVisualStyleBackColor = True
        '
        'CheckBox_除却要因_老朽化して危険があるため
        '
        Me.CheckBox_除却要因_老朽化して危険があるため.AutoSize = True
        Me.CheckBox_除却要因_老朽化して危険があるため.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox_除却要因_老朽化して危険があるため.Name = "CheckBox_除却要因_老朽化して危険があるため"
        Me.CheckBox_除却要因_老朽化して危険があるため.Size = New System.Drawing.Size(138, 16)
        Me.CheckBox_除却要因_老朽化して危険があるため.TabIndex = 0
        Me.CheckBox_除却要因_老朽化して危険があるため.Tag = ""
        Me.CheckBox_除却要因_老朽化して危険があるため.Text = "老朽して危険があるため"
        Me.CheckBox_除却要因_老朽化して危険があるため.UseVisualStyleBackColor = True
        '
        'Panel_住宅の利用関係
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_住宅の利用関係, 2)
        Me.Panel_住宅の利用関係.Controls.Add(Me.CheckBox_住宅の利用関係_給与住宅)
        Me.Panel_住宅の利用関係.Controls.Add(Me.CheckBox_住宅の利用関係_貸家)
        Me.Panel_住宅の利用関係.Controls.Add(Me.CheckBox_住宅の利用関係_持家)
        Me.Panel_住宅の利用関係.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住宅の利用関係.Location = New System.Drawing.Point(203, 176)
        Me.Panel_住宅の利用関係.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住宅の利用関係.Name = "Panel_住宅の利用関係"
        Me.Panel_住宅の利用関係.Size = New System.Drawing.Size(259, 24)
        Me.Panel_住宅の利用関係.TabIndex = 10
        Me.Panel_住宅の利用関係.Tag = ""
        '
        'CheckBox_住宅の利用関係_給与住宅
        '
        Me.CheckBox_住宅の利用関係_給与住宅.AutoSize = True
        Me.CheckBox_住宅の利用関係_給与住宅.Location = New System.Drawing.Point(173, 4)
        Me.CheckBox_住宅の利用関係_給与住宅.Name = "CheckBox_住宅の利用関係_給与住宅"
        Me.CheckBox_住宅の利用関係_給与住宅.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_住宅の利用関係_給与住宅.TabIndex = 2
        Me.CheckBox_住宅の利用関係_給与住宅.Tag = ""
        Me.CheckBox_住宅の利用関係_給与住宅.Text = "給与住宅"
        Me.CheckBox_住宅の利用関係_給与住宅.UseVisualStyleBackColor = True
        '
        'CheckBox_住宅の利用関係_貸家
        '
        Me.CheckBox_住宅の利用関係_貸家.AutoSize = True
        Me.CheckBox_住宅の利用関係_貸家.Location = New System.Drawing.Point(88, 4)
        Me.CheckBox_住宅の利用関係_貸家.Name = "CheckBox_住宅の利用関係_貸家"
        Me.CheckBox_住宅の利用関係_貸家.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_住宅の利用関係_貸家.TabIndex = 1
        Me.CheckBox_住宅の利用関係_貸家.Tag = ""
        Me.CheckBox_住宅の利用関係_貸家.Text = "貸家"
        Me.CheckBox_住宅の利用関係_貸家.UseVisualStyleBackColor = True
        '
        'CheckBox_住宅の利用関係_持家
        '
        Me.CheckBox_住宅の利用関係_持家.AutoSize = True
        Me.CheckBox_住宅の利用関係_持家.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox_住宅の利用関係_持家.Name = "CheckBox_住宅の利用関係_持家"
        Me.CheckBox_住宅の利用関係_持家.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_住宅の利用関係_持家.TabIndex = 0
        Me.CheckBox_住宅の利用関係_持家.Tag = ""
        Me.CheckBox_住宅の利用関係_持家.Text = "持家"
        Me.CheckBox_住宅の利用関係_持家.UseVisualStyleBackColor = True
        '
        'Panel_建築物の評価額
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_建築物の評価額, 2)
        Me.Panel_建築物の評価額.Controls.Add(Me.TextBox_建築物の評価額)
        Me.Panel_建築物の評価額.Controls.Add(Me.Label_建築物の評価額_単位)
        Me.Panel_建築物の評価額.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の評価額.Location = New System.Drawing.Point(203, 226)
        Me.Panel_建築物の評価額.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の評価額.Name = "Panel_建築物の評価額"
        Me.Panel_建築物の評価額.Size = New System.Drawing.Size(259, 24)
        Me.Panel_建築物の評価額.TabIndex = 12
        Me.Panel_建築物の評価額.Tag = ""
        '
        'TextBox_建築物の評価額
        '
        Me.TextBox_建築物の評価額.DecimalDigit = 0
        Me.TextBox_建築物の評価額.DecimalValue = Nothing
        Me.TextBox_建築物の評価額.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の評価額.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の評価額.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の評価額.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の評価額.IntegerValue = Nothing
        Me.TextBox_建築物の評価額.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_建築物の評価額.MaxLength = 10
        Me.TextBox_建築物の評価額.MinusPermit = True
        Me.TextBox_建築物の評価額.MultiTextWidthB = 0
        Me.TextBox_建築物の評価額.Name = "TextBox_建築物の評価額"
        Me.TextBox_建築物の評価額.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の評価額.TabIndex = 0
        Me.TextBox_建築物の評価額.Tag = ""
        Me.TextBox_建築物の評価額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の評価額.TrimDecimalEndZero = False
        '
        'Label_建築物の評価額_単位
        '
        Me.Label_建築物の評価額_単位.AutoSize = True
        Me.Label_建築物の評価額_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_建築物の評価額_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の評価額_単位.Name = "Label_建築物の評価額_単位"
        Me.Label_建築物の評価額_単位.Size = New System.Drawing.Size(29, 12)
        Me.Label_建築物の評価額_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の評価額_単位.TabIndex = 15
        Me.Label_建築物の評価額_単位.Tag = ""
        Me.Label_建築物の評価額_単位.Text = "千円"
        Me.Label_建築物の評価額_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物の床面積の合計
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_建築物の床面積の合計, 2)
        Me.Panel_建築物の床面積の合計.Controls.Add(Me.TextBox_建築物の床面積の合計)
        Me.Panel_建築物の床面積の合計.Controls.Add(Me.Label_建築物の床面積の合計_単位)
        Me.Panel_建築物の床面積の合計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の床面積の合計.Location = New System.Drawing.Point(203, 201)
        Me.Panel_建築物の床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の床面積の合計.Name = "Panel_建築物の床面積の合計"
        Me.Panel_建築物の床面積の合計.Size = New System.Drawing.Size(259, 24)
        Me.Panel_建築物の床面積の合計.TabIndex = 11
        Me.Panel_建築物の床面積の合計.Tag = ""
        '
        'TextBox_建築物の床面積の合計
        '
        Me.TextBox_建築物の床面積の合計.DecimalDigit = 2
        Me.TextBox_建築物の床面積の合計.DecimalValue = Nothing
        Me.TextBox_建築物の床面積の合計.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物の床面積の合計.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物の床面積の合計.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築物の床面積の合計.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築物の床面積の合計.IntegerValue = Nothing
        Me.TextBox_建築物の床面積の合計.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_建築物の床面積の合計.MaxLength = 13
        Me.TextBox_建築物の床面積の合計.MinusPermit = True
        Me.TextBox_建築物の床面積の合計.MultiTextWidthB = 0
        Me.TextBox_建築物の床面積の合計.Name = "TextBox_建築物の床面積の合計"
        Me.TextBox_建築物の床面積の合計.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_建築物の床面積の合計.TabIndex = 0
        Me.TextBox_建築物の床面積の合計.Tag = ""
        Me.TextBox_建築物の床面積の合計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築物の床面積の合計.TrimDecimalEndZero = False
        '
        'Label_建築物の床面積の合計_単位
        '
        Me.Label_建築物の床面積の合計_単位.AutoSize = True
        Me.Label_建築物の床面積の合計_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_建築物の床面積の合計_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積の合計_単位.Name = "Label_建築物の床面積の合計_単位"
        Me.Label_建築物の床面積の合計_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築物の床面積の合計_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築物の床面積の合計_単位.TabIndex = 15
        Me.Label_建築物の床面積の合計_単位.Tag = ""
        Me.Label_建築物の床面積の合計_単位.Text = "㎡"
        Me.Label_建築物の床面積の合計_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_住宅の戸数
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_住宅の戸数, 2)
        Me.Panel_住宅の戸数.Controls.Add(Me.TextBox_住宅の戸数)
        Me.Panel_住宅の戸数.Controls.Add(Me.Label_住宅の戸数_単位)
        Me.Panel_住宅の戸数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_住宅の戸数.Location = New System.Drawing.Point(203, 151)
        Me.Panel_住宅の戸数.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住宅の戸数.Name = "Panel_住宅の戸数"
        Me.Panel_住宅の戸数.Size = New System.Drawing.Size(259, 24)
        Me.Panel_住宅の戸数.TabIndex = 9
        Me.Panel_住宅の戸数.Tag = ""
        '
        'TextBox_住宅の戸数
        '
        Me.TextBox_住宅の戸数.DecimalDigit = 0
        Me.TextBox_住宅の戸数.DecimalValue = Nothing
        Me.TextBox_住宅の戸数.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住宅の戸数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住宅の戸数.ForeColor = System.Drawing.Color.Black
        Me.TextBox_住宅の戸数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_住宅の戸数.IntegerValue = Nothing
        Me.TextBox_住宅の戸数.Location = New System.Drawing.Point(3, 3)
        Me.TextBox_住宅の戸数.MaxLength = 4
        Me.TextBox_住宅の戸数.MinusPermit = True
        Me.TextBox_住宅の戸数.MultiTextWidthB = 0
        Me.TextBox_住宅の戸数.Name = "TextBox_住宅の戸数"
        Me.TextBox_住宅の戸数.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_住宅の戸数.TabIndex = 0
        Me.TextBox_住宅の戸数.Tag = ""
        Me.TextBox_住宅の戸数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_住宅の戸数.TrimDecimalEndZero = False
        '
        'Label_住宅の戸数_単位
        '
        Me.Label_住宅の戸数_単位.AutoSize = True
        Me.Label_住宅の戸数_単位.Location = New System.Drawing.Point(109, 6)
        Me.Label_住宅の戸数_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅の戸数_単位.Name = "Label_住宅の戸数_単位"
        Me.Label_住宅の戸数_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_住宅の戸数_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_住宅の戸数_単位.TabIndex = 15
        Me.Label_住宅の戸数_単位.Tag = ""
        Me.Label_住宅の戸数_単位.Text = "戸"
        Me.Label_住宅の戸数_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の評価額
        '
        Me.Label_建築物の評価額.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_建築物の評価額, 2)
        Me.Label_建築物の評価額.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物の評価額.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の評価額.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の評価額.Location = New System.Drawing.Point(1, 226)
        Me.Label_建築物の評価額.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の評価額.Name = "Label_建築物の評価額"
        Me.Label_建築物の評価額.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築物の評価額.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の評価額.TabIndex = 93
        Me.Label_建築物の評価額.Tag = ""
        Me.Label_建築物の評価額.Text = "　8．建築物の評価額"
        Me.Label_建築物の評価額.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_主要用途
        '
        Me.Label_主要用途.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_主要用途, 2)
        Me.Label_主要用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_主要用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_主要用途.ForeColor = System.Drawing.Color.White
        Me.Label_主要用途.Location = New System.Drawing.Point(1, 1)
        Me.Label_主要用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途.Name = "Label_主要用途"
        Me.TableLayoutPanel_除却建築物.SetRowSpan(Me.Label_主要用途, 3)
        Me.Label_主要用途.Size = New System.Drawing.Size(201, 74)
        Me.Label_主要用途.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_主要用途.TabIndex = 86
        Me.Label_主要用途.Tag = ""
        Me.Label_主要用途.Text = "　1．主要用途"
        Me.Label_主要用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_除却要因
        '
        Me.Label_除却要因.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_除却要因, 2)
        Me.Label_除却要因.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_除却要因.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_除却要因.ForeColor = System.Drawing.Color.White
        Me.Label_除却要因.Location = New System.Drawing.Point(1, 76)
        Me.Label_除却要因.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_除却要因.Name = "Label_除却要因"
        Me.Label_除却要因.Size = New System.Drawing.Size(201, 24)
        Me.Label_除却要因.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_除却要因.TabIndex = 87
        Me.Label_除却要因.Tag = ""
        Me.Label_除却要因.Text = "　2．除却要因"
        Me.Label_除却要因.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_構造種別
        '
        Me.Label_構造種別.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_構造種別, 2)
        Me.Label_構造種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_構造種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_構造種別.ForeColor = System.Drawing.Color.White
        Me.Label_構造種別.Location = New System.Drawing.Point(1, 101)
        Me.Label_構造種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造種別.Name = "Label_構造種別"
        Me.Label_構造種別.Size = New System.Drawing.Size(201, 24)
        Me.Label_構造種別.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_構造種別.TabIndex = 88
        Me.Label_構造種別.Tag = ""
        Me.Label_構造種別.Text = "　3．構造"
        Me.Label_構造種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の数
        '
        Me.Label_建築物の数.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_建築物の数, 2)
        Me.Label_建築物の数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物の数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の数.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の数.Location = New System.Drawing.Point(1, 126)
        Me.Label_建築物の数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の数.Name = "Label_建築物の数"
        Me.Label_建築物の数.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築物の数.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の数.TabIndex = 89
        Me.Label_建築物の数.Tag = ""
        Me.Label_建築物の数.Text = "　4．建築物の数"
        Me.Label_建築物の数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅の戸数
        '
        Me.Label_住宅の戸数.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_住宅の戸数, 2)
        Me.Label_住宅の戸数.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住宅の戸数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅の戸数.ForeColor = System.Drawing.Color.White
        Me.Label_住宅の戸数.Location = New System.Drawing.Point(1, 151)
        Me.Label_住宅の戸数.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅の戸数.Name = "Label_住宅の戸数"
        Me.Label_住宅の戸数.Size = New System.Drawing.Size(201, 24)
        Me.Label_住宅の戸数.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住宅の戸数.TabIndex = 90
        Me.Label_住宅の戸数.Tag = ""
        Me.Label_住宅の戸数.Text = "　5．住宅の戸数"
        Me.Label_住宅の戸数.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住宅の利用関係
        '
        Me.Label_住宅の利用関係.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_住宅の利用関係, 2)
        Me.Label_住宅の利用関係.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_住宅の利用関係.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住宅の利用関係.ForeColor = System.Drawing.Color.White
        Me.Label_住宅の利用関係.Location = New System.Drawing.Point(1, 176)
        Me.Label_住宅の利用関係.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_住宅の利用関係.Name = "Label_住宅の利用関係"
        Me.Label_住宅の利用関係.Size = New System.Drawing.Size(201, 24)
        Me.Label_住宅の利用関係.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住宅の利用関係.TabIndex = 91
        Me.Label_住宅の利用関係.Tag = ""
        Me.Label_住宅の利用関係.Text = "　6．住宅の利用関係"
        Me.Label_住宅の利用関係.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築物の床面積の合計
        '
        Me.Label_建築物の床面積の合計.BackColor = System.Drawing.Color.SlateBlue
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Label_建築物の床面積の合計, 2)
        Me.Label_建築物の床面積の合計.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_建築物の床面積の合計.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物の床面積の合計.ForeColor = System.Drawing.Color.White
        Me.Label_建築物の床面積の合計.Location = New System.Drawing.Point(1, 201)
        Me.Label_建築物の床面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物の床面積の合計.Name = "Label_建築物の床面積の合計"
        Me.Label_建築物の床面積の合計.Size = New System.Drawing.Size(201, 24)
        Me.Label_建築物の床面積の合計.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物の床面積の合計.TabIndex = 92
        Me.Label_建築物の床面積の合計.Tag = ""
        Me.Label_建築物の床面積の合計.Text = "　7．建築物の床面積の合計"
        Me.Label_建築物の床面積の合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_構造種別
        '
        Me.TableLayoutPanel_除却建築物.SetColumnSpan(Me.Panel_構造種別, 2)
        Me.Panel_構造種別.Controls.Add(Me.CheckBox_構造種別_その他)
        Me.Panel_構造種別.Controls.Add(Me.CheckBox_構造種別_木造)
        Me.Panel_構造種別.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_構造種別.Location = New System.Drawing.Point(203, 101)
        Me.Panel_構造種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_構造種別.Name = "Panel_構造種別"
        Me.Panel_構造種別.Size = New System.Drawing.Size(259, 24)
        Me.Panel_構造種別.TabIndex = 7
        Me.Panel_構造種別.Tag = ""
        '
        'CheckBox_構造種別_その他
        '
        Me.CheckBox_構造種別_その他.AutoSize = True
        Me.CheckBox_構造種別_その他.Location = New System.Drawing.Point(88, 4)
        Me.CheckBox_構造種別_その他.Name = "CheckBox_構造種別_その他"
        Me.CheckBox_構造種別_その他.Size = New System.Drawing.Size(55, 16)
        Me.CheckBox_構造種別_その他.TabIndex = 1
        Me.CheckBox_構造種別_その他.Tag = ""
        Me.CheckBox_構造種別_その他.Text = "その他"
        Me.CheckBox_構造種別_その他.UseVisualStyleBackColor = True
        '
        'CheckBox_構造種別_木造
        '
        Me.CheckBox_構造種別_木造.AutoSize = True
        Me.CheckBox_構造種別_木造.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox_構造種別_木造.Name = "CheckBox_構造種別_木造"
        Me.CheckBox_構造種別_木造.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_構造種別_木造.TabIndex = 0
        Me.CheckBox_構造種別_木造.Tag = ""
        Me.CheckBox_構造種別_木造.Text = "木造"
        Me.CheckBox_構造種別_木造.UseVisualStyleBackColor = True
        '
        'Button_区分選択
        '
        Me.Button_区分選択.Enabled = False
        Me.Button_区分選択.Location = New System.Drawing.Point(476, 0)
        Me.Button_区分選択.Name = "Button_区分選択"
        Me.Button_区分選択.Size = New System.Drawing.Size(75, 23)
        Me.Button_区分選択.TabIndex = 12
        Me.Button_区分選択.Text = "区分選択"
        Me.Button_区分選択.UseVisualStyleBackColor = True
        '
        '申請書作成画面_建築工事届_第四面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_建築工事届_第四面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_第四面.ResumeLayout(False)
        Me.TabPage_第四面.PerformLayout()
        Me.FlowLayoutPanel_除却建築物.ResumeLayout(False)
        Me.FlowLayoutPanel_除却建築物.PerformLayout()
        Me.Panel_除却建築物の概要.ResumeLayout(False)
        Me.Panel_除却建築物の概要.PerformLayout()
        Me.TableLayoutPanel_除却建築物.ResumeLayout(False)
        Me.TableLayoutPanel_除却建築物.PerformLayout()
        Me.Panel_建築物の数.ResumeLayout(False)
        Me.Panel_建築物の数.PerformLayout()
        Me.Panel_除却要因.ResumeLayout(False)
        Me.Panel_除却要因.PerformLayout()
        Me.Panel_住宅の利用関係.ResumeLayout(False)
        Me.Panel_住宅の利用関係.PerformLayout()
        Me.Panel_建築物の評価額.ResumeLayout(False)
        Me.Panel_建築物の評価額.PerformLayout()
        Me.Panel_建築物の床面積の合計.ResumeLayout(False)
        Me.Panel_建築物の床面積の合計.PerformLayout()
        Me.Panel_住宅の戸数.ResumeLayout(False)
        Me.Panel_住宅の戸数.PerformLayout()
        Me.Panel_構造種別.ResumeLayout(False)
        Me.Panel_構造種別.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_第四面 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_除却建築物 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox_除却工事の有無 As NormalCheckBox
    Friend WithEvents TableLayoutPanel_除却建築物 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_建築物の数 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築物の数 As NumberTextBox
    Friend WithEvents RadioButton_主要用途_産業専用建築物 As NormalRadioButton
    Friend WithEvents RadioButton_主要用途_居住産業併用建築物 As NormalRadioButton
    Friend WithEvents RadioButton_主要用途_居住専用建築物 As NormalRadioButton
    Friend WithEvents Panel_除却要因 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_除却要因_その他 As NormalCheckBox
    Friend WithEvents CheckBox_除却要因_老朽化して危険があるため As NormalCheckBox
    Friend WithEvents Panel_住宅の利用関係 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_住宅の利用関係_給与住宅 As NormalCheckBox
    Friend WithEvents CheckBox_住宅の利用関係_貸家 As NormalCheckBox
    Friend WithEvents CheckBox_住宅の利用関係_持家 As NormalCheckBox
    Friend WithEvents Panel_建築物の評価額 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築物の評価額 As NumberTextBox
    Friend WithEvents Label_建築物の評価額_単位 As NormalLabel
    Friend WithEvents Panel_建築物の床面積の合計 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_建築物の床面積の合計 As NumberTextBox
    Friend WithEvents Label_建築物の床面積の合計_単位 As NormalLabel
    Friend WithEvents Panel_住宅の戸数 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_住宅の戸数 As NumberTextBox
    Friend WithEvents Label_住宅の戸数_単位 As NormalLabel
    Friend WithEvents Label_建築物の評価額 As NormalLabel
    Friend WithEvents Label_主要用途 As NormalLabel
    Friend WithEvents Label_除却要因 As NormalLabel
    Friend WithEvents Label_構造種別 As NormalLabel
    Friend WithEvents Label_建築物の数 As NormalLabel
    Friend WithEvents Label_住宅の戸数 As NormalLabel
    Friend WithEvents Label_住宅の利用関係 As NormalLabel
    Friend WithEvents Label_建築物の床面積の合計 As NormalLabel
    Friend WithEvents Panel_構造種別 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_構造種別_その他 As NormalCheckBox
    Friend WithEvents CheckBox_構造種別_木造 As NormalCheckBox
    Friend WithEvents Panel_除却建築物の概要 As System.Windows.Forms.Panel
    Friend WithEvents Label_主要用途_産業専用建築物 As NormalLabel
    Friend WithEvents Button_区分選択 As NormalButton
    Friend WithEvents Label_主要用途_居住産業併用建築物 As NormalLabel
    Friend WithEvents Label_主要用途_居住専用建築物 As NormalLabel
    Friend WithEvents Button_プレビュー As NormalButton
End Class
