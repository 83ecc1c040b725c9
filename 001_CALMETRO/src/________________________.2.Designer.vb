<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_確認申請書_建築物_昇降機の概要
    Inherits MasterControl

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_昇降機の概要 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_複数台設置の機種概要 = New CALMETRO.入力フォーム_複数台設置の機種概要()
        Me.TabControl.SuspendLayout()
        Me.TabPage_昇降機の概要.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_昇降機の概要)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_昇降機の概要
        '
        Me.TabPage_昇降機の概要.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_昇降機の概要.Controls.Add(Me.入力フォーム_複数台設置の機種概要)
        Me.TabPage_昇降機の概要.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_昇降機の概要.Name = "TabPage_昇降機の概要"
        Me.TabPage_昇降機の概要.Size = New System.Drawing.Size(837, 599)
        Me.TabPage_昇降機の概要.TabIndex = 0
        Me.TabPage_昇降機の概要.Text = "昇降機の概要"
        '
        '入力フォーム_複数台設置の機種概要
        '
        Me.入力フォーム_複数台設置の機種概要.ClearVisible = False
        Me.入力フォーム_複数台設置の機種概要.CurrentIndex = 0
        Me.入力フォーム_複数台設置の機種概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_複数台設置の機種概要.EndNumber = 5
        Me.入力フォーム_複数台設置の機種概要.FormName = "昇降機の概要"
        Me.入力フォーム_複数台設置の機種概要.IndexCount = 0
        Me.入力フォーム_複数台設置の機種概要.IndexSize = 5
        Me.入力フォーム_複数台設置の機種概要.InputInfo = False
        Me.入力フォーム_複数台設置の機種概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_複数台設置の機種概要.Name = "入力フォーム_複数台設置の機種概要"
        Me.入力フォーム_複数台設置の機種概要.Size = New System.Drawing.Size(837, 599)
        Me.入力フォーム_複数台設置の機種概要.StartNumber = 1
        Me.入力フォーム_複数台設置の機種概要.TabIndex = 0
        '
        '申請書作成画面_確認申請書_建築物_昇降機の概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "申請書作成画面_確認申請書_建築物_昇降機の概要"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_昇降機の概要.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_昇降機の概要 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_複数台設置の機種概要 As CALMETRO.入力フォーム_複数台設置の機種概要
End Class
