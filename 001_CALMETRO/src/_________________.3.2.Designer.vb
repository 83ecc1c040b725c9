<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_建築工事届_第一面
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
        Me.TabPage_第一面 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel_第一面 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel_日付_宛先 = New System.Windows.Forms.Panel()
        Me.ClearButton = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_日付_宛先 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_日付 = New CALMETRO.NormalLabel()
        Me.Label_宛先 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_日付 = New CALMETRO.JapaneseCalendarControl()
        Me.Panel_宛先 = New System.Windows.Forms.Panel()
        Me.TextBox_宛先_氏名 = New CALMETRO.NormalTextBox()
        Me.TextBox_宛先_会社名 = New CALMETRO.NormalTextBox()
        Me.入力フォーム_建築工事届_建築主 = New CALMETRO.入力フォーム_建築工事届_建築主等()
        Me.入力フォーム_建築工事届_工事施工者 = New CALMETRO.入力フォーム_建築工事届_建築主等()
        Me.入力フォーム_建築工事届_工事監理者 = New CALMETRO.入力フォーム_建築工事届_建築主等()
        Me.入力フォーム_建築工事届_除却工事施工者 = New CALMETRO.入力フォーム_建築工事届_建築主等()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.TabControl.SuspendLayout()
        Me.TabPage_第一面.SuspendLayout()
        Me.FlowLayoutPanel_第一面.SuspendLayout()
        Me.Panel_日付_宛先.SuspendLayout()
        Me.TableLayoutPanel_日付_宛先.SuspendLayout()
        Me.Panel_宛先.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_第一面)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_第一面
        '
        Me.TabPage_第一面.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_第一面.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_第一面.Controls.Add(Me.FlowLayoutPanel_第一面)
        Me.TabPage_第一面.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_第一面.Name = "TabPage_第一面"
        Me.TabPage_第一面.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_第一面.TabIndex = 0
        Me.TabPage_第一面.Text = "第一面"
        '
        'FlowLayoutPanel_第一面
        '
        Me.FlowLayoutPanel_第一面.AutoScroll = True
        Me.FlowLayoutPanel_第一面.AutoSize = True
        Me.FlowLayoutPanel_第一面.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_第一面.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.Panel_日付_宛先)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_建築工事届_建築主)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_建築工事届_工事施工者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_建築工事届_工事監理者)
        Me.FlowLayoutPanel_第一面.Controls.Add(Me.入力フォーム_建築工事届_除却工事施工者)
        Me.FlowLayoutPanel_第一面.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_第一面.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_第一面.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_第一面.Name = "FlowLayoutPanel_第一面"
        Me.FlowLayoutPanel_第一面.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_第一面.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_第一面.TabIndex = 0
        Me.FlowLayoutPanel_第一面.WrapContents = False
        '
        'Panel_日付_宛先
        '
        Me.Panel_日付_宛先.Controls.Add(Me.ClearButton)
        Me.Panel_日付_宛先.Controls.Add(Me.TableLayoutPanel_日付_宛先)
        Me.Panel_日付_宛先.Location = New System.Drawing.Point(13, 13)
        Me.Panel_日付_宛先.Name = "Panel_日付_宛先"
        Me.Panel_日付_宛先.Size = New System.Drawing.Size(750, 90)
        Me.Panel_日付_宛先.TabIndex = 0
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearButton.AutoSize = True
        Me.ClearButton.Location = New System.Drawing.Point(629, 0)
        Me.ClearButton.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(70, 35)
        Me.ClearButton.TabIndex = 1
        Me.ClearButton.Text = "クリア"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_日付_宛先
        '
        Me.TableLayoutPanel_日付_宛先.AutoSize = True
        Me.TableLayoutPanel_日付_宛先.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_日付_宛先.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_日付_宛先.ColumnCount = 2
        Me.TableLayoutPanel_日付_宛先.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel_日付_宛先.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_日付_宛先.Controls.Add(Me.Label_日付, 0, 0)
        Me.TableLayoutPanel_日付_宛先.Controls.Add(Me.Label_宛先, 0, 1)
        Me.TableLayoutPanel_日付_宛先.Controls.Add(Me.JapaneseCalendarControl_日付, 1, 0)
        Me.TableLayoutPanel_日付_宛先.Controls.Add(Me.Panel_宛先, 1, 1)
        Me.TableLayoutPanel_日付_宛先.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_日付_宛先.Name = "TableLayoutPanel_日付_宛先"
        Me.TableLayoutPanel_日付_宛先.RowCount = 2
        Me.TableLayoutPanel_日付_宛先.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_日付_宛先.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel_日付_宛先.Size = New System.Drawing.Size(600, 74)
        Me.TableLayoutPanel_日付_宛先.TabIndex = 2
        '
        'Label_日付
        '
        Me.Label_日付.AutoSize = True
        Me.Label_日付.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_日付.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_日付.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_日付.ForeColor = System.Drawing.Color.White
        Me.Label_日付.Location = New System.Drawing.Point(1, 1)
        Me.Label_日付.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_日付.Name = "Label_日付"
        Me.Label_日付.Size = New System.Drawing.Size(200, 25)
        Me.Label_日付.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_日付.TabIndex = 0
        Me.Label_日付.Text = "　　　日付"
        Me.Label_日付.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_宛先
        '
        Me.Label_宛先.AutoSize = True
        Me.Label_宛先.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_宛先.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_宛先.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_宛先.ForeColor = System.Drawing.Color.White
        Me.Label_宛先.Location = New System.Drawing.Point(1, 27)
        Me.Label_宛先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_宛先.Name = "Label_宛先"
        Me.Label_宛先.Size = New System.Drawing.Size(200, 46)
        Me.Label_宛先.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_宛先.TabIndex = 1
        Me.Label_宛先.Text = "　　　宛先"
        Me.Label_宛先.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JapaneseCalendarControl_日付
        '
        Me.JapaneseCalendarControl_日付.Location = New System.Drawing.Point(205, 4)
        Me.JapaneseCalendarControl_日付.Name = "JapaneseCalendarControl_日付"
        Me.JapaneseCalendarControl_日付.Size = New System.Drawing.Size(253, 19)
        Me.JapaneseCalendarControl_日付.TabIndex = 0
        '
        'Panel_宛先
        '
        Me.Panel_宛先.AutoSize = True
        Me.Panel_宛先.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_宛先.Controls.Add(Me.TextBox_宛先_氏名)
        Me.Panel_宛先.Controls.Add(Me.TextBox_宛先_会社名)
        Me.Panel_宛先.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_宛先.Location = New System.Drawing.Point(205, 30)
        Me.Panel_宛先.Name = "Panel_宛先"
        Me.Panel_宛先.Size = New System.Drawing.Size(391, 40)
        Me.Panel_宛先.TabIndex = 3
        '
        'TextBox_宛先_氏名
        '
        Me.TextBox_宛先_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_宛先_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_宛先_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_宛先_氏名.Location = New System.Drawing.Point(0, 20)
        Me.TextBox_宛先_氏名.Margin = New System.Windows.Forms.Padding(1)
        Me.TextBox_宛先_氏名.MaxLength = 100
        Me.TextBox_宛先_氏名.MultiTextWidthB = 0
        Me.TextBox_宛先_氏名.Name = "TextBox_宛先_氏名"
        Me.TextBox_宛先_氏名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_宛先_氏名.TabIndex = 2
        '
        'TextBox_宛先_会社名
        '
        Me.TextBox_宛先_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_宛先_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_宛先_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_宛先_会社名.Location = New System.Drawing.Point(0, 0)
        Me.TextBox_宛先_会社名.Margin = New System.Windows.Forms.Padding(1)
        Me.TextBox_宛先_会社名.MaxLength = 100
        Me.TextBox_宛先_会社名.MultiTextWidthB = 0
        Me.TextBox_宛先_会社名.Name = "TextBox_宛先_会社名"
        Me.TextBox_宛先_会社名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_宛先_会社名.TabIndex = 1
        '
        '入力フォーム_建築工事届_建築主
        '
        Me.入力フォーム_建築工事届_建築主.AutoSize = True
        Me.入力フォーム_建築工事届_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築工事届_建築主.InputInfo = False
        Me.入力フォーム_建築工事届_建築主.Location = New System.Drawing.Point(13, 109)
        Me.入力フォーム_建築工事届_建築主.Name = "入力フォーム_建築工事届_建築主"
        Me.入力フォーム_建築工事届_建築主.Size = New System.Drawing.Size(607, 311)
        Me.入力フォーム_建築工事届_建築主.TabIndex = 1
        Me.入力フォーム_建築工事届_建築主.種別 = CALMETRO.入力フォーム_建築工事届_建築主等.Enum_種別.建築主
        '
        '入力フォーム_建築工事届_工事施工者
        '
        Me.入力フォーム_建築工事届_工事施工者.AutoSize = True
        Me.入力フォーム_建築工事届_工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築工事届_工事施工者.InputInfo = False
        Me.入力フォーム_建築工事届_工事施工者.Location = New System.Drawing.Point(13, 426)
        Me.入力フォーム_建築工事届_工事施工者.Name = "入力フォーム_建築工事届_工事施工者"
        Me.入力フォーム_建築工事届_工事施工者.Size = New System.Drawing.Size(607, 375)
        Me.入力フォーム_建築工事届_工事施工者.TabIndex = 2
        Me.入力フォーム_建築工事届_工事施工者.種別 = CALMETRO.入力フォーム_建築工事届_建築主等.Enum_種別.工事施工者_設計者又は代理者
        '
        '入力フォーム_建築工事届_工事監理者
        '
        Me.入力フォーム_建築工事届_工事監理者.AutoSize = True
        Me.入力フォーム_建築工事届_工事監理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築工事届_工事監理者.InputInfo = False
        Me.入力フォーム_建築工事届_工事監理者.Location = New System.Drawing.Point(13, 807)
        Me.入力フォーム_建築工事届_工事監理者.Name = "入力フォーム_建築工事届_工事監理者"
        Me.入力フォーム_建築工事届_工事監理者.Size = New System.Drawing.Size(607, 311)
        Me.入力フォーム_建築工事届_工事監理者.TabIndex = 3
        Me.入力フォーム_建築工事届_工事監理者.種別 = CALMETRO.入力フォーム_建築工事届_建築主等.Enum_種別.工事監理者
        '
        '入力フォーム_建築工事届_除却工事施工者
        '
        Me.入力フォーム_建築工事届_除却工事施工者.AutoSize = True
        Me.入力フォーム_建築工事届_除却工事施工者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_建築工事届_除却工事施工者.InputInfo = False
        Me.入力フォーム_建築工事届_除却工事施工者.Location = New System.Drawing.Point(13, 1124)
        Me.入力フォーム_建築工事届_除却工事施工者.Margin = New System.Windows.Forms.Padding(3, 3, 3, 13)
        Me.入力フォーム_建築工事届_除却工事施工者.Name = "入力フォーム_建築工事届_除却工事施工者"
        Me.入力フォーム_建築工事届_除却工事施工者.Size = New System.Drawing.Size(607, 311)
        Me.入力フォーム_建築工事届_除却工事施工者.TabIndex = 4
        Me.入力フォーム_建築工事届_除却工事施工者.種別 = CALMETRO.入力フォーム_建築工事届_建築主等.Enum_種別.除却工事施工者
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 5
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        '申請書作成画面_建築工事届_第一面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_建築工事届_第一面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_第一面.ResumeLayout(False)
        Me.TabPage_第一面.PerformLayout()
        Me.FlowLayoutPanel_第一面.ResumeLayout(False)
        Me.FlowLayoutPanel_第一面.PerformLayout()
        Me.Panel_日付_宛先.ResumeLayout(False)
        Me.Panel_日付_宛先.PerformLayout()
        Me.TableLayoutPanel_日付_宛先.ResumeLayout(False)
        Me.TableLayoutPanel_日付_宛先.PerformLayout()
        Me.Panel_宛先.ResumeLayout(False)
        Me.Panel_宛先.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_第一面 As System.Windows.Forms.TabPage
    Friend WithEvents FlowLayoutPanel_第一面 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel_日付_宛先 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents 入力フォーム_建築工事届_建築主 As CALMETRO.入力フォーム_建築工事届_建築主等
    Friend WithEvents 入力フォーム_建築工事届_工事施工者 As CALMETRO.入力フォーム_建築工事届_建築主等
    Friend WithEvents 入力フォーム_建築工事届_工事監理者 As CALMETRO.入力フォーム_建築工事届_建築主等
    Friend WithEvents 入力フォーム_建築工事届_除却工事施工者 As CALMETRO.入力フォーム_建築工事届_建築主等
    Friend WithEvents Panel_日付_宛先 As System.Windows.Forms.Panel
    Friend WithEvents Label_日付 As CALMETRO.NormalLabel
    Friend WithEvents Label_宛先 As CALMETRO.NormalLabel
    Friend WithEvents JapaneseCalendarControl_日付 As CALMETRO.JapaneseCalendarControl
    Friend WithEvents Panel_宛先 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_宛先_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_宛先_会社名 As CALMETRO.NormalTextBox
    Friend WithEvents ClearButton As CALMETRO.NormalButton
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
End Class
