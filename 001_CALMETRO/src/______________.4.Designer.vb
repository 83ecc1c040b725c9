<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_工事監理の状況
    Inherits CALMETRO.MasterControl

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_照合を行った設計図書 = New CALMETRO.NormalLabel()
        Me.TextBox_照合結果 = New CALMETRO.MultilineTextBox()
        Me.Label_工事監理の状況 = New CALMETRO.NormalLabel()
        Me.Label_照合内容 = New CALMETRO.NormalLabel()
        Me.TextBox_照合方法 = New CALMETRO.MultilineTextBox()
        Me.TextBox_設計図書の内容 = New CALMETRO.MultilineTextBox()
        Me.Label_設計図書の内容 = New CALMETRO.NormalLabel()
        Me.TextBox_照合を行った設計図書 = New CALMETRO.MultilineTextBox()
        Me.ComboBox_工事監理の状況 = New CALMETRO.NormalComboBox()
        Me.TextBox_照合内容 = New CALMETRO.MultilineTextBox()
        Me.Label_確認を行った = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.MultilineTextBox()
        Me.Label_照合方法 = New CALMETRO.NormalLabel()
        Me.Panel_その他 = New System.Windows.Forms.Panel()
        Me.TextBox_確認を行った = New CALMETRO.MultilineTextBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.Label_照合結果 = New CALMETRO.NormalLabel()
        Me.Label_備考_説明 = New System.Windows.Forms.Label()
        Me.Panel_その他.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_照合を行った設計図書
        '
        Me.Label_照合を行った設計図書.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_照合を行った設計図書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_照合を行った設計図書.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_照合を行った設計図書.ForeColor = System.Drawing.Color.Black
        Me.Label_照合を行った設計図書.Location = New System.Drawing.Point(249, 51)
        Me.Label_照合を行った設計図書.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_照合を行った設計図書.Name = "Label_照合を行った設計図書"
        Me.Label_照合を行った設計図書.Size = New System.Drawing.Size(96, 57)
        Me.Label_照合を行った設計図書.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_照合を行った設計図書.TabIndex = 4
        Me.Label_照合を行った設計図書.Text = "照合を行った" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設計図書"
        Me.Label_照合を行った設計図書.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_照合結果
        '
        Me.TextBox_照合結果.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_照合結果.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_照合結果.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_照合結果.Location = New System.Drawing.Point(588, 0)
        Me.TextBox_照合結果.MaxLength = 6000
        Me.TextBox_照合結果.Multiline = True
        Me.TextBox_照合結果.MultiTextWidthB = 15
        Me.TextBox_照合結果.Name = "TextBox_照合結果"
        Me.TextBox_照合結果.Size = New System.Drawing.Size(96, 970)
        Me.TextBox_照合結果.TabIndex = 5
        Me.TextBox_照合結果.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_工事監理の状況
        '
        Me.Label_工事監理の状況.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_工事監理の状況.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_工事監理の状況.ForeColor = System.Drawing.Color.White
        Me.Label_工事監理の状況.Location = New System.Drawing.Point(0, 0)
        Me.Label_工事監理の状況.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_工事監理の状況.Name = "Label_工事監理の状況"
        Me.Label_工事監理の状況.Size = New System.Drawing.Size(705, 25)
        Me.Label_工事監理の状況.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_工事監理の状況.TabIndex = 0
        Me.Label_工事監理の状況.Text = "工事監理の状況"
        Me.Label_工事監理の状況.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_照合内容
        '
        Me.Label_照合内容.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_照合内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_照合内容.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_照合内容.ForeColor = System.Drawing.Color.Black
        Me.Label_照合内容.Location = New System.Drawing.Point(98, 51)
        Me.Label_照合内容.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_照合内容.Name = "Label_照合内容"
        Me.Label_照合内容.Size = New System.Drawing.Size(152, 57)
        Me.Label_照合内容.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_照合内容.TabIndex = 3
        Me.Label_照合内容.Text = "照合内容"
        Me.Label_照合内容.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_照合方法
        '
        Me.TextBox_照合方法.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_照合方法.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_照合方法.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_照合方法.Location = New System.Drawing.Point(438, 0)
        Me.TextBox_照合方法.MaxLength = 6000
        Me.TextBox_照合方法.Multiline = True
        Me.TextBox_照合方法.MultiTextWidthB = 24
        Me.TextBox_照合方法.Name = "TextBox_照合方法"
        Me.TextBox_照合方法.Size = New System.Drawing.Size(150, 970)
        Me.TextBox_照合方法.TabIndex = 4
        '
        'TextBox_設計図書の内容
        '
        Me.TextBox_設計図書の内容.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_設計図書の内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_設計図書の内容.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_設計図書の内容.Location = New System.Drawing.Point(342, 0)
        Me.TextBox_設計図書の内容.MaxLength = 6000
        Me.TextBox_設計図書の内容.Multiline = True
        Me.TextBox_設計図書の内容.MultiTextWidthB = 15
        Me.TextBox_設計図書の内容.Name = "TextBox_設計図書の内容"
        Me.TextBox_設計図書の内容.Size = New System.Drawing.Size(96, 970)
        Me.TextBox_設計図書の内容.TabIndex = 3
        Me.TextBox_設計図書の内容.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_設計図書の内容
        '
        Me.Label_設計図書の内容.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_設計図書の内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_設計図書の内容.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設計図書の内容.ForeColor = System.Drawing.Color.Black
        Me.Label_設計図書の内容.Location = New System.Drawing.Point(344, 51)
        Me.Label_設計図書の内容.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_設計図書の内容.Name = "Label_設計図書の内容"
        Me.Label_設計図書の内容.Size = New System.Drawing.Size(97, 57)
        Me.Label_設計図書の内容.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_設計図書の内容.TabIndex = 5
        Me.Label_設計図書の内容.Text = "設計図書の内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "について設計者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に確認した事項"
        Me.Label_設計図書の内容.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_照合を行った設計図書
        '
        Me.TextBox_照合を行った設計図書.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_照合を行った設計図書.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_照合を行った設計図書.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_照合を行った設計図書.Location = New System.Drawing.Point(246, 0)
        Me.TextBox_照合を行った設計図書.MaxLength = 6000
        Me.TextBox_照合を行った設計図書.Multiline = True
        Me.TextBox_照合を行った設計図書.MultiTextWidthB = 15
        Me.TextBox_照合を行った設計図書.Name = "TextBox_照合を行った設計図書"
        Me.TextBox_照合を行った設計図書.Size = New System.Drawing.Size(96, 970)
        Me.TextBox_照合を行った設計図書.TabIndex = 2
        '
        'ComboBox_工事監理の状況
        '
        Me.ComboBox_工事監理の状況.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_工事監理の状況.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_工事監理の状況.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_工事監理の状況.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_工事監理の状況.FormattingEnabled = True
        Me.ComboBox_工事監理の状況.ListStyle = CALMETRO.NormalComboBox.EnumStyle.List
        Me.ComboBox_工事監理の状況.Location = New System.Drawing.Point(2, 28)
        Me.ComboBox_工事監理の状況.Name = "ComboBox_工事監理の状況"
        Me.ComboBox_工事監理の状況.Size = New System.Drawing.Size(703, 20)
        Me.ComboBox_工事監理の状況.TabIndex = 1
        '
        'TextBox_照合内容
        '
        Me.TextBox_照合内容.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_照合内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_照合内容.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_照合内容.Location = New System.Drawing.Point(96, 0)
        Me.TextBox_照合内容.MaxLength = 6000
        Me.TextBox_照合内容.Multiline = True
        Me.TextBox_照合内容.MultiTextWidthB = 24
        Me.TextBox_照合内容.Name = "TextBox_照合内容"
        Me.TextBox_照合内容.Size = New System.Drawing.Size(150, 970)
        Me.TextBox_照合内容.TabIndex = 1
        '
        'Label_確認を行った
        '
        Me.Label_確認を行った.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_確認を行った.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_確認を行った.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_確認を行った.ForeColor = System.Drawing.Color.Black
        Me.Label_確認を行った.Location = New System.Drawing.Point(2, 51)
        Me.Label_確認を行った.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_確認を行った.Name = "Label_確認を行った"
        Me.Label_確認を行った.Size = New System.Drawing.Size(97, 57)
        Me.Label_確認を行った.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_確認を行った.TabIndex = 2
        Me.Label_確認を行った.Text = "確認を行った" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "部位、材料の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "種類等"
        Me.Label_確認を行った.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_備考
        '
        Me.TextBox_備考.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_備考.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_備考.Location = New System.Drawing.Point(2, 446)
        Me.TextBox_備考.MaxLength = 0
        Me.TextBox_備考.Multiline = True
        Me.TextBox_備考.MultiTextWidthB = 113
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_備考.Size = New System.Drawing.Size(703, 67)
        Me.TextBox_備考.TabIndex = 10
        '
        'Label_照合方法
        '
        Me.Label_照合方法.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_照合方法.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_照合方法.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_照合方法.ForeColor = System.Drawing.Color.Black
        Me.Label_照合方法.Location = New System.Drawing.Point(439, 51)
        Me.Label_照合方法.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_照合方法.Name = "Label_照合方法"
        Me.Label_照合方法.Size = New System.Drawing.Size(152, 57)
        Me.Label_照合方法.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_照合方法.TabIndex = 6
        Me.Label_照合方法.Text = "照合方法"
        Me.Label_照合方法.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_その他
        '
        Me.Panel_その他.AutoScroll = True
        Me.Panel_その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_その他.Controls.Add(Me.TextBox_照合結果)
        Me.Panel_その他.Controls.Add(Me.TextBox_照合方法)
        Me.Panel_その他.Controls.Add(Me.TextBox_設計図書の内容)
        Me.Panel_その他.Controls.Add(Me.TextBox_照合を行った設計図書)
        Me.Panel_その他.Controls.Add(Me.TextBox_照合内容)
        Me.Panel_その他.Controls.Add(Me.TextBox_確認を行った)
        Me.Panel_その他.Location = New System.Drawing.Point(2, 107)
        Me.Panel_その他.Name = "Panel_その他"
        Me.Panel_その他.Size = New System.Drawing.Size(703, 264)
        Me.Panel_その他.TabIndex = 8
        '
        'TextBox_確認を行った
        '
        Me.TextBox_確認を行った.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_確認を行った.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_確認を行った.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox_確認を行った.Location = New System.Drawing.Point(0, 0)
        Me.TextBox_確認を行った.MaxLength = 6000
        Me.TextBox_確認を行った.Multiline = True
        Me.TextBox_確認を行った.MultiTextWidthB = 15
        Me.TextBox_確認を行った.Name = "TextBox_確認を行った"
        Me.TextBox_確認を行った.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBox_確認を行った.Size = New System.Drawing.Size(96, 970)
        Me.TextBox_確認を行った.TabIndex = 0
        '
        'Label_備考
        '
        Me.Label_備考.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_備考.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_備考.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_備考.ForeColor = System.Drawing.Color.Black
        Me.Label_備考.Location = New System.Drawing.Point(2, 391)
        Me.Label_備考.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_備考.Name = "Label_備考"
        Me.Label_備考.Size = New System.Drawing.Size(684, 57)
        Me.Label_備考.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_備考.TabIndex = 9
        Me.Label_備考.Text = "備考"
        Me.Label_備考.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_照合結果
        '
        Me.Label_照合結果.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label_照合結果.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_照合結果.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_照合結果.ForeColor = System.Drawing.Color.Black
        Me.Label_照合結果.Location = New System.Drawing.Point(590, 51)
        Me.Label_照合結果.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_照合結果.Name = "Label_照合結果"
        Me.Label_照合結果.Size = New System.Drawing.Size(96, 57)
        Me.Label_照合結果.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_照合結果.TabIndex = 7
        Me.Label_照合結果.Text = "照合結果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（不適の場合には建築主に対して行った報告の内容）"
        Me.Label_照合結果.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_備考_説明
        '
        Me.Label_備考_説明.AutoSize = True
        Me.Label_備考_説明.Location = New System.Drawing.Point(2, 516)
        Me.Label_備考_説明.Margin = New System.Windows.Forms.Padding(3, 0, 3, 30)
        Me.Label_備考_説明.Name = "Label_備考_説明"
        Me.Label_備考_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_備考_説明.TabIndex = 0
        Me.Label_備考_説明.Text = "※ 最大5行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        '入力フォーム_工事監理の状況
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label_備考_説明)
        Me.Controls.Add(Me.Label_照合を行った設計図書)
        Me.Controls.Add(Me.Label_工事監理の状況)
        Me.Controls.Add(Me.Label_照合内容)
        Me.Controls.Add(Me.Label_設計図書の内容)
        Me.Controls.Add(Me.ComboBox_工事監理の状況)
        Me.Controls.Add(Me.Label_確認を行った)
        Me.Controls.Add(Me.TextBox_備考)
        Me.Controls.Add(Me.Label_照合方法)
        Me.Controls.Add(Me.Panel_その他)
        Me.Controls.Add(Me.Label_備考)
        Me.Controls.Add(Me.Label_照合結果)
        Me.Name = "入力フォーム_工事監理の状況"
        Me.Size = New System.Drawing.Size(800, 609)
        Me.Panel_その他.ResumeLayout(False)
        Me.Panel_その他.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_照合を行った設計図書 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_照合結果 As CALMETRO.MultilineTextBox
    Friend WithEvents Label_工事監理の状況 As CALMETRO.NormalLabel
    Friend WithEvents Label_照合内容 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_照合方法 As CALMETRO.MultilineTextBox
    Friend WithEvents TextBox_設計図書の内容 As CALMETRO.MultilineTextBox
    Friend WithEvents Label_設計図書の内容 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_照合を行った設計図書 As CALMETRO.MultilineTextBox
    Friend WithEvents ComboBox_工事監理の状況 As CALMETRO.NormalComboBox
    Friend WithEvents TextBox_照合内容 As CALMETRO.MultilineTextBox
    Friend WithEvents Label_確認を行った As CALMETRO.NormalLabel
    Friend WithEvents TextBox_備考 As CALMETRO.MultilineTextBox
    Friend WithEvents Label_照合方法 As CALMETRO.NormalLabel
    Friend WithEvents Panel_その他 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_確認を行った As CALMETRO.MultilineTextBox
    Friend WithEvents Label_備考 As CALMETRO.NormalLabel
    Friend WithEvents Label_照合結果 As CALMETRO.NormalLabel
    Friend WithEvents Label_備考_説明 As System.Windows.Forms.Label

End Class
