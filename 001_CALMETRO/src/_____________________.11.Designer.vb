<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_建築物_第二面
    Inherits CALMETRO.MasterControl

    'コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.TabPage_建築主等の概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築主等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_建築主 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_設計者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者 = New CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者()
        Me.入力フォーム_工事監理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_工事施工者 = New CALMETRO.入力フォーム_工事施工者()
        Me.Panel_構造計算適合性判定の申請 = New System.Windows.Forms.Panel()
        Me.Textbox_構造計算適合性判定の申請_未申請 = New CALMETRO.NormalTextBox()
        Me.CheckBox_構造計算適合性判定の申請_申請不要 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_構造計算適合性判定の申請_未申請 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_構造計算適合性判定の申請_申請済 = New CALMETRO.NormalCheckBox()
        Me.Textbox_構造計算適合性判定の申請_申請済 = New CALMETRO.NormalTextBox()
        Me.Label_構造計算適合性判定の申請 = New CALMETRO.NormalLabel()
        Me.Panel_建築物エネルギー消費性能確保計画の提出 = New System.Windows.Forms.Panel()
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済 = New CALMETRO.NormalCheckBox()
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要 = New CALMETRO.NormalTextBox()
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出 = New CALMETRO.NormalTextBox()
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済 = New CALMETRO.NormalTextBox()
        Me.Label_建築物エネルギー消費性能確保計画の提出 = New CALMETRO.NormalLabel()
        Me.Panel_備考 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_備考 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の名称又は工事名_備考 = New System.Windows.Forms.Panel()
        Me.TextBox_備考_備考 = New CALMETRO.NormalTextBox()
        Me.Label_備考_備考 = New CALMETRO.NormalLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_備考_建築物の名称又は工事名 = New CALMETRO.NormalLabel()
        Me.TextBox_備考_建築物の名称又は工事名 = New CALMETRO.NormalTextBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TabPage_他の建築主 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の建築主 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の設計者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者 = New CALMETRO.入力フォーム_構造設備設計一級建築士である旨の表示をした者()
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者 = New CALMETRO.入力フォーム_その他の建築設備の設計に関し意見を聴いた者()
        Me.TabPage_その他の工事監理者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の工事監理者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_他の工事施工者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の工事施工者 = New CALMETRO.入力フォーム_他の工事施工者()
        Me.TabControl.SuspendLayout()
        Me.TabPage_建築主等の概要.SuspendLayout()
        Me.FlowLayoutPanel_建築主等の概要.SuspendLayout()
        Me.Panel_構造計算適合性判定の申請.SuspendLayout()
        Me.Panel_建築物エネルギー消費性能確保計画の提出.SuspendLayout()
        Me.Panel_備考.SuspendLayout()
        Me.TableLayoutPanel_備考.SuspendLayout()
        Me.Panel_建築物の名称又は工事名_備考.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage_他の建築主.SuspendLayout()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.SuspendLayout()
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.SuspendLayout()
        Me.TabPage_その他の工事監理者.SuspendLayout()
        Me.TabPage_他の工事施工者.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_建築主等の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の建築主)
        Me.TabControl.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl.Controls.Add(Me.TabPage_構造設備設計一級建築士である旨の表示をした者)
        Me.TabControl.Controls.Add(Me.TabPage_その他の建築設備の設計に関し意見を聴いた者)
        Me.TabControl.Controls.Add(Me.TabPage_その他の工事監理者)
        Me.TabControl.Controls.Add(Me.TabPage_他の工事施工者)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_建築主等の概要
        '
        Me.TabPage_建築主等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築主等の概要.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_建築主等の概要.Controls.Add(Me.FlowLayoutPanel_建築主等の概要)
        Me.TabPage_建築主等の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_建築主等の概要.Name = "TabPage_建築主等の概要"
        Me.TabPage_建築主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_建築主等の概要.TabIndex = 0
        Me.TabPage_建築主等の概要.Text = "建築主等の概要"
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
        'FlowLayoutPanel_建築主等の概要
        '
        Me.FlowLayoutPanel_建築主等の概要.AutoScroll = True
        Me.FlowLayoutPanel_建築主等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築主)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_設計者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築設備の設計に関し意見を聴いた者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_工事監理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_工事施工者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_構造計算適合性判定の申請)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_建築物エネルギー消費性能確保計画の提出)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_備考)
        Me.FlowLayoutPanel_建築主等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築主等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築主等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築主等の概要.Name = "FlowLayoutPanel_建築主等の概要"
        Me.FlowLayoutPanel_建築主等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_建築主等の概要.TabIndex = 0
        Me.FlowLayoutPanel_建築主等の概要.WrapContents = False
        '
        '入力フォーム_建築主
        '
        Me.入力フォーム_建築主.AutoSize = True
        Me.入力フォーム_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築主.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_建築主.InputInfo = False
        Me.入力フォーム_建築主.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_建築主.Name = "入力フォーム_建築主"
        Me.入力フォーム_建築主.Size = New System.Drawing.Size(717, 440)
        Me.入力フォーム_建築主.TabIndex = 1
        Me.入力フォーム_建築主.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_建築主.番号 = Nothing
        Me.入力フォーム_建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主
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
        Me.入力フォーム_代理者.TabIndex = 2
        Me.入力フォーム_代理者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_代理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_代理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_代理者.番号 = Nothing
        Me.入力フォーム_代理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.代理者
        '
        '入力フォーム_設計者
        '
        Me.入力フォーム_設計者.AutoSize = True
        Me.入力フォーム_設計者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_設計者.InputInfo = False
        Me.入力フォーム_設計者.Location = New System.Drawing.Point(13, 851)
        Me.入力フォーム_設計者.Name = "入力フォーム_設計者"
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(717, 549)
        Me.入力フォーム_設計者.TabIndex = 3
        Me.入力フォーム_設計者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_設計者.番号 = Nothing
        Me.入力フォーム_設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
        '
        '入力フォーム_建築設備の設計に関し意見を聴いた者
        '
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.InputInfo = False
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(13, 1406)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Name = "入力フォーム_建築設備の設計に関し意見を聴いた者"
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(717, 393)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.TabIndex = 4
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.画面種別 = CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.確認申請書作成画面
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.番号 = Nothing
        '
        '入力フォーム_工事監理者
        '
        Me.入力フォーム_工事監理者.AutoSize = True
        Me.入力フォーム_工事監理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工事監理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工事監理者.InputInfo = False
        Me.入力フォーム_工事監理者.Location = New System.Drawing.Point(13, 1805)
        Me.入力フォーム_工事監理者.Name = "入力フォーム_工事監理者"
        Me.入力フォーム_工事監理者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_工事監理者.TabIndex = 5
        Me.入力フォーム_工事監理者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_工事監理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_工事監理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_工事監理者.番号 = Nothing
        Me.入力フォーム_工事監理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.工事監理者
        '
        '入力フォーム_工事施工者
        '
        Me.入力フォーム_工事施工者.AutoSize = True
        Me.入力フォーム_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工事施工者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工事施工者.InputInfo = False
        Me.入力フォーム_工事施工者.Location = New System.Drawing.Point(13, 2255)
        Me.入力フォーム_工事施工者.Name = "入力フォーム_工事施工者"
        Me.入力フォーム_工事施工者.Size = New System.Drawing.Size(717, 392)
        Me.入力フォーム_工事施工者.TabIndex = 6
        Me.入力フォーム_工事施工者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_工事施工者.画面種別 = CALMETRO.入力フォーム_工事施工者.Enum_画面種別.申請書作成画面
        Me.入力フォーム_工事施工者.番号 = Nothing
        '
        'Panel_構造計算適合性判定の申請
        '
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.Textbox_構造計算適合性判定の申請_未申請)
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.CheckBox_構造計算適合性判定の申請_申請不要)
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.CheckBox_構造計算適合性判定の申請_未申請)
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.CheckBox_構造計算適合性判定の申請_申請済)
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.Textbox_構造計算適合性判定の申請_申請済)
        Me.Panel_構造計算適合性判定の申請.Controls.Add(Me.Label_構造計算適合性判定の申請)
        Me.Panel_構造計算適合性判定の申請.Location = New System.Drawing.Point(13, 2653)
        Me.Panel_構造計算適合性判定の申請.Name = "Panel_構造計算適合性判定の申請"
        Me.Panel_構造計算適合性判定の申請.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_構造計算適合性判定の申請.Size = New System.Drawing.Size(711, 115)
        Me.Panel_構造計算適合性判定の申請.TabIndex = 7
        '
        'Textbox_構造計算適合性判定の申請_未申請
        '
        Me.Textbox_構造計算適合性判定の申請_未申請.Enabled = False
        Me.Textbox_構造計算適合性判定の申請_未申請.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.Textbox_構造計算適合性判定の申請_未申請.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Textbox_構造計算適合性判定の申請_未申請.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Textbox_構造計算適合性判定の申請_未申請.Location = New System.Drawing.Point(92, 60)
        Me.Textbox_構造計算適合性判定の申請_未申請.MaxLength = 100
        Me.Textbox_構造計算適合性判定の申請_未申請.MultiTextWidthB = 0
        Me.Textbox_構造計算適合性判定の申請_未申請.Name = "Textbox_構造計算適合性判定の申請_未申請"
        Me.Textbox_構造計算適合性判定の申請_未申請.Size = New System.Drawing.Size(614, 19)
        Me.Textbox_構造計算適合性判定の申請_未申請.TabIndex = 4
        '
        'CheckBox_構造計算適合性判定の申請_申請不要
        '
        Me.CheckBox_構造計算適合性判定の申請_申請不要.AutoSize = True
        Me.CheckBox_構造計算適合性判定の申請_申請不要.Location = New System.Drawing.Point(14, 86)
        Me.CheckBox_構造計算適合性判定の申請_申請不要.Name = "CheckBox_構造計算適合性判定の申請_申請不要"
        Me.CheckBox_構造計算適合性判定の申請_申請不要.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_構造計算適合性判定の申請_申請不要.TabIndex = 5
        Me.CheckBox_構造計算適合性判定の申請_申請不要.Text = "申請不要"
        Me.CheckBox_構造計算適合性判定の申請_申請不要.UseVisualStyleBackColor = True
        '
        'CheckBox_構造計算適合性判定の申請_未申請
        '
        Me.CheckBox_構造計算適合性判定の申請_未申請.AutoSize = True
        Me.CheckBox_構造計算適合性判定の申請_未申請.Location = New System.Drawing.Point(14, 62)
        Me.CheckBox_構造計算適合性判定の申請_未申請.Name = "CheckBox_構造計算適合性判定の申請_未申請"
        Me.CheckBox_構造計算適合性判定の申請_未申請.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_構造計算適合性判定の申請_未申請.TabIndex = 3
        Me.CheckBox_構造計算適合性判定の申請_未申請.Text = "未申請"
        Me.CheckBox_構造計算適合性判定の申請_未申請.UseVisualStyleBackColor = True
        '
        'CheckBox_構造計算適合性判定の申請_申請済
        '
        Me.CheckBox_構造計算適合性判定の申請_申請済.AutoSize = True
        Me.CheckBox_構造計算適合性判定の申請_申請済.Location = New System.Drawing.Point(14, 38)
        Me.CheckBox_構造計算適合性判定の申請_申請済.Name = "CheckBox_構造計算適合性判定の申請_申請済"
        Me.CheckBox_構造計算適合性判定の申請_申請済.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_構造計算適合性判定の申請_申請済.TabIndex = 1
        Me.CheckBox_構造計算適合性判定の申請_申請済.Text = "申請済"
        Me.CheckBox_構造計算適合性判定の申請_申請済.UseVisualStyleBackColor = True
        '
        'Textbox_構造計算適合性判定の申請_申請済
        '
        Me.Textbox_構造計算適合性判定の申請_申請済.Enabled = False
        Me.Textbox_構造計算適合性判定の申請_申請済.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.Textbox_構造計算適合性判定の申請_申請済.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Textbox_構造計算適合性判定の申請_申請済.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Textbox_構造計算適合性判定の申請_申請済.Location = New System.Drawing.Point(92, 36)
        Me.Textbox_構造計算適合性判定の申請_申請済.MaxLength = 100
        Me.Textbox_構造計算適合性判定の申請_申請済.MultiTextWidthB = 0
        Me.Textbox_構造計算適合性判定の申請_申請済.Name = "Textbox_構造計算適合性判定の申請_申請済"
        Me.Textbox_構造計算適合性判定の申請_申請済.Size = New System.Drawing.Size(614, 19)
        Me.Textbox_構造計算適合性判定の申請_申請済.TabIndex = 2
        '
        'Label_構造計算適合性判定の申請
        '
        Me.Label_構造計算適合性判定の申請.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_構造計算適合性判定の申請.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_構造計算適合性判定の申請.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_構造計算適合性判定の申請.ForeColor = System.Drawing.Color.White
        Me.Label_構造計算適合性判定の申請.Location = New System.Drawing.Point(0, 0)
        Me.Label_構造計算適合性判定の申請.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造計算適合性判定の申請.Name = "Label_構造計算適合性判定の申請"
        Me.Label_構造計算適合性判定の申請.Size = New System.Drawing.Size(711, 25)
        Me.Label_構造計算適合性判定の申請.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_構造計算適合性判定の申請.TabIndex = 0
        Me.Label_構造計算適合性判定の申請.Text = "　7．構造計算適合性判定の申請"
        Me.Label_構造計算適合性判定の申請.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築物エネルギー消費性能確保計画の提出
        '
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.LinkLabel_建築物エネルギー消費性能確保計画の提出)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Controls.Add(Me.Label_建築物エネルギー消費性能確保計画の提出)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Location = New System.Drawing.Point(13, 2773)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Name = "Panel_建築物エネルギー消費性能確保計画の提出"
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.Size = New System.Drawing.Size(711, 148)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.TabIndex = 8
        '
        'LinkLabel_建築物エネルギー消費性能確保計画の提出
        '
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.AutoSize = True
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.Location = New System.Drawing.Point(14, 124)
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.Name = "LinkLabel_建築物エネルギー消費性能確保計画の提出"
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.Size = New System.Drawing.Size(62, 12)
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.TabIndex = 7
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.TabStop = True
        Me.LinkLabel_建築物エネルギー消費性能確保計画の提出.Text = "記入例を表示"
        '
        'CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要
        '
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.AutoSize = True
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Location = New System.Drawing.Point(14, 86)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Name = "CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.TabIndex = 5
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text = "提出不要"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.UseVisualStyleBackColor = True
        '
        'CheckBox_建築物エネルギー消費性能確保計画の提出_未提出
        '
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.AutoSize = True
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Location = New System.Drawing.Point(14, 62)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Name = "CheckBox_建築物エネルギー消費性能確保計画の提出_未提出"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.TabIndex = 3
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Text = "未提出"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.UseVisualStyleBackColor = True
        '
        'CheckBox_建築物エネルギー消費性能確保計画の提出_提出済
        '
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.AutoSize = True
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Location = New System.Drawing.Point(14, 38)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Name = "CheckBox_建築物エネルギー消費性能確保計画の提出_提出済"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.TabIndex = 1
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Text = "提出済"
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.UseVisualStyleBackColor = True
        '
        'TextBox_建築物エネルギー消費性能確保計画の提出_提出不要
        '
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Location = New System.Drawing.Point(92, 84)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.MaxLength = 200
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Multiline = True
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.MultiTextWidthB = 0
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Name = "TextBox_建築物エネルギー消費性能確保計画の提出_提出不要"
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Size = New System.Drawing.Size(614, 38)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.TabIndex = 6
        '
        'TextBox_建築物エネルギー消費性能確保計画の提出_未提出
        '
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Location = New System.Drawing.Point(92, 60)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.MaxLength = 100
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.MultiTextWidthB = 0
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Name = "TextBox_建築物エネルギー消費性能確保計画の提出_未提出"
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Size = New System.Drawing.Size(614, 19)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.TabIndex = 4
        '
        'TextBox_建築物エネルギー消費性能確保計画の提出_提出済
        '
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Location = New System.Drawing.Point(92, 36)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.MaxLength = 100
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.MultiTextWidthB = 0
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Name = "TextBox_建築物エネルギー消費性能確保計画の提出_提出済"
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Size = New System.Drawing.Size(614, 19)
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.TabIndex = 2
        '
        'Label_建築物エネルギー消費性能確保計画の提出
        '
        Me.Label_建築物エネルギー消費性能確保計画の提出.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築物エネルギー消費性能確保計画の提出.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築物エネルギー消費性能確保計画の提出.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築物エネルギー消費性能確保計画の提出.ForeColor = System.Drawing.Color.White
        Me.Label_建築物エネルギー消費性能確保計画の提出.Location = New System.Drawing.Point(0, 0)
        Me.Label_建築物エネルギー消費性能確保計画の提出.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築物エネルギー消費性能確保計画の提出.Name = "Label_建築物エネルギー消費性能確保計画の提出"
        Me.Label_建築物エネルギー消費性能確保計画の提出.Size = New System.Drawing.Size(711, 25)
        Me.Label_建築物エネルギー消費性能確保計画の提出.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築物エネルギー消費性能確保計画の提出.TabIndex = 1
        Me.Label_建築物エネルギー消費性能確保計画の提出.Text = "　8．建築物エネルギー消費性能確保計画の提出"
        Me.Label_建築物エネルギー消費性能確保計画の提出.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_備考
        '
        Me.Panel_備考.Controls.Add(Me.TableLayoutPanel_備考)
        Me.Panel_備考.Controls.Add(Me.Label_備考)
        Me.Panel_備考.Location = New System.Drawing.Point(13, 2927)
        Me.Panel_備考.Name = "Panel_備考"
        Me.Panel_備考.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_備考.Size = New System.Drawing.Size(711, 258)
        Me.Panel_備考.TabIndex = 9
        '
        'TableLayoutPanel_備考
        '
        Me.TableLayoutPanel_備考.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_備考.ColumnCount = 2
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.07331!))
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.92669!))
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_建築物の名称又は工事名_備考, 0, 1)
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_備考.Location = New System.Drawing.Point(3, 40)
        Me.TableLayoutPanel_備考.Name = "TableLayoutPanel_備考"
        Me.TableLayoutPanel_備考.RowCount = 3
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.Size = New System.Drawing.Size(683, 175)
        Me.TableLayoutPanel_備考.TabIndex = 1
        '
        'Panel_建築物の名称又は工事名_備考
        '
        Me.TableLayoutPanel_備考.SetColumnSpan(Me.Panel_建築物の名称又は工事名_備考, 2)
        Me.Panel_建築物の名称又は工事名_備考.Controls.Add(Me.TextBox_備考_備考)
        Me.Panel_建築物の名称又は工事名_備考.Controls.Add(Me.Label_備考_備考)
        Me.Panel_建築物の名称又は工事名_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築物の名称又は工事名_備考.Location = New System.Drawing.Point(1, 26)
        Me.Panel_建築物の名称又は工事名_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築物の名称又は工事名_備考.Name = "Panel_建築物の名称又は工事名_備考"
        Me.TableLayoutPanel_備考.SetRowSpan(Me.Panel_建築物の名称又は工事名_備考, 2)
        Me.Panel_建築物の名称又は工事名_備考.Size = New System.Drawing.Size(681, 148)
        Me.Panel_建築物の名称又は工事名_備考.TabIndex = 1
        '
        'TextBox_備考_備考
        '
        Me.TextBox_備考_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_備考.Location = New System.Drawing.Point(30, 22)
        Me.TextBox_備考_備考.MaxLength = 900
        Me.TextBox_備考_備考.Multiline = True
        Me.TextBox_備考_備考.MultiTextWidthB = 106
        Me.TextBox_備考_備考.Name = "TextBox_備考_備考"
        Me.TextBox_備考_備考.Size = New System.Drawing.Size(648, 117)
        Me.TextBox_備考_備考.TabIndex = 0
        '
        'Label_備考_備考
        '
        Me.Label_備考_備考.AutoSize = True
        Me.Label_備考_備考.Location = New System.Drawing.Point(15, 7)
        Me.Label_備考_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_備考.Name = "Label_備考_備考"
        Me.Label_備考_備考.Size = New System.Drawing.Size(29, 12)
        Me.Label_備考_備考.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_備考.TabIndex = 3
        Me.Label_備考_備考.Text = "備考"
        Me.Label_備考_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.TableLayoutPanel_備考.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.Label_備考_建築物の名称又は工事名)
        Me.Panel1.Controls.Add(Me.TextBox_備考_建築物の名称又は工事名)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(681, 24)
        Me.Panel1.TabIndex = 0
        '
        'Label_備考_建築物の名称又は工事名
        '
        Me.Label_備考_建築物の名称又は工事名.AutoSize = True
        Me.Label_備考_建築物の名称又は工事名.Location = New System.Drawing.Point(15, 6)
        Me.Label_備考_建築物の名称又は工事名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_建築物の名称又は工事名.Name = "Label_備考_建築物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工事名.Size = New System.Drawing.Size(133, 12)
        Me.Label_備考_建築物の名称又は工事名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_建築物の名称又は工事名.TabIndex = 2
        Me.Label_備考_建築物の名称又は工事名.Text = "建築物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工事名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考_建築物の名称又は工事名
        '
        Me.TextBox_備考_建築物の名称又は工事名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_建築物の名称又は工事名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_建築物の名称又は工事名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_建築物の名称又は工事名.Location = New System.Drawing.Point(174, 3)
        Me.TextBox_備考_建築物の名称又は工事名.MaxLength = 100
        Me.TextBox_備考_建築物の名称又は工事名.MultiTextWidthB = 0
        Me.TextBox_備考_建築物の名称又は工事名.Name = "TextBox_備考_建築物の名称又は工事名"
        Me.TextBox_備考_建築物の名称又は工事名.Size = New System.Drawing.Size(504, 19)
        Me.TextBox_備考_建築物の名称又は工事名.TabIndex = 0
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(0, 0)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(711, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 0
        Me.Label_備考.Text = "　9．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_他の建築主
        '
        Me.TabPage_他の建築主.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の建築主.Controls.Add(Me.入力フォーム_他の建築主)
        Me.TabPage_他の建築主.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の建築主.Name = "TabPage_他の建築主"
        Me.TabPage_他の建築主.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の建築主.TabIndex = 1
        Me.TabPage_他の建築主.Text = "他の建築主"
        '
        '入力フォーム_他の建築主
        '
        Me.入力フォーム_他の建築主.ClearVisible = True
        Me.入力フォーム_他の建築主.CurrentIndex = 0
        Me.入力フォーム_他の建築主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の建築主.EndNumber = 99
        Me.入力フォーム_他の建築主.FormName = "他の建築主"
        Me.入力フォーム_他の建築主.IndexCount = 10
        Me.入力フォーム_他の建築主.IndexSize = 10
        Me.入力フォーム_他の建築主.InputInfo = False
        Me.入力フォーム_他の建築主.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の建築主.Name = "入力フォーム_他の建築主"
        Me.入力フォーム_他の建築主.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の建築主.StartNumber = 2
        Me.入力フォーム_他の建築主.TabIndex = 0
        Me.入力フォーム_他の建築主.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_他の建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主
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
        Me.入力フォーム_その他の設計者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_その他の設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_その他の設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
        '
        'TabPage_構造設備設計一級建築士である旨の表示をした者
        '
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.Controls.Add(Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者)
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.Name = "TabPage_構造設備設計一級建築士である旨の表示をした者"
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.TabIndex = 3
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.Text = "構造・設備設計一級建築士である旨の表示をした者"
        '
        '入力フォーム_構造設備設計一級建築士である旨の表示をした者
        '
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.CanSet = False
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.InputInfo = False
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.Name = "入力フォーム_構造設備設計一級建築士である旨の表示をした者"
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.TabIndex = 0
        Me.入力フォーム_構造設備設計一級建築士である旨の表示をした者.確認申請書_建築物 = Nothing
        '
        'TabPage_その他の建築設備の設計に関し意見を聴いた者
        '
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.Controls.Add(Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者)
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.Name = "TabPage_その他の建築設備の設計に関し意見を聴いた者"
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.TabIndex = 4
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.Text = "その他の建築設備の設計に関し意見を聴いた者"
        '
        '入力フォーム_その他の建築設備の設計に関し意見を聴いた者
        '
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.ClearVisible = True
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.CurrentIndex = 0
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.EndNumber = 99
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.FormName = "その他の建築設備の設計に関し意見を聴いた者"
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.IndexCount = 10
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.IndexSize = 10
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.InputInfo = False
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Name = "入力フォーム_その他の建築設備の設計に関し意見を聴いた者"
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.StartNumber = 2
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.TabIndex = 0
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.画面種別 = CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.確認申請書作成画面
        '
        'TabPage_その他の工事監理者
        '
        Me.TabPage_その他の工事監理者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_その他の工事監理者.Controls.Add(Me.入力フォーム_その他の工事監理者)
        Me.TabPage_その他の工事監理者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_その他の工事監理者.Name = "TabPage_その他の工事監理者"
        Me.TabPage_その他の工事監理者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_その他の工事監理者.TabIndex = 5
        Me.TabPage_その他の工事監理者.Text = "その他の工事監理者"
        '
        '入力フォーム_その他の工事監理者
        '
        Me.入力フォーム_その他の工事監理者.ClearVisible = True
        Me.入力フォーム_その他の工事監理者.CurrentIndex = 0
        Me.入力フォーム_その他の工事監理者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の工事監理者.EndNumber = 99
        Me.入力フォーム_その他の工事監理者.FormName = "その他の工事監理者"
        Me.入力フォーム_その他の工事監理者.IndexCount = 10
        Me.入力フォーム_その他の工事監理者.IndexSize = 10
        Me.入力フォーム_その他の工事監理者.InputInfo = False
        Me.入力フォーム_その他の工事監理者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の工事監理者.Name = "入力フォーム_その他の工事監理者"
        Me.入力フォーム_その他の工事監理者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_その他の工事監理者.StartNumber = 2
        Me.入力フォーム_その他の工事監理者.TabIndex = 0
        Me.入力フォーム_その他の工事監理者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の工事監理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_その他の工事監理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_その他の工事監理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.工事監理者
        '
        'TabPage_他の工事施工者
        '
        Me.TabPage_他の工事施工者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の工事施工者.Controls.Add(Me.入力フォーム_他の工事施工者)
        Me.TabPage_他の工事施工者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の工事施工者.Name = "TabPage_他の工事施工者"
        Me.TabPage_他の工事施工者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の工事施工者.TabIndex = 6
        Me.TabPage_他の工事施工者.Text = "他の工事施工者"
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
        Me.入力フォーム_他の工事施工者.区分 = CALMETRO.GlobalConst.区分.建築物
        '
        '申請書作成画面_確認申請書_建築物_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_建築物_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.PerformLayout()
        Me.Panel_構造計算適合性判定の申請.ResumeLayout(False)
        Me.Panel_構造計算適合性判定の申請.PerformLayout()
        Me.Panel_建築物エネルギー消費性能確保計画の提出.ResumeLayout(False)
        Me.Panel_建築物エネルギー消費性能確保計画の提出.PerformLayout()
        Me.Panel_備考.ResumeLayout(False)
        Me.TableLayoutPanel_備考.ResumeLayout(False)
        Me.Panel_建築物の名称又は工事名_備考.ResumeLayout(False)
        Me.Panel_建築物の名称又は工事名_備考.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage_他の建築主.ResumeLayout(False)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_構造設備設計一級建築士である旨の表示をした者.ResumeLayout(False)
        Me.TabPage_その他の建築設備の設計に関し意見を聴いた者.ResumeLayout(False)
        Me.TabPage_その他の工事監理者.ResumeLayout(False)
        Me.TabPage_他の工事施工者.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_建築主等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の建築主 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_構造設備設計一級建築士である旨の表示をした者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の建築設備の設計に関し意見を聴いた者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の工事監理者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の工事施工者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_建築主 As CALMETRO.入力フォーム_建築主_設置者_築造主
    Friend WithEvents 入力フォーム_代理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents FlowLayoutPanel_建築主等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_他の建築主 As CALMETRO.入力フォーム_他の建築主_設置者_築造主
    Friend WithEvents 入力フォーム_設計者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_建築設備の設計に関し意見を聴いた者 As CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者
    Friend WithEvents 入力フォーム_工事監理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_工事施工者 As CALMETRO.入力フォーム_工事施工者
    Friend WithEvents Panel_備考 As System.Windows.Forms.Panel
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_備考 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_備考_建築物の名称又は工事名 As CALMETRO.NormalLabel
    Friend WithEvents Label_備考_備考 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考_建築物の名称又は工事名 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_備考_備考 As CALMETRO.NormalTextBox
    Friend WithEvents 入力フォーム_その他の設計者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents 入力フォーム_その他の建築設備の設計に関し意見を聴いた者 As CALMETRO.入力フォーム_その他の建築設備の設計に関し意見を聴いた者
    Friend WithEvents 入力フォーム_その他の工事監理者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents 入力フォーム_他の工事施工者 As CALMETRO.入力フォーム_他の工事施工者
    Friend WithEvents 入力フォーム_構造設備設計一級建築士である旨の表示をした者 As CALMETRO.入力フォーム_構造設備設計一級建築士である旨の表示をした者
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents Panel_建築物の名称又は工事名_備考 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_構造計算適合性判定の申請 As System.Windows.Forms.Panel
    Friend WithEvents Label_構造計算適合性判定の申請 As CALMETRO.NormalLabel
    Friend WithEvents Textbox_構造計算適合性判定の申請_申請済 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_建築物エネルギー消費性能確保計画の提出 As System.Windows.Forms.Panel
    Friend WithEvents Label_建築物エネルギー消費性能確保計画の提出 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出不要 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_未提出 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_建築物エネルギー消費性能確保計画の提出_提出済 As CALMETRO.NormalTextBox
    Friend WithEvents CheckBox_構造計算適合性判定の申請_申請不要 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_構造計算適合性判定の申請_未申請 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_構造計算適合性判定の申請_申請済 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築物エネルギー消費性能確保計画の提出_未提出 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_建築物エネルギー消費性能確保計画の提出_提出済 As CALMETRO.NormalCheckBox
    Friend WithEvents Textbox_構造計算適合性判定の申請_未申請 As CALMETRO.NormalTextBox
    Friend WithEvents LinkLabel_建築物エネルギー消費性能確保計画の提出 As System.Windows.Forms.LinkLabel

End Class
