<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_他の確認以降の軽微な変更の概要
    Inherits 入力フォーム_他の確認以降の軽微な変更の概要_Base

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Label_他の確認以降の軽微な変更の概要 = New CALMETRO.NormalLabel()
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要 = New System.Windows.Forms.FlowLayoutPanel()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_変更の概要 = New System.Windows.Forms.Panel()
        Me.Label_変更の概要_説明 = New System.Windows.Forms.Label()
        Me.Label_変更の概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更の概要 = New CALMETRO.NormalTextBox()
        Me.Panel_変更された設計図書の種類 = New System.Windows.Forms.Panel()
        Me.Label_変更された設計図書の種類_説明 = New System.Windows.Forms.Label()
        Me.Label_変更された設計図書の種類 = New CALMETRO.NormalLabel()
        Me.TextBox_変更された設計図書の種類 = New CALMETRO.NormalTextBox()
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.SuspendLayout()
        Me.Panel_変更の概要.SuspendLayout()
        Me.Panel_変更された設計図書の種類.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_他の確認以降の軽微な変更の概要
        '
        Me.Label_他の確認以降の軽微な変更の概要.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_他の確認以降の軽微な変更の概要.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_他の確認以降の軽微な変更の概要.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_他の確認以降の軽微な変更の概要.ForeColor = System.Drawing.Color.White
        Me.Label_他の確認以降の軽微な変更の概要.Location = New System.Drawing.Point(0, 0)
        Me.Label_他の確認以降の軽微な変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_他の確認以降の軽微な変更の概要.Name = "Label_他の確認以降の軽微な変更の概要"
        Me.Label_他の確認以降の軽微な変更の概要.Size = New System.Drawing.Size(691, 25)
        Me.Label_他の確認以降の軽微な変更の概要.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_他の確認以降の軽微な変更の概要.TabIndex = 7
        Me.Label_他の確認以降の軽微な変更の概要.Text = "　他の確認以降の軽微な変更の概要"
        Me.Label_他の確認以降の軽微な変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel_他の確認以降の軽微な変更の概要
        '
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.AutoSize = True
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Name = "FlowLayoutPanel_他の確認以降の軽微な変更の概要"
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.Size = New System.Drawing.Size(691, 296)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.TabIndex = 0
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.WrapContents = False
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_他の確認以降の軽微な変更の概要)
        Me.InputPanel.Location = New System.Drawing.Point(3, 10)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(685, 266)
        Me.InputPanel.TabIndex = 0
        '
        'TableLayoutPanel_他の確認以降の軽微な変更の概要
        '
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.AutoSize = True
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.ColumnCount = 1
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 680.0!))
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.Controls.Add(Me.Panel_変更の概要, 0, 1)
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.Controls.Add(Me.Panel_変更された設計図書の種類, 0, 0)
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.Name = "TableLayoutPanel_他の確認以降の軽微な変更の概要"
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.RowCount = 2
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.Size = New System.Drawing.Size(682, 263)
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.TabIndex = 1
        '
        'Panel_変更の概要
        '
        Me.Panel_変更の概要.Controls.Add(Me.Label_変更の概要_説明)
        Me.Panel_変更の概要.Controls.Add(Me.Label_変更の概要)
        Me.Panel_変更の概要.Controls.Add(Me.TextBox_変更の概要)
        Me.Panel_変更の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更の概要.Location = New System.Drawing.Point(1, 97)
        Me.Panel_変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更の概要.Name = "Panel_変更の概要"
        Me.Panel_変更の概要.Size = New System.Drawing.Size(680, 165)
        Me.Panel_変更の概要.TabIndex = 1
        '
        'Label_変更の概要_説明
        '
        Me.Label_変更の概要_説明.AutoSize = True
        Me.Label_変更の概要_説明.Location = New System.Drawing.Point(10, 143)
        Me.Label_変更の概要_説明.Name = "Label_変更の概要_説明"
        Me.Label_変更の概要_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更の概要_説明.TabIndex = 0
        Me.Label_変更の概要_説明.Text = "※ 最大9行、全角450文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_変更の概要
        '
        Me.Label_変更の概要.AutoSize = True
        Me.Label_変更の概要.Location = New System.Drawing.Point(5, 7)
        Me.Label_変更の概要.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_変更の概要.Name = "Label_変更の概要"
        Me.Label_変更の概要.Size = New System.Drawing.Size(78, 12)
        Me.Label_変更の概要.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更の概要.TabIndex = 4
        Me.Label_変更の概要.Text = "ﾛ．変更の概要"
        Me.Label_変更の概要.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更の概要
        '
        Me.TextBox_変更の概要.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更の概要.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更の概要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更の概要.Location = New System.Drawing.Point(10, 22)
        Me.TextBox_変更の概要.MaxLength = 0
        Me.TextBox_変更の概要.Multiline = True
        Me.TextBox_変更の概要.MultiTextWidthB = 108
        Me.TextBox_変更の概要.Name = "TextBox_変更の概要"
        Me.TextBox_変更の概要.Size = New System.Drawing.Size(658, 118)
        Me.TextBox_変更の概要.TabIndex = 0
        '
        'Panel_変更された設計図書の種類
        '
        Me.Panel_変更された設計図書の種類.Controls.Add(Me.Label_変更された設計図書の種類_説明)
        Me.Panel_変更された設計図書の種類.Controls.Add(Me.Label_変更された設計図書の種類)
        Me.Panel_変更された設計図書の種類.Controls.Add(Me.TextBox_変更された設計図書の種類)
        Me.Panel_変更された設計図書の種類.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_変更された設計図書の種類.Location = New System.Drawing.Point(1, 1)
        Me.Panel_変更された設計図書の種類.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_変更された設計図書の種類.Name = "Panel_変更された設計図書の種類"
        Me.Panel_変更された設計図書の種類.Size = New System.Drawing.Size(680, 95)
        Me.Panel_変更された設計図書の種類.TabIndex = 0
        '
        'Label_変更された設計図書の種類_説明
        '
        Me.Label_変更された設計図書の種類_説明.AutoSize = True
        Me.Label_変更された設計図書の種類_説明.Location = New System.Drawing.Point(10, 71)
        Me.Label_変更された設計図書の種類_説明.Name = "Label_変更された設計図書の種類_説明"
        Me.Label_変更された設計図書の種類_説明.Size = New System.Drawing.Size(374, 12)
        Me.Label_変更された設計図書の種類_説明.TabIndex = 0
        Me.Label_変更された設計図書の種類_説明.Text = "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。"
        '
        'Label_変更された設計図書の種類
        '
        Me.Label_変更された設計図書の種類.AutoSize = True
        Me.Label_変更された設計図書の種類.Location = New System.Drawing.Point(5, 6)
        Me.Label_変更された設計図書の種類.Margin = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label_変更された設計図書の種類.Name = "Label_変更された設計図書の種類"
        Me.Label_変更された設計図書の種類.Size = New System.Drawing.Size(154, 12)
        Me.Label_変更された設計図書の種類.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_変更された設計図書の種類.TabIndex = 0
        Me.Label_変更された設計図書の種類.Text = "ｲ．変更された設計図書の種類"
        Me.Label_変更された設計図書の種類.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_変更された設計図書の種類
        '
        Me.TextBox_変更された設計図書の種類.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_変更された設計図書の種類.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_変更された設計図書の種類.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_変更された設計図書の種類.Location = New System.Drawing.Point(10, 22)
        Me.TextBox_変更された設計図書の種類.MaxLength = 0
        Me.TextBox_変更された設計図書の種類.Multiline = True
        Me.TextBox_変更された設計図書の種類.MultiTextWidthB = 108
        Me.TextBox_変更された設計図書の種類.Name = "TextBox_変更された設計図書の種類"
        Me.TextBox_変更された設計図書の種類.Size = New System.Drawing.Size(658, 46)
        Me.TextBox_変更された設計図書の種類.TabIndex = 0
        '
        '入力フォーム_他の確認以降の軽微な変更の概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要)
        Me.Controls.Add(Me.Label_他の確認以降の軽微な変更の概要)
        Me.Name = "入力フォーム_他の確認以降の軽微な変更の概要"
        Me.Size = New System.Drawing.Size(691, 321)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.ResumeLayout(False)
        Me.FlowLayoutPanel_他の確認以降の軽微な変更の概要.PerformLayout()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.TableLayoutPanel_他の確認以降の軽微な変更の概要.ResumeLayout(False)
        Me.Panel_変更の概要.ResumeLayout(False)
        Me.Panel_変更の概要.PerformLayout()
        Me.Panel_変更された設計図書の種類.ResumeLayout(False)
        Me.Panel_変更された設計図書の種類.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_他の確認以降の軽微な変更の概要 As NormalLabel
    Friend WithEvents FlowLayoutPanel_他の確認以降の軽微な変更の概要 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_他の確認以降の軽微な変更の概要 As TableLayoutPanel
    Friend WithEvents Label_変更された設計図書の種類 As NormalLabel
    Friend WithEvents TextBox_変更された設計図書の種類 As NormalTextBox
    Friend WithEvents TextBox_変更の概要 As NormalTextBox
    Friend WithEvents Label_変更の概要 As NormalLabel
    Friend WithEvents Panel_変更の概要 As System.Windows.Forms.Panel
    Friend WithEvents Panel_変更された設計図書の種類 As System.Windows.Forms.Panel
    Friend WithEvents Label_変更の概要_説明 As System.Windows.Forms.Label
    Friend WithEvents Label_変更された設計図書の種類_説明 As System.Windows.Forms.Label

End Class
