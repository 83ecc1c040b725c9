<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_中間検査申請書_第二面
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl_中間検査申請書_第二面 = New System.Windows.Forms.TabControl()
        Me.TabPage_建築主_設置者又は築造主等の概要 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_建築主等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_建築主 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_設計者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_工事監理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者 = New CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者()
        Me.入力フォーム_工事施工者 = New CALMETRO.入力フォーム_工事施工者()
        Me.Panel_備考 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_備考 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_備考_備考 = New System.Windows.Forms.Panel()
        Me.TextBox_備考_説明 = New System.Windows.Forms.Label()
        Me.TextBox_備考_備考 = New CALMETRO.NormalTextBox()
        Me.Label_備考_備考 = New CALMETRO.NormalLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名 = New CALMETRO.NormalLabel()
        Me.TextBox_備考_建築物の名称又は工事名 = New CALMETRO.NormalTextBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TabPage_他の建築主_設置者又は築造主 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の建築主 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の設計者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_その他の工事監理者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の工事監理者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者 = New CALMETRO.入力フォーム_その他の建築設備の設計に関し意見を聴いた者()
        Me.TabPage_他の工事施工者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の工事施工者 = New CALMETRO.入力フォーム_他の工事施工者()
        Me.Label_備考_建築物の名称又は工事名 = New CALMETRO.NormalLabel()
        Me.TabControl_中間検査申請書_第二面.SuspendLayout()
        Me.TabPage_建築主_設置者又は築造主等の概要.SuspendLayout()
        Me.FlowLayoutPanel_建築主等の概要.SuspendLayout()
        Me.Panel_備考.SuspendLayout()
        Me.TableLayoutPanel_備考.SuspendLayout()
        Me.Panel_備考_備考.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage_他の建築主_設置者又は築造主.SuspendLayout()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_その他の工事監理者.SuspendLayout()
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.SuspendLayout()
        Me.TabPage_他の工事施工者.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl_中間検査申請書_第二面
        '
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_建築主_設置者又は築造主等の概要)
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_他の建築主_設置者又は築造主)
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_その他の工事監理者)
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者)
        Me.TabControl_中間検査申請書_第二面.Controls.Add(Me.TabPage_他の工事施工者)
        Me.TabControl_中間検査申請書_第二面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_中間検査申請書_第二面.Location = New System.Drawing.Point(0, 0)
        Me.TabControl_中間検査申請書_第二面.Name = "TabControl_中間検査申請書_第二面"
        Me.TabControl_中間検査申請書_第二面.SelectedIndex = 0
        Me.TabControl_中間検査申請書_第二面.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_中間検査申請書_第二面.TabIndex = 1
        '
        'TabPage_建築主_設置者又は築造主等の概要
        '
        Me.TabPage_建築主_設置者又は築造主等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築主_設置者又は築造主等の概要.Controls.Add(Me.FlowLayoutPanel_建築主等の概要)
        Me.TabPage_建築主_設置者又は築造主等の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_建築主_設置者又は築造主等の概要.Name = "TabPage_建築主_設置者又は築造主等の概要"
        Me.TabPage_建築主_設置者又は築造主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_建築主_設置者又は築造主等の概要.TabIndex = 0
        Me.TabPage_建築主_設置者又は築造主等の概要.Text = "建築主、設置者又は築造主等の概要"
        '
        'FlowLayoutPanel_建築主等の概要
        '
        Me.FlowLayoutPanel_建築主等の概要.AutoScroll = True
        Me.FlowLayoutPanel_建築主等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築主)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_設計者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_工事監理者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_建築設備の設計に関し意見を聴いた者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.入力フォーム_工事施工者)
        Me.FlowLayoutPanel_建築主等の概要.Controls.Add(Me.Panel_備考)
        Me.FlowLayoutPanel_建築主等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築主等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築主等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築主等の概要.Name = "FlowLayoutPanel_建築主等の概要"
        Me.FlowLayoutPanel_建築主等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築主等の概要.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_建築主等の概要.TabIndex = 2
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
        Me.入力フォーム_建築主.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_建築主.番号 = Nothing
        Me.入力フォーム_建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主_設置者又は築造主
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
        Me.入力フォーム_代理者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_代理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_代理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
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
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_設計者.TabIndex = 3
        Me.入力フォーム_設計者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
        Me.入力フォーム_設計者.番号 = Nothing
        Me.入力フォーム_設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
        '
        '入力フォーム_工事監理者
        '
        Me.入力フォーム_工事監理者.AutoSize = True
        Me.入力フォーム_工事監理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工事監理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工事監理者.InputInfo = False
        Me.入力フォーム_工事監理者.Location = New System.Drawing.Point(13, 1301)
        Me.入力フォーム_工事監理者.Name = "入力フォーム_工事監理者"
        Me.入力フォーム_工事監理者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_工事監理者.TabIndex = 4
        Me.入力フォーム_工事監理者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_工事監理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_工事監理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
        Me.入力フォーム_工事監理者.番号 = Nothing
        Me.入力フォーム_工事監理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.工事監理者
        '
        '入力フォーム_建築設備の設計に関し意見を聴いた者
        '
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.InputInfo = False
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(13, 1751)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Name = "入力フォーム_建築設備の設計に関し意見を聴いた者"
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(717, 393)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.TabIndex = 5
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.画面種別 = CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.中間検査_完了検査申請書作成画面
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.番号 = Nothing
        '
        '入力フォーム_工事施工者
        '
        Me.入力フォーム_工事施工者.AutoSize = True
        Me.入力フォーム_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_工事施工者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_工事施工者.InputInfo = False
        Me.入力フォーム_工事施工者.Location = New System.Drawing.Point(10, 2150)
        Me.入力フォーム_工事施工者.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.入力フォーム_工事施工者.Name = "入力フォーム_工事施工者"
        Me.入力フォーム_工事施工者.Size = New System.Drawing.Size(720, 392)
        Me.入力フォーム_工事施工者.TabIndex = 6
        Me.入力フォーム_工事施工者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_工事施工者.画面種別 = CALMETRO.入力フォーム_工事施工者.Enum_画面種別.中間検査申請書
        Me.入力フォーム_工事施工者.番号 = Nothing
        '
        'Panel_備考
        '
        Me.Panel_備考.Controls.Add(Me.TableLayoutPanel_備考)
        Me.Panel_備考.Controls.Add(Me.Label_備考)
        Me.Panel_備考.Location = New System.Drawing.Point(13, 2548)
        Me.Panel_備考.Name = "Panel_備考"
        Me.Panel_備考.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel_備考.Size = New System.Drawing.Size(711, 256)
        Me.Panel_備考.TabIndex = 7
        '
        'TableLayoutPanel_備考
        '
        Me.TableLayoutPanel_備考.AutoSize = True
        Me.TableLayoutPanel_備考.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_備考.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_備考.ColumnCount = 2
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 424.0!))
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_備考_備考, 0, 1)
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_備考.Location = New System.Drawing.Point(3, 40)
        Me.TableLayoutPanel_備考.Name = "TableLayoutPanel_備考"
        Me.TableLayoutPanel_備考.RowCount = 2
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel_備考.Size = New System.Drawing.Size(677, 187)
        Me.TableLayoutPanel_備考.TabIndex = 1
        '
        'Panel_備考_備考
        '
        Me.Panel_備考_備考.AutoSize = True
        Me.Panel_備考_備考.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_備考.SetColumnSpan(Me.Panel_備考_備考, 2)
        Me.Panel_備考_備考.Controls.Add(Me.TextBox_備考_説明)
        Me.Panel_備考_備考.Controls.Add(Me.TextBox_備考_備考)
        Me.Panel_備考_備考.Controls.Add(Me.Label_備考_備考)
        Me.Panel_備考_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_備考_備考.Location = New System.Drawing.Point(1, 26)
        Me.Panel_備考_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_備考_備考.Name = "Panel_備考_備考"
        Me.Panel_備考_備考.Size = New System.Drawing.Size(675, 160)
        Me.Panel_備考_備考.TabIndex = 1
        '
        'TextBox_備考_説明
        '
        Me.TextBox_備考_説明.AutoSize = True
        Me.TextBox_備考_説明.Location = New System.Drawing.Point(7, 140)
        Me.TextBox_備考_説明.Name = "TextBox_備考_説明"
        Me.TextBox_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.TextBox_備考_説明.TabIndex = 0
        Me.TextBox_備考_説明.Text = "※ 最大9行、全角450文字まで。超過した入力は印刷されないことがあります。"
        '
        'TextBox_備考_備考
        '
        Me.TextBox_備考_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_備考.Location = New System.Drawing.Point(7, 23)
        Me.TextBox_備考_備考.MaxLength = 0
        Me.TextBox_備考_備考.Multiline = True
        Me.TextBox_備考_備考.MultiTextWidthB = 108
        Me.TextBox_備考_備考.Name = "TextBox_備考_備考"
        Me.TextBox_備考_備考.Size = New System.Drawing.Size(660, 114)
        Me.TextBox_備考_備考.TabIndex = 0
        '
        'Label_備考_備考
        '
        Me.Label_備考_備考.AutoSize = True
        Me.Label_備考_備考.Location = New System.Drawing.Point(12, 8)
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
        Me.Panel1.Controls.Add(Me.Label_備考_建築物の名称又は工作物の名称又は工事名)
        Me.Panel1.Controls.Add(Me.TextBox_備考_建築物の名称又は工事名)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 24)
        Me.Panel1.TabIndex = 0
        '
        'Label_備考_建築物の名称又は工作物の名称又は工事名
        '
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.AutoSize = True
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Location = New System.Drawing.Point(12, 6)
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Name = "Label_備考_建築物の名称又は工作物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Size = New System.Drawing.Size(225, 12)
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.TabIndex = 2
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.Text = "建築物の名称又は工作物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工作物の名称又は工事名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考_建築物の名称又は工事名
        '
        Me.TextBox_備考_建築物の名称又は工事名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考_建築物の名称又は工事名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考_建築物の名称又は工事名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考_建築物の名称又は工事名.Location = New System.Drawing.Point(240, 3)
        Me.TextBox_備考_建築物の名称又は工事名.MaxLength = 100
        Me.TextBox_備考_建築物の名称又は工事名.MultiTextWidthB = 0
        Me.TextBox_備考_建築物の名称又は工事名.Name = "TextBox_備考_建築物の名称又は工事名"
        Me.TextBox_備考_建築物の名称又は工事名.Size = New System.Drawing.Size(431, 19)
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
        Me.Label_備考.Text = "　7．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_他の建築主_設置者又は築造主
        '
        Me.TabPage_他の建築主_設置者又は築造主.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の建築主_設置者又は築造主.Controls.Add(Me.入力フォーム_他の建築主)
        Me.TabPage_他の建築主_設置者又は築造主.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の建築主_設置者又は築造主.Name = "TabPage_他の建築主_設置者又は築造主"
        Me.TabPage_他の建築主_設置者又は築造主.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の建築主_設置者又は築造主.TabIndex = 1
        Me.TabPage_他の建築主_設置者又は築造主.Text = "他の建築主、設置者又は築造主"
        '
        '入力フォーム_他の建築主
        '
        Me.入力フォーム_他の建築主.ClearVisible = True
        Me.入力フォーム_他の建築主.CurrentIndex = 0
        Me.入力フォーム_他の建築主.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の建築主.EndNumber = 99
        Me.入力フォーム_他の建築主.FormName = "他の建築主、設置者又は築造主"
        Me.入力フォーム_他の建築主.IndexCount = 10
        Me.入力フォーム_他の建築主.IndexSize = 10
        Me.入力フォーム_他の建築主.InputInfo = False
        Me.入力フォーム_他の建築主.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の建築主.Name = "入力フォーム_他の建築主"
        Me.入力フォーム_他の建築主.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の建築主.StartNumber = 2
        Me.入力フォーム_他の建築主.TabIndex = 0
        Me.入力フォーム_他の建築主.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_他の建築主.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.建築主_設置者又は築造主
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
        Me.入力フォーム_その他の設計者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_その他の設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
        Me.入力フォーム_その他の設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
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
        Me.入力フォーム_その他の工事監理者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の工事監理者.構造設備設計一級建築士である旨の表示をした者 = Nothing
        Me.入力フォーム_その他の工事監理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.中間_完了検査申請書
        Me.入力フォーム_その他の工事監理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.工事監理者
        '
        'TabPage_その他の建築設備の工事監理に関し意見を聴いた者
        '
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Controls.Add(Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者)
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Name = "TabPage_その他の建築設備の工事監理に関し意見を聴いた者"
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.TabIndex = 4
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Text = "その他の建築設備の工事監理に関し意見を聴いた者"
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.UseVisualStyleBackColor = True
        '
        '入力フォーム_その他の建築設備の設計に関し意見を聴いた者
        '
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.BackColor = System.Drawing.SystemColors.Control
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.ClearVisible = True
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.CurrentIndex = 0
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.EndNumber = 99
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.FormName = "その他の建築設備の工事監理に関し意見を聴いた者"
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.IndexCount = 10
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.IndexSize = 10
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.InputInfo = False
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Name = "入力フォーム_その他の建築設備の設計に関し意見を聴いた者"
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.StartNumber = 2
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.TabIndex = 0
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.画面種別 = CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者.Enum_画面種別.中間検査_完了検査申請書作成画面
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
        Me.入力フォーム_他の工事施工者.区分 = Global.CALMETRO.GlobalConst.区分.建築物
        '
        'Label_備考_建築物の名称又は工事名
        '
        Me.Label_備考_建築物の名称又は工事名.AutoSize = True
        Me.Label_備考_建築物の名称又は工事名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_備考_建築物の名称又は工事名.Location = New System.Drawing.Point(1, 1)
        Me.Label_備考_建築物の名称又は工事名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_建築物の名称又は工事名.Name = "Label_備考_建築物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工事名.Size = New System.Drawing.Size(200, 24)
        Me.Label_備考_建築物の名称又は工事名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_建築物の名称又は工事名.TabIndex = 2
        Me.Label_備考_建築物の名称又は工事名.Text = "   建築物の名称又は工作物の名称又は工事名"
        Me.Label_備考_建築物の名称又は工事名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '申請書作成画面_中間検査申請書_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl_中間検査申請書_第二面)
        Me.Name = "申請書作成画面_中間検査申請書_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl_中間検査申請書_第二面.ResumeLayout(False)
        Me.TabPage_建築主_設置者又は築造主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_建築主等の概要.PerformLayout()
        Me.Panel_備考.ResumeLayout(False)
        Me.Panel_備考.PerformLayout()
        Me.TableLayoutPanel_備考.ResumeLayout(False)
        Me.TableLayoutPanel_備考.PerformLayout()
        Me.Panel_備考_備考.ResumeLayout(False)
        Me.Panel_備考_備考.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage_他の建築主_設置者又は築造主.ResumeLayout(False)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_その他の工事監理者.ResumeLayout(False)
        Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.ResumeLayout(False)
        Me.TabPage_他の工事施工者.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl_中間検査申請書_第二面 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_建築主_設置者又は築造主等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_建築主等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_建築主 As CALMETRO.入力フォーム_建築主_設置者_築造主
    Friend WithEvents 入力フォーム_代理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_設計者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_建築設備の設計に関し意見を聴いた者 As CALMETRO.入力フォーム_建築設備の設計に関し意見を聴いた者
    Friend WithEvents 入力フォーム_工事監理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_工事施工者 As CALMETRO.入力フォーム_工事施工者
    Friend WithEvents Panel_備考 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_備考 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox_備考_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_備考_建築物の名称又は工作物の名称又は工事名 As CALMETRO.NormalLabel
    Friend WithEvents Label_備考_備考 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考_建築物の名称又は工事名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TabPage_他の建築主_設置者又は築造主 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の建築主 As CALMETRO.入力フォーム_他の建築主_設置者_築造主
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の設計者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents TabPage_その他の建築設備の工事監理に関し意見を聴いた者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の建築設備の設計に関し意見を聴いた者 As CALMETRO.入力フォーム_その他の建築設備の設計に関し意見を聴いた者
    Friend WithEvents TabPage_その他の工事監理者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の工事監理者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents TabPage_他の工事施工者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の工事施工者 As CALMETRO.入力フォーム_他の工事施工者
    Friend WithEvents Label_備考_建築物の名称又は工事名 As CALMETRO.NormalLabel
    Friend WithEvents Panel_備考_備考 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_備考_説明 As System.Windows.Forms.Label

End Class
