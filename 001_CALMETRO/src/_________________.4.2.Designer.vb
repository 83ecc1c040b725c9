<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書作成画面_建築工事届_第三面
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(申請書作成画面_建築工事届_第三面))
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_第三面 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.入力フォーム_住宅部分の概要 = New CALMETRO.入力フォーム_他の住宅部分の概要()
        Me.TabControl.SuspendLayout()
        Me.TabPage_第三面.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_第三面)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_第三面
        '
        Me.TabPage_第三面.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_第三面.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_第三面.Controls.Add(Me.入力フォーム_住宅部分の概要)
        Me.TabPage_第三面.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_第三面.Name = "TabPage_第三面"
        Me.TabPage_第三面.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_第三面.TabIndex = 0
        Me.TabPage_第三面.Text = "第三面"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(647, 14)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 2
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        '入力フォーム_住宅部分の概要
        '
        Me.入力フォーム_住宅部分の概要.CurrentIndex = 0
        Me.入力フォーム_住宅部分の概要.Dock = System.Windows.Forms.DockStyle.Fill
        Me.入力フォーム_住宅部分の概要.EndNumber = 99
        Me.入力フォーム_住宅部分の概要.IndexCount = 10
        Me.入力フォーム_住宅部分の概要.IndexSize = 10
        Me.入力フォーム_住宅部分の概要.InputInfo = False
        Me.入力フォーム_住宅部分の概要.Location = New System.Drawing.Point(0, 0)
        Me.入力フォーム_住宅部分の概要.Name = "入力フォーム_住宅部分の概要"
        Me.入力フォーム_住宅部分の概要.Size = New System.Drawing.Size(837, 600)
        Me.入力フォーム_住宅部分の概要.StartNumber = 1
        Me.入力フォーム_住宅部分の概要.TabIndex = 0
        '
        '申請書作成画面_建築工事届_第三面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Name = "申請書作成画面_建築工事届_第三面"
        Me.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_第三面.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_第三面 As System.Windows.Forms.TabPage
    Friend WithEvents 入力フォーム_住宅部分の概要 As CALMETRO.入力フォーム_他の住宅部分の概要
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton

End Class
