<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面
    Inherits MasterControl

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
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
        Me.Label_設置する建築物_用途 = New CALMETRO.NormalLabel()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物_名称 = New CALMETRO.NormalLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_設置者等の概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_設置者等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_設置者 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_設計者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_工事施工者 = New CALMETRO.入力フォーム_工事施工者()
        Me.Label_設置する建築物 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_設置する建築物または工作物 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_設置する建築物_都道府県 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_設置する建築物_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_設置する建築物_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物_所在地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_設置する建築物_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.Label_設置する建築物_番地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物_区町村 = New CALMETRO.NormalLabel()
        Me.Panel_設置する建築物_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_設置する建築物_郵便番号検索 = New CALMETRO.PostSearchButton()
        Me.Label_設置する建築物_郵便番号 = New CALMETRO.NormalLabel()
        Me.Button_設置する建築物_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Panel_設置する建築物_名称のフリガナ = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物_名称フリガナ = New CALMETRO.NormalTextBox()
        Me.Label_設置する建築物_名称フリガナ = New CALMETRO.NormalLabel()
        Me.Panel_設置する建築物_名称 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物_名称 = New CALMETRO.NormalTextBox()
        Me.Panel_設置する建築物_用途 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物_用途 = New CALMETRO.NormalTextBox()
        Me.Label_建築設備の概要 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築設備の概要 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築設備の概要 = New System.Windows.Forms.Panel()
        Me.Label_建築設備の概要_建築設備の概要 = New CALMETRO.NormalLabel()
        Me.TextBox_建築設備の概要_建築設備の概要 = New CALMETRO.NormalTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox_建築設備の概要_認証番号 = New CALMETRO.NormalTextBox()
        Me.Label_建築設備の概要_認証番号 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工事着手_完了予定年月日 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_工事着手予定年月日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.JapaneseCalendarControl_工事着手予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.TabPage_他の設置者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の設置者 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の設計者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_他の工事施工者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の工事施工者 = New CALMETRO.入力フォーム_他の工事施工者()
        Me.TabPage_他の特定工程 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の特定工程 = New CALMETRO.入力フォーム_他の特定工程()
        Me.TabControl.SuspendLayout()
        Me.TabPage_設置者等の概要.SuspendLayout()
        Me.FlowLayoutPanel_設置者等の概要.SuspendLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.SuspendLayout()
        Me.Panel_設置する建築物_都道府県.SuspendLayout()
        Me.Panel_設置する建築物_郵便番号.SuspendLayout()
        Me.Panel_設置する建築物_名称のフリガナ.SuspendLayout()
        Me.Panel_設置する建築物_名称.SuspendLayout()
        Me.Panel_設置する建築物_用途.SuspendLayout()
        Me.TableLayoutPanel_建築設備の概要.SuspendLayout()
        Me.Panel_建築設備の概要.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.SuspendLayout()
        Me.TabPage_他の設置者.SuspendLayout()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_他の工事施工者.SuspendLayout()
        Me.TabPage_他の特定工程.SuspendLayout()
        Me.SuspendLayout()
        '
        '入力フォーム_特定工程終了予定年月日
        '
        Me.入力フォーム_特定工程終了予定年月日.AutoSize = True
        Me.入力フォーム_特定工程終了予定年月日.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_特定工程終了予定年月日.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_特定工程終了予定年月日.InputInfo = False
        Me.入力フォーム_特定工程終了予定年月日.Location = New System.Drawing.Point(13, 2188)
        Me.入力フォーム_特定工程終了予定年月日.Name = "入力フォーム_特定工程終了予定年月日"
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = Nothing
        Me.入力フォーム_特定工程終了予定年月日.Size = New System.Drawing.Size(717, 168)
        Me.入力フォーム_特定工程終了予定年月日.TabIndex = 7
        Me.入力フォーム_特定工程終了予定年月日.出力数 = 2
        Me.入力フォーム_特定工程終了予定年月日.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        '
        'Label_設置する建築物_用途
        '
        Me.Label_設置する建築物_用途.AutoSize = True
        Me.Label_設置する建築物_用途.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_用途.Name = "Label_設置する建築物_用途"
        Me.Label_設置する建築物_用途.Size = New System.Drawing.Size(44, 12)
        Me.Label_設置する建築物_用途.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_用途.TabIndex = 8
        Me.Label_設置する建築物_用途.Tag = ""
        Me.Label_設置する建築物_用途.Text = "ﾆ．用途"
        Me.Label_設置する建築物_用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 2359)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(717, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 74
        Me.Label_備考.Text = "　10．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物_名称
        '
        Me.Label_設置する建築物_名称.AutoSize = True
        Me.Label_設置する建築物_名称.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_名称.Name = "Label_設置する建築物_名称"
        Me.Label_設置する建築物_名称.Size = New System.Drawing.Size(45, 12)
        Me.Label_設置する建築物_名称.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_名称.TabIndex = 7
        Me.Label_設置する建築物_名称.Tag = ""
        Me.Label_設置する建築物_名称.Text = "ﾊ．名称"
        Me.Label_設置する建築物_名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_設置者等の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の設置者)
        Me.TabControl.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl.Controls.Add(Me.TabPage_他の工事施工者)
        Me.TabControl.Controls.Add(Me.TabPage_他の特定工程)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_設置者等の概要
        '
        Me.TabPage_設置者等の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_設置者等の概要.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_設置者等の概要.Controls.Add(Me.FlowLayoutPanel_設置者等の概要)
        Me.TabPage_設置者等の概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_設置者等の概要.Name = "TabPage_設置者等の概要"
        Me.TabPage_設置者等の概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_設置者等の概要.TabIndex = 0
        Me.TabPage_設置者等の概要.Text = "設置者等の概要"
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
        'FlowLayoutPanel_設置者等の概要
        '
        Me.FlowLayoutPanel_設置者等の概要.AutoScroll = True
        Me.FlowLayoutPanel_設置者等の概要.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_設置者)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_代理者)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_設計者)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_工事施工者)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_設置する建築物)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_設置する建築物または工作物)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_建築設備の概要)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_建築設備の概要)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_工事着手_完了予定年月日)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_特定工程終了予定年月日)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_変更概要)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TextBox_変更概要)
        Me.FlowLayoutPanel_設置者等の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_設置者等の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_設置者等の概要.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_設置者等の概要.Name = "FlowLayoutPanel_設置者等の概要"
        Me.FlowLayoutPanel_設置者等の概要.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_設置者等の概要.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_設置者等の概要.TabIndex = 0
        Me.FlowLayoutPanel_設置者等の概要.WrapContents = False
        '
        '入力フォーム_設置者
        '
        Me.入力フォーム_設置者.AutoSize = True
        Me.入力フォーム_設置者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_設置者.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_設置者.InputInfo = False
        Me.入力フォーム_設置者.Location = New System.Drawing.Point(13, 13)
        Me.入力フォーム_設置者.Name = "入力フォーム_設置者"
        Me.入力フォーム_設置者.Size = New System.Drawing.Size(717, 440)
        Me.入力フォーム_設置者.TabIndex = 0
        Me.入力フォーム_設置者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        Me.入力フォーム_設置者.番号 = Nothing
        Me.入力フォーム_設置者.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.設置者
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
        Me.入力フォーム_代理者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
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
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_設計者.TabIndex = 2
        Me.入力フォーム_設計者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        Me.入力フォーム_設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_設計者.番号 = Nothing
        Me.入力フォーム_設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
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
        Me.入力フォーム_工事施工者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        Me.入力フォーム_工事施工者.画面種別 = CALMETRO.入力フォーム_工事施工者.Enum_画面種別.申請書作成画面_昇降機_工作物
        Me.入力フォーム_工事施工者.番号 = Nothing
        '
        'Label_設置する建築物
        '
        Me.Label_設置する建築物.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_設置する建築物.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_設置する建築物.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設置する建築物.ForeColor = System.Drawing.Color.White
        Me.Label_設置する建築物.Location = New System.Drawing.Point(13, 1696)
        Me.Label_設置する建築物.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_設置する建築物.Name = "Label_設置する建築物"
        Me.Label_設置する建築物.Size = New System.Drawing.Size(717, 25)
        Me.Label_設置する建築物.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設置する建築物.TabIndex = 57
        Me.Label_設置する建築物.Text = "　5．設置する建築物"
        Me.Label_設置する建築物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設置する建築物または工作物
        '
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSize = True
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_設置する建築物または工作物.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnCount = 3
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物_都道府県, 0, 1)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物_郵便番号, 0, 0)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物_名称のフリガナ, 0, 4)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物_名称, 0, 5)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物_用途, 0, 6)
        Me.TableLayoutPanel_設置する建築物または工作物.Location = New System.Drawing.Point(16, 1731)
        Me.TableLayoutPanel_設置する建築物または工作物.Margin = New System.Windows.Forms.Padding(6, 0, 3, 23)
        Me.TableLayoutPanel_設置する建築物または工作物.Name = "TableLayoutPanel_設置する建築物または工作物"
        Me.TableLayoutPanel_設置する建築物または工作物.RowCount = 7
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.Size = New System.Drawing.Size(619, 200)
        Me.TableLayoutPanel_設置する建築物または工作物.TabIndex = 4
        '
        'Panel_設置する建築物_都道府県
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物_都道府県, 3)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.TextBox_設置する建築物_所在地_市区郡)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.ComboBox_設置する建築物_所在地_都道府県)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.Label_設置する建築物_市区郡)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.Label_設置する建築物_所在地)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.Label_設置する建築物_都道府県)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.TextBox_設置する建築物_所在地_区町村)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.TextBox_設置する建築物_所在地_番地)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.Label_設置する建築物_番地)
        Me.Panel_設置する建築物_都道府県.Controls.Add(Me.Label_設置する建築物_区町村)
        Me.Panel_設置する建築物_都道府県.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物_都道府県.Location = New System.Drawing.Point(1, 26)
        Me.Panel_設置する建築物_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物_都道府県.Name = "Panel_設置する建築物_都道府県"
        Me.TableLayoutPanel_設置する建築物または工作物.SetRowSpan(Me.Panel_設置する建築物_都道府県, 3)
        Me.Panel_設置する建築物_都道府県.Size = New System.Drawing.Size(617, 98)
        Me.Panel_設置する建築物_都道府県.TabIndex = 1
        Me.Panel_設置する建築物_都道府県.Tag = ""
        '
        'TextBox_設置する建築物_所在地_市区郡
        '
        Me.TextBox_設置する建築物_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物_所在地_市区郡.Location = New System.Drawing.Point(382, 24)
        Me.TextBox_設置する建築物_所在地_市区郡.MaxLength = 16
        Me.TextBox_設置する建築物_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_所在地_市区郡.Name = "TextBox_設置する建築物_所在地_市区郡"
        Me.TextBox_設置する建築物_所在地_市区郡.Size = New System.Drawing.Size(232, 19)
        Me.TextBox_設置する建築物_所在地_市区郡.TabIndex = 1
        Me.TextBox_設置する建築物_所在地_市区郡.Tag = ""
        '
        'ComboBox_設置する建築物_所在地_都道府県
        '
        Me.ComboBox_設置する建築物_所在地_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_設置する建築物_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_設置する建築物_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_設置する建築物_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_設置する建築物_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_設置する建築物_所在地_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_設置する建築物_所在地_都道府県.Location = New System.Drawing.Point(205, 24)
        Me.ComboBox_設置する建築物_所在地_都道府県.Name = "ComboBox_設置する建築物_所在地_都道府県"
        Me.ComboBox_設置する建築物_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_設置する建築物_所在地_都道府県.TabIndex = 0
        Me.ComboBox_設置する建築物_所在地_都道府県.Tag = ""
        '
        'Label_設置する建築物_市区郡
        '
        Me.Label_設置する建築物_市区郡.AutoSize = True
        Me.Label_設置する建築物_市区郡.Location = New System.Drawing.Point(327, 27)
        Me.Label_設置する建築物_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_市区郡.Name = "Label_設置する建築物_市区郡"
        Me.Label_設置する建築物_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_市区郡.TabIndex = 0
        Me.Label_設置する建築物_市区郡.Tag = ""
        Me.Label_設置する建築物_市区郡.Text = "市区郡"
        Me.Label_設置する建築物_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物_所在地
        '
        Me.Label_設置する建築物_所在地.AutoSize = True
        Me.Label_設置する建築物_所在地.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_所在地.Name = "Label_設置する建築物_所在地"
        Me.Label_設置する建築物_所在地.Size = New System.Drawing.Size(56, 12)
        Me.Label_設置する建築物_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_所在地.TabIndex = 0
        Me.Label_設置する建築物_所在地.Tag = ""
        Me.Label_設置する建築物_所在地.Text = "ｲ．所在地"
        Me.Label_設置する建築物_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物_都道府県
        '
        Me.Label_設置する建築物_都道府県.AutoSize = True
        Me.Label_設置する建築物_都道府県.Location = New System.Drawing.Point(40, 27)
        Me.Label_設置する建築物_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_都道府県.Name = "Label_設置する建築物_都道府県"
        Me.Label_設置する建築物_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_都道府県.TabIndex = 0
        Me.Label_設置する建築物_都道府県.Tag = ""
        Me.Label_設置する建築物_都道府県.Text = "都道府県"
        Me.Label_設置する建築物_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物_所在地_区町村
        '
        Me.TextBox_設置する建築物_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物_所在地_区町村.Location = New System.Drawing.Point(205, 49)
        Me.TextBox_設置する建築物_所在地_区町村.MaxLength = 40
        Me.TextBox_設置する建築物_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_所在地_区町村.Name = "TextBox_設置する建築物_所在地_区町村"
        Me.TextBox_設置する建築物_所在地_区町村.Size = New System.Drawing.Size(410, 19)
        Me.TextBox_設置する建築物_所在地_区町村.TabIndex = 2
        Me.TextBox_設置する建築物_所在地_区町村.Tag = ""
        '
        'TextBox_設置する建築物_所在地_番地
        '
        Me.TextBox_設置する建築物_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物_所在地_番地.Location = New System.Drawing.Point(205, 74)
        Me.TextBox_設置する建築物_所在地_番地.MaxLength = 100
        Me.TextBox_設置する建築物_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_所在地_番地.Name = "TextBox_設置する建築物_所在地_番地"
        Me.TextBox_設置する建築物_所在地_番地.Size = New System.Drawing.Size(410, 19)
        Me.TextBox_設置する建築物_所在地_番地.TabIndex = 3
        Me.TextBox_設置する建築物_所在地_番地.Tag = ""
        '
        'Label_設置する建築物_番地
        '
        Me.Label_設置する建築物_番地.AutoSize = True
        Me.Label_設置する建築物_番地.Location = New System.Drawing.Point(40, 77)
        Me.Label_設置する建築物_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_番地.Name = "Label_設置する建築物_番地"
        Me.Label_設置する建築物_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_設置する建築物_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_番地.TabIndex = 0
        Me.Label_設置する建築物_番地.Tag = ""
        Me.Label_設置する建築物_番地.Text = "番地"
        Me.Label_設置する建築物_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物_区町村
        '
        Me.Label_設置する建築物_区町村.AutoSize = True
        Me.Label_設置する建築物_区町村.Location = New System.Drawing.Point(40, 52)
        Me.Label_設置する建築物_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_区町村.Name = "Label_設置する建築物_区町村"
        Me.Label_設置する建築物_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_区町村.TabIndex = 0
        Me.Label_設置する建築物_区町村.Tag = ""
        Me.Label_設置する建築物_区町村.Text = "区町村"
        Me.Label_設置する建築物_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_設置する建築物_郵便番号
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物_郵便番号, 3)
        Me.Panel_設置する建築物_郵便番号.Controls.Add(Me.TextBox_設置する建築物_郵便番号)
        Me.Panel_設置する建築物_郵便番号.Controls.Add(Me.Button_設置する建築物_郵便番号検索)
        Me.Panel_設置する建築物_郵便番号.Controls.Add(Me.Label_設置する建築物_郵便番号)
        Me.Panel_設置する建築物_郵便番号.Controls.Add(Me.Button_設置する建築物_住所検索)
        Me.Panel_設置する建築物_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_設置する建築物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物_郵便番号.Name = "Panel_設置する建築物_郵便番号"
        Me.Panel_設置する建築物_郵便番号.Size = New System.Drawing.Size(617, 24)
        Me.Panel_設置する建築物_郵便番号.TabIndex = 0
        Me.Panel_設置する建築物_郵便番号.Tag = ""
        '
        'TextBox_設置する建築物_郵便番号
        '
        Me.TextBox_設置する建築物_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_設置する建築物_郵便番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物_郵便番号.Mask = "000-0000"
        Me.TextBox_設置する建築物_郵便番号.Name = "TextBox_設置する建築物_郵便番号"
        Me.TextBox_設置する建築物_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_設置する建築物_郵便番号.TabIndex = 0
        Me.TextBox_設置する建築物_郵便番号.Tag = ""
        '
        'Button_設置する建築物_郵便番号検索
        '
        Me.Button_設置する建築物_郵便番号検索.Location = New System.Drawing.Point(399, 1)
        Me.Button_設置する建築物_郵便番号検索.Name = "Button_設置する建築物_郵便番号検索"
        Me.Button_設置する建築物_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_設置する建築物_郵便番号検索.TabIndex = 2
        Me.Button_設置する建築物_郵便番号検索.Text = "郵便番号検索"
        Me.Button_設置する建築物_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Label_設置する建築物_郵便番号
        '
        Me.Label_設置する建築物_郵便番号.AutoSize = True
        Me.Label_設置する建築物_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_設置する建築物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_郵便番号.Name = "Label_設置する建築物_郵便番号"
        Me.Label_設置する建築物_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_郵便番号.TabIndex = 0
        Me.Label_設置する建築物_郵便番号.Tag = ""
        Me.Label_設置する建築物_郵便番号.Text = "郵便番号"
        Me.Label_設置する建築物_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_設置する建築物_住所検索
        '
        Me.Button_設置する建築物_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_設置する建築物_住所検索.Name = "Button_設置する建築物_住所検索"
        Me.Button_設置する建築物_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_設置する建築物_住所検索.TabIndex = 1
        Me.Button_設置する建築物_住所検索.Text = "住所検索"
        Me.Button_設置する建築物_住所検索.UseVisualStyleBackColor = True
        '
        'Panel_設置する建築物_名称のフリガナ
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物_名称のフリガナ, 3)
        Me.Panel_設置する建築物_名称のフリガナ.Controls.Add(Me.TextBox_設置する建築物_名称フリガナ)
        Me.Panel_設置する建築物_名称のフリガナ.Controls.Add(Me.Label_設置する建築物_名称フリガナ)
        Me.Panel_設置する建築物_名称のフリガナ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物_名称のフリガナ.Location = New System.Drawing.Point(1, 125)
        Me.Panel_設置する建築物_名称のフリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物_名称のフリガナ.Name = "Panel_設置する建築物_名称のフリガナ"
        Me.Panel_設置する建築物_名称のフリガナ.Size = New System.Drawing.Size(617, 24)
        Me.Panel_設置する建築物_名称のフリガナ.TabIndex = 2
        '
        'TextBox_設置する建築物_名称フリガナ
        '
        Me.TextBox_設置する建築物_名称フリガナ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_名称フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_名称フリガナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox_設置する建築物_名称フリガナ.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物_名称フリガナ.MaxLength = 100
        Me.TextBox_設置する建築物_名称フリガナ.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_名称フリガナ.Name = "TextBox_設置する建築物_名称フリガナ"
        Me.TextBox_設置する建築物_名称フリガナ.Size = New System.Drawing.Size(409, 19)
        Me.TextBox_設置する建築物_名称フリガナ.TabIndex = 0
        Me.TextBox_設置する建築物_名称フリガナ.Tag = ""
        '
        'Label_設置する建築物_名称フリガナ
        '
        Me.Label_設置する建築物_名称フリガナ.AutoSize = True
        Me.Label_設置する建築物_名称フリガナ.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物_名称フリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物_名称フリガナ.Name = "Label_設置する建築物_名称フリガナ"
        Me.Label_設置する建築物_名称フリガナ.Size = New System.Drawing.Size(89, 12)
        Me.Label_設置する建築物_名称フリガナ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物_名称フリガナ.TabIndex = 0
        Me.Label_設置する建築物_名称フリガナ.Tag = ""
        Me.Label_設置する建築物_名称フリガナ.Text = "ﾛ．名称のフリガナ"
        Me.Label_設置する建築物_名称フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_設置する建築物_名称
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物_名称, 3)
        Me.Panel_設置する建築物_名称.Controls.Add(Me.TextBox_設置する建築物_名称)
        Me.Panel_設置する建築物_名称.Controls.Add(Me.Label_設置する建築物_名称)
        Me.Panel_設置する建築物_名称.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物_名称.Location = New System.Drawing.Point(1, 150)
        Me.Panel_設置する建築物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物_名称.Name = "Panel_設置する建築物_名称"
        Me.Panel_設置する建築物_名称.Size = New System.Drawing.Size(617, 24)
        Me.Panel_設置する建築物_名称.TabIndex = 3
        '
        'TextBox_設置する建築物_名称
        '
        Me.TextBox_設置する建築物_名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物_名称.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物_名称.MaxLength = 100
        Me.TextBox_設置する建築物_名称.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_名称.Name = "TextBox_設置する建築物_名称"
        Me.TextBox_設置する建築物_名称.Size = New System.Drawing.Size(409, 19)
        Me.TextBox_設置する建築物_名称.TabIndex = 0
        Me.TextBox_設置する建築物_名称.Tag = ""
        '
        'Panel_設置する建築物_用途
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物_用途, 3)
        Me.Panel_設置する建築物_用途.Controls.Add(Me.Label_設置する建築物_用途)
        Me.Panel_設置する建築物_用途.Controls.Add(Me.TextBox_設置する建築物_用途)
        Me.Panel_設置する建築物_用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物_用途.Location = New System.Drawing.Point(1, 175)
        Me.Panel_設置する建築物_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物_用途.Name = "Panel_設置する建築物_用途"
        Me.Panel_設置する建築物_用途.Size = New System.Drawing.Size(617, 24)
        Me.Panel_設置する建築物_用途.TabIndex = 4
        '
        'TextBox_設置する建築物_用途
        '
        Me.TextBox_設置する建築物_用途.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物_用途.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物_用途.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物_用途.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物_用途.MaxLength = 100
        Me.TextBox_設置する建築物_用途.MultiTextWidthB = 0
        Me.TextBox_設置する建築物_用途.Name = "TextBox_設置する建築物_用途"
        Me.TextBox_設置する建築物_用途.Size = New System.Drawing.Size(409, 19)
        Me.TextBox_設置する建築物_用途.TabIndex = 0
        Me.TextBox_設置する建築物_用途.Tag = ""
        '
        'Label_建築設備の概要
        '
        Me.Label_建築設備の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築設備の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築設備の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築設備の概要.ForeColor = System.Drawing.Color.White
        Me.Label_建築設備の概要.Location = New System.Drawing.Point(13, 1954)
        Me.Label_建築設備の概要.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_建築設備の概要.Name = "Label_建築設備の概要"
        Me.Label_建築設備の概要.Size = New System.Drawing.Size(717, 25)
        Me.Label_建築設備の概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築設備の概要.TabIndex = 77
        Me.Label_建築設備の概要.Text = "　6．建築設備の概要"
        Me.Label_建築設備の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築設備の概要
        '
        Me.TableLayoutPanel_建築設備の概要.AutoSize = True
        Me.TableLayoutPanel_建築設備の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築設備の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築設備の概要.ColumnCount = 2
        Me.TableLayoutPanel_建築設備の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel_建築設備の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 579.0!))
        Me.TableLayoutPanel_建築設備の概要.Controls.Add(Me.Panel_建築設備の概要, 0, 0)
        Me.TableLayoutPanel_建築設備の概要.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel_建築設備の概要.Location = New System.Drawing.Point(16, 1989)
        Me.TableLayoutPanel_建築設備の概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 20)
        Me.TableLayoutPanel_建築設備の概要.Name = "TableLayoutPanel_建築設備の概要"
        Me.TableLayoutPanel_建築設備の概要.RowCount = 3
        Me.TableLayoutPanel_建築設備の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel_建築設備の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築設備の概要.Size = New System.Drawing.Size(706, 112)
        Me.TableLayoutPanel_建築設備の概要.TabIndex = 5
        '
        'Panel_建築設備の概要
        '
        Me.TableLayoutPanel_建築設備の概要.SetColumnSpan(Me.Panel_建築設備の概要, 2)
        Me.Panel_建築設備の概要.Controls.Add(Me.Label_建築設備の概要_建築設備の概要)
        Me.Panel_建築設備の概要.Controls.Add(Me.TextBox_建築設備の概要_建築設備の概要)
        Me.Panel_建築設備の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築設備の概要.Location = New System.Drawing.Point(1, 1)
        Me.Panel_建築設備の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築設備の概要.Name = "Panel_建築設備の概要"
        Me.TableLayoutPanel_建築設備の概要.SetRowSpan(Me.Panel_建築設備の概要, 2)
        Me.Panel_建築設備の概要.Size = New System.Drawing.Size(704, 85)
        Me.Panel_建築設備の概要.TabIndex = 0
        '
        'Label_建築設備の概要_建築設備の概要
        '
        Me.Label_建築設備の概要_建築設備の概要.AutoSize = True
        Me.Label_建築設備の概要_建築設備の概要.Location = New System.Drawing.Point(15, 6)
        Me.Label_建築設備の概要_建築設備の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築設備の概要_建築設備の概要.Name = "Label_建築設備の概要_建築設備の概要"
        Me.Label_建築設備の概要_建築設備の概要.Size = New System.Drawing.Size(87, 12)
        Me.Label_建築設備の概要_建築設備の概要.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築設備の概要_建築設備の概要.TabIndex = 0
        Me.Label_建築設備の概要_建築設備の概要.Tag = ""
        Me.Label_建築設備の概要_建築設備の概要.Text = "建築設備の概要"
        Me.Label_建築設備の概要_建築設備の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_建築設備の概要_建築設備の概要
        '
        Me.TextBox_建築設備の概要_建築設備の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築設備の概要_建築設備の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築設備の概要_建築設備の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築設備の概要_建築設備の概要.Location = New System.Drawing.Point(8, 21)
        Me.TextBox_建築設備の概要_建築設備の概要.MaxLength = 400
        Me.TextBox_建築設備の概要_建築設備の概要.Multiline = True
        Me.TextBox_建築設備の概要_建築設備の概要.MultiTextWidthB = 112
        Me.TextBox_建築設備の概要_建築設備の概要.Name = "TextBox_建築設備の概要_建築設備の概要"
        Me.TextBox_建築設備の概要_建築設備の概要.Size = New System.Drawing.Size(686, 55)
        Me.TextBox_建築設備の概要_建築設備の概要.TabIndex = 0
        Me.TextBox_建築設備の概要_建築設備の概要.Tag = ""
        '
        'Panel1
        '
        Me.TableLayoutPanel_建築設備の概要.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.TextBox_建築設備の概要_認証番号)
        Me.Panel1.Controls.Add(Me.Label_建築設備の概要_認証番号)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 87)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(704, 24)
        Me.Panel1.TabIndex = 1
        '
        'TextBox_建築設備の概要_認証番号
        '
        Me.TextBox_建築設備の概要_認証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築設備の概要_認証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築設備の概要_認証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_建築設備の概要_認証番号.Location = New System.Drawing.Point(195, 3)
        Me.TextBox_建築設備の概要_認証番号.MaxLength = 100
        Me.TextBox_建築設備の概要_認証番号.MultiTextWidthB = 0
        Me.TextBox_建築設備の概要_認証番号.Name = "TextBox_建築設備の概要_認証番号"
        Me.TextBox_建築設備の概要_認証番号.Size = New System.Drawing.Size(499, 19)
        Me.TextBox_建築設備の概要_認証番号.TabIndex = 0
        Me.TextBox_建築設備の概要_認証番号.Tag = ""
        '
        'Label_建築設備の概要_認証番号
        '
        Me.Label_建築設備の概要_認証番号.AutoSize = True
        Me.Label_建築設備の概要_認証番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_建築設備の概要_認証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築設備の概要_認証番号.Name = "Label_建築設備の概要_認証番号"
        Me.Label_建築設備の概要_認証番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_建築設備の概要_認証番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築設備の概要_認証番号.TabIndex = 2
        Me.Label_建築設備の概要_認証番号.Tag = ""
        Me.Label_建築設備の概要_認証番号.Text = "認証番号"
        Me.Label_建築設備の概要_認証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.TableLayoutPanel_工事着手_完了予定年月日.Location = New System.Drawing.Point(13, 2121)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Name = "TableLayoutPanel_工事着手_完了予定年月日"
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowCount = 2
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.Size = New System.Drawing.Size(693, 54)
        Me.TableLayoutPanel_工事着手_完了予定年月日.TabIndex = 6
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
        Me.Label_工事完了予定年月日.Size = New System.Drawing.Size(201, 26)
        Me.Label_工事完了予定年月日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事完了予定年月日.TabIndex = 60
        Me.Label_工事完了予定年月日.Text = "　8．工事完了予定年月日"
        Me.Label_工事完了予定年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'JapaneseCalendarControl_工事完了予定年月日
        '
        Me.JapaneseCalendarControl_工事完了予定年月日.Location = New System.Drawing.Point(206, 30)
        Me.JapaneseCalendarControl_工事完了予定年月日.Name = "JapaneseCalendarControl_工事完了予定年月日"
        Me.JapaneseCalendarControl_工事完了予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事完了予定年月日.TabIndex = 1
        '
        'JapaneseCalendarControl_工事着手予定年月日
        '
        Me.JapaneseCalendarControl_工事着手予定年月日.Location = New System.Drawing.Point(206, 4)
        Me.JapaneseCalendarControl_工事着手予定年月日.Name = "JapaneseCalendarControl_工事着手予定年月日"
        Me.JapaneseCalendarControl_工事着手予定年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_工事着手予定年月日.TabIndex = 0
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(16, 2394)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 112
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(683, 46)
        Me.TextBox_備考.TabIndex = 8
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(13, 2470)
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
        Me.TextBox_変更概要.Location = New System.Drawing.Point(16, 2505)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_変更概要.MaxLength = 300
        Me.TextBox_変更概要.Multiline = True
        Me.TextBox_変更概要.MultiTextWidthB = 112
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(683, 46)
        Me.TextBox_変更概要.TabIndex = 9
        Me.TextBox_変更概要.Visible = False
        '
        'TabPage_他の設置者
        '
        Me.TabPage_他の設置者.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の設置者.Controls.Add(Me.入力フォーム_他の設置者)
        Me.TabPage_他の設置者.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の設置者.Name = "TabPage_他の設置者"
        Me.TabPage_他の設置者.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の設置者.TabIndex = 1
        Me.TabPage_他の設置者.Text = "他の設置者"
        '
        '入力フォーム_他の設置者
        '
        Me.入力フォーム_他の設置者.ClearVisible = True
        Me.入力フォーム_他の設置者.CurrentIndex = 0
        Me.入力フォーム_他の設置者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_他の設置者.EndNumber = 99
        Me.入力フォーム_他の設置者.FormName = "他の設置者"
        Me.入力フォーム_他の設置者.IndexCount = 10
        Me.入力フォーム_他の設置者.IndexSize = 10
        Me.入力フォーム_他の設置者.InputInfo = False
        Me.入力フォーム_他の設置者.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_他の設置者.Name = "入力フォーム_他の設置者"
        Me.入力フォーム_他の設置者.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_他の設置者.StartNumber = 2
        Me.入力フォーム_他の設置者.TabIndex = 0
        Me.入力フォーム_他の設置者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        Me.入力フォーム_他の設置者.種別 = CALMETRO.入力フォーム_建築主_設置者_築造主.Enum_種別.設置者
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
        Me.入力フォーム_その他の設計者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        Me.入力フォーム_その他の設計者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_その他の設計者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.設計者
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
        Me.入力フォーム_他の工事施工者.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        '
        'TabPage_他の特定工程
        '
        Me.TabPage_他の特定工程.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_他の特定工程.Controls.Add(Me.入力フォーム_他の特定工程)
        Me.TabPage_他の特定工程.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_他の特定工程.Name = "TabPage_他の特定工程"
        Me.TabPage_他の特定工程.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_他の特定工程.TabIndex = 5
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
        Me.入力フォーム_他の特定工程.区分 = Global.CALMETRO.GlobalConst.区分.昇降機以外の建築設備
        '
        '申請書作成画面_確認申請書_昇降機以外の建築設備_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_昇降機以外の建築設備_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_設置者等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_設置者等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_設置者等の概要.PerformLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.ResumeLayout(False)
        Me.Panel_設置する建築物_都道府県.ResumeLayout(False)
        Me.Panel_設置する建築物_都道府県.PerformLayout()
        Me.Panel_設置する建築物_郵便番号.ResumeLayout(False)
        Me.Panel_設置する建築物_郵便番号.PerformLayout()
        Me.Panel_設置する建築物_名称のフリガナ.ResumeLayout(False)
        Me.Panel_設置する建築物_名称のフリガナ.PerformLayout()
        Me.Panel_設置する建築物_名称.ResumeLayout(False)
        Me.Panel_設置する建築物_名称.PerformLayout()
        Me.Panel_設置する建築物_用途.ResumeLayout(False)
        Me.Panel_設置する建築物_用途.PerformLayout()
        Me.TableLayoutPanel_建築設備の概要.ResumeLayout(False)
        Me.Panel_建築設備の概要.ResumeLayout(False)
        Me.Panel_建築設備の概要.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.ResumeLayout(False)
        Me.TabPage_他の設置者.ResumeLayout(False)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_他の工事施工者.ResumeLayout(False)
        Me.TabPage_他の特定工程.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 入力フォーム_特定工程終了予定年月日 As CALMETRO.入力フォーム_特定工程終了予定年月日
    Friend WithEvents Label_設置する建築物_用途 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_設置する建築物または工作物 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_設置する建築物_名称 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_所在地 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物_名称フリガナ As CALMETRO.NormalLabel
    Friend WithEvents Panel_設置する建築物_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_設置する建築物_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_設置する建築物_郵便番号検索 As CALMETRO.PostSearchButton
    Friend WithEvents Button_設置する建築物_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Panel_設置する建築物_都道府県 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_設置する建築物_所在地_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_設置する建築物_所在地_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_設置する建築物_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_設置する建築物_所在地_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物_所在地_番地 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物_名称フリガナ As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物_名称 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物_用途 As CALMETRO.NormalTextBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_設置者等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_設置者等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents 入力フォーム_設置者 As CALMETRO.入力フォーム_建築主_設置者_築造主
    Friend WithEvents 入力フォーム_代理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_設計者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_工事施工者 As CALMETRO.入力フォーム_工事施工者
    Friend WithEvents Label_設置する建築物 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_工事着手_完了予定年月日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_工事完了予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事着手予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_工事完了予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents JapaneseCalendarControl_工事着手予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents TextBox_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_変更概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_変更概要 As CALMETRO.NormalTextBox
    Friend WithEvents TabPage_他の設置者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の設置者 As CALMETRO.入力フォーム_他の建築主_設置者_築造主
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_その他の設計者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents TabPage_他の工事施工者 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の工事施工者 As CALMETRO.入力フォーム_他の工事施工者
    Friend WithEvents TabPage_他の特定工程 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の特定工程 As CALMETRO.入力フォーム_他の特定工程
    Friend WithEvents Label_建築設備の概要 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_建築設備の概要 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_建築設備の概要_認証番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_建築設備の概要_建築設備の概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_建築設備の概要_建築設備の概要 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_建築設備の概要_認証番号 As CALMETRO.NormalTextBox
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents Panel_建築設備の概要 As System.Windows.Forms.Panel
    Friend WithEvents Panel_設置する建築物_名称のフリガナ As System.Windows.Forms.Panel
    Friend WithEvents Panel_設置する建築物_名称 As System.Windows.Forms.Panel
    Friend WithEvents Panel_設置する建築物_用途 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
