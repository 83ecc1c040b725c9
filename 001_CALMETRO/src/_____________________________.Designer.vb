<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入力フォーム_構造設備設計一級建築士である旨の表示をした者
    Inherits CALMETRO.MasterControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.InputFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_設計者 = New CALMETRO.NormalLabel()
        Me.CheckBox_建築士法第20条の2第1項の表示をした者 = New CALMETRO.NormalCheckBox()
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox_建築士法第20条の2第3項の表示をした者 = New CALMETRO.NormalCheckBox()
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox_建築士法第20条の3第1項の表示をした者 = New CALMETRO.NormalCheckBox()
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox_建築士法第20条の3第3項の表示をした者 = New CALMETRO.NormalCheckBox()
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者 = New System.Windows.Forms.FlowLayoutPanel()
        Me.InputFlowLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputFlowLayoutPanel
        '
        Me.InputFlowLayoutPanel.AutoScroll = True
        Me.InputFlowLayoutPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputFlowLayoutPanel.Controls.Add(Me.Label_設計者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.CheckBox_建築士法第20条の2第1項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.CheckBox_建築士法第20条の2第3項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.CheckBox_建築士法第20条の3第1項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.CheckBox_建築士法第20条の3第3項の表示をした者)
        Me.InputFlowLayoutPanel.Controls.Add(Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者)
        Me.InputFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputFlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.InputFlowLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.InputFlowLayoutPanel.Name = "InputFlowLayoutPanel"
        Me.InputFlowLayoutPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.InputFlowLayoutPanel.Size = New System.Drawing.Size(800, 600)
        Me.InputFlowLayoutPanel.TabIndex = 0
        Me.InputFlowLayoutPanel.WrapContents = False
        '
        'Label_設計者
        '
        Me.Label_設計者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_設計者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_設計者.ForeColor = System.Drawing.Color.White
        Me.Label_設計者.Location = New System.Drawing.Point(13, 13)
        Me.Label_設計者.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_設計者.Name = "Label_設計者"
        Me.Label_設計者.Size = New System.Drawing.Size(650, 25)
        Me.Label_設計者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_設計者.TabIndex = 0
        Me.Label_設計者.Text = "　【3.設計者】 （構造設計一級建築士又は設備設計一級建築士である旨の表示をした者）"
        Me.Label_設計者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_建築士法第20条の2第1項の表示をした者
        '
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.AutoSize = True
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Location = New System.Drawing.Point(16, 44)
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Name = "CheckBox_建築士法第20条の2第1項の表示をした者"
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Size = New System.Drawing.Size(293, 16)
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.TabIndex = 0
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Text = "建築士法第20条の2第1項の表示をした者（構造-設計）"
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築士法第20条の2第1項の表示をした者
        '
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.AutoSize = True
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.Location = New System.Drawing.Point(13, 66)
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.Name = "FlowLayoutPanel_建築士法第20条の2第1項の表示をした者"
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel_建築士法第20条の2第1項の表示をした者.TabIndex = 2
        '
        'CheckBox_建築士法第20条の2第3項の表示をした者
        '
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.AutoSize = True
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Location = New System.Drawing.Point(16, 72)
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Name = "CheckBox_建築士法第20条の2第3項の表示をした者"
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Size = New System.Drawing.Size(305, 16)
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.TabIndex = 3
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Text = "建築士法第20条の2第3項の表示をした者（構造-法適合）"
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築士法第20条の2第3項の表示をした者
        '
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.AutoSize = True
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.Location = New System.Drawing.Point(13, 94)
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.Name = "FlowLayoutPanel_建築士法第20条の2第3項の表示をした者"
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel_建築士法第20条の2第3項の表示をした者.TabIndex = 4
        '
        'CheckBox_建築士法第20条の3第1項の表示をした者
        '
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.AutoSize = True
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Location = New System.Drawing.Point(16, 100)
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Name = "CheckBox_建築士法第20条の3第1項の表示をした者"
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Size = New System.Drawing.Size(293, 16)
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.TabIndex = 5
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Text = "建築士法第20条の3第1項の表示をした者（設備-設計）"
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築士法第20条の3第1項の表示をした者
        '
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.AutoSize = True
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.Location = New System.Drawing.Point(13, 122)
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.Name = "FlowLayoutPanel_建築士法第20条の3第1項の表示をした者"
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel_建築士法第20条の3第1項の表示をした者.TabIndex = 6
        '
        'CheckBox_建築士法第20条の3第3項の表示をした者
        '
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.AutoSize = True
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Location = New System.Drawing.Point(16, 128)
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Name = "CheckBox_建築士法第20条の3第3項の表示をした者"
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Size = New System.Drawing.Size(305, 16)
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.TabIndex = 7
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Text = "建築士法第20条の3第3項の表示をした者（設備-法適合）"
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築士法第20条の3第3項の表示をした者
        '
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.AutoSize = True
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.Location = New System.Drawing.Point(13, 150)
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.Margin = New System.Windows.Forms.Padding(3, 3, 3, 30)
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.Name = "FlowLayoutPanel_建築士法第20条の3第3項の表示をした者"
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel_建築士法第20条の3第3項の表示をした者.TabIndex = 8
        '
        '入力フォーム_構造設備設計一級建築士である旨の表示をした者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.InputFlowLayoutPanel)
        Me.Name = "入力フォーム_構造設備設計一級建築士である旨の表示をした者"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.InputFlowLayoutPanel.ResumeLayout(False)
        Me.InputFlowLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InputFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_設計者 As CALMETRO.NormalLabel
    Friend WithEvents CheckBox_建築士法第20条の2第1項の表示をした者 As CALMETRO.NormalCheckBox
    Friend WithEvents FlowLayoutPanel_建築士法第20条の2第1項の表示をした者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox_建築士法第20条の2第3項の表示をした者 As CALMETRO.NormalCheckBox
    Friend WithEvents FlowLayoutPanel_建築士法第20条の2第3項の表示をした者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox_建築士法第20条の3第1項の表示をした者 As CALMETRO.NormalCheckBox
    Friend WithEvents FlowLayoutPanel_建築士法第20条の3第1項の表示をした者 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox_建築士法第20条の3第3項の表示をした者 As CALMETRO.NormalCheckBox
    Friend WithEvents FlowLayoutPanel_建築士法第20条の3第3項の表示をした者 As System.Windows.Forms.FlowLayoutPanel

End Class
