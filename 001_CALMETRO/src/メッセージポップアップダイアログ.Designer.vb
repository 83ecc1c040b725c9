<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メッセージポップアップダイアログ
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
        Me.Label_メッセージ = New CALMETRO.NormalLabel()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.SuspendLayout()
        '
        'Label_メッセージ
        '
        Me.Label_メッセージ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_メッセージ.Location = New System.Drawing.Point(0, 0)
        Me.Label_メッセージ.Name = "Label_メッセージ"
        Me.Label_メッセージ.Padding = New System.Windows.Forms.Padding(12)
        Me.Label_メッセージ.Size = New System.Drawing.Size(584, 168)
        Me.Label_メッセージ.TabIndex = 0
        '
        'CloseButton
        '
        Me.CloseButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CloseButton.Location = New System.Drawing.Point(0, 168)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(584, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        '
        'メッセージポップアップダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 191)
        Me.Controls.Add(Me.Label_メッセージ)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "メッセージポップアップダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "説明"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_メッセージ As CALMETRO.NormalLabel
    Friend WithEvents CloseButton As CALMETRO.NormalButton
End Class
