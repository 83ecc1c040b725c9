<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_表紙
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
        Me.FlowLayoutPanel_第一面 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel_申請日 = New System.Windows.Forms.TableLayoutPanel()
        Me.JapaneseCalendarControl_申請日 = New CALMETRO.JapaneseCalendarControl()
        Me.Label_申請日 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_計画通知番号 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_計画通知番号 = New CALMETRO.NormalLabel()
        Me.Panel_計画通知番号 = New System.Windows.Forms.Panel()
        Me.Label_計画通知番号2 = New CALMETRO.NormalLabel()
        Me.Label_計画通知番号1 = New CALMETRO.NormalLabel()
        Me.TextBox_計画通知番号 = New CALMETRO.NormalTextBox()
        Me.入力フォーム_申請者 = New CALMETRO.入力フォーム_申請者()
        Me.Panel_設計者 = New System.Windows.Forms.Panel()
        Me.Label_設計者 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_設計者 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_設計者_会社名 = New System.Windows.Forms.Panel()
        Me.Label_設計者_会社名 = New CALMETRO.NormalLabel()
        Me.TextBox_設計者_会社名 = New CALMETRO.NormalTextBox()
        Me.Panel_設計者_氏名 = New System.Windows.Forms.Panel()
        Me.TextBox_設計者_氏名 = New CALMETRO.NormalTextBox()
        Me.Label_設計者_氏名 = New CALMETRO.NormalLabel()
        Me.Panel_工事監理者 = New System.Windows.Forms.Panel()
        Me.Label_工事監理者 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_工事監理者 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_工事監理者_会社名 = New System.Windows.Forms.Panel()
        Me.Label_工事監理者_会社名 = New CALMETRO.NormalLabel()
        Me.TextBox_工事監理者_会社名 = New CALMETRO.NormalTextBox()
        Me.Panel_工事監理者_氏名 = New System.Windows.Forms.Panel()
        Me.TextBox_工事監理者_氏名 = New CALMETRO.NormalTextBox()
        Me.Label_工事監理者_氏名 = New CALMETRO.NormalLabel()
        Me.Panel_検査を申請する建築物等 = New System.Windows.Forms.Panel()
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機 = New CALMETRO.NormalRadioButton()
        Me.Label_検査を申請する建築物等 = New CALMETRO.NormalLabel()
        Me.RadioButton_検査を申請する建築物等_建築物 = New CALMETRO.NormalRadioButton()
        Me.FlowLayoutPanel_計画変更 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_計画変更 = New CALMETRO.NormalLabel()
        Me.Panel_計画変更_検査機関 = New System.Windows.Forms.Panel()
        Me.RadioButton_計画変更_検査機関_他機関 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_計画変更_検査機関_当機関 = New CALMETRO.NormalRadioButton()
        Me.TableLayoutPanel_計画変更 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_確認済証交付者 = New System.Windows.Forms.Panel()
        Me.LinkLabel_交付者について = New System.Windows.Forms.LinkLabel()
        Me.TextBox_計画変更_確認済証交付者_代表者名 = New CALMETRO.NormalTextBox()
        Me.Label_計画変更_確認済証交付者 = New CALMETRO.NormalLabel()
        Me.TextBox_計画変更_確認済証交付者_機関名 = New CALMETRO.NormalTextBox()
        Me.Label_計画変更_確認済証交付者_機関名 = New CALMETRO.NormalLabel()
        Me.Label_計画変更_確認済証交付者_代表社名 = New CALMETRO.NormalLabel()
        Me.Panel_計画変更の概要 = New System.Windows.Forms.Panel()
        Me.TextBox_計画変更_計画変更の概要 = New CALMETRO.NormalTextBox()
        Me.Label_計画変更_計画変更の概要 = New CALMETRO.NormalLabel()
        Me.Panel_Base確認済証番号 = New System.Windows.Forms.Panel()
        Me.Label_計画変更_確認済証番号 = New CALMETRO.NormalLabel()
        Me.Panel_確認済証番号 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_計画変更_確認済証番号1 = New CALMETRO.NormalLabel()
        Me.TextBox_計画変更_確認済証番号 = New CALMETRO.NormalTextBox()
        Me.Label_計画変更_確認済証番号2 = New CALMETRO.NormalLabel()
        Me.Panel_確認済証交付年月日 = New System.Windows.Forms.Panel()
        Me.Label_計画変更_確認済証交付年月日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_計画変更_確認済証交付年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.FlowLayoutPanel_第一面.SuspendLayout()
        Me.TableLayoutPanel_申請日.SuspendLayout()
        Me.TableLayoutPanel_計画通知番号.SuspendLayout()
        Me.Panel_計画通知番号.SuspendLayout()
        Me.Panel_設計者.SuspendLayout()
        Me.TableLayoutPanel_設計者.SuspendLayout()
        Me.Panel_設計者_会社名.SuspendLayout()
        Me.Panel_設計者_氏名.SuspendLayout()
        Me.Panel_工事監理者.SuspendLayout()
        Me.TableLayoutPanel_工事監理者.SuspendLayout()
        Me.Panel_工事監理者_会社名.SuspendLayout()
        Me.Panel_工事監理者_氏名.SuspendLayout()
        Me.Panel_検査を申請する建築物等.SuspendLayout()
        Me.FlowLayoutPanel_計画変更.SuspendLayout()
        Me.Panel_計画変更_検査機関.SuspendLayout()
        Me.TableLayoutPanel_計画変更.SuspendLayout()
        Me.Panel_確認済証交付者.SuspendLayout()
        Me.Panel_計画変更の概要.SuspendLayout()
        Me.Panel_Base確認済証番号.SuspendLayout()
        Me.Panel_確認済証番号.SuspendLayout()
        Me.Panel_確認済証交付年月日.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_第一面
        '
        Me.FlowLayoutPanel_第一面.AutoSize = True
        Me.FlowLayoutPanel_第一面.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.TableLayoutPanel_申請日)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.TableLayoutPanel_計画通知番号)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_申請者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_設計者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_工事監理者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_検査を申請する建築物等)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.FlowLayoutPanel_計画変更)
        Me.FlowLayoutPanel_第一面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_第一面.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_第一面.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_第一面.Name = "FlowLayoutPanel_第一面"
        Me.FlowLayoutPanel_第一面.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_第一面.Size = New System.Drawing.Size(707, 820)
        Me.FlowLayoutPanel_第一面.TabIndex = 0
        Me.FlowLayoutPanel_第一面.WrapContents = False
        '
        'TableLayoutPanel_申請日
        '
        Me.TableLayoutPanel_申請日.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_申請日.ColumnCount = 2
        Me.TableLayoutPanel_申請日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel_申請日.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_申請日.Controls.Add(Me.JapaneseCalendarControl_申請日, 1, 0)
        Me.TableLayoutPanel_申請日.Controls.Add(Me.Label_申請日, 0, 0)
        Me.TableLayoutPanel_申請日.Location = New System.Drawing.Point(0, 13)
        Me.TableLayoutPanel_申請日.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.TableLayoutPanel_申請日.Name = "TableLayoutPanel_申請日"
        Me.TableLayoutPanel_申請日.RowCount = 1
        Me.TableLayoutPanel_申請日.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel_申請日.Size = New System.Drawing.Size(700, 27)
        Me.TableLayoutPanel_申請日.TabIndex = 0
        '
        'JapaneseCalendarControl_申請日
        '
        Me.JapaneseCalendarControl_申請日.Location = New System.Drawing.Point(132, 4)
        Me.JapaneseCalendarControl_申請日.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.JapaneseCalendarControl_申請日.Name = "JapaneseCalendarControl_申請日"
        Me.JapaneseCalendarControl_申請日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_申請日.TabIndex = 0
        '
        'Label_申請日
        '
        Me.Label_申請日.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_申請日.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請日.ForeColor = System.Drawing.Color.White
        Me.Label_申請日.Location = New System.Drawing.Point(1, 1)
        Me.Label_申請日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請日.Name = "Label_申請日"
        Me.Label_申請日.Size = New System.Drawing.Size(120, 25)
        Me.Label_申請日.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請日.TabIndex = 2
        Me.Label_申請日.Text = "　申請日"
        Me.Label_申請日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_計画通知番号
        '
        Me.TableLayoutPanel_計画通知番号.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_計画通知番号.ColumnCount = 2
        Me.TableLayoutPanel_計画通知番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel_計画通知番号.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_計画通知番号.Controls.Add(Me.Label_計画通知番号, 0, 0)
        Me.TableLayoutPanel_計画通知番号.Controls.Add(Me.Panel_計画通知番号, 1, 0)
        Me.TableLayoutPanel_計画通知番号.Location = New System.Drawing.Point(0, 40)
        Me.TableLayoutPanel_計画通知番号.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TableLayoutPanel_計画通知番号.Name = "TableLayoutPanel_計画通知番号"
        Me.TableLayoutPanel_計画通知番号.RowCount = 1
        Me.TableLayoutPanel_計画通知番号.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel_計画通知番号.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel_計画通知番号.Size = New System.Drawing.Size(700, 27)
        Me.TableLayoutPanel_計画通知番号.TabIndex = 1
        Me.TableLayoutPanel_計画通知番号.Visible = False
        '
        'Label_計画通知番号
        '
        Me.Label_計画通知番号.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_計画通知番号.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画通知番号.ForeColor = System.Drawing.Color.White
        Me.Label_計画通知番号.Location = New System.Drawing.Point(1, 1)
        Me.Label_計画通知番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知番号.Name = "Label_計画通知番号"
        Me.Label_計画通知番号.Size = New System.Drawing.Size(120, 25)
        Me.Label_計画通知番号.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_計画通知番号.TabIndex = 0
        Me.Label_計画通知番号.Text = "　計画通知番号"
        Me.Label_計画通知番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_計画通知番号
        '
        Me.Panel_計画通知番号.Controls.Add(Me.Label_計画通知番号2)
        Me.Panel_計画通知番号.Controls.Add(Me.Label_計画通知番号1)
        Me.Panel_計画通知番号.Controls.Add(Me.TextBox_計画通知番号)
        Me.Panel_計画通知番号.Location = New System.Drawing.Point(132, 1)
        Me.Panel_計画通知番号.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Panel_計画通知番号.Name = "Panel_計画通知番号"
        Me.Panel_計画通知番号.Size = New System.Drawing.Size(560, 25)
        Me.Panel_計画通知番号.TabIndex = 0
        '
        'Label_計画通知番号2
        '
        Me.Label_計画通知番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画通知番号2.AutoSize = True
        Me.Label_計画通知番号2.Location = New System.Drawing.Point(333, 7)
        Me.Label_計画通知番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画通知番号2.Name = "Label_計画通知番号2"
        Me.Label_計画通知番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_計画通知番号2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知番号2.TabIndex = 0
        Me.Label_計画通知番号2.Text = "号"
        Me.Label_計画通知番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_計画通知番号1
        '
        Me.Label_計画通知番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画通知番号1.AutoSize = True
        Me.Label_計画通知番号1.Location = New System.Drawing.Point(0, 7)
        Me.Label_計画通知番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_計画通知番号1.Name = "Label_計画通知番号1"
        Me.Label_計画通知番号1.Size = New System.Drawing.Size(17, 12)
        Me.Label_計画通知番号1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画通知番号1.TabIndex = 0
        Me.Label_計画通知番号1.Text = "第"
        Me.Label_計画通知番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_計画通知番号
        '
        Me.TextBox_計画通知番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画通知番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画通知番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画通知番号.Location = New System.Drawing.Point(20, 3)
        Me.TextBox_計画通知番号.MaxLength = 50
        Me.TextBox_計画通知番号.MultiTextWidthB = 0
        Me.TextBox_計画通知番号.Name = "TextBox_計画通知番号"
        Me.TextBox_計画通知番号.Size = New System.Drawing.Size(310, 19)
        Me.TextBox_計画通知番号.TabIndex = 1
        '
        '入力フォーム_申請者
        '
        Me.入力フォーム_申請者.AutoSize = True
        Me.入力フォーム_申請者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_申請者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_申請者.InputInfo = False
        Me.入力フォーム_申請者.Location = New System.Drawing.Point(0, 83)
        Me.入力フォーム_申請者.Margin = New System.Windows.Forms.Padding(0, 16, 3, 3)
        Me.入力フォーム_申請者.Name = "入力フォーム_申請者"
        Me.入力フォーム_申請者.Size = New System.Drawing.Size(704, 174)
        Me.入力フォーム_申請者.TabIndex = 2
        Me.入力フォーム_申請者.申請書 = Nothing
        Me.入力フォーム_申請者.番号 = Nothing
        '
        'Panel_設計者
        '
        Me.Panel_設計者.AutoSize = True
        Me.Panel_設計者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_設計者.Controls.Add(Me.Label_設計者)
        Me.Panel_設計者.Controls.Add(Me.TableLayoutPanel_設計者)
        Me.Panel_設計者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者.Location = New System.Drawing.Point(0, 263)
        Me.Panel_設計者.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.Panel_設計者.Name = "Panel_設計者"
        Me.Panel_設計者.Size = New System.Drawing.Size(704, 84)
        Me.Panel_設計者.TabIndex = 3
        Me.Panel_設計者.Visible = False
        '
        'Label_設計者
        '
        Me.Label_設計者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_設計者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_設計者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設計者.ForeColor = System.Drawing.Color.White
        Me.Label_設計者.Location = New System.Drawing.Point(0, 0)
        Me.Label_設計者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者.Name = "Label_設計者"
        Me.Label_設計者.Size = New System.Drawing.Size(704, 25)
        Me.Label_設計者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設計者.TabIndex = 0
        Me.Label_設計者.Text = "　設計者"
        Me.Label_設計者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_設計者
        '
        Me.TableLayoutPanel_設計者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_設計者.ColumnCount = 2
        Me.TableLayoutPanel_設計者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_設計者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_設計者.Controls.Add(Me.Panel_設計者_会社名, 0, 0)
        Me.TableLayoutPanel_設計者.Controls.Add(Me.Panel_設計者_氏名, 0, 1)
        Me.TableLayoutPanel_設計者.Location = New System.Drawing.Point(5, 31)
        Me.TableLayoutPanel_設計者.Name = "TableLayoutPanel_設計者"
        Me.TableLayoutPanel_設計者.RowCount = 2
        Me.TableLayoutPanel_設計者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_設計者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_設計者.Size = New System.Drawing.Size(600, 50)
        Me.TableLayoutPanel_設計者.TabIndex = 0
        '
        'Panel_設計者_会社名
        '
        Me.TableLayoutPanel_設計者.SetColumnSpan(Me.Panel_設計者_会社名, 2)
        Me.Panel_設計者_会社名.Controls.Add(Me.Label_設計者_会社名)
        Me.Panel_設計者_会社名.Controls.Add(Me.TextBox_設計者_会社名)
        Me.Panel_設計者_会社名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者_会社名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_設計者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設計者_会社名.Name = "Panel_設計者_会社名"
        Me.Panel_設計者_会社名.Size = New System.Drawing.Size(598, 23)
        Me.Panel_設計者_会社名.TabIndex = 0
        '
        'Label_設計者_会社名
        '
        Me.Label_設計者_会社名.AutoSize = True
        Me.Label_設計者_会社名.Location = New System.Drawing.Point(15, 6)
        Me.Label_設計者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者_会社名.Name = "Label_設計者_会社名"
        Me.Label_設計者_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_設計者_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設計者_会社名.TabIndex = 0
        Me.Label_設計者_会社名.Text = "会社名"
        Me.Label_設計者_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_設計者_会社名
        '
        Me.TextBox_設計者_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設計者_会社名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_設計者_会社名.MaxLength = 100
        Me.TextBox_設計者_会社名.MultiTextWidthB = 0
        Me.TextBox_設計者_会社名.Name = "TextBox_設計者_会社名"
        Me.TextBox_設計者_会社名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_設計者_会社名.TabIndex = 0
        '
        'Panel_設計者_氏名
        '
        Me.TableLayoutPanel_設計者.SetColumnSpan(Me.Panel_設計者_氏名, 2)
        Me.Panel_設計者_氏名.Controls.Add(Me.TextBox_設計者_氏名)
        Me.Panel_設計者_氏名.Controls.Add(Me.Label_設計者_氏名)
        Me.Panel_設計者_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_設計者_氏名.Location = New System.Drawing.Point(1, 25)
        Me.Panel_設計者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_設計者_氏名.Name = "Panel_設計者_氏名"
        Me.Panel_設計者_氏名.Size = New System.Drawing.Size(598, 24)
        Me.Panel_設計者_氏名.TabIndex = 1
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計者_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計者_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_設計者_氏名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_設計者_氏名.MaxLength = 100
        Me.TextBox_設計者_氏名.MultiTextWidthB = 0
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_設計者_氏名.TabIndex = 0
        '
        'Label_設計者_氏名
        '
        Me.Label_設計者_氏名.AutoSize = True
        Me.Label_設計者_氏名.Location = New System.Drawing.Point(15, 6)
        Me.Label_設計者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計者_氏名.Name = "Label_設計者_氏名"
        Me.Label_設計者_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_設計者_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設計者_氏名.TabIndex = 3
        Me.Label_設計者_氏名.Text = "氏名"
        Me.Label_設計者_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事監理者
        '
        Me.Panel_工事監理者.AutoSize = True
        Me.Panel_工事監理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_工事監理者.Controls.Add(Me.Label_工事監理者)
        Me.Panel_工事監理者.Controls.Add(Me.TableLayoutPanel_工事監理者)
        Me.Panel_工事監理者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事監理者.Location = New System.Drawing.Point(0, 363)
        Me.Panel_工事監理者.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.Panel_工事監理者.Name = "Panel_工事監理者"
        Me.Panel_工事監理者.Size = New System.Drawing.Size(704, 84)
        Me.Panel_工事監理者.TabIndex = 4
        Me.Panel_工事監理者.Visible = False
        '
        'Label_工事監理者
        '
        Me.Label_工事監理者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事監理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事監理者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事監理者.ForeColor = System.Drawing.Color.White
        Me.Label_工事監理者.Location = New System.Drawing.Point(0, 0)
        Me.Label_工事監理者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事監理者.Name = "Label_工事監理者"
        Me.Label_工事監理者.Size = New System.Drawing.Size(704, 25)
        Me.Label_工事監理者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事監理者.TabIndex = 5
        Me.Label_工事監理者.Text = "　工事監理者"
        Me.Label_工事監理者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_工事監理者
        '
        Me.TableLayoutPanel_工事監理者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_工事監理者.ColumnCount = 2
        Me.TableLayoutPanel_工事監理者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_工事監理者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_工事監理者.Controls.Add(Me.Panel_工事監理者_会社名, 0, 0)
        Me.TableLayoutPanel_工事監理者.Controls.Add(Me.Panel_工事監理者_氏名, 0, 1)
        Me.TableLayoutPanel_工事監理者.Location = New System.Drawing.Point(5, 31)
        Me.TableLayoutPanel_工事監理者.Name = "TableLayoutPanel_工事監理者"
        Me.TableLayoutPanel_工事監理者.RowCount = 2
        Me.TableLayoutPanel_工事監理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_工事監理者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_工事監理者.Size = New System.Drawing.Size(600, 50)
        Me.TableLayoutPanel_工事監理者.TabIndex = 0
        '
        'Panel_工事監理者_会社名
        '
        Me.TableLayoutPanel_工事監理者.SetColumnSpan(Me.Panel_工事監理者_会社名, 2)
        Me.Panel_工事監理者_会社名.Controls.Add(Me.Label_工事監理者_会社名)
        Me.Panel_工事監理者_会社名.Controls.Add(Me.TextBox_工事監理者_会社名)
        Me.Panel_工事監理者_会社名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事監理者_会社名.Location = New System.Drawing.Point(1, 1)
        Me.Panel_工事監理者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事監理者_会社名.Name = "Panel_工事監理者_会社名"
        Me.Panel_工事監理者_会社名.Size = New System.Drawing.Size(598, 23)
        Me.Panel_工事監理者_会社名.TabIndex = 0
        '
        'Label_工事監理者_会社名
        '
        Me.Label_工事監理者_会社名.AutoSize = True
        Me.Label_工事監理者_会社名.Location = New System.Drawing.Point(15, 6)
        Me.Label_工事監理者_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事監理者_会社名.Name = "Label_工事監理者_会社名"
        Me.Label_工事監理者_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_工事監理者_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事監理者_会社名.TabIndex = 2
        Me.Label_工事監理者_会社名.Text = "会社名"
        Me.Label_工事監理者_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_工事監理者_会社名
        '
        Me.TextBox_工事監理者_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事監理者_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事監理者_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_工事監理者_会社名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_工事監理者_会社名.MaxLength = 100
        Me.TextBox_工事監理者_会社名.MultiTextWidthB = 0
        Me.TextBox_工事監理者_会社名.Name = "TextBox_工事監理者_会社名"
        Me.TextBox_工事監理者_会社名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_工事監理者_会社名.TabIndex = 0
        '
        'Panel_工事監理者_氏名
        '
        Me.TableLayoutPanel_工事監理者.SetColumnSpan(Me.Panel_工事監理者_氏名, 2)
        Me.Panel_工事監理者_氏名.Controls.Add(Me.TextBox_工事監理者_氏名)
        Me.Panel_工事監理者_氏名.Controls.Add(Me.Label_工事監理者_氏名)
        Me.Panel_工事監理者_氏名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_工事監理者_氏名.Location = New System.Drawing.Point(1, 25)
        Me.Panel_工事監理者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_工事監理者_氏名.Name = "Panel_工事監理者_氏名"
        Me.Panel_工事監理者_氏名.Size = New System.Drawing.Size(598, 24)
        Me.Panel_工事監理者_氏名.TabIndex = 1
        '
        'TextBox_工事監理者_氏名
        '
        Me.TextBox_工事監理者_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_工事監理者_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_工事監理者_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_工事監理者_氏名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_工事監理者_氏名.MaxLength = 100
        Me.TextBox_工事監理者_氏名.MultiTextWidthB = 0
        Me.TextBox_工事監理者_氏名.Name = "TextBox_工事監理者_氏名"
        Me.TextBox_工事監理者_氏名.Size = New System.Drawing.Size(391, 19)
        Me.TextBox_工事監理者_氏名.TabIndex = 0
        '
        'Label_工事監理者_氏名
        '
        Me.Label_工事監理者_氏名.AutoSize = True
        Me.Label_工事監理者_氏名.Location = New System.Drawing.Point(15, 6)
        Me.Label_工事監理者_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事監理者_氏名.Name = "Label_工事監理者_氏名"
        Me.Label_工事監理者_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_工事監理者_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_工事監理者_氏名.TabIndex = 3
        Me.Label_工事監理者_氏名.Text = "氏名"
        Me.Label_工事監理者_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_検査を申請する建築物等
        '
        Me.Panel_検査を申請する建築物等.AutoSize = True
        Me.Panel_検査を申請する建築物等.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_工作物_昇降機)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_建築設備_昇降機)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.Label_検査を申請する建築物等)
        Me.Panel_検査を申請する建築物等.Controls.Add(Me.RadioButton_検査を申請する建築物等_建築物)
        Me.Panel_検査を申請する建築物等.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_検査を申請する建築物等.Location = New System.Drawing.Point(0, 463)
        Me.Panel_検査を申請する建築物等.Margin = New System.Windows.Forms.Padding(0, 3, 3, 13)
        Me.Panel_検査を申請する建築物等.Name = "Panel_検査を申請する建築物等"
        Me.Panel_検査を申請する建築物等.Size = New System.Drawing.Size(704, 74)
        Me.Panel_検査を申請する建築物等.TabIndex = 5
        Me.Panel_検査を申請する建築物等.Visible = False
        '
        'RadioButton_検査を申請する建築物等_工作物_法第８８条第２項
        '
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Location = New System.Drawing.Point(452, 55)
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Name = "RadioButton_検査を申請する建築物等_工作物_法第８８条第２項"
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Size = New System.Drawing.Size(155, 16)
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.TabIndex = 5
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.TabStop = True
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.Text = "工作物（法第８８条第２項）"
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第２項.UseVisualStyleBackColor = True
        '
        'RadioButton_検査を申請する建築物等_工作物_法第８８条第１項
        '
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Location = New System.Drawing.Point(271, 55)
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Name = "RadioButton_検査を申請する建築物等_工作物_法第８８条第１項"
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Size = New System.Drawing.Size(155, 16)
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.TabIndex = 4
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.TabStop = True
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.Text = "工作物（法第８８条第１項）"
        Me.RadioButton_検査を申請する建築物等_工作物_法第８８条第１項.UseVisualStyleBackColor = True
        '
        'RadioButton_検査を申請する建築物等_工作物_昇降機
        '
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.Location = New System.Drawing.Point(100, 55)
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.Name = "RadioButton_検査を申請する建築物等_工作物_昇降機"
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.TabIndex = 3
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.TabStop = True
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.Text = "工作物（昇降機）"
        Me.RadioButton_検査を申請する建築物等_工作物_昇降機.UseVisualStyleBackColor = True
        '
        'RadioButton_検査を申請する建築物等_建築設備_昇降機以外
        '
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Location = New System.Drawing.Point(452, 31)
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Name = "RadioButton_検査を申請する建築物等_建築設備_昇降機以外"
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.TabIndex = 2
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.TabStop = True
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.Text = "建築設備（昇降機以外）"
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機以外.UseVisualStyleBackColor = True
        '
        'RadioButton_検査を申請する建築物等_建築設備_昇降機
        '
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.Location = New System.Drawing.Point(271, 31)
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.Name = "RadioButton_検査を申請する建築物等_建築設備_昇降機"
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.TabIndex = 1
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.TabStop = True
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.Text = "建築設備（昇降機）"
        Me.RadioButton_検査を申請する建築物等_建築設備_昇降機.UseVisualStyleBackColor = True
        '
        'Label_検査を申請する建築物等
        '
        Me.Label_検査を申請する建築物等.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_検査を申請する建築物等.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_検査を申請する建築物等.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_検査を申請する建築物等.ForeColor = System.Drawing.Color.White
        Me.Label_検査を申請する建築物等.Location = New System.Drawing.Point(0, 0)
        Me.Label_検査を申請する建築物等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査を申請する建築物等.Name = "Label_検査を申請する建築物等"
        Me.Label_検査を申請する建築物等.Size = New System.Drawing.Size(704, 25)
        Me.Label_検査を申請する建築物等.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_検査を申請する建築物等.TabIndex = 6
        Me.Label_検査を申請する建築物等.Text = "　検査を申請する建築物等"
        Me.Label_検査を申請する建築物等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_検査を申請する建築物等_建築物
        '
        Me.RadioButton_検査を申請する建築物等_建築物.AutoSize = True
        Me.RadioButton_検査を申請する建築物等_建築物.CancelEnable = False
        Me.RadioButton_検査を申請する建築物等_建築物.Location = New System.Drawing.Point(100, 31)
        Me.RadioButton_検査を申請する建築物等_建築物.Name = "RadioButton_検査を申請する建築物等_建築物"
        Me.RadioButton_検査を申請する建築物等_建築物.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton_検査を申請する建築物等_建築物.TabIndex = 0
        Me.RadioButton_検査を申請する建築物等_建築物.TabStop = True
        Me.RadioButton_検査を申請する建築物等_建築物.Text = "建築物"
        Me.RadioButton_検査を申請する建築物等_建築物.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_計画変更
        '
        Me.FlowLayoutPanel_計画変更.AutoSize = True
        Me.FlowLayoutPanel_計画変更.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.Label_計画変更)
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.Panel_計画変更_検査機関)
        Me.FlowLayoutPanel_計画変更.Controls.Add(Me.TableLayoutPanel_計画変更)
        Me.FlowLayoutPanel_計画変更.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_計画変更.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_計画変更.Location = New System.Drawing.Point(0, 553)
        Me.FlowLayoutPanel_計画変更.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.FlowLayoutPanel_計画変更.Name = "FlowLayoutPanel_計画変更"
        Me.FlowLayoutPanel_計画変更.Size = New System.Drawing.Size(704, 257)
        Me.FlowLayoutPanel_計画変更.TabIndex = 6
        Me.FlowLayoutPanel_計画変更.Visible = False
        '
        'Label_計画変更
        '
        Me.Label_計画変更.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_計画変更.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_計画変更.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_計画変更.ForeColor = System.Drawing.Color.White
        Me.Label_計画変更.Location = New System.Drawing.Point(0, 0)
        Me.Label_計画変更.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更.Name = "Label_計画変更"
        Me.Label_計画変更.Size = New System.Drawing.Size(704, 25)
        Me.Label_計画変更.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_計画変更.TabIndex = 4
        Me.Label_計画変更.Text = "　計画変更"
        Me.Label_計画変更.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_計画変更_検査機関
        '
        Me.Panel_計画変更_検査機関.Controls.Add(Me.RadioButton_計画変更_検査機関_他機関)
        Me.Panel_計画変更_検査機関.Controls.Add(Me.RadioButton_計画変更_検査機関_当機関)
        Me.Panel_計画変更_検査機関.Location = New System.Drawing.Point(3, 28)
        Me.Panel_計画変更_検査機関.Name = "Panel_計画変更_検査機関"
        Me.Panel_計画変更_検査機関.Size = New System.Drawing.Size(697, 20)
        Me.Panel_計画変更_検査機関.TabIndex = 0
        '
        'RadioButton_計画変更_検査機関_他機関
        '
        Me.RadioButton_計画変更_検査機関_他機関.AutoSize = True
        Me.RadioButton_計画変更_検査機関_他機関.CancelEnable = False
        Me.RadioButton_計画変更_検査機関_他機関.Location = New System.Drawing.Point(384, 3)
        Me.RadioButton_計画変更_検査機関_他機関.Name = "RadioButton_計画変更_検査機関_他機関"
        Me.RadioButton_計画変更_検査機関_他機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_計画変更_検査機関_他機関.TabIndex = 1
        Me.RadioButton_計画変更_検査機関_他機関.TabStop = True
        Me.RadioButton_計画変更_検査機関_他機関.Text = "確認済証を他機関から受けた"
        Me.RadioButton_計画変更_検査機関_他機関.UseVisualStyleBackColor = True
        '
        'RadioButton_計画変更_検査機関_当機関
        '
        Me.RadioButton_計画変更_検査機関_当機関.AutoSize = True
        Me.RadioButton_計画変更_検査機関_当機関.CancelEnable = False
        Me.RadioButton_計画変更_検査機関_当機関.Location = New System.Drawing.Point(152, 3)
        Me.RadioButton_計画変更_検査機関_当機関.Name = "RadioButton_計画変更_検査機関_当機関"
        Me.RadioButton_計画変更_検査機関_当機関.Size = New System.Drawing.Size(165, 16)
        Me.RadioButton_計画変更_検査機関_当機関.TabIndex = 0
        Me.RadioButton_計画変更_検査機関_当機関.TabStop = True
        Me.RadioButton_計画変更_検査機関_当機関.Text = "確認済証を当機関から受けた"
        Me.RadioButton_計画変更_検査機関_当機関.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_計画変更
        '
        Me.TableLayoutPanel_計画変更.AutoSize = True
        Me.TableLayoutPanel_計画変更.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_計画変更.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_計画変更.ColumnCount = 3
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 651.0!))
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_計画変更.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_確認済証交付者, 0, 2)
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_計画変更の概要, 0, 4)
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_Base確認済証番号, 0, 0)
        Me.TableLayoutPanel_計画変更.Controls.Add(Me.Panel_確認済証交付年月日, 0, 1)
        Me.TableLayoutPanel_計画変更.Location = New System.Drawing.Point(3, 54)
        Me.TableLayoutPanel_計画変更.Name = "TableLayoutPanel_計画変更"
        Me.TableLayoutPanel_計画変更.RowCount = 6
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_計画変更.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_計画変更.Size = New System.Drawing.Size(698, 200)
        Me.TableLayoutPanel_計画変更.TabIndex = 1
        '
        'Panel_確認済証交付者
        '
        Me.TableLayoutPanel_計画変更.SetColumnSpan(Me.Panel_確認済証交付者, 3)
        Me.Panel_確認済証交付者.Controls.Add(Me.LinkLabel_交付者について)
        Me.Panel_確認済証交付者.Controls.Add(Me.TextBox_計画変更_確認済証交付者_代表者名)
        Me.Panel_確認済証交付者.Controls.Add(Me.Label_計画変更_確認済証交付者)
        Me.Panel_確認済証交付者.Controls.Add(Me.TextBox_計画変更_確認済証交付者_機関名)
        Me.Panel_確認済証交付者.Controls.Add(Me.Label_計画変更_確認済証交付者_機関名)
        Me.Panel_確認済証交付者.Controls.Add(Me.Label_計画変更_確認済証交付者_代表社名)
        Me.Panel_確認済証交付者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証交付者.Location = New System.Drawing.Point(1, 52)
        Me.Panel_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付者.Name = "Panel_確認済証交付者"
        Me.TableLayoutPanel_計画変更.SetRowSpan(Me.Panel_確認済証交付者, 2)
        Me.Panel_確認済証交付者.Size = New System.Drawing.Size(696, 73)
        Me.Panel_確認済証交付者.TabIndex = 2
        '
        'LinkLabel_交付者について
        '
        Me.LinkLabel_交付者について.AutoSize = True
        Me.LinkLabel_交付者について.Location = New System.Drawing.Point(597, 53)
        Me.LinkLabel_交付者について.Name = "LinkLabel_交付者について"
        Me.LinkLabel_交付者について.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel_交付者について.TabIndex = 2
        Me.LinkLabel_交付者について.TabStop = True
        Me.LinkLabel_交付者について.Text = "※交付者について"
        '
        'TextBox_計画変更_確認済証交付者_代表者名
        '
        Me.TextBox_計画変更_確認済証交付者_代表者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画変更_確認済証交付者_代表者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画変更_確認済証交付者_代表者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画変更_確認済証交付者_代表者名.Location = New System.Drawing.Point(189, 50)
        Me.TextBox_計画変更_確認済証交付者_代表者名.MaxLength = 100
        Me.TextBox_計画変更_確認済証交付者_代表者名.MultiTextWidthB = 0
        Me.TextBox_計画変更_確認済証交付者_代表者名.Name = "TextBox_計画変更_確認済証交付者_代表者名"
        Me.TextBox_計画変更_確認済証交付者_代表者名.Size = New System.Drawing.Size(400, 19)
        Me.TextBox_計画変更_確認済証交付者_代表者名.TabIndex = 1
        '
        'Label_計画変更_確認済証交付者
        '
        Me.Label_計画変更_確認済証交付者.AutoSize = True
        Me.Label_計画変更_確認済証交付者.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画変更_確認済証交付者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証交付者.Name = "Label_計画変更_確認済証交付者"
        Me.Label_計画変更_確認済証交付者.Size = New System.Drawing.Size(89, 12)
        Me.Label_計画変更_確認済証交付者.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証交付者.TabIndex = 4
        Me.Label_計画変更_確認済証交付者.Text = "確認済証交付者"
        Me.Label_計画変更_確認済証交付者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_計画変更_確認済証交付者_機関名
        '
        Me.TextBox_計画変更_確認済証交付者_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画変更_確認済証交付者_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画変更_確認済証交付者_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画変更_確認済証交付者_機関名.Location = New System.Drawing.Point(189, 25)
        Me.TextBox_計画変更_確認済証交付者_機関名.MaxLength = 100
        Me.TextBox_計画変更_確認済証交付者_機関名.MultiTextWidthB = 0
        Me.TextBox_計画変更_確認済証交付者_機関名.Name = "TextBox_計画変更_確認済証交付者_機関名"
        Me.TextBox_計画変更_確認済証交付者_機関名.Size = New System.Drawing.Size(498, 19)
        Me.TextBox_計画変更_確認済証交付者_機関名.TabIndex = 0
        '
        'Label_計画変更_確認済証交付者_機関名
        '
        Me.Label_計画変更_確認済証交付者_機関名.AutoSize = True
        Me.Label_計画変更_確認済証交付者_機関名.Location = New System.Drawing.Point(40, 28)
        Me.Label_計画変更_確認済証交付者_機関名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証交付者_機関名.Name = "Label_計画変更_確認済証交付者_機関名"
        Me.Label_計画変更_確認済証交付者_機関名.Size = New System.Drawing.Size(41, 12)
        Me.Label_計画変更_確認済証交付者_機関名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証交付者_機関名.TabIndex = 6
        Me.Label_計画変更_確認済証交付者_機関名.Text = "機関名"
        Me.Label_計画変更_確認済証交付者_機関名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_計画変更_確認済証交付者_代表社名
        '
        Me.Label_計画変更_確認済証交付者_代表社名.AutoSize = True
        Me.Label_計画変更_確認済証交付者_代表社名.Location = New System.Drawing.Point(40, 53)
        Me.Label_計画変更_確認済証交付者_代表社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証交付者_代表社名.Name = "Label_計画変更_確認済証交付者_代表社名"
        Me.Label_計画変更_確認済証交付者_代表社名.Size = New System.Drawing.Size(53, 12)
        Me.Label_計画変更_確認済証交付者_代表社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証交付者_代表社名.TabIndex = 7
        Me.Label_計画変更_確認済証交付者_代表社名.Text = "代表者名"
        Me.Label_計画変更_確認済証交付者_代表社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_計画変更の概要
        '
        Me.TableLayoutPanel_計画変更.SetColumnSpan(Me.Panel_計画変更の概要, 3)
        Me.Panel_計画変更の概要.Controls.Add(Me.TextBox_計画変更_計画変更の概要)
        Me.Panel_計画変更の概要.Controls.Add(Me.Label_計画変更_計画変更の概要)
        Me.Panel_計画変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_計画変更の概要.Location = New System.Drawing.Point(1, 126)
        Me.Panel_計画変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_計画変更の概要.Name = "Panel_計画変更の概要"
        Me.TableLayoutPanel_計画変更.SetRowSpan(Me.Panel_計画変更の概要, 2)
        Me.Panel_計画変更の概要.Size = New System.Drawing.Size(696, 73)
        Me.Panel_計画変更の概要.TabIndex = 3
        '
        'TextBox_計画変更_計画変更の概要
        '
        Me.TextBox_計画変更_計画変更の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画変更_計画変更の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画変更_計画変更の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画変更_計画変更の概要.Location = New System.Drawing.Point(75, 21)
        Me.TextBox_計画変更_計画変更の概要.MaxLength = 300
        Me.TextBox_計画変更_計画変更の概要.Multiline = True
        Me.TextBox_計画変更_計画変更の概要.MultiTextWidthB = 100
        Me.TextBox_計画変更_計画変更の概要.Name = "TextBox_計画変更_計画変更の概要"
        Me.TextBox_計画変更_計画変更の概要.Size = New System.Drawing.Size(610, 46)
        Me.TextBox_計画変更_計画変更の概要.TabIndex = 0
        '
        'Label_計画変更_計画変更の概要
        '
        Me.Label_計画変更_計画変更の概要.AutoSize = True
        Me.Label_計画変更_計画変更の概要.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画変更_計画変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_計画変更の概要.Name = "Label_計画変更_計画変更の概要"
        Me.Label_計画変更_計画変更の概要.Size = New System.Drawing.Size(87, 12)
        Me.Label_計画変更_計画変更の概要.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_計画変更の概要.TabIndex = 5
        Me.Label_計画変更_計画変更の概要.Text = "計画変更の概要"
        Me.Label_計画変更_計画変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Base確認済証番号
        '
        Me.TableLayoutPanel_計画変更.SetColumnSpan(Me.Panel_Base確認済証番号, 3)
        Me.Panel_Base確認済証番号.Controls.Add(Me.Label_計画変更_確認済証番号)
        Me.Panel_Base確認済証番号.Controls.Add(Me.Panel_確認済証番号)
        Me.Panel_Base確認済証番号.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Base確認済証番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_Base確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Base確認済証番号.Name = "Panel_Base確認済証番号"
        Me.Panel_Base確認済証番号.Size = New System.Drawing.Size(696, 24)
        Me.Panel_Base確認済証番号.TabIndex = 0
        '
        'Label_計画変更_確認済証番号
        '
        Me.Label_計画変更_確認済証番号.AutoSize = True
        Me.Label_計画変更_確認済証番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画変更_確認済証番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証番号.Name = "Label_計画変更_確認済証番号"
        Me.Label_計画変更_確認済証番号.Size = New System.Drawing.Size(77, 12)
        Me.Label_計画変更_確認済証番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証番号.TabIndex = 2
        Me.Label_計画変更_確認済証番号.Text = "確認済証番号"
        Me.Label_計画変更_確認済証番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_確認済証番号
        '
        Me.Panel_確認済証番号.Controls.Add(Me.Label_計画変更_確認済証番号1)
        Me.Panel_確認済証番号.Controls.Add(Me.TextBox_計画変更_確認済証番号)
        Me.Panel_確認済証番号.Controls.Add(Me.Label_計画変更_確認済証番号2)
        Me.Panel_確認済証番号.Location = New System.Drawing.Point(189, 0)
        Me.Panel_確認済証番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Panel_確認済証番号.Name = "Panel_確認済証番号"
        Me.Panel_確認済証番号.Size = New System.Drawing.Size(450, 24)
        Me.Panel_確認済証番号.TabIndex = 0
        Me.Panel_確認済証番号.WrapContents = False
        '
        'Label_計画変更_確認済証番号1
        '
        Me.Label_計画変更_確認済証番号1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画変更_確認済証番号1.AutoSize = True
        Me.Label_計画変更_確認済証番号1.Location = New System.Drawing.Point(0, 6)
        Me.Label_計画変更_確認済証番号1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Label_計画変更_確認済証番号1.Name = "Label_計画変更_確認済証番号1"
        Me.Label_計画変更_確認済証番号1.Size = New System.Drawing.Size(43, 12)
        Me.Label_計画変更_確認済証番号1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証番号1.TabIndex = 3
        Me.Label_計画変更_確認済証番号1.Text = "第　ABC"
        Me.Label_計画変更_確認済証番号1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_計画変更_確認済証番号
        '
        Me.TextBox_計画変更_確認済証番号.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TextBox_計画変更_確認済証番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_計画変更_確認済証番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_計画変更_確認済証番号.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_計画変更_確認済証番号.Location = New System.Drawing.Point(46, 3)
        Me.TextBox_計画変更_確認済証番号.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TextBox_計画変更_確認済証番号.MaxLength = 50
        Me.TextBox_計画変更_確認済証番号.MultiTextWidthB = 0
        Me.TextBox_計画変更_確認済証番号.Name = "TextBox_計画変更_確認済証番号"
        Me.TextBox_計画変更_確認済証番号.Size = New System.Drawing.Size(320, 19)
        Me.TextBox_計画変更_確認済証番号.TabIndex = 0
        '
        'Label_計画変更_確認済証番号2
        '
        Me.Label_計画変更_確認済証番号2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label_計画変更_確認済証番号2.AutoSize = True
        Me.Label_計画変更_確認済証番号2.Location = New System.Drawing.Point(369, 6)
        Me.Label_計画変更_確認済証番号2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証番号2.Name = "Label_計画変更_確認済証番号2"
        Me.Label_計画変更_確認済証番号2.Size = New System.Drawing.Size(17, 12)
        Me.Label_計画変更_確認済証番号2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証番号2.TabIndex = 7
        Me.Label_計画変更_確認済証番号2.Text = "号"
        Me.Label_計画変更_確認済証番号2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_確認済証交付年月日
        '
        Me.TableLayoutPanel_計画変更.SetColumnSpan(Me.Panel_確認済証交付年月日, 3)
        Me.Panel_確認済証交付年月日.Controls.Add(Me.Label_計画変更_確認済証交付年月日)
        Me.Panel_確認済証交付年月日.Controls.Add(Me.JapaneseCalendarControl_計画変更_確認済証交付年月日)
        Me.Panel_確認済証交付年月日.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_確認済証交付年月日.Location = New System.Drawing.Point(1, 26)
        Me.Panel_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_確認済証交付年月日.Name = "Panel_確認済証交付年月日"
        Me.Panel_確認済証交付年月日.Size = New System.Drawing.Size(696, 25)
        Me.Panel_確認済証交付年月日.TabIndex = 1
        '
        'Label_計画変更_確認済証交付年月日
        '
        Me.Label_計画変更_確認済証交付年月日.AutoSize = True
        Me.Label_計画変更_確認済証交付年月日.Location = New System.Drawing.Point(15, 6)
        Me.Label_計画変更_確認済証交付年月日.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_計画変更_確認済証交付年月日.Name = "Label_計画変更_確認済証交付年月日"
        Me.Label_計画変更_確認済証交付年月日.Size = New System.Drawing.Size(113, 12)
        Me.Label_計画変更_確認済証交付年月日.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_計画変更_確認済証交付年月日.TabIndex = 3
        Me.Label_計画変更_確認済証交付年月日.Text = "確認済証交付年月日"
        Me.Label_計画変更_確認済証交付年月日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_計画変更_確認済証交付年月日
        '
        Me.JapaneseCalendarControl_計画変更_確認済証交付年月日.Location = New System.Drawing.Point(189, 4)
        Me.JapaneseCalendarControl_計画変更_確認済証交付年月日.Name = "JapaneseCalendarControl_計画変更_確認済証交付年月日"
        Me.JapaneseCalendarControl_計画変更_確認済証交付年月日.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_計画変更_確認済証交付年月日.TabIndex = 0
        '
        '入力フォーム_表紙
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_第一面)
        Me.Name = "入力フォーム_表紙"
        Me.Size = New System.Drawing.Size(707, 820)
        Me.FlowLayoutPanel_第一面.ResumeLayout(False)
        Me.FlowLayoutPanel_第一面.PerformLayout()
        Me.TableLayoutPanel_申請日.ResumeLayout(False)
        Me.TableLayoutPanel_計画通知番号.ResumeLayout(False)
        Me.Panel_計画通知番号.ResumeLayout(False)
        Me.Panel_計画通知番号.PerformLayout()
        Me.Panel_設計者.ResumeLayout(False)
        Me.TableLayoutPanel_設計者.ResumeLayout(False)
        Me.Panel_設計者_会社名.ResumeLayout(False)
        Me.Panel_設計者_会社名.PerformLayout()
        Me.Panel_設計者_氏名.ResumeLayout(False)
        Me.Panel_設計者_氏名.PerformLayout()
        Me.Panel_工事監理者.ResumeLayout(False)
        Me.TableLayoutPanel_工事監理者.ResumeLayout(False)
        Me.Panel_工事監理者_会社名.ResumeLayout(False)
        Me.Panel_工事監理者_会社名.PerformLayout()
        Me.Panel_工事監理者_氏名.ResumeLayout(False)
        Me.Panel_工事監理者_氏名.PerformLayout()
        Me.Panel_検査を申請する建築物等.ResumeLayout(False)
        Me.Panel_検査を申請する建築物等.PerformLayout()
        Me.FlowLayoutPanel_計画変更.ResumeLayout(False)
        Me.FlowLayoutPanel_計画変更.PerformLayout()
        Me.Panel_計画変更_検査機関.ResumeLayout(False)
        Me.Panel_計画変更_検査機関.PerformLayout()
        Me.TableLayoutPanel_計画変更.ResumeLayout(False)
        Me.Panel_確認済証交付者.ResumeLayout(False)
        Me.Panel_確認済証交付者.PerformLayout()
        Me.Panel_計画変更の概要.ResumeLayout(False)
        Me.Panel_計画変更の概要.PerformLayout()
        Me.Panel_Base確認済証番号.ResumeLayout(False)
        Me.Panel_Base確認済証番号.PerformLayout()
        Me.Panel_確認済証番号.ResumeLayout(False)
        Me.Panel_確認済証番号.PerformLayout()
        Me.Panel_確認済証交付年月日.ResumeLayout(False)
        Me.Panel_確認済証交付年月日.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel_第一面 As FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_申請日 As TableLayoutPanel
    Friend WithEvents JapaneseCalendarControl_申請日 As JapaneseCalendarControl
    Friend WithEvents Label_申請日 As NormalLabel
    Friend WithEvents 入力フォーム_申請者 As 入力フォーム_申請者
    Friend WithEvents Panel_設計者 As Panel
    Friend WithEvents Label_設計者 As NormalLabel
    Friend WithEvents TableLayoutPanel_設計者 As TableLayoutPanel
    Friend WithEvents TextBox_設計者_氏名 As NormalTextBox
    Friend WithEvents Label_設計者_氏名 As NormalLabel
    Friend WithEvents Label_設計者_会社名 As NormalLabel
    Friend WithEvents TextBox_設計者_会社名 As NormalTextBox
    Friend WithEvents TableLayoutPanel_計画変更 As TableLayoutPanel
    Friend WithEvents Label_計画変更_確認済証交付者_代表社名 As NormalLabel
    Friend WithEvents Label_計画変更_確認済証交付者_機関名 As NormalLabel
    Friend WithEvents Label_計画変更_計画変更の概要 As NormalLabel
    Friend WithEvents Label_計画変更_確認済証交付年月日 As NormalLabel
    Friend WithEvents Label_計画変更_確認済証番号 As NormalLabel
    Friend WithEvents Label_計画変更_確認済証交付者 As NormalLabel
    Friend WithEvents Label_計画変更 As NormalLabel
    Friend WithEvents RadioButton_計画変更_検査機関_当機関 As NormalRadioButton
    Friend WithEvents RadioButton_計画変更_検査機関_他機関 As NormalRadioButton
    Friend WithEvents Panel_工事監理者 As Panel
    Friend WithEvents Label_工事監理者 As NormalLabel
    Friend WithEvents TableLayoutPanel_工事監理者 As TableLayoutPanel
    Friend WithEvents TextBox_工事監理者_氏名 As NormalTextBox
    Friend WithEvents Label_工事監理者_氏名 As NormalLabel
    Friend WithEvents Label_工事監理者_会社名 As NormalLabel
    Friend WithEvents TextBox_工事監理者_会社名 As NormalTextBox
    Friend WithEvents TextBox_計画変更_計画変更の概要 As NormalTextBox
    Friend WithEvents Panel_検査を申請する建築物等 As Panel
    Friend WithEvents Label_検査を申請する建築物等 As NormalLabel
    Friend WithEvents RadioButton_検査を申請する建築物等_建築物 As NormalRadioButton
    Friend WithEvents RadioButton_検査を申請する建築物等_工作物_法第８８条第２項 As NormalRadioButton
    Friend WithEvents RadioButton_検査を申請する建築物等_工作物_法第８８条第１項 As NormalRadioButton
    Friend WithEvents RadioButton_検査を申請する建築物等_工作物_昇降機 As NormalRadioButton
    Friend WithEvents RadioButton_検査を申請する建築物等_建築設備_昇降機以外 As NormalRadioButton
    Friend WithEvents RadioButton_検査を申請する建築物等_建築設備_昇降機 As NormalRadioButton
    Friend WithEvents Panel_計画変更の概要 As Panel
    Friend WithEvents TextBox_計画変更_確認済証交付者_代表者名 As NormalTextBox
    Friend WithEvents TextBox_計画変更_確認済証交付者_機関名 As NormalTextBox
    Friend WithEvents Panel_確認済証番号 As FlowLayoutPanel
    Friend WithEvents Label_計画変更_確認済証番号1 As NormalLabel
    Friend WithEvents TextBox_計画変更_確認済証番号 As NormalTextBox
    Friend WithEvents Label_計画変更_確認済証番号2 As NormalLabel
    Friend WithEvents JapaneseCalendarControl_計画変更_確認済証交付年月日 As JapaneseCalendarControl
    Friend WithEvents Panel_確認済証交付者 As Panel
    Friend WithEvents Panel_設計者_会社名 As Panel
    Friend WithEvents Panel_工事監理者_氏名 As Panel
    Friend WithEvents Panel_設計者_氏名 As Panel
    Friend WithEvents Panel_工事監理者_会社名 As Panel
    Friend WithEvents Panel_確認済証交付年月日 As Panel
    Friend WithEvents Panel_Base確認済証番号 As Panel
    Friend WithEvents Panel_計画変更_検査機関 As Panel
    Friend WithEvents FlowLayoutPanel_計画変更 As FlowLayoutPanel
    Friend WithEvents LinkLabel_交付者について As LinkLabel
    Friend WithEvents TableLayoutPanel_計画通知番号 As TableLayoutPanel
    Friend WithEvents Label_計画通知番号 As NormalLabel
    Friend WithEvents Panel_計画通知番号 As Panel
    Friend WithEvents Label_計画通知番号2 As NormalLabel
    Friend WithEvents Label_計画通知番号1 As NormalLabel
    Friend WithEvents TextBox_計画通知番号 As NormalTextBox
End Class
