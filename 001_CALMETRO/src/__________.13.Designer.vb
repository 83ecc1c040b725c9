<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_申請者
    Inherits 入力フォーム_申請者_Base

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Me.FlowLayoutPanel_申請者 = New System.Windows.Forms.FlowLayoutPanel
        Me.FlowLayoutPanel_コピーボタン = New System.Windows.Forms.FlowLayoutPanel
        Me.Button_建築主の内容を一括反映 = New CALMETRO.NormalButton
        Me.InputPanel = New System.Windows.Forms.Panel
        Me.TableLayoutPanel_申請者 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_会社名 = New CALMETRO.NormalLabel
        Me.TextBox_会社名 = New CALMETRO.NormalTextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox_氏名 = New CALMETRO.NormalTextBox
        Me.Label_氏名 = New CALMETRO.NormalLabel
        Me.Button_その他の申請者を入力 = New CALMETRO.NormalButton
        Me.Label_申請者 = New CALMETRO.NormalLabel
        Me.FlowLayoutPanel_申請者.SuspendLayout()
        Me.FlowLayoutPanel_コピーボタン.SuspendLayout()
        Me.InputPanel.SuspendLayout()
        Me.TableLayoutPanel_申請者.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel_申請者
        '
        Me.FlowLayoutPanel_申請者.AutoSize = True
        Me.FlowLayoutPanel_申請者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_申請者.Controls.Add(Me.FlowLayoutPanel_コピーボタン)
        Me.FlowLayoutPanel_申請者.Controls.Add(Me.InputPanel)
        Me.FlowLayoutPanel_申請者.Controls.Add(Me.Button_その他の申請者を入力)
        Me.FlowLayoutPanel_申請者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_申請者.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_申請者.Location = New System.Drawing.Point(0, 25)
        Me.FlowLayoutPanel_申請者.Name = "FlowLayoutPanel_申請者"
        Me.FlowLayoutPanel_申請者.Padding = New System.Windows.Forms.Padding(0, 10, 0, 10)
        Me.FlowLayoutPanel_申請者.Size = New System.Drawing.Size(607, 149)
        Me.FlowLayoutPanel_申請者.TabIndex = 0
        Me.FlowLayoutPanel_申請者.WrapContents = False
        '
        'FlowLayoutPanel_コピーボタン
        '
        Me.FlowLayoutPanel_コピーボタン.Controls.Add(Me.Button_建築主の内容を一括反映)
        Me.FlowLayoutPanel_コピーボタン.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_コピーボタン.Location = New System.Drawing.Point(0, 10)
        Me.FlowLayoutPanel_コピーボタン.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.FlowLayoutPanel_コピーボタン.Name = "FlowLayoutPanel_コピーボタン"
        Me.FlowLayoutPanel_コピーボタン.Size = New System.Drawing.Size(607, 23)
        Me.FlowLayoutPanel_コピーボタン.TabIndex = 0
        '
        'Button_建築主の内容を一括反映
        '
        Me.Button_建築主の内容を一括反映.AutoSize = True
        Me.Button_建築主の内容を一括反映.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_建築主の内容を一括反映.Location = New System.Drawing.Point(3, 0)
        Me.Button_建築主の内容を一括反映.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_建築主の内容を一括反映.Name = "Button_建築主の内容を一括反映"
        Me.Button_建築主の内容を一括反映.Size = New System.Drawing.Size(154, 22)
        Me.Button_建築主の内容を一括反映.TabIndex = 0
        Me.Button_建築主の内容を一括反映.Text = "「建築主」の内容を一括反映"
        Me.Button_建築主の内容を一括反映.UseVisualStyleBackColor = True
        '
        'InputPanel
        '
        Me.InputPanel.AutoSize = True
        Me.InputPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InputPanel.Controls.Add(Me.TableLayoutPanel_申請者)
        Me.InputPanel.Location = New System.Drawing.Point(3, 43)
        Me.InputPanel.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(601, 54)
        Me.InputPanel.TabIndex = 0
        '
        'TableLayoutPanel_申請者
        '
        Me.TableLayoutPanel_申請者.AutoSize = True
        Me.TableLayoutPanel_申請者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_申請者.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_申請者.ColumnCount = 3
        Me.TableLayoutPanel_申請者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_申請者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_申請者.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 394.0!))
        Me.TableLayoutPanel_申請者.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_申請者.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel_申請者.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_申請者.Name = "TableLayoutPanel_申請者"
        Me.TableLayoutPanel_申請者.RowCount = 2
        Me.TableLayoutPanel_申請者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_申請者.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_申請者.Size = New System.Drawing.Size(598, 51)
        Me.TableLayoutPanel_申請者.TabIndex = 1
        '
        'Panel1
        '
        Me.TableLayoutPanel_申請者.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.Label_会社名)
        Me.Panel1.Controls.Add(Me.TextBox_会社名)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(596, 24)
        Me.Panel1.TabIndex = 0
        '
        'Label_会社名
        '
        Me.Label_会社名.AutoSize = True
        Me.Label_会社名.Location = New System.Drawing.Point(15, 6)
        Me.Label_会社名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_会社名.Name = "Label_会社名"
        Me.Label_会社名.Size = New System.Drawing.Size(41, 12)
        Me.Label_会社名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_会社名.TabIndex = 0
        Me.Label_会社名.Text = "会社名"
        Me.Label_会社名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_会社名
        '
        Me.TextBox_会社名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_会社名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_会社名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_会社名.MaxLength = 100
        Me.TextBox_会社名.MultiTextWidthB = 0
        Me.TextBox_会社名.Name = "TextBox_会社名"
        Me.TextBox_会社名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_会社名.TabIndex = 0
        '
        'Panel2
        '
        Me.TableLayoutPanel_申請者.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.TextBox_氏名)
        Me.Panel2.Controls.Add(Me.Label_氏名)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 26)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(596, 24)
        Me.Panel2.TabIndex = 1
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_氏名.Location = New System.Drawing.Point(203, 3)
        Me.TextBox_氏名.MaxLength = 100
        Me.TextBox_氏名.MultiTextWidthB = 0
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Size = New System.Drawing.Size(390, 19)
        Me.TextBox_氏名.TabIndex = 0
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(15, 6)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(29, 12)
        Me.Label_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 4
        Me.Label_氏名.Text = "氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_その他の申請者を入力
        '
        Me.Button_その他の申請者を入力.AutoSize = True
        Me.Button_その他の申請者を入力.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_その他の申請者を入力.Location = New System.Drawing.Point(3, 107)
        Me.Button_その他の申請者を入力.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Button_その他の申請者を入力.Name = "Button_その他の申請者を入力"
        Me.Button_その他の申請者を入力.Size = New System.Drawing.Size(137, 22)
        Me.Button_その他の申請者を入力.TabIndex = 2
        Me.Button_その他の申請者を入力.Text = "「その他の申請者」を入力"
        Me.Button_その他の申請者を入力.UseVisualStyleBackColor = True
        '
        'Label_申請者
        '
        Me.Label_申請者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_申請者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_申請者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_申請者.ForeColor = System.Drawing.Color.White
        Me.Label_申請者.Location = New System.Drawing.Point(0, 0)
        Me.Label_申請者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請者.Name = "Label_申請者"
        Me.Label_申請者.Size = New System.Drawing.Size(607, 25)
        Me.Label_申請者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_申請者.TabIndex = 6
        Me.Label_申請者.Text = "　申請者"
        Me.Label_申請者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_申請者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_申請者)
        Me.Controls.Add(Me.Label_申請者)
        Me.Name = "入力フォーム_申請者"
        Me.Size = New System.Drawing.Size(607, 174)
        Me.FlowLayoutPanel_申請者.ResumeLayout(False)
        Me.FlowLayoutPanel_申請者.PerformLayout()
        Me.FlowLayoutPanel_コピーボタン.ResumeLayout(False)
        Me.FlowLayoutPanel_コピーボタン.PerformLayout()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.TableLayoutPanel_申請者.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_申請者 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_会社名 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_会社名 As CALMETRO.NormalTextBox
    Friend WithEvents FlowLayoutPanel_申請者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button_建築主の内容を一括反映 As CALMETRO.NormalButton
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents Button_その他の申請者を入力 As CALMETRO.NormalButton
    Friend WithEvents Label_申請者 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_氏名 As CALMETRO.NormalTextBox
    Friend WithEvents Label_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel_コピーボタン As System.Windows.Forms.FlowLayoutPanel

End Class
