Option Explicit On
Option Strict Off

Imports CALMETRO.UIUtility.Window
Imports CALMETRO.MenuGeneral
Imports CALMETRO.Language
Imports CALMETRO.FileUtil
Imports CALMETRO.Util
Imports CALMETRO.Util.Log
Imports CALMETRO.Util.Validator
Imports CALMETRO.IRU00061
Imports CALMETRO.UIUtility.UIParts
Imports CALMETRO.Util.Graphic
Imports CALMETRO.IRL00961.Controller
Imports CALMETRO.IRL00961.MyImpl
Imports CALMETRO.MainMenu
Imports CALMETRO.IRL00961.DataSource

Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

#Region " ユーザー宣言 "

#End Region

#Region " コントロール初期化（デザイナ上書き） "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Label_敷地面積_敷地面積_1_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_1_1.TabIndex = 3
        Me.Label_敷地面積_敷地面積_1_1.Text = "㎡"
        Me.Label_敷地面積_敷地面積_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積_敷地面積
        '
        Me.Label_敷地面積_敷地面積.AutoSize = True
        Me.Label_敷地面積_敷地面積.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積_敷地面積.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積.Name = "Label_敷地面積_敷地面積"
        Me.Label_敷地面積_敷地面積.Size = New System.Drawing.Size(68, 12)
        Me.Label_敷地面積_敷地面積.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積.TabIndex = 0
        Me.Label_敷地面積_敷地面積.Text = "ｲ．敷地面積"
        Me.Label_敷地面積_敷地面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積_敷地面積_1
        '
        Me.Label_敷地面積_敷地面積_1.AutoSize = True
        Me.Label_敷地面積_敷地面積_1.Location = New System.Drawing.Point(4, 26)
        Me.Label_敷地面積_敷地面積_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_敷地面積_1.Name = "Label_敷地面積_敷地面積_1"
        Me.Label_敷地面積_敷地面積_1.Size = New System.Drawing.Size(11, 12)
        Me.Label_敷地面積_敷地面積_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_敷地面積_1.TabIndex = 1
        Me.Label_敷地面積_敷地面積_1.Text = "1"
        Me.Label_敷地面積_敷地面積_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_敷地面積_用途地域等
        '
        Me.Panel_敷地面積_用途地域等.Controls.Add(Me.Label_敷地面積_用途地域等)
        Me.Panel_敷地面積_用途地域等.Controls.Add(Me.ComboBox_敷地面積_用途地域等_1)
        Me.Panel_敷地面積_用途地域等.Controls.Add(Me.ComboBox_敷地面積_用途地域等_2)
        Me.Panel_敷地面積_用途地域等.Controls.Add(Me.ComboBox_敷地面積_用途地域等_3)
        Me.Panel_敷地面積_用途地域等.Controls.Add(Me.ComboBox_敷地面積_用途地域等_4)
        Me.Panel_敷地面積_用途地域等.Location = New System.Drawing.Point(1, 74)
        Me.Panel_敷地面積_用途地域等.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積_用途地域等.Name = "Panel_敷地面積_用途地域等"
        Me.Panel_敷地面積_用途地域等.Size = New System.Drawing.Size(697, 48)
        Me.Panel_敷地面積_用途地域等.TabIndex = 1
        '
        'Label_敷地面積_用途地域等
        '
        Me.Label_敷地面積_用途地域等.AutoSize = True
        Me.Label_敷地面積_用途地域等.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積_用途地域等.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_用途地域等.Name = "Label_敷地面積_用途地域等"
        Me.Label_敷地面積_用途地域等.Size = New System.Drawing.Size(80, 12)
        Me.Label_敷地面積_用途地域等.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_用途地域等.TabIndex = 0
        Me.Label_敷地面積_用途地域等.Text = "ﾛ．用途地域等"
        Me.Label_敷地面積_用途地域等.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_敷地面積_用途地域等_1
        '
        Me.ComboBox_敷地面積_用途地域等_1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地面積_用途地域等_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地面積_用途地域等_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地面積_用途地域等_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地面積_用途地域等_1.FormattingEnabled = True
        Me.ComboBox_敷地面積_用途地域等_1.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地面積_用途地域等_1.Location = New System.Drawing.Point(21, 23)
        Me.ComboBox_敷地面積_用途地域等_1.Name = "ComboBox_敷地面積_用途地域等_1"
        Me.ComboBox_敷地面積_用途地域等_1.Size = New System.Drawing.Size(164, 20)
        Me.ComboBox_敷地面積_用途地域等_1.TabIndex = 1
        '
        'ComboBox_敷地面積_用途地域等_2
        '
        Me.ComboBox_敷地面積_用途地域等_2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地面積_用途地域等_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地面積_用途地域等_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地面積_用途地域等_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地面積_用途地域等_2.FormattingEnabled = True
        Me.ComboBox_敷地面積_用途地域等_2.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地面積_用途地域等_2.Location = New System.Drawing.Point(190, 23)
        Me.ComboBox_敷地面積_用途地域等_2.Name = "ComboBox_敷地面積_用途地域等_2"
        Me.ComboBox_敷地面積_用途地域等_2.Size = New System.Drawing.Size(164, 20)
        Me.ComboBox_敷地面積_用途地域等_2.TabIndex = 2
        '
        'ComboBox_敷地面積_用途地域等_3
        '
        Me.ComboBox_敷地面積_用途地域等_3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地面積_用途地域等_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地面積_用途地域等_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地面積_用途地域等_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地面積_用途地域等_3.FormattingEnabled = True
        Me.ComboBox_敷地面積_用途地域等_3.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地面積_用途地域等_3.Location = New System.Drawing.Point(359, 23)
        Me.ComboBox_敷地面積_用途地域等_3.Name = "ComboBox_敷地面積_用途地域等_3"
        Me.ComboBox_敷地面積_用途地域等_3.Size = New System.Drawing.Size(164, 20)
        Me.ComboBox_敷地面積_用途地域等_3.TabIndex = 3
        '
        'ComboBox_敷地面積_用途地域等_4
        '
        Me.ComboBox_敷地面積_用途地域等_4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_敷地面積_用途地域等_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_敷地面積_用途地域等_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_敷地面積_用途地域等_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_敷地面積_用途地域等_4.FormattingEnabled = True
        Me.ComboBox_敷地面積_用途地域等_4.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_敷地面積_用途地域等_4.Location = New System.Drawing.Point(528, 23)
        Me.ComboBox_敷地面積_用途地域等_4.Name = "ComboBox_敷地面積_用途地域等_4"
        Me.ComboBox_敷地面積_用途地域等_4.Size = New System.Drawing.Size(164, 20)
        Me.ComboBox_敷地面積_用途地域等_4.TabIndex = 4
        '
        'Panel_敷地面積_容積率
        '
        Me.Panel_敷地面積_容積率.Controls.Add(Me.Label_敷地面積_容積率)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.TextBox_敷地面積_容積率_4)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.Label_敷地面積_容積率_4)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.TextBox_敷地面積_容積率_3)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.Label_敷地面積_容積率_3)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.TextBox_敷地面積_容積率_2)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.Label_敷地面積_容積率_2)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.TextBox_敷地面積_容積率_1)
        Me.Panel_敷地面積_容積率.Controls.Add(Me.Label_敷地面積_容積率_1)
        Me.Panel_敷地面積_容積率.Location = New System.Drawing.Point(1, 123)
        Me.Panel_敷地面積_容積率.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積_容積率.Name = "Panel_敷地面積_容積率"
        Me.Panel_敷地面積_容積率.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel_敷地面積_容積率.Size = New System.Drawing.Size(697, 48)
        Me.Panel_敷地面積_容積率.TabIndex = 2
        '
        'Label_敷地面積_容積率
        '
        Me.Label_敷地面積_容積率.AutoSize = True
        Me.Label_敷地面積_容積率.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積_容積率.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_容積率.Name = "Label_敷地面積_容積率"
        Me.Label_敷地面積_容積率.Size = New System.Drawing.Size(346, 12)
        Me.Label_敷地面積_容積率.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_容積率.TabIndex = 0
        Me.Label_敷地面積_容積率.Text = "ﾊ．建築基準法第52条第１項及び第２項の規定による建築物の容積率"
        Me.Label_敷地面積_容積率.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_容積率_4
        '
        Me.TextBox_敷地面積_容積率_4.DecimalDigit = 2
        Me.TextBox_敷地面積_容積率_4.DecimalValue = Nothing
        Me.TextBox_敷地面積_容積率_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_容積率_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_容積率_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_容積率_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_容積率_4.IntegerValue = Nothing
        Me.TextBox_敷地面積_容積率_4.Location = New System.Drawing.Point(528, 23)
        Me.TextBox_敷地面積_容積率_4.MaxLength = 12
        Me.TextBox_敷地面積_容積率_4.MinusPermit = True
        Me.TextBox_敷地面積_容積率_4.MultiTextWidthB = 0
        Me.TextBox_敷地面積_容積率_4.Name = "TextBox_敷地面積_容積率_4"
        Me.TextBox_敷地面積_容積率_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_敷地面積_容積率_4.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_容積率_4.TabIndex = 7
        Me.TextBox_敷地面積_容積率_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_容積率_4.TrimDecimalEndZero = False
        '
        'Label_敷地面積_容積率_4
        '
        Me.Label_敷地面積_容積率_4.AutoSize = True
        Me.Label_敷地面積_容積率_4.Location = New System.Drawing.Point(675, 26)
        Me.Label_敷地面積_容積率_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_容積率_4.Name = "Label_敷地面積_容積率_4"
        Me.Label_敷地面積_容積率_4.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_容積率_4.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_容積率_4.TabIndex = 8
        Me.Label_敷地面積_容積率_4.Text = "％"
        Me.Label_敷地面積_容積率_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_容積率_3
        '
        Me.TextBox_敷地面積_容積率_3.DecimalDigit = 2
        Me.TextBox_敷地面積_容積率_3.DecimalValue = Nothing
        Me.TextBox_敷地面積_容積率_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_容積率_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_容積率_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_容積率_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_容積率_3.IntegerValue = Nothing
        Me.TextBox_敷地面積_容積率_3.Location = New System.Drawing.Point(359, 23)
        Me.TextBox_敷地面積_容積率_3.MaxLength = 12
        Me.TextBox_敷地面積_容積率_3.MinusPermit = True
        Me.TextBox_敷地面積_容積率_3.MultiTextWidthB = 0
        Me.TextBox_敷地面積_容積率_3.Name = "TextBox_敷地面積_容積率_3"
        Me.TextBox_敷地面積_容積率_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_敷地面積_容積率_3.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_容積率_3.TabIndex = 5
        Me.TextBox_敷地面積_容積率_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_容積率_3.TrimDecimalEndZero = False
        '
        'Label_敷地面積_容積率_3
        '
        Me.Label_敷地面積_容積率_3.AutoSize = True
        Me.Label_敷地面積_容積率_3.Location = New System.Drawing.Point(508, 26)
        Me.Label_敷地面積_容積率_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_容積率_3.Name = "Label_敷地面積_容積率_3"
        Me.Label_敷地面積_容積率_3.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_容積率_3.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_容積率_3.TabIndex = 6
        Me.Label_敷地面積_容積率_3.Text = "％"
        Me.Label_敷地面積_容積率_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_容積率_2
        '
        Me.TextBox_敷地面積_容積率_2.DecimalDigit = 2
        Me.TextBox_敷地面積_容積率_2.DecimalValue = Nothing
        Me.TextBox_敷地面積_容積率_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_容積率_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_容積率_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_容積率_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_容積率_2.IntegerValue = Nothing
        Me.TextBox_敷地面積_容積率_2.Location = New System.Drawing.Point(190, 23)
        Me.TextBox_敷地面積_容積率_2.MaxLength = 12
        Me.TextBox_敷地面積_容積率_2.MinusPermit = True
        Me.TextBox_敷地面積_容積率_2.MultiTextWidthB = 0
        Me.TextBox_敷地面積_容積率_2.Name = "TextBox_敷地面積_容積率_2"
        Me.TextBox_敷地面積_容積率_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_敷地面積_容積率_2.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_容積率_2.TabIndex = 3
        Me.TextBox_敷地面積_容積率_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_容積率_2.TrimDecimalEndZero = False
        '
        'Label_敷地面積_容積率_2
        '
        Me.Label_敷地面積_容積率_2.AutoSize = True
        Me.Label_敷地面積_容積率_2.Location = New System.Drawing.Point(339, 26)
        Me.Label_敷地面積_容積率_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_容積率_2.Name = "Label_敷地面積_容積率_2"
        Me.Label_敷地面積_容積率_2.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_容積率_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_容積率_2.TabIndex = 4
        Me.Label_敷地面積_容積率_2.Text = "％"
        Me.Label_敷地面積_容積率_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_容積率_1
        '
        Me.TextBox_敷地面積_容積率_1.DecimalDigit = 2
        Me.TextBox_敷地面積_容積率_1.DecimalValue = Nothing
        Me.TextBox_敷地面積_容積率_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_容積率_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_容積率_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_容積率_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_容積率_1.IntegerValue = Nothing
        Me.TextBox_敷地面積_容積率_1.Location = New System.Drawing.Point(21, 23)
        Me.TextBox_敷地面積_容積率_1.MaxLength = 12
        Me.TextBox_敷地面積_容積率_1.MinusPermit = True
        Me.TextBox_敷地面積_容積率_1.MultiTextWidthB = 0
        Me.TextBox_敷地面積_容積率_1.Name = "TextBox_敷地面積_容積率_1"
        Me.TextBox_敷地面積_容積率_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox_敷地面積_容積率_1.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_容積率_1.TabIndex = 1
        Me.TextBox_敷地面積_容積率_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_容積率_1.TrimDecimalEndZero = False
        '
        'Label_敷地面積_容積率_1
        '
        Me.Label_敷地面積_容積率_1.AutoSize = True
        Me.Label_敷地面積_容積率_1.Location = New System.Drawing.Point(170, 26)
        Me.Label_敷地面積_容積率_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_容積率_1.Name = "Label_敷地面積_容積率_1"
        Me.Label_敷地面積_容積率_1.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_容積率_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_容積率_1.TabIndex = 2
        Me.Label_敷地面積_容積率_1.Text = "％"
        Me.Label_敷地面積_容積率_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地面積_建ぺい率
        '
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.TextBox_敷地面積_建ぺい率_4)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.Label_敷地面積_建ぺい率_4)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.TextBox_敷地面積_建ぺい率_3)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.Label_敷地面積_建ぺい率_3)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.TextBox_敷地面積_建ぺい率_2)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.Label_敷地面積_建ぺい率_2)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.TextBox_敷地面積_建ぺい率_1)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.Label_敷地面積_建ぺい率_1)
        Me.Panel_敷地面積_建ぺい率.Controls.Add(Me.Label_敷地面積_建ぺい率)
        Me.Panel_敷地面積_建ぺい率.Location = New System.Drawing.Point(1, 172)
        Me.Panel_敷地面積_建ぺい率.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積_建ぺい率.Name = "Panel_敷地面積_建ぺい率"
        Me.Panel_敷地面積_建ぺい率.Size = New System.Drawing.Size(697, 48)
        Me.Panel_敷地面積_建ぺい率.TabIndex = 3
        '
        'TextBox_敷地面積_建ぺい率_4
        '
        Me.TextBox_敷地面積_建ぺい率_4.DecimalDigit = 2
        Me.TextBox_敷地面積_建ぺい率_4.DecimalValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_4.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_建ぺい率_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_建ぺい率_4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_建ぺい率_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_建ぺい率_4.IntegerValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_4.Location = New System.Drawing.Point(528, 23)
        Me.TextBox_敷地面積_建ぺい率_4.MaxLength = 12
        Me.TextBox_敷地面積_建ぺい率_4.MinusPermit = True
        Me.TextBox_敷地面積_建ぺい率_4.MultiTextWidthB = 0
        Me.TextBox_敷地面積_建ぺい率_4.Name = "TextBox_敷地面積_建ぺい率_4"
        Me.TextBox_敷地面積_建ぺい率_4.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_建ぺい率_4.TabIndex = 7
        Me.TextBox_敷地面積_建ぺい率_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_建ぺい率_4.TrimDecimalEndZero = False
        '
        'Label_敷地面積_建ぺい率_4
        '
        Me.Label_敷地面積_建ぺい率_4.AutoSize = True
        Me.Label_敷地面積_建ぺい率_4.Location = New System.Drawing.Point(675, 26)
        Me.Label_敷地面積_建ぺい率_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_建ぺい率_4.Name = "Label_敷地面積_建ぺい率_4"
        Me.Label_敷地面積_建ぺい率_4.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_建ぺい率_4.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_建ぺい率_4.TabIndex = 8
        Me.Label_敷地面積_建ぺい率_4.Text = "％"
        Me.Label_敷地面積_建ぺい率_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_建ぺい率_3
        '
        Me.TextBox_敷地面積_建ぺい率_3.DecimalDigit = 2
        Me.TextBox_敷地面積_建ぺい率_3.DecimalValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_3.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_建ぺい率_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_建ぺい率_3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_建ぺい率_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_建ぺい率_3.IntegerValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_3.Location = New System.Drawing.Point(359, 23)
        Me.TextBox_敷地面積_建ぺい率_3.MaxLength = 12
        Me.TextBox_敷地面積_建ぺい率_3.MinusPermit = True
        Me.TextBox_敷地面積_建ぺい率_3.MultiTextWidthB = 0
        Me.TextBox_敷地面積_建ぺい率_3.Name = "TextBox_敷地面積_建ぺい率_3"
        Me.TextBox_敷地面積_建ぺい率_3.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_建ぺい率_3.TabIndex = 5
        Me.TextBox_敷地面積_建ぺい率_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_建ぺい率_3.TrimDecimalEndZero = False
        '
        'Label_敷地面積_建ぺい率_3
        '
        Me.Label_敷地面積_建ぺい率_3.AutoSize = True
        Me.Label_敷地面積_建ぺい率_3.Location = New System.Drawing.Point(506, 26)
        Me.Label_敷地面積_建ぺい率_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_建ぺい率_3.Name = "Label_敷地面積_建ぺい率_3"
        Me.Label_敷地面積_建ぺい率_3.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_建ぺい率_3.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_建ぺい率_3.TabIndex = 6
        Me.Label_敷地面積_建ぺい率_3.Text = "％"
        Me.Label_敷地面積_建ぺい率_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_建ぺい率_2
        '
        Me.TextBox_敷地面積_建ぺい率_2.DecimalDigit = 2
        Me.TextBox_敷地面積_建ぺい率_2.DecimalValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_2.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_建ぺい率_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_建ぺい率_2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_建ぺい率_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_建ぺい率_2.IntegerValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_2.Location = New System.Drawing.Point(190, 23)
        Me.TextBox_敷地面積_建ぺい率_2.MaxLength = 12
        Me.TextBox_敷地面積_建ぺい率_2.MinusPermit = True
        Me.TextBox_敷地面積_建ぺい率_2.MultiTextWidthB = 0
        Me.TextBox_敷地面積_建ぺい率_2.Name = "TextBox_敷地面積_建ぺい率_2"
        Me.TextBox_敷地面積_建ぺい率_2.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_建ぺい率_2.TabIndex = 3
        Me.TextBox_敷地面積_建ぺい率_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_建ぺい率_2.TrimDecimalEndZero = False
        '
        'Label_敷地面積_建ぺい率_2
        '
        Me.Label_敷地面積_建ぺい率_2.AutoSize = True
        Me.Label_敷地面積_建ぺい率_2.Location = New System.Drawing.Point(337, 26)
        Me.Label_敷地面積_建ぺい率_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_建ぺい率_2.Name = "Label_敷地面積_建ぺい率_2"
        Me.Label_敷地面積_建ぺい率_2.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_建ぺい率_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_建ぺい率_2.TabIndex = 4
        Me.Label_敷地面積_建ぺい率_2.Text = "％"
        Me.Label_敷地面積_建ぺい率_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_敷地面積_建ぺい率_1
        '
        Me.TextBox_敷地面積_建ぺい率_1.DecimalDigit = 2
        Me.TextBox_敷地面積_建ぺい率_1.DecimalValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_1.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_建ぺい率_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_建ぺい率_1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_敷地面積_建ぺい率_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_敷地面積_建ぺい率_1.IntegerValue = Nothing
        Me.TextBox_敷地面積_建ぺい率_1.Location = New System.Drawing.Point(21, 23)
        Me.TextBox_敷地面積_建ぺい率_1.MaxLength = 12
        Me.TextBox_敷地面積_建ぺい率_1.MinusPermit = True
        Me.TextBox_敷地面積_建ぺい率_1.MultiTextWidthB = 0
        Me.TextBox_敷地面積_建ぺい率_1.Name = "TextBox_敷地面積_建ぺい率_1"
        Me.TextBox_敷地面積_建ぺい率_1.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_敷地面積_建ぺい率_1.TabIndex = 1
        Me.TextBox_敷地面積_建ぺい率_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_敷地面積_建ぺい率_1.TrimDecimalEndZero = False
        '
        'Label_敷地面積_建ぺい率_1
        '
        Me.Label_敷地面積_建ぺい率_1.AutoSize = True
        Me.Label_敷地面積_建ぺい率_1.Location = New System.Drawing.Point(168, 26)
        Me.Label_敷地面積_建ぺい率_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_建ぺい率_1.Name = "Label_敷地面積_建ぺい率_1"
        Me.Label_敷地面積_建ぺい率_1.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積_建ぺい率_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_建ぺい率_1.TabIndex = 2
        Me.Label_敷地面積_建ぺい率_1.Text = "％"
        Me.Label_敷地面積_建ぺい率_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積_建ぺい率
        '
        Me.Label_敷地面積_建ぺい率.AutoSize = True
        Me.Label_敷地面積_建ぺい率.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積_建ぺい率.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_建ぺい率.Name = "Label_敷地面積_建ぺい率"
        Me.Label_敷地面積_建ぺい率.Size = New System.Drawing.Size(291, 12)
        Me.Label_敷地面積_建ぺい率.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_建ぺい率.TabIndex = 0
        Me.Label_敷地面積_建ぺい率.Text = "ﾆ．建築基準法第53条第１項の規定による建築物の建蔽率"
        Me.Label_敷地面積_建ぺい率.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地面積の合計
        '
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_2_表示)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_2_単位)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_2)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_1_表示)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_1)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計_1_単位)
        Me.Panel_敷地面積の合計.Controls.Add(Me.Label_敷地面積の合計)
        Me.Panel_敷地面積の合計.Location = New System.Drawing.Point(1, 221)
        Me.Panel_敷地面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積の合計.Name = "Panel_敷地面積の合計"
        Me.Panel_敷地面積の合計.Size = New System.Drawing.Size(697, 72)
        Me.Panel_敷地面積の合計.TabIndex = 4
        '
        'Label_敷地面積の合計_2_表示
        '
        Me.Label_敷地面積の合計_2_表示.Location = New System.Drawing.Point(19, 47)
        Me.Label_敷地面積の合計_2_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_2_表示.Name = "Label_敷地面積の合計_2_表示"
        Me.Label_敷地面積の合計_2_表示.Size = New System.Drawing.Size(146, 12)
        Me.Label_敷地面積の合計_2_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_2_表示.TabIndex = 5
        Me.Label_敷地面積の合計_2_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_敷地面積の合計_2_単位
        '
        Me.Label_敷地面積の合計_2_単位.AutoSize = True
        Me.Label_敷地面積の合計_2_単位.Location = New System.Drawing.Point(168, 47)
        Me.Label_敷地面積の合計_2_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_2_単位.Name = "Label_敷地面積の合計_2_単位"
        Me.Label_敷地面積の合計_2_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積の合計_2_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_2_単位.TabIndex = 6
        Me.Label_敷地面積の合計_2_単位.Text = "㎡"
        Me.Label_敷地面積の合計_2_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積の合計_2
        '
        Me.Label_敷地面積の合計_2.AutoSize = True
        Me.Label_敷地面積の合計_2.Location = New System.Drawing.Point(4, 47)
        Me.Label_敷地面積の合計_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_2.Name = "Label_敷地面積の合計_2"
        Me.Label_敷地面積の合計_2.Size = New System.Drawing.Size(11, 12)
        Me.Label_敷地面積の合計_2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_2.TabIndex = 4
        Me.Label_敷地面積の合計_2.Text = "2"
        Me.Label_敷地面積の合計_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_敷地面積の合計_1_表示
        '
        Me.Label_敷地面積の合計_1_表示.Location = New System.Drawing.Point(19, 26)
        Me.Label_敷地面積の合計_1_表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_1_表示.Name = "Label_敷地面積の合計_1_表示"
        Me.Label_敷地面積の合計_1_表示.Size = New System.Drawing.Size(146, 12)
        Me.Label_敷地面積の合計_1_表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_1_表示.TabIndex = 2
        Me.Label_敷地面積の合計_1_表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_敷地面積の合計_1
        '
        Me.Label_敷地面積の合計_1.AutoSize = True
        Me.Label_敷地面積の合計_1.Location = New System.Drawing.Point(4, 26)
        Me.Label_敷地面積の合計_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_1.Name = "Label_敷地面積の合計_1"
        Me.Label_敷地面積の合計_1.Size = New System.Drawing.Size(11, 12)
        Me.Label_敷地面積の合計_1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_1.TabIndex = 1
        Me.Label_敷地面積の合計_1.Text = "1"
        Me.Label_敷地面積の合計_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_敷地面積の合計_1_単位
        '
        Me.Label_敷地面積の合計_1_単位.AutoSize = True
        Me.Label_敷地面積の合計_1_単位.Location = New System.Drawing.Point(168, 26)
        Me.Label_敷地面積の合計_1_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計_1_単位.Name = "Label_敷地面積の合計_1_単位"
        Me.Label_敷地面積の合計_1_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_敷地面積の合計_1_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計_1_単位.TabIndex = 3
        Me.Label_敷地面積の合計_1_単位.Text = "㎡"
        Me.Label_敷地面積の合計_1_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_敷地面積の合計
        '
        Me.Label_敷地面積の合計.AutoSize = True
        Me.Label_敷地面積の合計.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積の合計.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積の合計.Name = "Label_敷地面積の合計"
        Me.Label_敷地面積の合計.Size = New System.Drawing.Size(103, 12)
        Me.Label_敷地面積の合計.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積の合計.TabIndex = 0
        Me.Label_敷地面積の合計.Text = "ﾎ．敷地面積の合計"
        Me.Label_敷地面積の合計.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_延べ面積を除した数値
        '
        Me.Panel_延べ面積を除した数値.Controls.Add(Me.TextBox_延べ面積を除した数値)
        Me.Panel_延べ面積を除した数値.Controls.Add(Me.Label_延べ面積を除した数値)
        Me.Panel_延べ面積を除した数値.Controls.Add(Me.Label_延べ面積を除した数値_単位)
        Me.Panel_延べ面積を除した数値.Location = New System.Drawing.Point(1, 294)
        Me.Panel_延べ面積を除した数値.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_延べ面積を除した数値.Name = "Panel_延べ面積を除した数値"
        Me.Panel_延べ面積を除した数値.Size = New System.Drawing.Size(697, 48)
        Me.Panel_延べ面積を除した数値.TabIndex = 5
        '
        'TextBox_延べ面積を除した数値
        '
        Me.TextBox_延べ面積を除した数値.DecimalDigit = 2
        Me.TextBox_延べ面積を除した数値.DecimalValue = Nothing
        Me.TextBox_延べ面積を除した数値.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_延べ面積を除した数値.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_延べ面積を除した数値.ForeColor = System.Drawing.Color.Black
        Me.TextBox_延べ面積を除した数値.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_延べ面積を除した数値.IntegerValue = Nothing
        Me.TextBox_延べ面積を除した数値.Location = New System.Drawing.Point(21, 22)
        Me.TextBox_延べ面積を除した数値.MaxLength = 12
        Me.TextBox_延べ面積を除した数値.MinusPermit = True
        Me.TextBox_延べ面積を除した数値.MultiTextWidthB = 0
        Me.TextBox_延べ面積を除した数値.Name = "TextBox_延べ面積を除した数値"
        Me.TextBox_延べ面積を除した数値.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_延べ面積を除した数値.TabIndex = 1
        Me.TextBox_延べ面積を除した数値.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_延べ面積を除した数値.TrimDecimalEndZero = False
        '
        'Label_延べ面積を除した数値
        '
        Me.Label_延べ面積を除した数値.AutoSize = True
        Me.Label_延べ面積を除した数値.Location = New System.Drawing.Point(0, 7)
        Me.Label_延べ面積を除した数値.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積を除した数値.Name = "Label_延べ面積を除した数値"
        Me.Label_延べ面積を除した数値.Size = New System.Drawing.Size(278, 12)
        Me.Label_延べ面積を除した数値.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積を除した数値.TabIndex = 0
        Me.Label_延べ面積を除した数値.Text = "ﾍ．敷地に建築可能な延べ面積を敷地面積で除した数値"
        Me.Label_延べ面積を除した数値.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_延べ面積を除した数値_単位
        '
        Me.Label_延べ面積を除した数値_単位.AutoSize = True
        Me.Label_延べ面積を除した数値_単位.Location = New System.Drawing.Point(168, 25)
        Me.Label_延べ面積を除した数値_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_延べ面積を除した数値_単位.Name = "Label_延べ面積を除した数値_単位"
        Me.Label_延べ面積を除した数値_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_延べ面積を除した数値_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_延べ面積を除した数値_単位.TabIndex = 2
        Me.Label_延べ面積を除した数値_単位.Text = "％"
        Me.Label_延べ面積を除した数値_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_建築面積を除した数値
        '
        Me.Panel_建築面積を除した数値.Controls.Add(Me.TextBox_建築面積を除した数値)
        Me.Panel_建築面積を除した数値.Controls.Add(Me.Label_建築面積を除した数値)
        Me.Panel_建築面積を除した数値.Controls.Add(Me.Label_建築面積を除した数値_単位)
        Me.Panel_建築面積を除した数値.Location = New System.Drawing.Point(1, 343)
        Me.Panel_建築面積を除した数値.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積を除した数値.Name = "Panel_建築面積を除した数値"
        Me.Panel_建築面積を除した数値.Size = New System.Drawing.Size(697, 48)
        Me.Panel_建築面積を除した数値.TabIndex = 6
        '
        'TextBox_建築面積を除した数値
        '
        Me.TextBox_建築面積を除した数値.DecimalDigit = 2
        Me.TextBox_建築面積を除した数値.DecimalValue = Nothing
        Me.TextBox_建築面積を除した数値.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_建築面積を除した数値.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_建築面積を除した数値.ForeColor = System.Drawing.Color.Black
        Me.TextBox_建築面積を除した数値.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_建築面積を除した数値.IntegerValue = Nothing
        Me.TextBox_建築面積を除した数値.Location = New System.Drawing.Point(21, 23)
        Me.TextBox_建築面積を除した数値.MaxLength = 12
        Me.TextBox_建築面積を除した数値.MinusPermit = True
        Me.TextBox_建築面積を除した数値.MultiTextWidthB = 0
        Me.TextBox_建築面積を除した数値.Name = "TextBox_建築面積を除した数値"
        Me.TextBox_建築面積を除した数値.Size = New System.Drawing.Size(144, 19)
        Me.TextBox_建築面積を除した数値.TabIndex = 1
        Me.TextBox_建築面積を除した数値.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_建築面積を除した数値.TrimDecimalEndZero = False
        '
        'Label_建築面積を除した数値
        '
        Me.Label_建築面積を除した数値.AutoSize = True
        Me.Label_建築面積を除した数値.Location = New System.Drawing.Point(0, 7)
        Me.Label_建築面積を除した数値.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積を除した数値.Name = "Label_建築面積を除した数値"
        Me.Label_建築面積を除した数値.Size = New System.Drawing.Size(279, 12)
        Me.Label_建築面積を除した数値.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積を除した数値.TabIndex = 0
        Me.Label_建築面積を除した数値.Text = "ﾄ．敷地に建築可能な建築面積を敷地面積で除した数値"
        Me.Label_建築面積を除した数値.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_建築面積を除した数値_単位
        '
        Me.Label_建築面積を除した数値_単位.AutoSize = True
        Me.Label_建築面積を除した数値_単位.Location = New System.Drawing.Point(168, 26)
        Me.Label_建築面積を除した数値_単位.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_建築面積を除した数値_単位.Name = "Label_建築面積を除した数値_単位"
        Me.Label_建築面積を除した数値_単位.Size = New System.Drawing.Size(17, 12)
        Me.Label_建築面積を除した数値_単位.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_建築面積を除した数値_単位.TabIndex = 2
        Me.Label_建築面積を除した数値_単位.Text = "％"
        Me.Label_建築面積を除した数値_単位.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_敷地面積_備考
        '
        Me.Panel_敷地面積_備考.Controls.Add(Me.TextBox_敷地面積_備考)
        Me.Panel_敷地面積_備考.Controls.Add(Me.Label_敷地面積_備考)
        Me.Panel_敷地面積_備考.Location = New System.Drawing.Point(1, 392)
        Me.Panel_敷地面積_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_敷地面積_備考.Name = "Panel_敷地面積_備考"
        Me.Panel_敷地面積_備考.Size = New System.Drawing.Size(697, 72)
        Me.Panel_敷地面積_備考.TabIndex = 7
        '
        'TextBox_敷地面積_備考
        '
        Me.TextBox_敷地面積_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_敷地面積_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_敷地面積_備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_敷地面積_備考.Location = New System.Drawing.Point(21, 23)
        Me.TextBox_敷地面積_備考.MaxLength = 300
        Me.TextBox_敷地面積_備考.Multiline = True
        Me.TextBox_敷地面積_備考.MultiTextWidthB = 106
        Me.TextBox_敷地面積_備考.Name = "TextBox_敷地面積_備考"
        Me.TextBox_敷地面積_備考.Size = New System.Drawing.Size(647, 43)
        Me.TextBox_敷地面積_備考.TabIndex = 1
        '
        'Label_敷地面積_備考
        '
        Me.Label_敷地面積_備考.AutoSize = True
        Me.Label_敷地面積_備考.Location = New System.Drawing.Point(0, 7)
        Me.Label_敷地面積_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_敷地面積_備考.Name = "Label_敷地面積_備考"
        Me.Label_敷地面積_備考.Size = New System.Drawing.Size(44, 12)
        Me.Label_敷地面積_備考.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_敷地面積_備考.TabIndex = 0
        Me.Label_敷地面積_備考.Text = "ﾁ．備考"
        Me.Label_敷地面積_備考.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_主要用途
        '
        Me.Label_主要用途.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_主要用途.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_主要用途.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_主要用途.ForeColor = System.Drawing.Color.White
        Me.Label_主要用途.Location = New System.Drawing.Point(13, 1295)
        Me.Label_主要用途.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_主要用途.Name = "Label_主要用途"
        Me.Label_主要用途.Size = New System.Drawing.Size(708, 25)
        Me.Label_主要用途.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_主要用途.TabIndex = 12
        Me.Label_主要用途.Text = "　8．主要用途"
        Me.Label_主要用途.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_主要用途
        '
        Me.TableLayoutPanel_主要用途.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_主要用途.ColumnCount = 1
        Me.TableLayoutPanel_主要用途.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 713.0!))
        Me.TableLayoutPanel_主要用途.Controls.Add(Me.Panel_主要用途_区分, 0, 0)
        Me.TableLayoutPanel_主要用途.Location = New System.Drawing.Point(16, 1330)
        Me.TableLayoutPanel_主要用途.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_主要用途.Name = "TableLayoutPanel_主要用途"
        Me.TableLayoutPanel_主要用途.RowCount = 1
        Me.TableLayoutPanel_主要用途.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel_主要用途.Size = New System.Drawing.Size(699, 57)
        Me.TableLayoutPanel_主要用途.TabIndex = 8
        '
        'Panel_主要用途_区分
        '
        Me.Panel_主要用途_区分.Controls.Add(Me.Button_区分選択)
        Me.Panel_主要用途_区分.Controls.Add(Me.Label_主要用途_区分)
        Me.Panel_主要用途_区分.Controls.Add(Me.Label_主要用途_区分_ヘッダ)
        Me.Panel_主要用途_区分.Controls.Add(Me.TextBox_主要用途_概要)
        Me.Panel_主要用途_区分.Location = New System.Drawing.Point(1, 1)
        Me.Panel_主要用途_区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_主要用途_区分.Name = "Panel_主要用途_区分"
        Me.Panel_主要用途_区分.Size = New System.Drawing.Size(697, 55)
        Me.Panel_主要用途_区分.TabIndex = 0
        '
        'Button_区分選択
        '
        Me.Button_区分選択.Location = New System.Drawing.Point(129, 3)
        Me.Button_区分選択.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_区分選択.Name = "Button_区分選択"
        Me.Button_区分選択.Size = New System.Drawing.Size(69, 23)
        Me.Button_区分選択.TabIndex = 3
        Me.Button_区分選択.Text = "区分選択"
        Me.Button_区分選択.UseVisualStyleBackColor = True
        '
        'Label_主要用途_区分
        '
        Me.Label_主要用途_区分.AutoSize = True
        Me.Label_主要用途_区分.Location = New System.Drawing.Point(68, 8)
        Me.Label_主要用途_区分.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_区分.Name = "Label_主要用途_区分"
        Me.Label_主要用途_区分.Size = New System.Drawing.Size(0, 12)
        Me.Label_主要用途_区分.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_区分.TabIndex = 2
        '
        'Label_主要用途_区分_ヘッダ
        '
        Me.Label_主要用途_区分_ヘッダ.AutoSize = True
        Me.Label_主要用途_区分_ヘッダ.Location = New System.Drawing.Point(15, 8)
        Me.Label_主要用途_区分_ヘッダ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_主要用途_区分_ヘッダ.Name = "Label_主要用途_区分_ヘッダ"
        Me.Label_主要用途_区分_ヘッダ.Size = New System.Drawing.Size(29, 12)
        Me.Label_主要用途_区分_ヘッダ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_主要用途_区分_ヘッダ.TabIndex = 0
        Me.Label_主要用途_区分_ヘッダ.Text = "区分"
        Me.Label_主要用途_区分_ヘッダ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_主要用途_概要
        '
        Me.TextBox_主要用途_概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_主要用途_概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_主要用途_概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_主要用途_概要.Location = New System.Drawing.Point(21, 29)
        Me.TextBox_主要用途_概要.MaxLength = 100
        Me.TextBox_主要用途_概要.MultiTextWidthB = 0
        Me.TextBox_主要用途_概要.Name = "TextBox_主要用途_概要"
        Me.TextBox_主要用途_概要.Size = New System.Drawing.Size(647, 19)
        Me.TextBox_主要用途_概要.TabIndex = 1
        Me.TextBox_主要用途_概要.Tag = ""
        '
        'Label_工事種別
        '
        Me.Label_工事種別.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事種別.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_工事種別.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事種別.ForeColor = System.Drawing.Color.White
        Me.Label_工事種別.Location = New System.Drawing.Point(13, 1397)
        Me.Label_工事種別.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_工事種別.Name = "Label_工事種別"
        Me.Label_工事種別.Size = New System.Drawing.Size(708, 25)
        Me.Label_工事種別.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事種別.TabIndex = 14
        Me.Label_工事種別.Text = "　9．工事種別"
        Me.Label_工事種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_工事種別
        '
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_大規模の模様替)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_大規模の修繕)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_新築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_増築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_改築)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_用途変更)
        Me.Panel_工事種別.Controls.Add(Me.CheckBox_工事種別_移転)
        Me.Panel_工事種別.Location = New System.Drawing.Point(16, 1432)
        Me.Panel_工事種別.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Panel_工事種別.Name = "Panel_工事種別"
        Me.Panel_工事種別.Size = New System.Drawing.Size(699, 24)
        Me.Panel_工事種別.TabIndex = 9
        '
        'CheckBox_工事種別_大規模の模様替
        '
        Me.CheckBox_工事種別_大規模の模様替.AutoSize = True
        Me.CheckBox_工事種別_大規模の模様替.Location = New System.Drawing.Point(574, 4)
        Me.CheckBox_工事種別_大規模の模様替.Name = "CheckBox_工事種別_大規模の模様替"
        Me.CheckBox_工事種別_大規模の模様替.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox_工事種別_大規模の模様替.TabIndex = 7
        Me.CheckBox_工事種別_大規模の模様替.Text = "大規模の模様替"
        Me.CheckBox_工事種別_大規模の模様替.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_大規模の修繕
        '
        Me.CheckBox_工事種別_大規模の修繕.AutoSize = True
        Me.CheckBox_工事種別_大規模の修繕.Location = New System.Drawing.Point(447, 4)
        Me.CheckBox_工事種別_大規模の修繕.Name = "CheckBox_工事種別_大規模の修繕"
        Me.CheckBox_工事種別_大規模の修繕.Size = New System.Drawing.Size(94, 16)
        Me.CheckBox_工事種別_大規模の修繕.TabIndex = 6
        Me.CheckBox_工事種別_大規模の修繕.Text = "大規模の修繕"
        Me.CheckBox_工事種別_大規模の修繕.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_新築
        '
        Me.CheckBox_工事種別_新築.AutoSize = True
        Me.CheckBox_工事種別_新築.Location = New System.Drawing.Point(18, 4)
        Me.CheckBox_工事種別_新築.Name = "CheckBox_工事種別_新築"
        Me.CheckBox_工事種別_新築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_新築.TabIndex = 0
        Me.CheckBox_工事種別_新築.Text = "新築"
        Me.CheckBox_工事種別_新築.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_増築
        '
        Me.CheckBox_工事種別_増築.AutoSize = True
        Me.CheckBox_工事種別_増築.Location = New System.Drawing.Point(99, 4)
        Me.CheckBox_工事種別_増築.Name = "CheckBox_工事種別_増築"
        Me.CheckBox_工事種別_増築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_増築.TabIndex = 1
        Me.CheckBox_工事種別_増築.Text = "増築"
        Me.CheckBox_工事種別_増築.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_改築
        '
        Me.CheckBox_工事種別_改築.AutoSize = True
        Me.CheckBox_工事種別_改築.Location = New System.Drawing.Point(180, 4)
        Me.CheckBox_工事種別_改築.Name = "CheckBox_工事種別_改築"
        Me.CheckBox_工事種別_改築.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_改築.TabIndex = 2
        Me.CheckBox_工事種別_改築.Text = "改築"
        Me.CheckBox_工事種別_改築.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_用途変更
        '
        Me.CheckBox_工事種別_用途変更.AutoSize = True
        Me.CheckBox_工事種別_用途変更.Location = New System.Drawing.Point(342, 4)
        Me.CheckBox_工事種別_用途変更.Name = "CheckBox_工事種別_用途変更"
        Me.CheckBox_工事種別_用途変更.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_工事種別_用途変更.TabIndex = 5
        Me.CheckBox_工事種別_用途変更.Text = "用途変更"
        Me.CheckBox_工事種別_用途変更.UseVisualStyleBackColor = True
        '
        'CheckBox_工事種別_移転
        '
        Me.CheckBox_工事種別_移転.AutoSize = True
        Me.CheckBox_工事種別_移転.Location = New System.Drawing.Point(261, 4)
        Me.CheckBox_工事種別_移転.Name = "CheckBox_工事種別_移転"
        Me.CheckBox_工事種別_移転.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_工事種別_移転.TabIndex = 3
        Me.CheckBox_工事種別_移転.Text = "移転"
        Me.CheckBox_工事種別_移転.UseVisualStyleBackColor = True
        '
        'Label_建築面積
        '
        Me.Label_建築面積.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_建築面積.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_建築面積.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_建築面積.ForeColor = System.Drawing.Color.White
        Me.Label_建築面積.Location = New System.Drawing.Point(13, 1466)
        Me.Label_建築面積.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_建築面積.Name = "Label_建築面積"
        Me.Label_建築面積.Size = New System.Drawing.Size(708, 25)
        Me.Label_建築面積.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_建築面積.TabIndex = 16
        Me.Label_建築面積.Text = "　10．建築面積"
        Me.Label_建築面積.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_建築面積
        '
        Me.TableLayoutPanel_建築面積.AutoSize = True
        Me.TableLayoutPanel_建築面積.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築面積.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築面積.ColumnCount = 5
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_建築面積.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Panel_建築面積_建築物全体, 0, 1)
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Panel_建築面積_見出し, 0, 0)
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Panel_建築面積_建ぺい率, 0, 3)
        Me.TableLayoutPanel_建築面積.Controls.Add(Me.Panel_建築面積_建築面積, 0, 2)
        Me.TableLayoutPanel_建築面積.Location = New System.Drawing.Point(16, 1501)
        Me.TableLayoutPanel_建築面積.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_建築面積.Name = "TableLayoutPanel_建築面積"
        Me.TableLayoutPanel_建築面積.RowCount = 4
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築面積.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_建築面積.Size = New System.Drawing.Size(698, 101)
        Me.TableLayoutPanel_建築面積.TabIndex = 10
        '
        'Panel_建築面積_建築物全体
        '
        Me.TableLayoutPanel_建築面積.SetColumnSpan(Me.Panel_建築面積_建築物全体, 5)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.Label_建築面積_建築物全体_合計_表示)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.Label_建築面積_建築物全体_合計_単位)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.Label_建築面積_建築物全体)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.TextBox_建築面積_建築物全体_申請以外の部分)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.Label_建築面積_建築物全体_申請以外の部分)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.TextBox_建築面積_建築物全体_申請部分)
        Me.Panel_建築面積_建築物全体.Controls.Add(Me.Label_建築面積_建築物全体_申請部分)
        Me.Panel_建築面積_建築物全体.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_建築面積_建築物全体.Location = New System.Drawing.Point(1, 26)
        Me.Panel_建築面積_建築物全体.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_建築面積_建築物全体.Name = "Panel_建築面積_建築物全体"
    End Sub

#End Region

End Class
