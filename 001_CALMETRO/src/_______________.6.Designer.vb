<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_見取図_配置図
    Inherits MasterControl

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
        Me.TabPage_建築計画概要書_第二面 = New System.Windows.Forms.TabPage()
        Me.Button_注意事項 = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築計画概要書_第二面 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_注意事項 = New CALMETRO.NormalLabel()
        Me.Label_建築基準法第12条第1項の規定による調査の要否 = New CALMETRO.NormalLabel()
        Me.Panel_建築基準法第12条第1項の規定による調査の要否 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要 = New CALMETRO.NormalRadioButton()
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無 = New CALMETRO.NormalLabel()
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有 = New CALMETRO.NormalRadioButton()
        Me.TabPage_見取図_配置図 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_見取図_配置図 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_注意事項 = New System.Windows.Forms.Panel()
        Me.Button_概要書第三面の作成方法 = New CALMETRO.NormalButton()
        Me.Label_付近見取図 = New CALMETRO.NormalLabel()
        Me.Panel_見取図 = New System.Windows.Forms.Panel()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.Button_見取図_挿入 = New CALMETRO.NormalButton()
        Me.Button_見取図_削除 = New CALMETRO.NormalButton()
        Me.PictureBox_付近見取図 = New System.Windows.Forms.PictureBox()
        Me.Label_配置図 = New CALMETRO.NormalLabel()
        Me.Panel_配置図 = New System.Windows.Forms.Panel()
        Me.Button_配置図_挿入 = New CALMETRO.NormalButton()
        Me.Button_配置図_削除 = New CALMETRO.NormalButton()
        Me.PictureBox_配置図 = New System.Windows.Forms.PictureBox()
        Me.TabControl.SuspendLayout()
        Me.TabPage_建築計画概要書_第二面.SuspendLayout()
        Me.FlowLayoutPanel_建築計画概要書_第二面.SuspendLayout()
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.SuspendLayout()
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.SuspendLayout()
        Me.TabPage_見取図_配置図.SuspendLayout()
        Me.FlowLayoutPanel_見取図_配置図.SuspendLayout()
        Me.Panel_注意事項.SuspendLayout()
        Me.Panel_見取図.SuspendLayout()
        CType(Me.PictureBox_付近見取図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_配置図.SuspendLayout()
        CType(Me.PictureBox_配置図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_建築計画概要書_第二面)
        Me.TabControl.Controls.Add(Me.TabPage_見取図_配置図)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 1
        '
        'TabPage_建築計画概要書_第二面
        '
        Me.TabPage_建築計画概要書_第二面.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築計画概要書_第二面.Controls.Add(Me.Button_注意事項)
        Me.TabPage_建築計画概要書_第二面.Controls.Add(Me.FlowLayoutPanel_建築計画概要書_第二面)
        Me.TabPage_建築計画概要書_第二面.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_建築計画概要書_第二面.Name = "TabPage_建築計画概要書_第二面"
        Me.TabPage_建築計画概要書_第二面.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_建築計画概要書_第二面.TabIndex = 1
        Me.TabPage_建築計画概要書_第二面.Text = "第二面"
        '
        'Button_注意事項
        '
        Me.Button_注意事項.Location = New System.Drawing.Point(725, 15)
        Me.Button_注意事項.Name = "Button_注意事項"
        Me.Button_注意事項.Size = New System.Drawing.Size(95, 36)
        Me.Button_注意事項.TabIndex = 3
        Me.Button_注意事項.Text = "注意事項"
        Me.Button_注意事項.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築計画概要書_第二面
        '
        Me.FlowLayoutPanel_建築計画概要書_第二面.AutoScroll = True
        Me.FlowLayoutPanel_建築計画概要書_第二面.Controls.Add(Me.Label_注意事項)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Controls.Add(Me.Label_建築基準法第12条第1項の規定による調査の要否)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Controls.Add(Me.Panel_建築基準法第12条第1項の規定による調査の要否)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Controls.Add(Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Controls.Add(Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築計画概要書_第二面.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築計画概要書_第二面.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Name = "FlowLayoutPanel_建築計画概要書_第二面"
        Me.FlowLayoutPanel_建築計画概要書_第二面.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築計画概要書_第二面.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_建築計画概要書_第二面.TabIndex = 0
        Me.FlowLayoutPanel_建築計画概要書_第二面.WrapContents = False
        '
        'Label_注意事項
        '
        Me.Label_注意事項.AutoSize = True
        Me.Label_注意事項.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_注意事項.Location = New System.Drawing.Point(10, 20)
        Me.Label_注意事項.Margin = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.Label_注意事項.Name = "Label_注意事項"
        Me.Label_注意事項.Size = New System.Drawing.Size(706, 12)
        Me.Label_注意事項.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_注意事項.TabIndex = 0
        Me.Label_注意事項.Text = "※1．地名地番 ～ 17．特定工程工事終了予定年月日、および20．その他必要な事項は、確認申請書第三面に記載した内容が転記されます。"
        '
        'Label_建築基準法第12条第1項の規定による調査の要否
        '
        Me.Label_建築基準法第12条第1項の規定による調査の要否.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築基準法第12条第1項の規定による調査の要否.ForeColor = System.Drawing.Color.White
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Location = New System.Drawing.Point(13, 45)
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Name = "Label_建築基準法第12条第1項の規定による調査の要否"
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Size = New System.Drawing.Size(700, 25)
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築基準法第12条第1項の規定による調査の要否.TabIndex = 0
        Me.Label_建築基準法第12条第1項の規定による調査の要否.Text = "　18．建築基準法第12条第１項の規定による調査の要否"
        Me.Label_建築基準法第12条第1項の規定による調査の要否.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築基準法第12条第1項の規定による調査の要否
        '
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.Controls.Add(Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否)
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.Controls.Add(Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要)
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.Location = New System.Drawing.Point(13, 76)
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.Name = "Panel_建築基準法第12条第1項の規定による調査の要否"
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.Size = New System.Drawing.Size(700, 33)
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.TabIndex = 1
        '
        'RadioButton_建築基準法第12条第1項の規定による調査の要否_否
        '
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.AutoSize = True
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.CancelEnable = False
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Location = New System.Drawing.Point(100, 8)
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Name = "RadioButton_建築基準法第12条第1項の規定による調査の要否_否"
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.TabIndex = 2
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.TabStop = True
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.Text = "否"
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_否.UseVisualStyleBackColor = True
        '
        'RadioButton_建築基準法第12条第1項の規定による調査の要否_要
        '
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.AutoSize = True
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.CancelEnable = False
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Location = New System.Drawing.Point(25, 8)
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Name = "RadioButton_建築基準法第12条第1項の規定による調査の要否_要"
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.TabIndex = 1
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.TabStop = True
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.Text = "要"
        Me.RadioButton_建築基準法第12条第1項の規定による調査の要否_要.UseVisualStyleBackColor = True
        '
        'Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無
        '
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.ForeColor = System.Drawing.Color.White
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Location = New System.Drawing.Point(13, 115)
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Name = "Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無"
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Size = New System.Drawing.Size(700, 25)
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.TabIndex = 0
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Text = "　19．建築基準法第12条第３項の規定による検査を要する防火設備の有無"
        Me.Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無
        '
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Controls.Add(Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無)
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Controls.Add(Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有)
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Location = New System.Drawing.Point(13, 146)
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Name = "Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無"
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.Size = New System.Drawing.Size(700, 33)
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.TabIndex = 2
        '
        'RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無
        '
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.AutoSize = True
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.CancelEnable = False
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Location = New System.Drawing.Point(100, 8)
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Name = "RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無"
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.TabIndex = 2
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.TabStop = True
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Text = "無"
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.UseVisualStyleBackColor = True
        '
        'RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有
        '
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.AutoSize = True
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.CancelEnable = False
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Location = New System.Drawing.Point(25, 8)
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Name = "RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有"
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.TabIndex = 1
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.TabStop = True
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Text = "有"
        Me.RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.UseVisualStyleBackColor = True
        '
        'TabPage_見取図_配置図
        '
        Me.TabPage_見取図_配置図.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_見取図_配置図.Controls.Add(Me.FlowLayoutPanel_見取図_配置図)
        Me.TabPage_見取図_配置図.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_見取図_配置図.Name = "TabPage_見取図_配置図"
        Me.TabPage_見取図_配置図.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_見取図_配置図.TabIndex = 0
        Me.TabPage_見取図_配置図.Text = "見取図・配置図"
        '
        'FlowLayoutPanel_見取図_配置図
        '
        Me.FlowLayoutPanel_見取図_配置図.AutoScroll = True
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_注意事項)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_見取図)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Label_配置図)
        Me.FlowLayoutPanel_見取図_配置図.Controls.Add(Me.Panel_配置図)
        Me.FlowLayoutPanel_見取図_配置図.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_見取図_配置図.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_見取図_配置図.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_見取図_配置図.Name = "FlowLayoutPanel_見取図_配置図"
        Me.FlowLayoutPanel_見取図_配置図.Padding = New System.Windows.Forms.Padding(10, 5, 10, 10)
        Me.FlowLayoutPanel_見取図_配置図.Size = New System.Drawing.Size(837, 599)
        Me.FlowLayoutPanel_見取図_配置図.TabIndex = 0
        Me.FlowLayoutPanel_見取図_配置図.WrapContents = False
        '
        'Panel_注意事項
        '
        Me.Panel_注意事項.Controls.Add(Me.Button_概要書第三面の作成方法)
        Me.Panel_注意事項.Controls.Add(Me.Label_付近見取図)
        Me.Panel_注意事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_注意事項.Location = New System.Drawing.Point(13, 8)
        Me.Panel_注意事項.Name = "Panel_注意事項"
        Me.Panel_注意事項.Size = New System.Drawing.Size(813, 40)
        Me.Panel_注意事項.TabIndex = 0
        '
        'Button_概要書第三面の作成方法
        '
        Me.Button_概要書第三面の作成方法.Location = New System.Drawing.Point(710, 2)
        Me.Button_概要書第三面の作成方法.Name = "Button_概要書第三面の作成方法"
        Me.Button_概要書第三面の作成方法.Size = New System.Drawing.Size(95, 36)
        Me.Button_概要書第三面の作成方法.TabIndex = 0
        Me.Button_概要書第三面の作成方法.Text = "概要書第三面の作成方法"
        Me.Button_概要書第三面の作成方法.UseVisualStyleBackColor = True
        '
        'Label_付近見取図
        '
        Me.Label_付近見取図.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_付近見取図.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_付近見取図.ForeColor = System.Drawing.Color.White
        Me.Label_付近見取図.Location = New System.Drawing.Point(3, 10)
        Me.Label_付近見取図.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_付近見取図.Name = "Label_付近見取図"
        Me.Label_付近見取図.Size = New System.Drawing.Size(696, 25)
        Me.Label_付近見取図.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_付近見取図.TabIndex = 58
        Me.Label_付近見取図.Text = "　付近見取図　　※下部は確認用の表示です。実際の印刷サイズやレイアウトはプレビュー画面をご覧下さい。"
        Me.Label_付近見取図.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_見取図
        '
        Me.Panel_見取図.Controls.Add(Me.Button_プレビュー)
        Me.Panel_見取図.Controls.Add(Me.Button_見取図_挿入)
        Me.Panel_見取図.Controls.Add(Me.Button_見取図_削除)
        Me.Panel_見取図.Controls.Add(Me.PictureBox_付近見取図)
        Me.Panel_見取図.Location = New System.Drawing.Point(16, 51)
        Me.Panel_見取図.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_見取図.Name = "Panel_見取図"
        Me.Panel_見取図.Size = New System.Drawing.Size(810, 495)
        Me.Panel_見取図.TabIndex = 1
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(707, 3)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(95, 35)
        Me.Button_プレビュー.TabIndex = 0
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'Button_見取図_挿入
        '
        Me.Button_見取図_挿入.Location = New System.Drawing.Point(708, 65)
        Me.Button_見取図_挿入.Name = "Button_見取図_挿入"
        Me.Button_見取図_挿入.Size = New System.Drawing.Size(75, 23)
        Me.Button_見取図_挿入.TabIndex = 1
        Me.Button_見取図_挿入.Tag = ""
        Me.Button_見取図_挿入.Text = "挿入"
        Me.Button_見取図_挿入.UseVisualStyleBackColor = True
        '
        'Button_見取図_削除
        '
        Me.Button_見取図_削除.Location = New System.Drawing.Point(708, 110)
        Me.Button_見取図_削除.Name = "Button_見取図_削除"
        Me.Button_見取図_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_見取図_削除.TabIndex = 2
        Me.Button_見取図_削除.Tag = ""
        Me.Button_見取図_削除.Text = "削除"
        Me.Button_見取図_削除.UseVisualStyleBackColor = True
        '
        'PictureBox_付近見取図
        '
        Me.PictureBox_付近見取図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_付近見取図.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_付近見取図.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_付近見取図.Name = "PictureBox_付近見取図"
        Me.PictureBox_付近見取図.Size = New System.Drawing.Size(675, 495)
        Me.PictureBox_付近見取図.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_付近見取図.TabIndex = 0
        Me.PictureBox_付近見取図.TabStop = False
        '
        'Label_配置図
        '
        Me.Label_配置図.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_配置図.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_配置図.ForeColor = System.Drawing.Color.White
        Me.Label_配置図.Location = New System.Drawing.Point(13, 556)
        Me.Label_配置図.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_配置図.Name = "Label_配置図"
        Me.Label_配置図.Size = New System.Drawing.Size(696, 25)
        Me.Label_配置図.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_配置図.TabIndex = 60
        Me.Label_配置図.Text = "　配置図　　※下部は確認用の表示です。実際の印刷サイズやレイアウトはプレビュー画面をご覧下さい。"
        Me.Label_配置図.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_配置図
        '
        Me.Panel_配置図.Controls.Add(Me.Button_配置図_挿入)
        Me.Panel_配置図.Controls.Add(Me.Button_配置図_削除)
        Me.Panel_配置図.Controls.Add(Me.PictureBox_配置図)
        Me.Panel_配置図.Location = New System.Drawing.Point(16, 591)
        Me.Panel_配置図.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.Panel_配置図.Name = "Panel_配置図"
        Me.Panel_配置図.Size = New System.Drawing.Size(810, 495)
        Me.Panel_配置図.TabIndex = 2
        '
        'Button_配置図_挿入
        '
        Me.Button_配置図_挿入.Location = New System.Drawing.Point(700, 29)
        Me.Button_配置図_挿入.Name = "Button_配置図_挿入"
        Me.Button_配置図_挿入.Size = New System.Drawing.Size(75, 23)
        Me.Button_配置図_挿入.TabIndex = 0
        Me.Button_配置図_挿入.Tag = ""
        Me.Button_配置図_挿入.Text = "挿入"
        Me.Button_配置図_挿入.UseVisualStyleBackColor = True
        '
        'Button_配置図_削除
        '
        Me.Button_配置図_削除.Location = New System.Drawing.Point(700, 74)
        Me.Button_配置図_削除.Name = "Button_配置図_削除"
        Me.Button_配置図_削除.Size = New System.Drawing.Size(75, 23)
        Me.Button_配置図_削除.TabIndex = 1
        Me.Button_配置図_削除.Tag = ""
        Me.Button_配置図_削除.Text = "削除"
        Me.Button_配置図_削除.UseVisualStyleBackColor = True
        '
        'PictureBox_配置図
        '
        Me.PictureBox_配置図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_配置図.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_配置図.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_配置図.Name = "PictureBox_配置図"
        Me.PictureBox_配置図.Size = New System.Drawing.Size(675, 495)
        Me.PictureBox_配置図.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_配置図.TabIndex = 0
        Me.PictureBox_配置図.TabStop = False
        '
        '申請書作成画面_見取図_配置図
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_見取図_配置図"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_建築計画概要書_第二面.ResumeLayout(False)
        Me.FlowLayoutPanel_建築計画概要書_第二面.ResumeLayout(False)
        Me.FlowLayoutPanel_建築計画概要書_第二面.PerformLayout()
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.ResumeLayout(False)
        Me.Panel_建築基準法第12条第1項の規定による調査の要否.PerformLayout()
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.ResumeLayout(False)
        Me.Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無.PerformLayout()
        Me.TabPage_見取図_配置図.ResumeLayout(False)
        Me.FlowLayoutPanel_見取図_配置図.ResumeLayout(False)
        Me.Panel_注意事項.ResumeLayout(False)
        Me.Panel_見取図.ResumeLayout(False)
        CType(Me.PictureBox_付近見取図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_配置図.ResumeLayout(False)
        CType(Me.PictureBox_配置図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl As TabControl
    Friend WithEvents TabPage_見取図_配置図 As TabPage
    Friend WithEvents FlowLayoutPanel_見取図_配置図 As FlowLayoutPanel
    Friend WithEvents Label_付近見取図 As NormalLabel
    Friend WithEvents Panel_見取図 As Panel
    Friend WithEvents PictureBox_付近見取図 As PictureBox
    Friend WithEvents Button_見取図_削除 As NormalButton
    Friend WithEvents Label_配置図 As NormalLabel
    Friend WithEvents Panel_配置図 As Panel
    Friend WithEvents Button_配置図_削除 As NormalButton
    Friend WithEvents PictureBox_配置図 As PictureBox
    Friend WithEvents Button_見取図_挿入 As NormalButton
    Friend WithEvents Button_配置図_挿入 As NormalButton
    Friend WithEvents Button_概要書第三面の作成方法 As NormalButton
    Friend WithEvents Panel_注意事項 As Panel
    Friend WithEvents Button_プレビュー As NormalButton
    Friend WithEvents TabPage_建築計画概要書_第二面 As TabPage
    Friend WithEvents FlowLayoutPanel_建築計画概要書_第二面 As FlowLayoutPanel
    Friend WithEvents Label_注意事項 As NormalLabel
    Friend WithEvents Panel_建築基準法第12条第3項の規定による検査を要する防火設備の有無 As Panel
    Friend WithEvents Label_建築基準法第12条第3項の規定による検査を要する防火設備の有無 As NormalLabel
    Friend WithEvents RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無 As NormalRadioButton
    Friend WithEvents RadioButton_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有 As NormalRadioButton
    Friend WithEvents Button_注意事項 As NormalButton
    Friend WithEvents Label_建築基準法第12条第1項の規定による調査の要否 As NormalLabel
    Friend WithEvents Panel_建築基準法第12条第1項の規定による調査の要否 As Panel
    Friend WithEvents RadioButton_建築基準法第12条第1項の規定による調査の要否_否 As NormalRadioButton
    Friend WithEvents RadioButton_建築基準法第12条第1項の規定による調査の要否_要 As NormalRadioButton
End Class
