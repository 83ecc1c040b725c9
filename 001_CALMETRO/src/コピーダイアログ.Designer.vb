<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class コピーダイアログ(Of T)
    Inherits CALMETRO.MasterDialog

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.CopyButton = New CALMETRO.NormalButton()
        Me.Label_コピー先_Range = New CALMETRO.NormalLabel()
        Me.Label_コピー先_番 = New CALMETRO.NormalLabel()
        Me.Label_コピー元_番 = New CALMETRO.NormalLabel()
        Me.Label_コピー先 = New CALMETRO.NormalLabel()
        Me.Label_コピー元 = New CALMETRO.NormalLabel()
        Me.ComboBox_コピー元 = New CALMETRO.NormalComboBox()
        Me.ComboBox_コピー先_To = New CALMETRO.NormalComboBox()
        Me.ComboBox_コピー先_From = New CALMETRO.NormalComboBox()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(203, 82)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 23)
        Me.CloseButton.TabIndex = 4
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'CopyButton
        '
        Me.CopyButton.Location = New System.Drawing.Point(118, 82)
        Me.CopyButton.Name = "CopyButton"
        Me.CopyButton.Size = New System.Drawing.Size(70, 23)
        Me.CopyButton.TabIndex = 3
        Me.CopyButton.Text = "コピー"
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'Label_コピー先_Range
        '
        Me.Label_コピー先_Range.AutoSize = True
        Me.Label_コピー先_Range.Location = New System.Drawing.Point(178, 48)
        Me.Label_コピー先_Range.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先_Range.Name = "Label_コピー先_Range"
        Me.Label_コピー先_Range.Size = New System.Drawing.Size(17, 12)
        Me.Label_コピー先_Range.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先_Range.TabIndex = 17
        Me.Label_コピー先_Range.Text = "～"
        '
        'Label_コピー先_番
        '
        Me.Label_コピー先_番.AutoSize = True
        Me.Label_コピー先_番.Location = New System.Drawing.Point(83, 48)
        Me.Label_コピー先_番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先_番.Name = "Label_コピー先_番"
        Me.Label_コピー先_番.Size = New System.Drawing.Size(17, 12)
        Me.Label_コピー先_番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先_番.TabIndex = 15
        Me.Label_コピー先_番.Text = "番"
        '
        'Label_コピー元_番
        '
        Me.Label_コピー元_番.AutoSize = True
        Me.Label_コピー元_番.Location = New System.Drawing.Point(83, 18)
        Me.Label_コピー元_番.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー元_番.Name = "Label_コピー元_番"
        Me.Label_コピー元_番.Size = New System.Drawing.Size(17, 12)
        Me.Label_コピー元_番.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー元_番.TabIndex = 12
        Me.Label_コピー元_番.Text = "番"
        '
        'Label_コピー先
        '
        Me.Label_コピー先.AutoSize = True
        Me.Label_コピー先.Location = New System.Drawing.Point(13, 48)
        Me.Label_コピー先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー先.Name = "Label_コピー先"
        Me.Label_コピー先.Size = New System.Drawing.Size(44, 12)
        Me.Label_コピー先.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー先.TabIndex = 11
        Me.Label_コピー先.Text = "コピー先"
        '
        'Label_コピー元
        '
        Me.Label_コピー元.AutoSize = True
        Me.Label_コピー元.Location = New System.Drawing.Point(13, 18)
        Me.Label_コピー元.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_コピー元.Name = "Label_コピー元"
        Me.Label_コピー元.Size = New System.Drawing.Size(44, 12)
        Me.Label_コピー元.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_コピー元.TabIndex = 9
        Me.Label_コピー元.Text = "コピー元"
        '
        'ComboBox_コピー元
        '
        Me.ComboBox_コピー元.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_コピー元.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_コピー元.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_コピー元.FormattingEnabled = True
        Me.ComboBox_コピー元.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_コピー元.Location = New System.Drawing.Point(107, 13)
        Me.ComboBox_コピー元.Name = "ComboBox_コピー元"
        Me.ComboBox_コピー元.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox_コピー元.TabIndex = 0
        '
        'ComboBox_コピー先_To
        '
        Me.ComboBox_コピー先_To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_コピー先_To.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_コピー先_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_コピー先_To.FormattingEnabled = True
        Me.ComboBox_コピー先_To.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_コピー先_To.Location = New System.Drawing.Point(198, 43)
        Me.ComboBox_コピー先_To.Name = "ComboBox_コピー先_To"
        Me.ComboBox_コピー先_To.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox_コピー先_To.TabIndex = 2
        '
        'ComboBox_コピー先_From
        '
        Me.ComboBox_コピー先_From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_コピー先_From.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_コピー先_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_コピー先_From.FormattingEnabled = True
        Me.ComboBox_コピー先_From.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_コピー先_From.Location = New System.Drawing.Point(107, 43)
        Me.ComboBox_コピー先_From.Name = "ComboBox_コピー先_From"
        Me.ComboBox_コピー先_From.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox_コピー先_From.TabIndex = 1
        '
        'コピーダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(294, 115)
        Me.Controls.Add(Me.ComboBox_コピー先_From)
        Me.Controls.Add(Me.ComboBox_コピー先_To)
        Me.Controls.Add(Me.ComboBox_コピー元)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.CopyButton)
        Me.Controls.Add(Me.Label_コピー先_Range)
        Me.Controls.Add(Me.Label_コピー先_番)
        Me.Controls.Add(Me.Label_コピー元_番)
        Me.Controls.Add(Me.Label_コピー先)
        Me.Controls.Add(Me.Label_コピー元)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "コピーダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "コピー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton As CALMETRO.NormalButton
    Friend WithEvents CopyButton As CALMETRO.NormalButton
    Friend WithEvents Label_コピー先_Range As CALMETRO.NormalLabel
    Friend WithEvents Label_コピー先_番 As CALMETRO.NormalLabel
    Friend WithEvents Label_コピー元_番 As CALMETRO.NormalLabel
    Friend WithEvents Label_コピー先 As CALMETRO.NormalLabel
    Friend WithEvents Label_コピー元 As CALMETRO.NormalLabel
    Friend WithEvents ComboBox_コピー元 As CALMETRO.NormalComboBox
    Friend WithEvents ComboBox_コピー先_To As CALMETRO.NormalComboBox
    Friend WithEvents ComboBox_コピー先_From As CALMETRO.NormalComboBox
End Class
