<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷ダイアログ_仮使用認定申請書
    Inherits 印刷ダイアログ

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
        Me.CheckBox_仮使用認定申請書_第二面 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_仮使用認定申請書_第一面 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任状_別紙_その他の委任者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任状 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_仮使用認定申請書 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主 = New CALMETRO.NormalCheckBox()
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllSelectButton
        '
        Me.AllSelectButton.Location = New System.Drawing.Point(325, 15)
        '
        'AllUnSelectButton
        '
        Me.AllUnSelectButton.Location = New System.Drawing.Point(325, 60)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(340, 200)
        '
        'OutputButton
        '
        Me.OutputButton.Location = New System.Drawing.Point(255, 200)
        '
        'PreviewButton
        '
        Me.PreviewButton.Location = New System.Drawing.Point(170, 200)
        '
        'CheckBox_申請ファイル
        '
        Me.CheckBox_申請ファイル.Location = New System.Drawing.Point(70, 210)
        '
        'LinkLabel_電子申請受付
        '
        Me.LinkLabel_電子申請受付.Location = New System.Drawing.Point(268, 250)
        '
        'PictureBox_電子申請受付
        '
        Me.PictureBox_電子申請受付.Location = New System.Drawing.Point(395, 250)
        '
        'CheckBox_仮使用認定申請書_第二面
        '
        Me.CheckBox_仮使用認定申請書_第二面.AutoSize = True
        Me.CheckBox_仮使用認定申請書_第二面.Location = New System.Drawing.Point(34, 65)
        Me.CheckBox_仮使用認定申請書_第二面.Name = "CheckBox_仮使用認定申請書_第二面"
        Me.CheckBox_仮使用認定申請書_第二面.Size = New System.Drawing.Size(256, 16)
        Me.CheckBox_仮使用認定申請書_第二面.TabIndex = 2
        Me.CheckBox_仮使用認定申請書_第二面.Text = "建築主、設置者又は築造主等の概要（第二面）"
        Me.CheckBox_仮使用認定申請書_第二面.UseVisualStyleBackColor = True
        '
        'CheckBox_仮使用認定申請書_第一面
        '
        Me.CheckBox_仮使用認定申請書_第一面.AutoSize = True
        Me.CheckBox_仮使用認定申請書_第一面.Location = New System.Drawing.Point(34, 40)
        Me.CheckBox_仮使用認定申請書_第一面.Name = "CheckBox_仮使用認定申請書_第一面"
        Me.CheckBox_仮使用認定申請書_第一面.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_仮使用認定申請書_第一面.TabIndex = 1
        Me.CheckBox_仮使用認定申請書_第一面.Text = "表紙（第一面）"
        Me.CheckBox_仮使用認定申請書_第一面.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状_別紙_その他の委任者
        '
        Me.CheckBox_委任状_別紙_その他の委任者.AutoSize = True
        Me.CheckBox_委任状_別紙_その他の委任者.Enabled = False
        Me.CheckBox_委任状_別紙_その他の委任者.Location = New System.Drawing.Point(34, 150)
        Me.CheckBox_委任状_別紙_その他の委任者.Name = "CheckBox_委任状_別紙_その他の委任者"
        Me.CheckBox_委任状_別紙_その他の委任者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_委任状_別紙_その他の委任者.TabIndex = 5
        Me.CheckBox_委任状_別紙_その他の委任者.Text = "別紙（その他の委任者）"
        Me.CheckBox_委任状_別紙_その他の委任者.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状
        '
        Me.CheckBox_委任状.AutoSize = True
        Me.CheckBox_委任状.Location = New System.Drawing.Point(13, 125)
        Me.CheckBox_委任状.Name = "CheckBox_委任状"
        Me.CheckBox_委任状.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_委任状.TabIndex = 4
        Me.CheckBox_委任状.Text = "委任状"
        Me.CheckBox_委任状.UseVisualStyleBackColor = True
        '
        'CheckBox_仮使用認定申請書
        '
        Me.CheckBox_仮使用認定申請書.AutoSize = True
        Me.CheckBox_仮使用認定申請書.Location = New System.Drawing.Point(13, 15)
        Me.CheckBox_仮使用認定申請書.Name = "CheckBox_仮使用認定申請書"
        Me.CheckBox_仮使用認定申請書.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox_仮使用認定申請書.TabIndex = 0
        Me.CheckBox_仮使用認定申請書.Text = "仮使用認定申請書"
        Me.CheckBox_仮使用認定申請書.UseVisualStyleBackColor = True
        '
        'CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主
        '
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.AutoSize = True
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Enabled = False
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Location = New System.Drawing.Point(53, 90)
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Name = "CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主"
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Size = New System.Drawing.Size(220, 16)
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.TabIndex = 3
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.Text = "別紙（他の建築主、設置者又は築造主）"
        Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主.UseVisualStyleBackColor = True
        '
        '印刷ダイアログ_仮使用認定申請書
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 281)
        Me.Controls.Add(Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主)
        Me.Controls.Add(Me.CheckBox_仮使用認定申請書)
        Me.Controls.Add(Me.CheckBox_仮使用認定申請書_第二面)
        Me.Controls.Add(Me.CheckBox_仮使用認定申請書_第一面)
        Me.Controls.Add(Me.CheckBox_委任状)
        Me.Controls.Add(Me.CheckBox_委任状_別紙_その他の委任者)
        Me.Name = "印刷ダイアログ_仮使用認定申請書"
        Me.Controls.SetChildIndex(Me.CheckBox_委任状_別紙_その他の委任者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_委任状, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_仮使用認定申請書_第一面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_仮使用認定申請書_第二面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_仮使用認定申請書, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_電子申請受付, 0)
        Me.Controls.SetChildIndex(Me.PictureBox_電子申請受付, 0)
        Me.Controls.SetChildIndex(Me.AllSelectButton, 0)
        Me.Controls.SetChildIndex(Me.AllUnSelectButton, 0)
        Me.Controls.SetChildIndex(Me.PreviewButton, 0)
        Me.Controls.SetChildIndex(Me.OutputButton, 0)
        Me.Controls.SetChildIndex(Me.CloseButton, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_申請ファイル, 0)
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox_仮使用認定申請書_第二面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_仮使用認定申請書_第一面 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_委任状_別紙_その他の委任者 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_委任状 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_仮使用認定申請書 As CALMETRO.NormalCheckBox
    Friend WithEvents CheckBox_仮使用認定申請書_別紙_他の建築主_設置者又は築造主 As CALMETRO.NormalCheckBox
End Class
