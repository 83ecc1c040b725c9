<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_昇降機_第二面
    Inherits MasterControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.TabPage_設置者等の概要 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_設置者等の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.入力フォーム_設置者 = New CALMETRO.入力フォーム_建築主_設置者_築造主()
        Me.入力フォーム_代理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_設計者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.入力フォーム_工事施工者 = New CALMETRO.入力フォーム_工事施工者()
        Me.Label_設置する建築物または工作物 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_設置する建築物または工作物 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_所在地 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物または工作物_所在地_市区郡 = New CALMETRO.NormalTextBox()
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_設置する建築物または工作物_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物または工作物_所在地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物または工作物_都道府県 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物または工作物_所在地_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_設置する建築物または工作物_所在地_番地 = New CALMETRO.NormalTextBox()
        Me.Label_設置する建築物または工作物_番地 = New CALMETRO.NormalLabel()
        Me.Label_設置する建築物または工作物_区町村 = New CALMETRO.NormalLabel()
        Me.Panel_設置する建築物または工作物_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_設置する建築物または工作物_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_設置する建築物または工作物_郵便番号検索 = New CALMETRO.PostSearchButton()
        Me.Label_設置する建築物または工作物_郵便番号 = New CALMETRO.NormalLabel()
        Me.Button_設置する建築物または工作物_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Panel_設置する建築物または工作物_名称のフリガナ = New System.Windows.Forms.Panel()
        Me.Label_設置する建築物または工作物_名称フリガナ = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物または工作物_名称フリガナ = New CALMETRO.NormalTextBox()
        Me.Panel_設置する建築物または工作物_名称 = New System.Windows.Forms.Panel()
        Me.Label_設置する建築物または工作物_名称 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物または工作物_名称 = New CALMETRO.NormalTextBox()
        Me.Panel_設置する建築物または工作物_用途 = New System.Windows.Forms.Panel()
        Me.Label_設置する建築物または工作物_用途 = New CALMETRO.NormalLabel()
        Me.TextBox_設置する建築物または工作物_用途 = New CALMETRO.NormalTextBox()
        Me.入力フォーム_昇降機の概要 = New CALMETRO.入力フォーム_昇降機の概要()
        Me.TableLayoutPanel_工事着手_完了予定年月日 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_工事着手予定年月日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.JapaneseCalendarControl_工事着手予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.入力フォーム_特定工程終了予定年月日 = New CALMETRO.入力フォーム_特定工程終了予定年月日()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_備考 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_備考 = New System.Windows.Forms.Panel()
        Me.Label_備考_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Panel_確認済証 = New System.Windows.Forms.Panel()
        Me.LinkLabel_交付者について = New System.Windows.Forms.LinkLabel()
        Me.Label_確認済証交付者 = New CALMETRO.NormalLabel()
        Me.Label_確認済証交付年月日 = New CALMETRO.NormalLabel()
        Me.TextBox_確認済証交付者 = New CALMETRO.NormalTextBox()
        Me.Label_確認済証_説明 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_確認済証交付年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_確認済証番号 = New CALMETRO.NormalLabel()
        Me.RadioButton_検査機関_他機関 = New CALMETRO.NormalRadioButton()
        Me.Panel_確認済証番号 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_確認済証番号1 = New CALMETRO.NormalLabel()
        Me.TextBox_確認済証番号 = New CALMETRO.NormalTextBox()
        Me.Label_確認済証番号2 = New CALMETRO.NormalLabel()
        Me.RadioButton_検査機関_当機関 = New CALMETRO.NormalRadioButton()
        Me.Label_検査機関 = New CALMETRO.NormalLabel()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.TabPage_他の設置者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の設置者 = New CALMETRO.入力フォーム_他の建築主_設置者_築造主()
        Me.TabPage_その他の設計者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_その他の設計者 = New CALMETRO.入力フォーム_その他の設計者_工事監理者()
        Me.TabPage_他の工事施工者 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の工事施工者 = New CALMETRO.入力フォーム_他の工事施工者()
        Me.TabPage_複数台設置の機種概要 = New System.Windows.Forms.TabPage()
        Me.CopyOutlineButton = New CALMETRO.NormalButton()
        Me.入力フォーム_複数台設置の機種概要 = New CALMETRO.入力フォーム_複数台設置の機種概要()
        Me.TabPage_他の特定工程 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の特定工程 = New CALMETRO.入力フォーム_他の特定工程()
        Me.TabControl.SuspendLayout()
        Me.TabPage_設置者等の概要.SuspendLayout()
        Me.FlowLayoutPanel_設置者等の概要.SuspendLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.SuspendLayout()
        Me.Panel_所在地.SuspendLayout()
        Me.Panel_設置する建築物または工作物_郵便番号.SuspendLayout()
        Me.Panel_設置する建築物または工作物_名称のフリガナ.SuspendLayout()
        Me.Panel_設置する建築物または工作物_名称.SuspendLayout()
        Me.Panel_設置する建築物または工作物_用途.SuspendLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.SuspendLayout()
        Me.TableLayoutPanel_備考.SuspendLayout()
        Me.Panel_備考.SuspendLayout()
        Me.Panel_確認済証.SuspendLayout()
        Me.Panel_確認済証番号.SuspendLayout()
        Me.TabPage_他の設置者.SuspendLayout()
        Me.TabPage_その他の設計者.SuspendLayout()
        Me.TabPage_他の工事施工者.SuspendLayout()
        Me.TabPage_複数台設置の機種概要.SuspendLayout()
        Me.TabPage_他の特定工程.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_設置者等の概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の設置者)
        Me.TabControl.Controls.Add(Me.TabPage_その他の設計者)
        Me.TabControl.Controls.Add(Me.TabPage_他の工事施工者)
        Me.TabControl.Controls.Add(Me.TabPage_複数台設置の機種概要)
        Me.TabControl.Controls.Add(Me.TabPage_他の特定工程)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 1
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
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_設置する建築物または工作物)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_設置する建築物または工作物)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_昇降機の概要)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_工事着手_完了予定年月日)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.入力フォーム_特定工程終了予定年月日)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_設置者等の概要.Controls.Add(Me.TableLayoutPanel_備考)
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
        Me.入力フォーム_設置者.区分 = CALMETRO.GlobalConst.区分.昇降機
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
        Me.入力フォーム_代理者.区分 = CALMETRO.GlobalConst.区分.昇降機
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
        Me.入力フォーム_設計者.Size = New System.Drawing.Size(717, 444)
        Me.入力フォーム_設計者.TabIndex = 2
        Me.入力フォーム_設計者.区分 = CALMETRO.GlobalConst.区分.昇降機
        Me.入力フォーム_設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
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
        Me.入力フォーム_工事施工者.区分 = CALMETRO.GlobalConst.区分.昇降機
        Me.入力フォーム_工事施工者.画面種別 = CALMETRO.入力フォーム_工事施工者.Enum_画面種別.申請書作成画面_昇降機_工作物
        Me.入力フォーム_工事施工者.番号 = Nothing
        '
        'Label_設置する建築物または工作物
        '
        Me.Label_設置する建築物または工作物.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_設置する建築物または工作物.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_設置する建築物または工作物.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設置する建築物または工作物.ForeColor = System.Drawing.Color.White
        Me.Label_設置する建築物または工作物.Location = New System.Drawing.Point(13, 1696)
        Me.Label_設置する建築物または工作物.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_設置する建築物または工作物.Name = "Label_設置する建築物または工作物"
        Me.Label_設置する建築物または工作物.Size = New System.Drawing.Size(717, 25)
        Me.Label_設置する建築物または工作物.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設置する建築物または工作物.TabIndex = 57
        Me.Label_設置する建築物または工作物.Text = "　5．設置する建築物または工作物"
        Me.Label_設置する建築物または工作物.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設置する建築物または工作物
        '
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSize = True
        Me.TableLayoutPanel_設置する建築物または工作物.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_設置する建築物または工作物.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnCount = 3
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 407.0!))
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_所在地, 0, 1)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物または工作物_郵便番号, 0, 0)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物または工作物_名称のフリガナ, 0, 4)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物または工作物_名称, 0, 5)
        Me.TableLayoutPanel_設置する建築物または工作物.Controls.Add(Me.Panel_設置する建築物または工作物_用途, 0, 6)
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
        Me.TableLayoutPanel_設置する建築物または工作物.Size = New System.Drawing.Size(611, 200)
        Me.TableLayoutPanel_設置する建築物または工作物.TabIndex = 4
        '
        'Panel_所在地
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物または工作物_所在地_市区郡)
        Me.Panel_所在地.Controls.Add(Me.ComboBox_設置する建築物または工作物_所在地_都道府県)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物または工作物_市区郡)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物または工作物_所在地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物または工作物_都道府県)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物または工作物_所在地_区町村)
        Me.Panel_所在地.Controls.Add(Me.TextBox_設置する建築物または工作物_所在地_番地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物または工作物_番地)
        Me.Panel_所在地.Controls.Add(Me.Label_設置する建築物または工作物_区町村)
        Me.Panel_所在地.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_所在地.Location = New System.Drawing.Point(1, 26)
        Me.Panel_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_所在地.Name = "Panel_所在地"
        Me.TableLayoutPanel_設置する建築物または工作物.SetRowSpan(Me.Panel_所在地, 3)
        Me.Panel_所在地.Size = New System.Drawing.Size(609, 98)
        Me.Panel_所在地.TabIndex = 1
        Me.Panel_所在地.Tag = ""
        '
        'TextBox_設置する建築物または工作物_所在地_市区郡
        '
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.Location = New System.Drawing.Point(382, 25)
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.MaxLength = 16
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.Name = "TextBox_設置する建築物または工作物_所在地_市区郡"
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.TabIndex = 1
        Me.TextBox_設置する建築物または工作物_所在地_市区郡.Tag = ""
        '
        'ComboBox_設置する建築物または工作物_所在地_都道府県
        '
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.FormattingEnabled = True
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Location = New System.Drawing.Point(205, 25)
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Name = "ComboBox_設置する建築物または工作物_所在地_都道府県"
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.TabIndex = 0
        Me.ComboBox_設置する建築物または工作物_所在地_都道府県.Tag = ""
        '
        'Label_設置する建築物または工作物_市区郡
        '
        Me.Label_設置する建築物または工作物_市区郡.AutoSize = True
        Me.Label_設置する建築物または工作物_市区郡.Location = New System.Drawing.Point(327, 28)
        Me.Label_設置する建築物または工作物_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_市区郡.Name = "Label_設置する建築物または工作物_市区郡"
        Me.Label_設置する建築物または工作物_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物または工作物_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_市区郡.TabIndex = 0
        Me.Label_設置する建築物または工作物_市区郡.Tag = ""
        Me.Label_設置する建築物または工作物_市区郡.Text = "市区郡"
        Me.Label_設置する建築物または工作物_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物または工作物_所在地
        '
        Me.Label_設置する建築物または工作物_所在地.AutoSize = True
        Me.Label_設置する建築物または工作物_所在地.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物または工作物_所在地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_所在地.Name = "Label_設置する建築物または工作物_所在地"
        Me.Label_設置する建築物または工作物_所在地.Size = New System.Drawing.Size(56, 12)
        Me.Label_設置する建築物または工作物_所在地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_所在地.TabIndex = 0
        Me.Label_設置する建築物または工作物_所在地.Tag = ""
        Me.Label_設置する建築物または工作物_所在地.Text = "ｲ．所在地"
        Me.Label_設置する建築物または工作物_所在地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物または工作物_都道府県
        '
        Me.Label_設置する建築物または工作物_都道府県.AutoSize = True
        Me.Label_設置する建築物または工作物_都道府県.Location = New System.Drawing.Point(40, 28)
        Me.Label_設置する建築物または工作物_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_都道府県.Name = "Label_設置する建築物または工作物_都道府県"
        Me.Label_設置する建築物または工作物_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物または工作物_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_都道府県.TabIndex = 0
        Me.Label_設置する建築物または工作物_都道府県.Tag = ""
        Me.Label_設置する建築物または工作物_都道府県.Text = "都道府県"
        Me.Label_設置する建築物または工作物_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物または工作物_所在地_区町村
        '
        Me.TextBox_設置する建築物または工作物_所在地_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_所在地_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_所在地_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物または工作物_所在地_区町村.Location = New System.Drawing.Point(205, 50)
        Me.TextBox_設置する建築物または工作物_所在地_区町村.MaxLength = 40
        Me.TextBox_設置する建築物または工作物_所在地_区町村.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_所在地_区町村.Name = "TextBox_設置する建築物または工作物_所在地_区町村"
        Me.TextBox_設置する建築物または工作物_所在地_区町村.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設置する建築物または工作物_所在地_区町村.TabIndex = 2
        Me.TextBox_設置する建築物または工作物_所在地_区町村.Tag = ""
        '
        'TextBox_設置する建築物または工作物_所在地_番地
        '
        Me.TextBox_設置する建築物または工作物_所在地_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_所在地_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_所在地_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物または工作物_所在地_番地.Location = New System.Drawing.Point(205, 75)
        Me.TextBox_設置する建築物または工作物_所在地_番地.MaxLength = 190
        Me.TextBox_設置する建築物または工作物_所在地_番地.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_所在地_番地.Name = "TextBox_設置する建築物または工作物_所在地_番地"
        Me.TextBox_設置する建築物または工作物_所在地_番地.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設置する建築物または工作物_所在地_番地.TabIndex = 3
        Me.TextBox_設置する建築物または工作物_所在地_番地.Tag = ""
        '
        'Label_設置する建築物または工作物_番地
        '
        Me.Label_設置する建築物または工作物_番地.AutoSize = True
        Me.Label_設置する建築物または工作物_番地.Location = New System.Drawing.Point(40, 78)
        Me.Label_設置する建築物または工作物_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_番地.Name = "Label_設置する建築物または工作物_番地"
        Me.Label_設置する建築物または工作物_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_設置する建築物または工作物_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_番地.TabIndex = 0
        Me.Label_設置する建築物または工作物_番地.Tag = ""
        Me.Label_設置する建築物または工作物_番地.Text = "番地"
        Me.Label_設置する建築物または工作物_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_設置する建築物または工作物_区町村
        '
        Me.Label_設置する建築物または工作物_区町村.AutoSize = True
        Me.Label_設置する建築物または工作物_区町村.Location = New System.Drawing.Point(40, 53)
        Me.Label_設置する建築物または工作物_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_区町村.Name = "Label_設置する建築物または工作物_区町村"
        Me.Label_設置する建築物または工作物_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_設置する建築物または工作物_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_区町村.TabIndex = 0
        Me.Label_設置する建築物または工作物_区町村.Tag = ""
        Me.Label_設置する建築物または工作物_区町村.Text = "区町村"
        Me.Label_設置する建築物または工作物_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_設置する建築物または工作物_郵便番号
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_郵便番号, 3)
        Me.Panel_設置する建築物または工作物_郵便番号.Controls.Add(Me.TextBox_設置する建築物または工作物_郵便番号)
        Me.Panel_設置する建築物または工作物_郵便番号.Controls.Add(Me.Button_設置する建築物または工作物_郵便番号検索)
        Me.Panel_設置する建築物または工作物_郵便番号.Controls.Add(Me.Label_設置する建築物または工作物_郵便番号)
        Me.Panel_設置する建築物または工作物_郵便番号.Controls.Add(Me.Button_設置する建築物または工作物_住所検索)
        Me.Panel_設置する建築物または工作物_郵便番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物または工作物_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_設置する建築物または工作物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_郵便番号.Name = "Panel_設置する建築物または工作物_郵便番号"
        Me.Panel_設置する建築物または工作物_郵便番号.Size = New System.Drawing.Size(609, 24)
        Me.Panel_設置する建築物または工作物_郵便番号.TabIndex = 0
        Me.Panel_設置する建築物または工作物_郵便番号.Tag = ""
        '
        'TextBox_設置する建築物または工作物_郵便番号
        '
        Me.TextBox_設置する建築物または工作物_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_設置する建築物または工作物_郵便番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物または工作物_郵便番号.Mask = "000-0000"
        Me.TextBox_設置する建築物または工作物_郵便番号.Name = "TextBox_設置する建築物または工作物_郵便番号"
        Me.TextBox_設置する建築物または工作物_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_設置する建築物または工作物_郵便番号.TabIndex = 0
        Me.TextBox_設置する建築物または工作物_郵便番号.Tag = ""
        '
        'Button_設置する建築物または工作物_郵便番号検索
        '
        Me.Button_設置する建築物または工作物_郵便番号検索.Location = New System.Drawing.Point(399, 1)
        Me.Button_設置する建築物または工作物_郵便番号検索.Name = "Button_設置する建築物または工作物_郵便番号検索"
        Me.Button_設置する建築物または工作物_郵便番号検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_設置する建築物または工作物_郵便番号検索.TabIndex = 2
        Me.Button_設置する建築物または工作物_郵便番号検索.Text = "郵便番号検索"
        Me.Button_設置する建築物または工作物_郵便番号検索.UseVisualStyleBackColor = True
        '
        'Label_設置する建築物または工作物_郵便番号
        '
        Me.Label_設置する建築物または工作物_郵便番号.AutoSize = True
        Me.Label_設置する建築物または工作物_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_設置する建築物または工作物_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_郵便番号.Name = "Label_設置する建築物または工作物_郵便番号"
        Me.Label_設置する建築物または工作物_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_設置する建築物または工作物_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_郵便番号.TabIndex = 0
        Me.Label_設置する建築物または工作物_郵便番号.Tag = ""
        Me.Label_設置する建築物または工作物_郵便番号.Text = "郵便番号"
        Me.Label_設置する建築物または工作物_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_設置する建築物または工作物_住所検索
        '
        Me.Button_設置する建築物または工作物_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_設置する建築物または工作物_住所検索.Name = "Button_設置する建築物または工作物_住所検索"
        Me.Button_設置する建築物または工作物_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_設置する建築物または工作物_住所検索.TabIndex = 1
        Me.Button_設置する建築物または工作物_住所検索.Text = "住所検索"
        Me.Button_設置する建築物または工作物_住所検索.UseVisualStyleBackColor = True
        '
        'Panel_設置する建築物または工作物_名称のフリガナ
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_名称のフリガナ, 3)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Controls.Add(Me.Label_設置する建築物または工作物_名称フリガナ)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Controls.Add(Me.TextBox_設置する建築物または工作物_名称フリガナ)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Location = New System.Drawing.Point(1, 125)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Name = "Panel_設置する建築物または工作物_名称のフリガナ"
        Me.Panel_設置する建築物または工作物_名称のフリガナ.Size = New System.Drawing.Size(609, 24)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.TabIndex = 2
        '
        'Label_設置する建築物または工作物_名称フリガナ
        '
        Me.Label_設置する建築物または工作物_名称フリガナ.AutoSize = True
        Me.Label_設置する建築物または工作物_名称フリガナ.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物または工作物_名称フリガナ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_名称フリガナ.Name = "Label_設置する建築物または工作物_名称フリガナ"
        Me.Label_設置する建築物または工作物_名称フリガナ.Size = New System.Drawing.Size(89, 12)
        Me.Label_設置する建築物または工作物_名称フリガナ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_名称フリガナ.TabIndex = 0
        Me.Label_設置する建築物または工作物_名称フリガナ.Tag = ""
        Me.Label_設置する建築物または工作物_名称フリガナ.Text = "ﾛ．名称のフリガナ"
        Me.Label_設置する建築物または工作物_名称フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物または工作物_名称フリガナ
        '
        Me.TextBox_設置する建築物または工作物_名称フリガナ.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_名称フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_名称フリガナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox_設置する建築物または工作物_名称フリガナ.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物または工作物_名称フリガナ.MaxLength = 100
        Me.TextBox_設置する建築物または工作物_名称フリガナ.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_名称フリガナ.Name = "TextBox_設置する建築物または工作物_名称フリガナ"
        Me.TextBox_設置する建築物または工作物_名称フリガナ.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設置する建築物または工作物_名称フリガナ.TabIndex = 0
        Me.TextBox_設置する建築物または工作物_名称フリガナ.Tag = ""
        '
        'Panel_設置する建築物または工作物_名称
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_名称, 3)
        Me.Panel_設置する建築物または工作物_名称.Controls.Add(Me.Label_設置する建築物または工作物_名称)
        Me.Panel_設置する建築物または工作物_名称.Controls.Add(Me.TextBox_設置する建築物または工作物_名称)
        Me.Panel_設置する建築物または工作物_名称.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物または工作物_名称.Location = New System.Drawing.Point(1, 150)
        Me.Panel_設置する建築物または工作物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_名称.Name = "Panel_設置する建築物または工作物_名称"
        Me.Panel_設置する建築物または工作物_名称.Size = New System.Drawing.Size(609, 24)
        Me.Panel_設置する建築物または工作物_名称.TabIndex = 3
        '
        'Label_設置する建築物または工作物_名称
        '
        Me.Label_設置する建築物または工作物_名称.AutoSize = True
        Me.Label_設置する建築物または工作物_名称.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物または工作物_名称.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_名称.Name = "Label_設置する建築物または工作物_名称"
        Me.Label_設置する建築物または工作物_名称.Size = New System.Drawing.Size(45, 12)
        Me.Label_設置する建築物または工作物_名称.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_名称.TabIndex = 7
        Me.Label_設置する建築物または工作物_名称.Tag = ""
        Me.Label_設置する建築物または工作物_名称.Text = "ﾊ．名称"
        Me.Label_設置する建築物または工作物_名称.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物または工作物_名称
        '
        Me.TextBox_設置する建築物または工作物_名称.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物または工作物_名称.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物または工作物_名称.MaxLength = 100
        Me.TextBox_設置する建築物または工作物_名称.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_名称.Name = "TextBox_設置する建築物または工作物_名称"
        Me.TextBox_設置する建築物または工作物_名称.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設置する建築物または工作物_名称.TabIndex = 0
        Me.TextBox_設置する建築物または工作物_名称.Tag = ""
        '
        'Panel_設置する建築物または工作物_用途
        '
        Me.TableLayoutPanel_設置する建築物または工作物.SetColumnSpan(Me.Panel_設置する建築物または工作物_用途, 3)
        Me.Panel_設置する建築物または工作物_用途.Controls.Add(Me.Label_設置する建築物または工作物_用途)
        Me.Panel_設置する建築物または工作物_用途.Controls.Add(Me.TextBox_設置する建築物または工作物_用途)
        Me.Panel_設置する建築物または工作物_用途.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設置する建築物または工作物_用途.Location = New System.Drawing.Point(1, 175)
        Me.Panel_設置する建築物または工作物_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設置する建築物または工作物_用途.Name = "Panel_設置する建築物または工作物_用途"
        Me.Panel_設置する建築物または工作物_用途.Size = New System.Drawing.Size(609, 24)
        Me.Panel_設置する建築物または工作物_用途.TabIndex = 4
        '
        'Label_設置する建築物または工作物_用途
        '
        Me.Label_設置する建築物または工作物_用途.AutoSize = True
        Me.Label_設置する建築物または工作物_用途.Location = New System.Drawing.Point(0, 6)
        Me.Label_設置する建築物または工作物_用途.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設置する建築物または工作物_用途.Name = "Label_設置する建築物または工作物_用途"
        Me.Label_設置する建築物または工作物_用途.Size = New System.Drawing.Size(44, 12)
        Me.Label_設置する建築物または工作物_用途.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設置する建築物または工作物_用途.TabIndex = 8
        Me.Label_設置する建築物または工作物_用途.Tag = ""
        Me.Label_設置する建築物または工作物_用途.Text = "ﾆ．用途"
        Me.Label_設置する建築物または工作物_用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設置する建築物または工作物_用途
        '
        Me.TextBox_設置する建築物または工作物_用途.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設置する建築物または工作物_用途.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設置する建築物または工作物_用途.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設置する建築物または工作物_用途.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_設置する建築物または工作物_用途.MaxLength = 100
        Me.TextBox_設置する建築物または工作物_用途.MultiTextWidthB = 0
        Me.TextBox_設置する建築物または工作物_用途.Name = "TextBox_設置する建築物または工作物_用途"
        Me.TextBox_設置する建築物または工作物_用途.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_設置する建築物または工作物_用途.TabIndex = 0
        Me.TextBox_設置する建築物または工作物_用途.Tag = ""
        '
        '入力フォーム_昇降機の概要
        '
        Me.入力フォーム_昇降機の概要.AutoSize = True
        Me.入力フォーム_昇降機の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_昇降機の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.入力フォーム_昇降機の概要.InputInfo = False
        Me.入力フォーム_昇降機の概要.Location = New System.Drawing.Point(13, 1957)
        Me.入力フォーム_昇降機の概要.Name = "入力フォーム_昇降機の概要"
        Me.入力フォーム_昇降機の概要.Size = New System.Drawing.Size(717, 386)
        Me.入力フォーム_昇降機の概要.TabIndex = 5
        Me.入力フォーム_昇降機の概要.番号 = 1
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
        Me.TableLayoutPanel_工事着手_完了予定年月日.Location = New System.Drawing.Point(13, 2346)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_工事着手_完了予定年月日.Name = "TableLayoutPanel_工事着手_完了予定年月日"
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowCount = 2
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_工事着手_完了予定年月日.Size = New System.Drawing.Size(658, 54)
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
        Me.入力フォーム_特定工程終了予定年月日.区分 = CALMETRO.GlobalConst.区分.昇降機
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_備考.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.White
        Me.Label_備考.Location = New System.Drawing.Point(13, 2584)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(717, 25)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_備考.TabIndex = 74
        Me.Label_備考.Text = "　10．備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_備考
        '
        Me.TableLayoutPanel_備考.AutoSize = True
        Me.TableLayoutPanel_備考.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_備考.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_備考.ColumnCount = 1
        Me.TableLayoutPanel_備考.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 715.0!))
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_備考, 0, 1)
        Me.TableLayoutPanel_備考.Controls.Add(Me.Panel_確認済証, 0, 0)
        Me.TableLayoutPanel_備考.Location = New System.Drawing.Point(13, 2619)
        Me.TableLayoutPanel_備考.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.TableLayoutPanel_備考.Name = "TableLayoutPanel_備考"
        Me.TableLayoutPanel_備考.RowCount = 2
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TableLayoutPanel_備考.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel_備考.Size = New System.Drawing.Size(717, 203)
        Me.TableLayoutPanel_備考.TabIndex = 8
        '
        'Panel_備考
        '
        Me.Panel_備考.Controls.Add(Me.Label_備考_備考)
        Me.Panel_備考.Controls.Add(Me.TextBox_備考)
        Me.Panel_備考.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_備考.Location = New System.Drawing.Point(1, 128)
        Me.Panel_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_備考.Name = "Panel_備考"
        Me.Panel_備考.Size = New System.Drawing.Size(715, 74)
        Me.Panel_備考.TabIndex = 4
        '
        'Label_備考_備考
        '
        Me.Label_備考_備考.AutoSize = True
        Me.Label_備考_備考.Location = New System.Drawing.Point(8, 6)
        Me.Label_備考_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考_備考.Name = "Label_備考_備考"
        Me.Label_備考_備考.Size = New System.Drawing.Size(29, 12)
        Me.Label_備考_備考.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考_備考.TabIndex = 5
        Me.Label_備考_備考.Text = "備考"
        Me.Label_備考_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_備考.Location = New System.Drawing.Point(7, 23)
        Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_備考.MaxLength = 300
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 114
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Size = New System.Drawing.Size(695, 46)
        Me.TextBox_備考.TabIndex = 8
        '
        'Panel_確認済証
        '
        Me.Panel_確認済証.Controls.Add(Me.LinkLabel_交付者について)
        Me.Panel_確認済証.Controls.Add(Me.Label_確認済証交付者)
        Me.Panel_確認済証.Controls.Add(Me.Label_確認済証交付年月日)
        Me.Panel_確認済証.Controls.Add(Me.TextBox_確認済証交付者)
        Me.Panel_確認済証.Controls.Add(Me.Label_確認済証_説明)
        Me.Panel_確認済証.Controls.Add(Me.JapaneseCalendarControl_確認済証交付年月日)
        Me.Panel_確認済証.Controls.Add(Me.Label_確認済証番号)
        Me.Panel_確認済証.Controls.Add(Me.RadioButton_検査機関_他機関)
        Me.Panel_確認済証.Controls.Add(Me.Panel_確認済証番号)
        Me.Panel_確認済証.Controls.Add(Me.RadioButton_検査機関_当機関)
        Me.Panel_確認済証.Controls.Add(Me.Label_検査機関)
        Me.Panel_確認済証.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証.Location = New System.Drawing.Point(1, 1)
        Me.Panel_確認済証.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証.Name = "Panel_確認済証"
        Me.Panel_確認済証.Size = New System.Drawing.Size(715, 126)
        Me.Panel_確認済証.TabIndex = 0
        '
        'LinkLabel_交付者について
        '
        Me.LinkLabel_交付者について.AutoSize = True
        Me.LinkLabel_交付者について.Location = New System.Drawing.Point(615, 103)
        Me.LinkLabel_交付者について.Name = "LinkLabel_交付者について"
        Me.LinkLabel_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_交付者について.TabIndex = 6
        Me.LinkLabel_交付者について.TabStop = True
        Me.LinkLabel_交付者について.Text = "※交付者について"
        '
        'Label_確認済証交付者
        '
        Me.Label_確認済証交付者.AutoSize = True
        Me.Label_確認済証交付者.Location = New System.Drawing.Point(45, 103)
        Me.Label_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証交付者.Name = "Label_確認済証交付者"
        Me.Label_確認済証交付者.Size = New System.Drawing.Size(89, 12)
        Me.Label_確認済証交付者.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証交付者.TabIndex = 0
        Me.Label_確認済証交付者.Text = "確認済証交付者"
        Me.Label_確認済証交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_確認済証交付年月日
        '
        Me.Label_確認済証交付年月日.AutoSize = True
        Me.Label_確認済証交付年月日.Location = New System.Drawing.Point(45, 78)
        Me.Label_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証交付年月日.Name = "Label_確認済証交付年月日"
        Me.Label_確認済証交付年月日.Size = New System.Drawing.Size(113, 12)
        Me.Label_確認済証交付年月日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証交付年月日.TabIndex = 0
        Me.Label_確認済証交付年月日.Text = "確認済証交付年月日"
        Me.Label_確認済証交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_確認済証交付者
        '
        Me.TextBox_確認済証交付者.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_確認済証交付者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_確認済証交付者.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_確認済証交付者.Location = New System.Drawing.Point(170, 100)
        Me.TextBox_確認済証交付者.MaxLength = 100
        Me.TextBox_確認済証交付者.MultiTextWidthB = 0
        Me.TextBox_確認済証交付者.Name = "TextBox_確認済証交付者"
        Me.TextBox_確認済証交付者.Size = New System.Drawing.Size(435, 19)
        Me.TextBox_確認済証交付者.TabIndex = 5
        '
        'Label_確認済証_説明
        '
        Me.Label_確認済証_説明.AutoSize = True
        Me.Label_確認済証_説明.Location = New System.Drawing.Point(8, 6)
        Me.Label_確認済証_説明.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証_説明.Name = "Label_確認済証_説明"
        Me.Label_確認済証_説明.Size = New System.Drawing.Size(398, 12)
        Me.Label_確認済証_説明.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証_説明.TabIndex = 0
        Me.Label_確認済証_説明.Text = "昇降機を設置する建築物の確認済証情報を把握している場合は記入してください。"
        Me.Label_確認済証_説明.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_確認済証交付年月日
        '
        Me.JapaneseCalendarControl_確認済証交付年月日.Location = New System.Drawing.Point(170, 75)
        Me.JapaneseCalendarControl_確認済証交付年月日.Name = "JapaneseCalendarControl_確認済証交付年月日"
        Me.JapaneseCalendarControl_確認済証交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_確認済証交付年月日.TabIndex = 4
        '
        'Label_確認済証番号
        '
        Me.Label_確認済証番号.AutoSize = True
        Me.Label_確認済証番号.Location = New System.Drawing.Point(45, 54)
        Me.Label_確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証番号.Name = "Label_確認済証番号"
        Me.Label_確認済証番号.Size = New System.Drawing.Size(77, 12)
        Me.Label_確認済証番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証番号.TabIndex = 0
        Me.Label_確認済証番号.Text = "確認済証番号"
        Me.Label_確認済証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_検査機関_他機関
        '
        Me.RadioButton_検査機関_他機関.AutoSize = True
        Me.RadioButton_検査機関_他機関.CancelEnable = False
        Me.RadioButton_検査機関_他機関.Location = New System.Drawing.Point(380, 30)
        Me.RadioButton_検査機関_他機関.Name = "RadioButton_検査機関_他機関"
        Me.RadioButton_検査機関_他機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_検査機関_他機関.TabIndex = 2
        Me.RadioButton_検査機関_他機関.TabStop = True
        Me.RadioButton_検査機関_他機関.Text = "確認済証を他機関から受けた"
        Me.RadioButton_検査機関_他機関.UseVisualStyleBackColor = True
        '
        'Panel_確認済証番号
        '
        Me.Panel_確認済証番号.Controls.Add(Me.Label_確認済証番号1)
        Me.Panel_確認済証番号.Controls.Add(Me.TextBox_確認済証番号)
        Me.Panel_確認済証番号.Controls.Add(Me.Label_確認済証番号2)
        Me.Panel_確認済証番号.Location = New System.Drawing.Point(170, 47)
        Me.Panel_確認済証番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_確認済証番号.Name = "Panel_確認済証番号"
        Me.Panel_確認済証番号.Size = New System.Drawing.Size(450, 24)
        Me.Panel_確認済証番号.TabIndex = 3
        Me.Panel_確認済証番号.WrapContents = False
        '
        'Label_確認済証番号1
        '
        Me.Label_確認済証番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_確認済証番号1.AutoSize = True
        Me.Label_確認済証番号1.Location = New System.Drawing.Point(0, 6)
        Me.Label_確認済証番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_確認済証番号1.Name = "Label_確認済証番号1"
        Me.Label_確認済証番号1.Size = New System.Drawing.Size(49, 12)
        Me.Label_確認済証番号1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証番号1.TabIndex = 3
        Me.Label_確認済証番号1.Text = "第　ABC-"
        Me.Label_確認済証番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_確認済証番号1.Visible = False
        '
        'TextBox_確認済証番号
        '
        Me.TextBox_確認済証番号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_確認済証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_確認済証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_確認済証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_確認済証番号.Location = New System.Drawing.Point(52, 3)
        Me.TextBox_確認済証番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_確認済証番号.MaxLength = 50
        Me.TextBox_確認済証番号.MultiTextWidthB = 0
        Me.TextBox_確認済証番号.Name = "TextBox_確認済証番号"
        Me.TextBox_確認済証番号.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_確認済証番号.TabIndex = 0
        '
        'Label_確認済証番号2
        '
        Me.Label_確認済証番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_確認済証番号2.AutoSize = True
        Me.Label_確認済証番号2.Location = New System.Drawing.Point(375, 6)
        Me.Label_確認済証番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認済証番号2.Name = "Label_確認済証番号2"
        Me.Label_確認済証番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_確認済証番号2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認済証番号2.TabIndex = 7
        Me.Label_確認済証番号2.Text = "号"
        Me.Label_確認済証番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_確認済証番号2.Visible = False
        '
        'RadioButton_検査機関_当機関
        '
        Me.RadioButton_検査機関_当機関.AutoSize = True
        Me.RadioButton_検査機関_当機関.CancelEnable = False
        Me.RadioButton_検査機関_当機関.Location = New System.Drawing.Point(170, 30)
        Me.RadioButton_検査機関_当機関.Name = "RadioButton_検査機関_当機関"
        Me.RadioButton_検査機関_当機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_検査機関_当機関.TabIndex = 1
        Me.RadioButton_検査機関_当機関.TabStop = True
        Me.RadioButton_検査機関_当機関.Text = "確認済証を当機関から受けた"
        Me.RadioButton_検査機関_当機関.UseVisualStyleBackColor = True
        '
        'Label_検査機関
        '
        Me.Label_検査機関.AutoSize = True
        Me.Label_検査機関.Location = New System.Drawing.Point(45, 32)
        Me.Label_検査機関.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査機関.Name = "Label_検査機関"
        Me.Label_検査機関.Size = New System.Drawing.Size(53, 12)
        Me.Label_検査機関.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_検査機関.TabIndex = 0
        Me.Label_検査機関.Text = "検査機関"
        Me.Label_検査機関.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_変更概要
        '
        Me.Label_変更概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_変更概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_変更概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_変更概要.ForeColor = System.Drawing.Color.White
        Me.Label_変更概要.Location = New System.Drawing.Point(10, 2832)
        Me.Label_変更概要.Margin = New System.Windows.Forms.Padding(0, 0, 3, 10)
        Me.Label_変更概要.Name = "Label_変更概要"
        Me.Label_変更概要.Size = New System.Drawing.Size(720, 25)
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
        Me.TextBox_変更概要.Location = New System.Drawing.Point(16, 2867)
        Me.TextBox_変更概要.Margin = New System.Windows.Forms.Padding(6, 0, 3, 30)
        Me.TextBox_変更概要.MaxLength = 300
        Me.TextBox_変更概要.Multiline = True
        Me.TextBox_変更概要.MultiTextWidthB = 114
        Me.TextBox_変更概要.Name = "TextBox_変更概要"
        Me.TextBox_変更概要.Size = New System.Drawing.Size(695, 46)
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
        Me.入力フォーム_他の設置者.区分 = CALMETRO.GlobalConst.区分.昇降機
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
        Me.入力フォーム_その他の設計者.区分 = CALMETRO.GlobalConst.区分.昇降機
        Me.入力フォーム_その他の設計者.構造設備設計一級建築士である旨の表示をした者 = Nothing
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
        Me.入力フォーム_他の工事施工者.区分 = CALMETRO.GlobalConst.区分.昇降機
        '
        'TabPage_複数台設置の機種概要
        '
        Me.TabPage_複数台設置の機種概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_複数台設置の機種概要.Controls.Add(Me.CopyOutlineButton)
        Me.TabPage_複数台設置の機種概要.Controls.Add(Me.入力フォーム_複数台設置の機種概要)
        Me.TabPage_複数台設置の機種概要.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_複数台設置の機種概要.Name = "TabPage_複数台設置の機種概要"
        Me.TabPage_複数台設置の機種概要.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_複数台設置の機種概要.TabIndex = 4
        Me.TabPage_複数台設置の機種概要.Text = "複数台設置の機種概要"
        '
        'CopyOutlineButton
        '
        Me.CopyOutlineButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CopyOutlineButton.Location = New System.Drawing.Point(680, 15)
        Me.CopyOutlineButton.Name = "CopyOutlineButton"
        Me.CopyOutlineButton.Size = New System.Drawing.Size(55, 23)
        Me.CopyOutlineButton.TabIndex = 8
        Me.CopyOutlineButton.Text = "コピー"
        Me.CopyOutlineButton.UseVisualStyleBackColor = True
        '
        '入力フォーム_複数台設置の機種概要
        '
        Me.入力フォーム_複数台設置の機種概要.ClearVisible = False
        Me.入力フォーム_複数台設置の機種概要.CurrentIndex = 0
        Me.入力フォーム_複数台設置の機種概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_複数台設置の機種概要.EndNumber = 99
        Me.入力フォーム_複数台設置の機種概要.FormName = Nothing
        Me.入力フォーム_複数台設置の機種概要.IndexCount = 10
        Me.入力フォーム_複数台設置の機種概要.IndexSize = 10
        Me.入力フォーム_複数台設置の機種概要.InputInfo = False
        Me.入力フォーム_複数台設置の機種概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_複数台設置の機種概要.Name = "入力フォーム_複数台設置の機種概要"
        Me.入力フォーム_複数台設置の機種概要.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_複数台設置の機種概要.StartNumber = 2
        Me.入力フォーム_複数台設置の機種概要.TabIndex = 0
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
        Me.入力フォーム_他の特定工程.区分 = CALMETRO.GlobalConst.区分.昇降機
        Me.入力フォーム_他の特定工程.特定工程マスタグループ = Nothing
        '
        '申請書作成画面_確認申請書_昇降機_第二面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_確認申請書_昇降機_第二面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_設置者等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_設置者等の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_設置者等の概要.PerformLayout()
        Me.TableLayoutPanel_設置する建築物または工作物.ResumeLayout(False)
        Me.Panel_所在地.ResumeLayout(False)
        Me.Panel_所在地.PerformLayout()
        Me.Panel_設置する建築物または工作物_郵便番号.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_郵便番号.PerformLayout()
        Me.Panel_設置する建築物または工作物_名称のフリガナ.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_名称のフリガナ.PerformLayout()
        Me.Panel_設置する建築物または工作物_名称.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_名称.PerformLayout()
        Me.Panel_設置する建築物または工作物_用途.ResumeLayout(False)
        Me.Panel_設置する建築物または工作物_用途.PerformLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.ResumeLayout(False)
        Me.TableLayoutPanel_備考.ResumeLayout(False)
        Me.Panel_備考.ResumeLayout(False)
        Me.Panel_備考.PerformLayout()
        Me.Panel_確認済証.ResumeLayout(False)
        Me.Panel_確認済証.PerformLayout()
        Me.Panel_確認済証番号.ResumeLayout(False)
        Me.Panel_確認済証番号.PerformLayout()
        Me.TabPage_他の設置者.ResumeLayout(False)
        Me.TabPage_その他の設計者.ResumeLayout(False)
        Me.TabPage_他の工事施工者.ResumeLayout(False)
        Me.TabPage_複数台設置の機種概要.ResumeLayout(False)
        Me.TabPage_他の特定工程.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_設置者等の概要 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_設置者等の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TabPage_他の設置者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_その他の設計者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_他の工事施工者 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_複数台設置の機種概要 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_他の設置者 As CALMETRO.入力フォーム_他の建築主_設置者_築造主
    Friend WithEvents 入力フォーム_その他の設計者 As CALMETRO.入力フォーム_その他の設計者_工事監理者
    Friend WithEvents 入力フォーム_他の工事施工者 As CALMETRO.入力フォーム_他の工事施工者
    Friend WithEvents 入力フォーム_複数台設置の機種概要 As CALMETRO.入力フォーム_複数台設置の機種概要
    Friend WithEvents 入力フォーム_設置者 As CALMETRO.入力フォーム_建築主_設置者_築造主
    Friend WithEvents 入力フォーム_代理者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_設計者 As CALMETRO.入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents 入力フォーム_工事施工者 As CALMETRO.入力フォーム_工事施工者
    Friend WithEvents Label_設置する建築物または工作物 As CALMETRO.NormalLabel
    Friend WithEvents TableLayoutPanel_設置する建築物または工作物 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_設置する建築物または工作物_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物または工作物_所在地 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物または工作物_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物または工作物_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物または工作物_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_設置する建築物または工作物_名称フリガナ As CALMETRO.NormalLabel
    Friend WithEvents Panel_設置する建築物または工作物_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_設置する建築物または工作物_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_設置する建築物または工作物_郵便番号検索 As CALMETRO.PostSearchButton
    Friend WithEvents Button_設置する建築物または工作物_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Panel_所在地 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_設置する建築物または工作物_所在地_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_設置する建築物または工作物_所在地_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_設置する建築物または工作物_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_設置する建築物または工作物_所在地_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物または工作物_所在地_番地 As CALMETRO.NormalTextBox
    Friend WithEvents Label_設置する建築物または工作物_名称 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_設置する建築物または工作物_名称フリガナ As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_設置する建築物または工作物_名称 As CALMETRO.NormalTextBox
    Friend WithEvents 入力フォーム_昇降機の概要 As CALMETRO.入力フォーム_昇降機の概要
    Friend WithEvents TableLayoutPanel_工事着手_完了予定年月日 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_工事完了予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents Label_工事着手予定年月日 As CALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_工事完了予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents JapaneseCalendarControl_工事着手予定年月日 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考 As CALMETRO.NormalTextBox
    Friend WithEvents Label_変更概要 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_変更概要 As CALMETRO.NormalTextBox
    Friend WithEvents TabPage_他の特定工程 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_特定工程終了予定年月日 As CALMETRO.入力フォーム_特定工程終了予定年月日
    Friend WithEvents 入力フォーム_他の特定工程 As CALMETRO.入力フォーム_他の特定工程
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents CopyOutlineButton As CALMETRO.NormalButton
    Friend WithEvents Panel_設置する建築物または工作物_名称のフリガナ As System.Windows.Forms.Panel
    Friend WithEvents Panel_設置する建築物または工作物_名称 As System.Windows.Forms.Panel
    Friend WithEvents Panel_設置する建築物または工作物_用途 As System.Windows.Forms.Panel
    Friend WithEvents Label_設置する建築物または工作物_用途 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_設置する建築物または工作物_用途 As CALMETRO.NormalTextBox
    Friend WithEvents TableLayoutPanel_備考 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_確認済証交付者 As NormalLabel
    Friend WithEvents TextBox_確認済証交付者 As NormalTextBox
    Friend WithEvents Panel_備考 As System.Windows.Forms.Panel
    Friend WithEvents Label_備考_備考 As NormalLabel
    Friend WithEvents Label_確認済証番号 As NormalLabel
    Friend WithEvents Panel_確認済証番号 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_確認済証番号1 As NormalLabel
    Friend WithEvents TextBox_確認済証番号 As NormalTextBox
    Friend WithEvents Label_確認済証番号2 As NormalLabel
    Friend WithEvents Label_確認済証交付年月日 As NormalLabel
    Friend WithEvents JapaneseCalendarControl_確認済証交付年月日 As JapaneseCalendarControl
    Friend WithEvents Panel_確認済証 As System.Windows.Forms.Panel
    Friend WithEvents Label_検査機関 As NormalLabel
    Friend WithEvents RadioButton_検査機関_他機関 As NormalRadioButton
    Friend WithEvents RadioButton_検査機関_当機関 As NormalRadioButton
    Friend WithEvents Label_確認済証_説明 As NormalLabel
    Friend WithEvents LinkLabel_交付者について As System.Windows.Forms.LinkLabel

End Class
