<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要
    Inherits 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要_Base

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
        Me.TableLayoutPanel_建築主 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_構造_号 = New CALMETRO.NormalLabel()
        Me.Label_構造設計一級建築士交付第 = New CALMETRO.NormalLabel()
        Me.TextBox_資格 = New CALMETRO.NormalTextBox()
        Me.Label_種別 = New CALMETRO.NormalLabel()
        Me.ComboBox_氏名 = New CALMETRO.NormalComboBox()
        Me.Label_資格 = New CALMETRO.NormalLabel()
        Me.Label_氏名 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築主.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel_建築主
        '
        Me.TableLayoutPanel_建築主.AutoSize = True
        Me.TableLayoutPanel_建築主.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_建築主.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_建築主.ColumnCount = 3
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_建築主.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_建築主.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel_建築主.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_建築主.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_建築主.Name = "TableLayoutPanel_建築主"
        Me.TableLayoutPanel_建築主.RowCount = 2
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel_建築主.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_建築主.Size = New System.Drawing.Size(609, 75)
        Me.TableLayoutPanel_建築主.TabIndex = 1
        '
        'Panel1
        '
        Me.TableLayoutPanel_建築主.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.Label_構造_号)
        Me.Panel1.Controls.Add(Me.Label_構造設計一級建築士交付第)
        Me.Panel1.Controls.Add(Me.TextBox_資格)
        Me.Panel1.Controls.Add(Me.Label_種別)
        Me.Panel1.Controls.Add(Me.ComboBox_氏名)
        Me.Panel1.Controls.Add(Me.Label_資格)
        Me.Panel1.Controls.Add(Me.Label_氏名)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel_建築主.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(607, 73)
        Me.Panel1.TabIndex = 2
        '
        'Label_構造_号
        '
        Me.Label_構造_号.AutoSize = True
        Me.Label_構造_号.Location = New System.Drawing.Point(578, 53)
        Me.Label_構造_号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造_号.Name = "Label_構造_号"
        Me.Label_構造_号.Size = New System.Drawing.Size(17, 12)
        Me.Label_構造_号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造_号.TabIndex = 6
        Me.Label_構造_号.Text = "号"
        '
        'Label_構造設計一級建築士交付第
        '
        Me.Label_構造設計一級建築士交付第.AutoSize = True
        Me.Label_構造設計一級建築士交付第.Location = New System.Drawing.Point(203, 53)
        Me.Label_構造設計一級建築士交付第.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_構造設計一級建築士交付第.Name = "Label_構造設計一級建築士交付第"
        Me.Label_構造設計一級建築士交付第.Size = New System.Drawing.Size(149, 12)
        Me.Label_構造設計一級建築士交付第.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_構造設計一級建築士交付第.TabIndex = 5
        Me.Label_構造設計一級建築士交付第.Text = "構造設計一級建築士交付第"
        '
        'TextBox_資格
        '
        Me.TextBox_資格.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_資格.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_資格.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_資格.Location = New System.Drawing.Point(355, 50)
        Me.TextBox_資格.MaxLength = 20
        Me.TextBox_資格.MultiTextWidthB = 0
        Me.TextBox_資格.Name = "TextBox_資格"
        Me.TextBox_資格.Size = New System.Drawing.Size(220, 19)
        Me.TextBox_資格.TabIndex = 2
        '
        'Label_種別
        '
        Me.Label_種別.AutoSize = True
        Me.Label_種別.Location = New System.Drawing.Point(0, 6)
        Me.Label_種別.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_種別.Name = "Label_種別"
        Me.Label_種別.Size = New System.Drawing.Size(59, 12)
        Me.Label_種別.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_種別.TabIndex = 2
        Me.Label_種別.Text = "構造-設計"
        '
        'ComboBox_氏名
        '
        Me.ComboBox_氏名.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_氏名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_氏名.FormattingEnabled = True
        Me.ComboBox_氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.ComboBox_氏名.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_氏名.Location = New System.Drawing.Point(205, 24)
        Me.ComboBox_氏名.Name = "ComboBox_氏名"
        Me.ComboBox_氏名.Size = New System.Drawing.Size(390, 20)
        Me.ComboBox_氏名.TabIndex = 1
        '
        'Label_資格
        '
        Me.Label_資格.AutoSize = True
        Me.Label_資格.Location = New System.Drawing.Point(25, 53)
        Me.Label_資格.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_資格.Name = "Label_資格"
        Me.Label_資格.Size = New System.Drawing.Size(44, 12)
        Me.Label_資格.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_資格.TabIndex = 4
        Me.Label_資格.Text = "ﾛ．資格"
        Me.Label_資格.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_氏名
        '
        Me.Label_氏名.AutoSize = True
        Me.Label_氏名.Location = New System.Drawing.Point(25, 27)
        Me.Label_氏名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_氏名.Name = "Label_氏名"
        Me.Label_氏名.Size = New System.Drawing.Size(44, 12)
        Me.Label_氏名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_氏名.TabIndex = 3
        Me.Label_氏名.Text = "ｲ．氏名"
        Me.Label_氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.TableLayoutPanel_建築主)
        Me.Enabled = False
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要"
        Me.Size = New System.Drawing.Size(609, 75)
        Me.TableLayoutPanel_建築主.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel_建築主 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_種別 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_資格 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_氏名 As CALMETRO.NormalComboBox
    Friend WithEvents Label_氏名 As CALMETRO.NormalLabel
    Friend WithEvents Label_資格 As CALMETRO.NormalLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_構造_号 As CALMETRO.NormalLabel
    Friend WithEvents Label_構造設計一級建築士交付第 As CALMETRO.NormalLabel

End Class
