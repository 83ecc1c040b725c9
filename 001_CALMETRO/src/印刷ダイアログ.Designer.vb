<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷ダイアログ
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
        Me.AllSelectButton = New CALMETRO.NormalButton()
        Me.AllUnSelectButton = New CALMETRO.NormalButton()
        Me.PreviewButton = New CALMETRO.NormalButton()
        Me.OutputButton = New CALMETRO.NormalButton()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.CheckBox_申請ファイル = New CALMETRO.NormalCheckBox()
        Me.LinkLabel_電子申請受付 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox_電子申請受付 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllSelectButton
        '
        Me.AllSelectButton.Location = New System.Drawing.Point(200, 15)
        Me.AllSelectButton.Name = "AllSelectButton"
        Me.AllSelectButton.Size = New System.Drawing.Size(90, 35)
        Me.AllSelectButton.TabIndex = 100
        Me.AllSelectButton.Text = "全て選択"
        Me.AllSelectButton.UseVisualStyleBackColor = True
        '
        'AllUnSelectButton
        '
        Me.AllUnSelectButton.Location = New System.Drawing.Point(200, 60)
        Me.AllUnSelectButton.Name = "AllUnSelectButton"
        Me.AllUnSelectButton.Size = New System.Drawing.Size(90, 35)
        Me.AllUnSelectButton.TabIndex = 101
        Me.AllUnSelectButton.Text = "全て解除"
        Me.AllUnSelectButton.UseVisualStyleBackColor = True
        '
        'PreviewButton
        '
        Me.PreviewButton.Location = New System.Drawing.Point(50, 200)
        Me.PreviewButton.Name = "PreviewButton"
        Me.PreviewButton.Size = New System.Drawing.Size(75, 35)
        Me.PreviewButton.TabIndex = 103
        Me.PreviewButton.Text = "プレビュー"
        Me.PreviewButton.UseVisualStyleBackColor = True
        '
        'OutputButton
        '
        Me.OutputButton.Location = New System.Drawing.Point(135, 200)
        Me.OutputButton.Name = "OutputButton"
        Me.OutputButton.Size = New System.Drawing.Size(75, 35)
        Me.OutputButton.TabIndex = 104
        Me.OutputButton.Text = "出力"
        Me.OutputButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(220, 200)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 35)
        Me.CloseButton.TabIndex = 105
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'CheckBox_申請ファイル
        '
        Me.CheckBox_申請ファイル.AutoSize = True
        Me.CheckBox_申請ファイル.Enabled = False
        Me.CheckBox_申請ファイル.Location = New System.Drawing.Point(10, 210)
        Me.CheckBox_申請ファイル.Name = "CheckBox_申請ファイル"
        Me.CheckBox_申請ファイル.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox_申請ファイル.TabIndex = 102
        Me.CheckBox_申請ファイル.Text = "申請ファイル"
        Me.CheckBox_申請ファイル.UseVisualStyleBackColor = True
        '
        'LinkLabel_電子申請受付
        '
        Me.LinkLabel_電子申請受付.AutoSize = True
        Me.LinkLabel_電子申請受付.Location = New System.Drawing.Point(150, 250)
        Me.LinkLabel_電子申請受付.Name = "LinkLabel_電子申請受付"
        Me.LinkLabel_電子申請受付.Size = New System.Drawing.Size(120, 12)
        Me.LinkLabel_電子申請受付.TabIndex = 106
        Me.LinkLabel_電子申請受付.TabStop = True
        Me.LinkLabel_電子申請受付.Text = "電子申請受付システム"
        '
        'PictureBox_電子申請受付
        '
        Me.PictureBox_電子申請受付.Location = New System.Drawing.Point(275, 245)
        Me.PictureBox_電子申請受付.Name = "PictureBox_電子申請受付"
        Me.PictureBox_電子申請受付.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_電子申請受付.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_電子申請受付.TabIndex = 107
        Me.PictureBox_電子申請受付.TabStop = False
        '
        '印刷ダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(304, 281)
        Me.Controls.Add(Me.PictureBox_電子申請受付)
        Me.Controls.Add(Me.LinkLabel_電子申請受付)
        Me.Controls.Add(Me.CheckBox_申請ファイル)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.OutputButton)
        Me.Controls.Add(Me.PreviewButton)
        Me.Controls.Add(Me.AllUnSelectButton)
        Me.Controls.Add(Me.AllSelectButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "印刷ダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷"
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AllSelectButton As CALMETRO.NormalButton
    Friend WithEvents AllUnSelectButton As CALMETRO.NormalButton
    Friend WithEvents PreviewButton As CALMETRO.NormalButton
    Friend WithEvents OutputButton As CALMETRO.NormalButton
    Friend WithEvents CloseButton As CALMETRO.NormalButton
    Friend WithEvents CheckBox_申請ファイル As CALMETRO.NormalCheckBox
    Friend WithEvents LinkLabel_電子申請受付 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox_電子申請受付 As System.Windows.Forms.PictureBox
End Class
