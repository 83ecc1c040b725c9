<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 整合性チェックエラーダイアログ
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(整合性チェックエラーダイアログ))
        Me.ErrorMessageTextBox = New System.Windows.Forms.TextBox()
        Me.WarningMessageTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ErrorNamePanel = New System.Windows.Forms.Panel()
        Me.ErrorNameLabel = New CALMETRO.NormalLabel()
        Me.WarningNamePanel = New System.Windows.Forms.Panel()
        Me.WarningNameLabel = New CALMETRO.NormalLabel()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.CheckButton = New CALMETRO.NormalButton()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.CreateCheckBox = New CALMETRO.NormalCheckBox()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.CreateButton = New CALMETRO.NormalButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MaxLengthErrorMessageTextBox = New System.Windows.Forms.TextBox()
        Me.MaxLengthErrorNamePanel = New System.Windows.Forms.Panel()
        Me.MaxLengthErrorNameLabel = New CALMETRO.NormalLabel()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ErrorNamePanel.SuspendLayout()
        Me.WarningNamePanel.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.BottomPanel.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.MaxLengthErrorNamePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorMessageTextBox
        '
        Me.ErrorMessageTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorMessageTextBox.Location = New System.Drawing.Point(0, 20)
        Me.ErrorMessageTextBox.Multiline = True
        Me.ErrorMessageTextBox.Name = "ErrorMessageTextBox"
        Me.ErrorMessageTextBox.ReadOnly = True
        Me.ErrorMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ErrorMessageTextBox.Size = New System.Drawing.Size(482, 105)
        Me.ErrorMessageTextBox.TabIndex = 1
        '
        'WarningMessageTextBox
        '
        Me.WarningMessageTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WarningMessageTextBox.Location = New System.Drawing.Point(0, 20)
        Me.WarningMessageTextBox.Multiline = True
        Me.WarningMessageTextBox.Name = "WarningMessageTextBox"
        Me.WarningMessageTextBox.ReadOnly = True
        Me.WarningMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WarningMessageTextBox.Size = New System.Drawing.Size(482, 101)
        Me.WarningMessageTextBox.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ErrorMessageTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ErrorNamePanel)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.WarningMessageTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.WarningNamePanel)
        Me.SplitContainer2.Size = New System.Drawing.Size(482, 250)
        Me.SplitContainer2.SplitterDistance = 125
        Me.SplitContainer2.TabIndex = 3
        Me.SplitContainer2.TabStop = False
        '
        'ErrorNamePanel
        '
        Me.ErrorNamePanel.Controls.Add(Me.ErrorNameLabel)
        Me.ErrorNamePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ErrorNamePanel.Location = New System.Drawing.Point(0, 0)
        Me.ErrorNamePanel.Name = "ErrorNamePanel"
        Me.ErrorNamePanel.Size = New System.Drawing.Size(482, 20)
        Me.ErrorNamePanel.TabIndex = 1
        '
        'ErrorNameLabel
        '
        Me.ErrorNameLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.ErrorNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ErrorNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.ErrorNameLabel.ForeColor = System.Drawing.Color.White
        Me.ErrorNameLabel.Location = New System.Drawing.Point(0, 0)
        Me.ErrorNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ErrorNameLabel.Name = "ErrorNameLabel"
        Me.ErrorNameLabel.Size = New System.Drawing.Size(482, 20)
        Me.ErrorNameLabel.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.ErrorNameLabel.TabIndex = 0
        Me.ErrorNameLabel.Tag = ""
        Me.ErrorNameLabel.Text = "必須エラー"
        Me.ErrorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarningNamePanel
        '
        Me.WarningNamePanel.Controls.Add(Me.WarningNameLabel)
        Me.WarningNamePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.WarningNamePanel.Location = New System.Drawing.Point(0, 0)
        Me.WarningNamePanel.Name = "WarningNamePanel"
        Me.WarningNamePanel.Size = New System.Drawing.Size(482, 20)
        Me.WarningNamePanel.TabIndex = 1
        '
        'WarningNameLabel
        '
        Me.WarningNameLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.WarningNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WarningNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.WarningNameLabel.ForeColor = System.Drawing.Color.White
        Me.WarningNameLabel.Location = New System.Drawing.Point(0, 0)
        Me.WarningNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WarningNameLabel.Name = "WarningNameLabel"
        Me.WarningNameLabel.Size = New System.Drawing.Size(482, 20)
        Me.WarningNameLabel.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.WarningNameLabel.TabIndex = 0
        Me.WarningNameLabel.Tag = ""
        Me.WarningNameLabel.Text = "確認メッセージ"
        Me.WarningNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TopPanel
        '
        Me.TopPanel.Controls.Add(Me.CheckButton)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(1, 1)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(482, 40)
        Me.TopPanel.TabIndex = 1
        '
        'CheckButton
        '
        Me.CheckButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckButton.Location = New System.Drawing.Point(397, 8)
        Me.CheckButton.Name = "CheckButton"
        Me.CheckButton.Size = New System.Drawing.Size(75, 25)
        Me.CheckButton.TabIndex = 1
        Me.CheckButton.Text = "再チェック"
        Me.CheckButton.UseVisualStyleBackColor = True
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.CreateCheckBox)
        Me.BottomPanel.Controls.Add(Me.CloseButton)
        Me.BottomPanel.Controls.Add(Me.CreateButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(1, 420)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(482, 40)
        Me.BottomPanel.TabIndex = 4
        '
        'CreateCheckBox
        '
        Me.CreateCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CreateCheckBox.AutoSize = True
        Me.CreateCheckBox.Location = New System.Drawing.Point(145, 13)
        Me.CreateCheckBox.Name = "CreateCheckBox"
        Me.CreateCheckBox.Size = New System.Drawing.Size(161, 16)
        Me.CreateCheckBox.TabIndex = 1
        Me.CreateCheckBox.Text = "必須エラーを解消せずに作成"
        Me.CreateCheckBox.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(397, 8)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 25)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "キャンセル"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'CreateButton
        '
        Me.CreateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CreateButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CreateButton.Location = New System.Drawing.Point(310, 8)
        Me.CreateButton.Name = "CreateButton"
        Me.CreateButton.Size = New System.Drawing.Size(75, 25)
        Me.CreateButton.TabIndex = 2
        Me.CreateButton.Text = "作成"
        Me.CreateButton.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(1, 41)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaxLengthErrorMessageTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MaxLengthErrorNamePanel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(482, 379)
        Me.SplitContainer1.SplitterDistance = 125
        Me.SplitContainer1.TabIndex = 2
        Me.SplitContainer1.TabStop = False
        '
        'MaxLengthErrorMessageTextBox
        '
        Me.MaxLengthErrorMessageTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaxLengthErrorMessageTextBox.Location = New System.Drawing.Point(0, 20)
        Me.MaxLengthErrorMessageTextBox.Multiline = True
        Me.MaxLengthErrorMessageTextBox.Name = "MaxLengthErrorMessageTextBox"
        Me.MaxLengthErrorMessageTextBox.ReadOnly = True
        Me.MaxLengthErrorMessageTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MaxLengthErrorMessageTextBox.Size = New System.Drawing.Size(482, 105)
        Me.MaxLengthErrorMessageTextBox.TabIndex = 1
        '
        'MaxLengthErrorNamePanel
        '
        Me.MaxLengthErrorNamePanel.Controls.Add(Me.MaxLengthErrorNameLabel)
        Me.MaxLengthErrorNamePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MaxLengthErrorNamePanel.Location = New System.Drawing.Point(0, 0)
        Me.MaxLengthErrorNamePanel.Name = "MaxLengthErrorNamePanel"
        Me.MaxLengthErrorNamePanel.Size = New System.Drawing.Size(482, 20)
        Me.MaxLengthErrorNamePanel.TabIndex = 1
        '
        'MaxLengthErrorNameLabel
        '
        Me.MaxLengthErrorNameLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.MaxLengthErrorNameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaxLengthErrorNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.MaxLengthErrorNameLabel.ForeColor = System.Drawing.Color.White
        Me.MaxLengthErrorNameLabel.Location = New System.Drawing.Point(0, 0)
        Me.MaxLengthErrorNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MaxLengthErrorNameLabel.Name = "MaxLengthErrorNameLabel"
        Me.MaxLengthErrorNameLabel.Size = New System.Drawing.Size(482, 20)
        Me.MaxLengthErrorNameLabel.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.MaxLengthErrorNameLabel.TabIndex = 0
        Me.MaxLengthErrorNameLabel.Tag = ""
        Me.MaxLengthErrorNameLabel.Text = "文字数超過　※下記メッセージを解消しないと作成できません"
        Me.MaxLengthErrorNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '整合性チェックエラーダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 461)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "整合性チェックエラーダイアログ"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "整合性チェック"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ErrorNamePanel.ResumeLayout(False)
        Me.WarningNamePanel.ResumeLayout(False)
        Me.TopPanel.ResumeLayout(False)
        Me.BottomPanel.ResumeLayout(False)
        Me.BottomPanel.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.MaxLengthErrorNamePanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorMessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WarningMessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorNamePanel As System.Windows.Forms.Panel
    Friend WithEvents WarningNamePanel As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ErrorNameLabel As CALMETRO.NormalLabel
    Friend WithEvents WarningNameLabel As CALMETRO.NormalLabel
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents CheckButton As CALMETRO.NormalButton
    Protected WithEvents CloseButton As CALMETRO.NormalButton
    Protected WithEvents CreateButton As CALMETRO.NormalButton
    Friend WithEvents CreateCheckBox As CALMETRO.NormalCheckBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents MaxLengthErrorMessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxLengthErrorNamePanel As System.Windows.Forms.Panel
    Friend WithEvents MaxLengthErrorNameLabel As CALMETRO.NormalLabel
End Class
