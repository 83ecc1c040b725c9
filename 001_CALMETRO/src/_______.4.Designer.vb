<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書一覧画面
    Inherits MasterControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InformationLabel = New NormalLabel()
        Me.InformationButton = New NormalButton()
        Me.RequestDataGridView = New NormalDataGridView()
        Me.物件 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請書 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請書種別 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReturnButton = New NormalButton()
        Me.NewRequestButton = New NormalButton()
        Me.Label_物件名 = New NormalLabel()
        Me.TitleLabel = New NormalLabel()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.ExportButton = New NormalButton()
        Me.EstateNameLabel = New NormalLabel()
        Me.NameChangeButton = New NormalButton()
        Me.ExportToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.RequestDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InformationLabel
        '
        Me.InformationLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InformationLabel.AutoSize = True
        Me.InformationLabel.Location = New System.Drawing.Point(595, 11)
        Me.InformationLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationLabel.Name = "InformationLabel"
        Me.InformationLabel.Size = New System.Drawing.Size(93, 12)
        Me.InformationLabel.Style = NormalLabel.EnumStyle.Normal
        Me.InformationLabel.TabIndex = 0
        Me.InformationLabel.Text = "お知らせ情報表示"
        '
        'InformationButton
        '
        Me.InformationButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InformationButton.Location = New System.Drawing.Point(710, 7)
        Me.InformationButton.Name = "InformationButton"
        Me.InformationButton.Size = New System.Drawing.Size(91, 20)
        Me.InformationButton.TabIndex = 2
        Me.InformationButton.Text = "非表示に設定"
        Me.InformationButton.UseVisualStyleBackColor = True
        '
        'RequestDataGridView
        '
        Me.RequestDataGridView.AllowUserToAddRows = False
        Me.RequestDataGridView.AllowUserToDeleteRows = False
        Me.RequestDataGridView.AllowUserToResizeColumns = False
        Me.RequestDataGridView.AllowUserToResizeRows = False
        Me.RequestDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RequestDataGridView.ColumnHeadersVisible = False
        Me.RequestDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件, Me.申請書, Me.申請日, Me.備考, Me.選択, Me.申請書ID, Me.申請区分, Me.区分, Me.申請書種別})
        Me.RequestDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.RequestDataGridView.Location = New System.Drawing.Point(20, 95)
        Me.RequestDataGridView.MultiSelect = False
        Me.RequestDataGridView.Name = "RequestDataGridView"
        Me.RequestDataGridView.ReadOnly = True
        Me.RequestDataGridView.RowHeadersVisible = False
        Me.RequestDataGridView.RowTemplate.Height = 21
        Me.RequestDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RequestDataGridView.ShowCellToolTips = False
        Me.RequestDataGridView.Size = New System.Drawing.Size(810, 540)
        Me.RequestDataGridView.TabIndex = 6
        '
        '物件
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.物件.DefaultCellStyle = DataGridViewCellStyle5
        Me.物件.HeaderText = "物件"
        Me.物件.Name = "物件"
        Me.物件.ReadOnly = True
        Me.物件.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.物件.Width = 30
        '
        '申請書
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.申請書.DefaultCellStyle = DataGridViewCellStyle6
        Me.申請書.HeaderText = "申請書"
        Me.申請書.Name = "申請書"
        Me.申請書.ReadOnly = True
        Me.申請書.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請書.Width = 320
        '
        '申請日
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.申請日.DefaultCellStyle = DataGridViewCellStyle7
        Me.申請日.HeaderText = "申請日"
        Me.申請日.Name = "申請日"
        Me.申請日.ReadOnly = True
        Me.申請日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '備考
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.備考.DefaultCellStyle = DataGridViewCellStyle9
        Me.備考.HeaderText = "備考"
        Me.備考.Name = "備考"
        Me.備考.ReadOnly = True
        Me.備考.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.備考.Width = 290
        '
        '選択
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.選択.DefaultCellStyle = DataGridViewCellStyle10
        Me.選択.HeaderText = "選択"
        Me.選択.Name = "選択"
        Me.選択.ReadOnly = True
        Me.選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.選択.Width = 50
        '
        '申請書ID
        '
        Me.申請書ID.HeaderText = "申請書ID"
        Me.申請書ID.Name = "申請書ID"
        Me.申請書ID.ReadOnly = True
        Me.申請書ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請書ID.Visible = False
        '
        '申請区分
        '
        Me.申請区分.HeaderText = "申請区分"
        Me.申請区分.Name = "申請区分"
        Me.申請区分.ReadOnly = True
        Me.申請区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請区分.Visible = False
        '
        '区分
        '
        Me.区分.HeaderText = "区分"
        Me.区分.Name = "区分"
        Me.区分.ReadOnly = True
        Me.区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.区分.Visible = False
        '
        '申請書種別
        '
        Me.申請書種別.HeaderText = "申請書種別"
        Me.申請書種別.Name = "申請書種別"
        Me.申請書種別.ReadOnly = True
        Me.申請書種別.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.申請書種別.Visible = False
        '
        'ReturnButton
        '
        Me.ReturnButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReturnButton.Location = New System.Drawing.Point(725, 50)
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.Size = New System.Drawing.Size(100, 36)
        Me.ReturnButton.TabIndex = 5
        Me.ReturnButton.Text = "物件検索に戻る"
        Me.ReturnButton.UseVisualStyleBackColor = True
        '
        'NewRequestButton
        '
        Me.NewRequestButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewRequestButton.Location = New System.Drawing.Point(513, 50)
        Me.NewRequestButton.Name = "NewRequestButton"
        Me.NewRequestButton.Size = New System.Drawing.Size(100, 36)
        Me.NewRequestButton.TabIndex = 3
        Me.NewRequestButton.Text = "申請書作成"
        Me.NewRequestButton.UseVisualStyleBackColor = True
        '
        'Label_物件名
        '
        Me.Label_物件名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_物件名.Location = New System.Drawing.Point(80, 59)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Size = New System.Drawing.Size(420, 33)
        Me.Label_物件名.Style = NormalLabel.EnumStyle.Normal
        Me.Label_物件名.TabIndex = 2
        Me.Label_物件名.Text = "[物件名称]"
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.Color.SlateBlue
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.White
        Me.TitleLabel.Location = New System.Drawing.Point(20, 10)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(810, 30)
        Me.TitleLabel.Style = NormalLabel.EnumStyle.Title
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "申請書一覧"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.ExportButton)
        Me.BottomPanel.Controls.Add(Me.InformationButton)
        Me.BottomPanel.Controls.Add(Me.InformationLabel)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(20, 645)
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Size = New System.Drawing.Size(810, 35)
        Me.BottomPanel.TabIndex = 7
        '
        'ExportButton
        '
        Me.ExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExportButton.Location = New System.Drawing.Point(0, 0)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(110, 35)
        Me.ExportButton.TabIndex = 1
        Me.ExportButton.Text = "申請書エクスポート"
        Me.ExportToolTip.SetToolTip(Me.ExportButton, "作成途中の申請書やテンプレートとする申請書の抽出機能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示されている申請書のうち、エクスポ" & _
        "ートしたいものの[選択]ボタンをクリックして下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エクスポートを中止する場合は、このボタンをもう一度クリックして下さい。")
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'EstateNameLabel
        '
        Me.EstateNameLabel.AutoSize = True
        Me.EstateNameLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EstateNameLabel.Location = New System.Drawing.Point(20, 59)
        Me.EstateNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.EstateNameLabel.Name = "EstateNameLabel"
        Me.EstateNameLabel.Size = New System.Drawing.Size(64, 16)
        Me.EstateNameLabel.Style = NormalLabel.EnumStyle.Normal
        Me.EstateNameLabel.TabIndex = 1
        Me.EstateNameLabel.Text = "物件名："
        '
        'NameChangeButton
        '
        Me.NameChangeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameChangeButton.Location = New System.Drawing.Point(619, 50)
        Me.NameChangeButton.Name = "NameChangeButton"
        Me.NameChangeButton.Size = New System.Drawing.Size(100, 36)
        Me.NameChangeButton.TabIndex = 4
        Me.NameChangeButton.Text = "物件名変更"
        Me.NameChangeButton.UseVisualStyleBackColor = True
        '
        'ExportToolTip
        '
        Me.ExportToolTip.AutoPopDelay = 5000
        Me.ExportToolTip.InitialDelay = 0
        Me.ExportToolTip.ReshowDelay = 100
        '
        '申請書一覧画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NameChangeButton)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.RequestDataGridView)
        Me.Controls.Add(Me.ReturnButton)
        Me.Controls.Add(Me.NewRequestButton)
        Me.Controls.Add(Me.Label_物件名)
        Me.Controls.Add(Me.EstateNameLabel)
        Me.Name = "申請書一覧画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 700)
        CType(Me.RequestDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.BottomPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_物件名 As NormalLabel
    Friend WithEvents NewRequestButton As NormalButton
    Friend WithEvents ReturnButton As NormalButton
    Friend WithEvents RequestDataGridView As NormalDataGridView
    Friend WithEvents InformationButton As NormalButton
    Friend WithEvents InformationLabel As NormalLabel
    Friend WithEvents TitleLabel As NormalLabel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents EstateNameLabel As NormalLabel
    Friend WithEvents NameChangeButton As NormalButton
    Friend WithEvents ExportButton As NormalButton
    Friend WithEvents ExportToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 物件 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 申請書 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 申請日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 申請書ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 申請区分 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 区分 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 申請書種別 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
