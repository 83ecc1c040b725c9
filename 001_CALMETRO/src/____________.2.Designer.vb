<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 確認メッセージダイアログ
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MessageLabel = New CALMETRO.NormalLabel()
        Me.NoButton = New CALMETRO.NormalButton()
        Me.YesButton = New CALMETRO.NormalButton()
        Me.SuspendLayout()
        '
        'MessageLabel
        '
        Me.MessageLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageLabel.Location = New System.Drawing.Point(0, 0)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Padding = New System.Windows.Forms.Padding(15)
        Me.MessageLabel.Size = New System.Drawing.Size(324, 101)
        Me.MessageLabel.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.MessageLabel.TabIndex = 0
        Me.MessageLabel.Text = "Message"
        '
        'NoButton
        '
        Me.NoButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.No
        Me.NoButton.Location = New System.Drawing.Point(235, 65)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(75, 25)
        Me.NoButton.TabIndex = 1
        Me.NoButton.Text = "いいえ"
        Me.NoButton.UseVisualStyleBackColor = True
        '
        'YesButton
        '
        Me.YesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YesButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YesButton.Location = New System.Drawing.Point(145, 65)
        Me.YesButton.Name = "YesButton"
        Me.YesButton.Size = New System.Drawing.Size(75, 25)
        Me.YesButton.TabIndex = 2
        Me.YesButton.Text = "はい"
        Me.YesButton.UseVisualStyleBackColor = True
        '
        '確認メッセージダイアログ
        '
        Me.AcceptButton = Me.YesButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.NoButton
        Me.ClientSize = New System.Drawing.Size(324, 101)
        Me.Controls.Add(Me.YesButton)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "確認メッセージダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MessageLabel As CALMETRO.NormalLabel
    Friend WithEvents NoButton As CALMETRO.NormalButton
    Friend WithEvents YesButton As CALMETRO.NormalButton
End Class
