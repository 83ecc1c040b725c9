<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタ登録ダイアログ_代理者_設計者_工事監理者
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HeadLinePanel = New System.Windows.Forms.Panel()
        Me.Label_代理者_設計者_工事監理者 = New CALMETRO.NormalLabel()
        Me.GridViewPanel = New System.Windows.Forms.Panel()
        Me.RegisteredDataGridView = New CALMETRO.NormalDataGridView()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.建築士事務所名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.InscriptionButton = New CALMETRO.NormalButton()
        Me.SaveButton = New CALMETRO.NormalButton()
        Me.CloseButton = New CALMETRO.NormalButton()
        Me.入力フォーム_代理者_設計者_工事監理者 = New CALMETRO.入力フォーム_代理者_設計者_工事監理者()
        Me.HeadLinePanel.SuspendLayout()
        Me.GridViewPanel.SuspendLayout()
        CType(Me.RegisteredDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'HeadLinePanel
        '
        Me.HeadLinePanel.BackColor = System.Drawing.SystemColors.Control
        Me.HeadLinePanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HeadLinePanel.Controls.Add(Me.Label_代理者_設計者_工事監理者)
        Me.HeadLinePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeadLinePanel.Location = New System.Drawing.Point(0, 0)
        Me.HeadLinePanel.Name = "HeadLinePanel"
        Me.HeadLinePanel.Size = New System.Drawing.Size(1016, 27)
        Me.HeadLinePanel.TabIndex = 20
        '
        'Label_代理者_設計者_工事監理者
        '
        Me.Label_代理者_設計者_工事監理者.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_代理者_設計者_工事監理者.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_代理者_設計者_工事監理者.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_代理者_設計者_工事監理者.ForeColor = System.Drawing.Color.White
        Me.Label_代理者_設計者_工事監理者.Location = New System.Drawing.Point(0, 0)
        Me.Label_代理者_設計者_工事監理者.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_代理者_設計者_工事監理者.Name = "Label_代理者_設計者_工事監理者"
        Me.Label_代理者_設計者_工事監理者.Size = New System.Drawing.Size(1012, 25)
        Me.Label_代理者_設計者_工事監理者.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_代理者_設計者_工事監理者.TabIndex = 2
        Me.Label_代理者_設計者_工事監理者.Text = "　代理者、設計者、工事監理者"
        Me.Label_代理者_設計者_工事監理者.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GridViewPanel
        '
        Me.GridViewPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GridViewPanel.Controls.Add(Me.RegisteredDataGridView)
        Me.GridViewPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridViewPanel.Location = New System.Drawing.Point(0, 27)
        Me.GridViewPanel.Name = "GridViewPanel"
        Me.GridViewPanel.Size = New System.Drawing.Size(301, 472)
        Me.GridViewPanel.TabIndex = 21
        '
        'RegisteredDataGridView
        '
        Me.RegisteredDataGridView.AllowUserToAddRows = False
        Me.RegisteredDataGridView.AllowUserToDeleteRows = False
        Me.RegisteredDataGridView.AllowUserToResizeRows = False
        Me.RegisteredDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.RegisteredDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RegisteredDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.番号, Me.氏名, Me.建築士事務所名})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RegisteredDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.RegisteredDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegisteredDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.RegisteredDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.RegisteredDataGridView.Name = "RegisteredDataGridView"
        Me.RegisteredDataGridView.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RegisteredDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.RegisteredDataGridView.RowHeadersVisible = False
        Me.RegisteredDataGridView.RowTemplate.Height = 21
        Me.RegisteredDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RegisteredDataGridView.Size = New System.Drawing.Size(297, 468)
        Me.RegisteredDataGridView.TabIndex = 1
        Me.RegisteredDataGridView.TabStop = False
        '
        '番号
        '
        Me.番号.HeaderText = "No."
        Me.番号.Name = "番号"
        Me.番号.ReadOnly = True
        Me.番号.Width = 27
        '
        '氏名
        '
        Me.氏名.HeaderText = "氏名"
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        '
        '建築士事務所名
        '
        Me.建築士事務所名.HeaderText = "建築士事務所名"
        Me.建築士事務所名.Name = "建築士事務所名"
        Me.建築士事務所名.ReadOnly = True
        Me.建築士事務所名.Width = 150
        '
        'InputPanel
        '
        Me.InputPanel.BackColor = System.Drawing.SystemColors.Control
        Me.InputPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InputPanel.Controls.Add(Me.InscriptionButton)
        Me.InputPanel.Controls.Add(Me.SaveButton)
        Me.InputPanel.Controls.Add(Me.CloseButton)
        Me.InputPanel.Controls.Add(Me.入力フォーム_代理者_設計者_工事監理者)
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputPanel.Location = New System.Drawing.Point(301, 27)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Size = New System.Drawing.Size(715, 472)
        Me.InputPanel.TabIndex = 22
        '
        'InscriptionButton
        '
        Me.InscriptionButton.Location = New System.Drawing.Point(479, 423)
        Me.InscriptionButton.Name = "InscriptionButton"
        Me.InscriptionButton.Size = New System.Drawing.Size(70, 35)
        Me.InscriptionButton.TabIndex = 1
        Me.InscriptionButton.Text = "上書保存"
        Me.InscriptionButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(555, 423)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(70, 35)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "新規保存"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(631, 423)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(70, 35)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        '入力フォーム_代理者_設計者_工事監理者
        '
        Me.入力フォーム_代理者_設計者_工事監理者.AutoSize = True
        Me.入力フォーム_代理者_設計者_工事監理者.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.入力フォーム_代理者_設計者_工事監理者.InputInfo = False
        Me.入力フォーム_代理者_設計者_工事監理者.Location = New System.Drawing.Point(-1, -9)
        Me.入力フォーム_代理者_設計者_工事監理者.Name = "入力フォーム_代理者_設計者_工事監理者"
        Me.入力フォーム_代理者_設計者_工事監理者.Size = New System.Drawing.Size(713, 449)
        Me.入力フォーム_代理者_設計者_工事監理者.TabIndex = 0
        Me.入力フォーム_代理者_設計者_工事監理者.区分 = CALMETRO.GlobalConst.区分.建築物
        Me.入力フォーム_代理者_設計者_工事監理者.申請書種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_申請書種別.確認申請書
        Me.入力フォーム_代理者_設計者_工事監理者.番号 = Nothing
        Me.入力フォーム_代理者_設計者_工事監理者.種別 = CALMETRO.入力フォーム_代理者_設計者_工事監理者.Enum_種別.マスタ_代理者_設計者_工事監理者
        '
        'マスタ登録ダイアログ_代理者_設計者_工事監理者
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(1016, 499)
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.GridViewPanel)
        Me.Controls.Add(Me.HeadLinePanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタ登録ダイアログ_代理者_設計者_工事監理者"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "マスタ登録"
        Me.HeadLinePanel.ResumeLayout(False)
        Me.GridViewPanel.ResumeLayout(False)
        CType(Me.RegisteredDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputPanel.ResumeLayout(False)
        Me.InputPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeadLinePanel As System.Windows.Forms.Panel
    Friend WithEvents RegisteredDataGridView As NormalDataGridView
    Friend WithEvents GridViewPanel As System.Windows.Forms.Panel
    Friend WithEvents InputPanel As System.Windows.Forms.Panel
    Friend WithEvents CloseButton As NormalButton
    Friend WithEvents 入力フォーム_代理者_設計者_工事監理者 As 入力フォーム_代理者_設計者_工事監理者
    Friend WithEvents Label_代理者_設計者_工事監理者 As NormalLabel
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 建築士事務所名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InscriptionButton As NormalButton
    Friend WithEvents SaveButton As NormalButton
End Class
