<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 物件名変更ダイアログ
    Inherits MasterDialog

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

    'メモ: プロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.ChangeButton = New CALMETRO.NormalButton()
        Me.TextBox_物件名 = New CALMETRO.NormalTextBox()
        Me.Label_物件名 = New CALMETRO.NormalLabel()
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(430, 75)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(92, 39)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "キャンセル"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ChangeButton
        '
        Me.ChangeButton.Location = New System.Drawing.Point(320, 75)
        Me.ChangeButton.Name = "ChangeButton"
        Me.ChangeButton.Size = New System.Drawing.Size(92, 39)
        Me.ChangeButton.TabIndex = 2
        Me.ChangeButton.Text = "変更"
        Me.ChangeButton.UseVisualStyleBackColor = True
        '
        'TextBox_物件名
        '
        Me.TextBox_物件名.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_物件名.Location = New System.Drawing.Point(80, 25)
        Me.TextBox_物件名.MaxLength = 100
        Me.TextBox_物件名.MultiTextWidthB = 0
        Me.TextBox_物件名.Name = "TextBox_物件名"
        Me.TextBox_物件名.Size = New System.Drawing.Size(445, 19)
        Me.TextBox_物件名.TabIndex = 1
        '
        'Label_物件名
        '
        Me.Label_物件名.AutoSize = True
        Me.Label_物件名.Location = New System.Drawing.Point(29, 27)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Size = New System.Drawing.Size(41, 12)
        Me.Label_物件名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件名.TabIndex = 0
        Me.Label_物件名.Text = "物件名"
        '
        '物件名変更ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(554, 125)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ChangeButton)
        Me.Controls.Add(Me.TextBox_物件名)
        Me.Controls.Add(Me.Label_物件名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "物件名変更ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "物件名変更"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents ChangeButton As NormalButton
    Friend WithEvents TextBox_物件名 As NormalTextBox
    Friend WithEvents Label_物件名 As NormalLabel
End Class
