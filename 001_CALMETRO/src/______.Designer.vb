<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class お知らせ画面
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InfomationDataGridView = New CALMETRO.NormalDataGridView()
        Me.TitleLabel = New CALMETRO.NormalLabel()
        Me.物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.区分 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.業務 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.予定年月日_表示期限日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.特定工程 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.選択 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.延長 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.表示期限日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.予定年月日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.申請書ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.InfomationDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InfomationDataGridView
        '
        Me.InfomationDataGridView.AllowUserToAddRows = False
        Me.InfomationDataGridView.AllowUserToDeleteRows = False
        Me.InfomationDataGridView.AllowUserToResizeRows = False
        Me.InfomationDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.InfomationDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.InfomationDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InfomationDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件名, Me.区分, Me.業務, Me.予定年月日_表示期限日, Me.特定工程, Me.選択, Me.延長, Me.物件ID, Me.表示期限日, Me.予定年月日, Me.申請書ID, Me.番号})
        Me.InfomationDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfomationDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.InfomationDataGridView.Location = New System.Drawing.Point(20, 40)
        Me.InfomationDataGridView.MultiSelect = False
        Me.InfomationDataGridView.Name = "InfomationDataGridView"
        Me.InfomationDataGridView.RowHeadersVisible = False
        Me.InfomationDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToFirstHeader
        Me.InfomationDataGridView.RowTemplate.Height = 21
        Me.InfomationDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InfomationDataGridView.Size = New System.Drawing.Size(810, 640)
        Me.InfomationDataGridView.TabIndex = 0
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
        Me.TitleLabel.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.TitleLabel.TabIndex = 1
        Me.TitleLabel.Text = "お知らせ情報"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '物件名
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.物件名.DefaultCellStyle = DataGridViewCellStyle2
        Me.物件名.HeaderText = "物件名"
        Me.物件名.Name = "物件名"
        Me.物件名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.物件名.Width = 220
        '
        '区分
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.区分.DefaultCellStyle = DataGridViewCellStyle3
        Me.区分.HeaderText = "区分"
        Me.区分.Name = "区分"
        Me.区分.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '業務
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.業務.DefaultCellStyle = DataGridViewCellStyle4
        Me.業務.HeaderText = "業務"
        Me.業務.Name = "業務"
        Me.業務.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.業務.Width = 95
        '
        '予定年月日_表示期限日
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.予定年月日_表示期限日.DefaultCellStyle = DataGridViewCellStyle5
        Me.予定年月日_表示期限日.HeaderText = "予定年月日（表示期限日）"
        Me.予定年月日_表示期限日.Name = "予定年月日_表示期限日"
        Me.予定年月日_表示期限日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.予定年月日_表示期限日.Width = 120
        '
        '特定工程
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.特定工程.DefaultCellStyle = DataGridViewCellStyle6
        Me.特定工程.HeaderText = "特定工程"
        Me.特定工程.Name = "特定工程"
        Me.特定工程.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.特定工程.Width = 150
        '
        '選択
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.選択.DefaultCellStyle = DataGridViewCellStyle7
        Me.選択.HeaderText = ""
        Me.選択.Name = "選択"
        Me.選択.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.選択.Width = 50
        '
        '延長
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.延長.DefaultCellStyle = DataGridViewCellStyle8
        Me.延長.HeaderText = ""
        Me.延長.Name = "延長"
        Me.延長.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.延長.Width = 50
        '
        '物件ID
        '
        Me.物件ID.HeaderText = "物件ID"
        Me.物件ID.Name = "物件ID"
        Me.物件ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.物件ID.Visible = False
        '
        '表示期限日
        '
        Me.表示期限日.HeaderText = "表示期限日"
        Me.表示期限日.Name = "表示期限日"
        Me.表示期限日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.表示期限日.Visible = False
        '
        '予定年月日
        '
        Me.予定年月日.HeaderText = "予定年月日"
        Me.予定年月日.Name = "予定年月日"
        Me.予定年月日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.予定年月日.Visible = False
        '
        '申請書ID
        '
        Me.申請書ID.HeaderText = "申請書ID"
        Me.申請書ID.Name = "申請書ID"
        Me.申請書ID.Visible = False
        '
        '番号
        '
        Me.番号.HeaderText = "番号"
        Me.番号.Name = "番号"
        Me.番号.Visible = False
        '
        'お知らせ画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.InfomationDataGridView)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "お知らせ画面"
        Me.Padding = New System.Windows.Forms.Padding(20, 10, 20, 20)
        Me.Size = New System.Drawing.Size(850, 700)
        CType(Me.InfomationDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InfomationDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents TitleLabel As CALMETRO.NormalLabel
    Friend WithEvents 物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 区分 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 業務 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 予定年月日_表示期限日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 特定工程 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 選択 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 延長 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents 物件ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 表示期限日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 予定年月日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 申請書ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 番号 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
