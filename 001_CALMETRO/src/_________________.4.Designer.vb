<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷ダイアログ_確認申請書_昇降機
    Inherits CALMETRO.印刷ダイアログ

    'Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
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
        Me.CheckBox_委任状_別紙_その他の委任者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_委任状 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_第二面 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_第一面 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_確認申請書_昇降機 = New CALMETRO.NormalCheckBox()
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllSelectButton
        '
        Me.AllSelectButton.Location = New System.Drawing.Point(305, 15)
        '
        'AllUnSelectButton
        '
        Me.AllUnSelectButton.Location = New System.Drawing.Point(305, 60)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(320, 280)
        '
        'OutputButton
        '
        Me.OutputButton.Location = New System.Drawing.Point(235, 280)
        '
        'PreviewButton
        '
        Me.PreviewButton.Location = New System.Drawing.Point(150, 280)
        '
        'CheckBox_申請ファイル
        '
        Me.CheckBox_申請ファイル.Location = New System.Drawing.Point(50, 290)
        '
        'LinkLabel_電子申請受付
        '
        Me.LinkLabel_電子申請受付.Location = New System.Drawing.Point(248, 330)
        '
        'PictureBox_電子申請受付
        '
        Me.PictureBox_電子申請受付.Location = New System.Drawing.Point(375, 330)
        '
        'CheckBox_委任状_別紙_その他の委任者
        '
        Me.CheckBox_委任状_別紙_その他の委任者.AutoSize = True
        Me.CheckBox_委任状_別紙_その他の委任者.Enabled = False
        Me.CheckBox_委任状_別紙_その他の委任者.Location = New System.Drawing.Point(34, 230)
        Me.CheckBox_委任状_別紙_その他の委任者.Name = "CheckBox_委任状_別紙_その他の委任者"
        Me.CheckBox_委任状_別紙_その他の委任者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_委任状_別紙_その他の委任者.TabIndex = 9
        Me.CheckBox_委任状_別紙_その他の委任者.Text = "別紙（その他の委任者）"
        Me.CheckBox_委任状_別紙_その他の委任者.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状
        '
        Me.CheckBox_委任状.AutoSize = True
        Me.CheckBox_委任状.Location = New System.Drawing.Point(13, 205)
        Me.CheckBox_委任状.Name = "CheckBox_委任状"
        Me.CheckBox_委任状.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_委任状.TabIndex = 8
        Me.CheckBox_委任状.Text = "委任状"
        Me.CheckBox_委任状.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日
        '
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Enabled = False
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Location = New System.Drawing.Point(60, 170)
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Name = "CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日"
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Size = New System.Drawing.Size(238, 16)
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.TabIndex = 7
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.Text = "別紙（他の特定工程工事終了予定年月日）"
        Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_別紙_他の工事施工者
        '
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Enabled = False
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Location = New System.Drawing.Point(60, 150)
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Name = "CheckBox_確認申請書_昇降機_別紙_他の工事施工者"
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.TabIndex = 6
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.Text = "別紙（他の工事施工者）"
        Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_別紙_その他の設計者
        '
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.Enabled = False
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.Location = New System.Drawing.Point(60, 130)
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.Name = "CheckBox_確認申請書_昇降機_別紙_その他の設計者"
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.TabIndex = 5
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.Text = "別紙（その他の設計者）"
        Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_別紙_他の設置者
        '
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.Enabled = False
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.Location = New System.Drawing.Point(60, 110)
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.Name = "CheckBox_確認申請書_昇降機_別紙_他の設置者"
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.TabIndex = 4
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.Text = "別紙（他の設置者）"
        Me.CheckBox_確認申請書_昇降機_別紙_他の設置者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_第二面
        '
        Me.CheckBox_確認申請書_昇降機_第二面.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_第二面.Location = New System.Drawing.Point(34, 65)
        Me.CheckBox_確認申請書_昇降機_第二面.Name = "CheckBox_確認申請書_昇降機_第二面"
        Me.CheckBox_確認申請書_昇降機_第二面.Size = New System.Drawing.Size(154, 16)
        Me.CheckBox_確認申請書_昇降機_第二面.TabIndex = 2
        Me.CheckBox_確認申請書_昇降機_第二面.Text = "設置者等の概要（第二面）"
        Me.CheckBox_確認申請書_昇降機_第二面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_第一面
        '
        Me.CheckBox_確認申請書_昇降機_第一面.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_第一面.Location = New System.Drawing.Point(34, 40)
        Me.CheckBox_確認申請書_昇降機_第一面.Name = "CheckBox_確認申請書_昇降機_第一面"
        Me.CheckBox_確認申請書_昇降機_第一面.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_確認申請書_昇降機_第一面.TabIndex = 1
        Me.CheckBox_確認申請書_昇降機_第一面.Text = "表紙（第一面）"
        Me.CheckBox_確認申請書_昇降機_第一面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機_第二面_昇降機の概要
        '
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.AutoSize = True
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Enabled = False
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Location = New System.Drawing.Point(60, 90)
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Name = "CheckBox_確認申請書_昇降機_第二面_昇降機の概要"
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Size = New System.Drawing.Size(214, 16)
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.TabIndex = 3
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.Text = "複数台設置の機種概要（第二面追加）"
        Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_昇降機
        '
        Me.CheckBox_確認申請書_昇降機.AutoSize = True
        Me.CheckBox_確認申請書_昇降機.Location = New System.Drawing.Point(13, 15)
        Me.CheckBox_確認申請書_昇降機.Name = "CheckBox_確認申請書_昇降機"
        Me.CheckBox_確認申請書_昇降機.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox_確認申請書_昇降機.TabIndex = 0
        Me.CheckBox_確認申請書_昇降機.Text = "確認申請書（昇降機）"
        Me.CheckBox_確認申請書_昇降機.UseVisualStyleBackColor = True
        '
        '印刷ダイアログ_確認申請書_昇降機
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 361)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_別紙_他の設置者)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_第二面)
        Me.Controls.Add(Me.CheckBox_確認申請書_昇降機_第一面)
        Me.Controls.Add(Me.CheckBox_委任状)
        Me.Controls.Add(Me.CheckBox_委任状_別紙_その他の委任者)
        Me.Name = "印刷ダイアログ_確認申請書_昇降機"
        Me.Controls.SetChildIndex(Me.PictureBox_電子申請受付, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_委任状_別紙_その他の委任者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_委任状, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_第一面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_第二面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_別紙_他の設置者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_別紙_その他の設計者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_別紙_他の工事施工者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機_第二面_昇降機の概要, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_昇降機, 0)
        Me.Controls.SetChildIndex(Me.AllSelectButton, 0)
        Me.Controls.SetChildIndex(Me.AllUnSelectButton, 0)
        Me.Controls.SetChildIndex(Me.PreviewButton, 0)
        Me.Controls.SetChildIndex(Me.OutputButton, 0)
        Me.Controls.SetChildIndex(Me.CloseButton, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_申請ファイル, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_電子申請受付, 0)
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox_委任状_別紙_その他の委任者 As NormalCheckBox
    Friend WithEvents CheckBox_委任状 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_別紙_他の特定工程工事終了予定年月日 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_別紙_他の工事施工者 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_別紙_その他の設計者 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_別紙_他の設置者 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_第二面 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_第一面 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機_第二面_昇降機の概要 As NormalCheckBox
    Friend WithEvents CheckBox_確認申請書_昇降機 As NormalCheckBox
End Class
