Partial Class 印刷ダイアログ_確認申請書_建築物
    Inherits CALMETRO.印刷ダイアログ

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox_確認申請書_建築物_第一面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_第二面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_第三面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_第四面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_第五面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_第一面 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_他の建築主 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_その他の設計者 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_第二面 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書_第三面 = New NormalCheckBox()
        Me.CheckBox_委任状 = New NormalCheckBox()
        Me.CheckBox_委任状_別紙_その他の委任者 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物 = New NormalCheckBox()
        Me.CheckBox_建築計画概要書 = New NormalCheckBox()
        Me.CheckBox_建築工事届 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_第六面 = New NormalCheckBox()
        Me.CheckBox_確認申請書_建築物_昇降機の概要 = New NormalCheckBox()
        Me.Label_建築工事届_注意事項 = New System.Windows.Forms.Label()
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AllSelectButton
        '
        Me.AllSelectButton.Location = New System.Drawing.Point(741, 15)
        '
        'AllUnSelectButton
        '
        Me.AllUnSelectButton.Location = New System.Drawing.Point(741, 60)
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(755, 415)
        '
        'OutputButton
        '
        Me.OutputButton.Location = New System.Drawing.Point(670, 415)
        '
        'PreviewButton
        '
        Me.PreviewButton.Location = New System.Drawing.Point(585, 415)
        '
        'CheckBox_申請ファイル
        '
        Me.CheckBox_申請ファイル.Location = New System.Drawing.Point(484, 425)
        '
        'LinkLabel_電子申請受付
        '
        Me.LinkLabel_電子申請受付.Location = New System.Drawing.Point(683, 465)
        '
        'PictureBox_電子申請受付
        '
        Me.PictureBox_電子申請受付.Location = New System.Drawing.Point(810, 465)
        '
        'CheckBox_確認申請書_建築物_第一面
        '
        Me.CheckBox_確認申請書_建築物_第一面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第一面.Location = New System.Drawing.Point(34, 40)
        Me.CheckBox_確認申請書_建築物_第一面.Name = "CheckBox_確認申請書_建築物_第一面"
        Me.CheckBox_確認申請書_建築物_第一面.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox_確認申請書_建築物_第一面.TabIndex = 2
        Me.CheckBox_確認申請書_建築物_第一面.Text = "表紙（第一面）"
        Me.CheckBox_確認申請書_建築物_第一面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_第二面
        '
        Me.CheckBox_確認申請書_建築物_第二面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第二面.Location = New System.Drawing.Point(34, 65)
        Me.CheckBox_確認申請書_建築物_第二面.Name = "CheckBox_確認申請書_建築物_第二面"
        Me.CheckBox_確認申請書_建築物_第二面.Size = New System.Drawing.Size(154, 16)
        Me.CheckBox_確認申請書_建築物_第二面.TabIndex = 3
        Me.CheckBox_確認申請書_建築物_第二面.Text = "建築主等の概要（第二面）"
        Me.CheckBox_確認申請書_建築物_第二面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_他の建築主
        '
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Location = New System.Drawing.Point(60, 90)
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Name = "CheckBox_確認申請書_建築物_別紙_他の建築主"
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.TabIndex = 4
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.Text = "別紙（他の建築主）"
        Me.CheckBox_確認申請書_建築物_別紙_他の建築主.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_その他の設計者
        '
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Location = New System.Drawing.Point(60, 110)
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Name = "CheckBox_確認申請書_建築物_別紙_その他の設計者"
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.TabIndex = 5
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.Text = "別紙（その他の設計者）"
        Me.CheckBox_確認申請書_建築物_別紙_その他の設計者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの
        '
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Location = New System.Drawing.Point(60, 130)
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Name = "CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの"
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Size = New System.Drawing.Size(312, 16)
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.TabIndex = 6
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.Text = "別紙（構造・設備設計一級建築士である旨の表示をした者）"
        Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者
        '
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(60, 150)
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Name = "CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者"
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(289, 16)
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.TabIndex = 7
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.Text = "別紙（その他の建築設備の設計に関し意見を聴いた者）"
        Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_その他の工事監理者
        '
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Location = New System.Drawing.Point(60, 170)
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Name = "CheckBox_確認申請書_建築物_別紙_その他の工事監理者"
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Size = New System.Drawing.Size(161, 16)
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.TabIndex = 8
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.Text = "別紙（その他の工事監理者）"
        Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_他の工事施工者
        '
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Location = New System.Drawing.Point(60, 190)
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Name = "CheckBox_確認申請書_建築物_別紙_他の工事施工者"
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.TabIndex = 9
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.Text = "別紙（他の工事施工者）"
        Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_第三面
        '
        Me.CheckBox_確認申請書_建築物_第三面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第三面.Location = New System.Drawing.Point(34, 215)
        Me.CheckBox_確認申請書_建築物_第三面.Name = "CheckBox_確認申請書_建築物_第三面"
        Me.CheckBox_確認申請書_建築物_第三面.Size = New System.Drawing.Size(237, 16)
        Me.CheckBox_確認申請書_建築物_第三面.TabIndex = 10
        Me.CheckBox_確認申請書_建築物_第三面.Text = "建築物及びその敷地に関する事項（第三面）"
        Me.CheckBox_確認申請書_建築物_第三面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_他の許可認定等
        '
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Location = New System.Drawing.Point(60, 240)
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Name = "CheckBox_確認申請書_建築物_別紙_他の許可認定等"
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Size = New System.Drawing.Size(148, 16)
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.TabIndex = 11
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.Text = "別紙（他の許可・認定等）"
        Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日
        '
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Location = New System.Drawing.Point(60, 260)
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Name = "CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日"
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Size = New System.Drawing.Size(238, 16)
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.TabIndex = 12
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.Text = "別紙（他の特定工程工事終了予定年月日）"
        Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_第四面
        '
        Me.CheckBox_確認申請書_建築物_第四面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第四面.Location = New System.Drawing.Point(34, 285)
        Me.CheckBox_確認申請書_建築物_第四面.Name = "CheckBox_確認申請書_建築物_第四面"
        Me.CheckBox_確認申請書_建築物_第四面.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox_確認申請書_建築物_第四面.TabIndex = 13
        Me.CheckBox_確認申請書_建築物_第四面.Text = "建築物別概要（第四面）"
        Me.CheckBox_確認申請書_建築物_第四面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_第五面
        '
        Me.CheckBox_確認申請書_建築物_第五面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第五面.Location = New System.Drawing.Point(34, 335)
        Me.CheckBox_確認申請書_建築物_第五面.Name = "CheckBox_確認申請書_建築物_第五面"
        Me.CheckBox_確認申請書_建築物_第五面.Size = New System.Drawing.Size(166, 16)
        Me.CheckBox_確認申請書_建築物_第五面.TabIndex = 15
        Me.CheckBox_確認申請書_建築物_第五面.Text = "建築物の階別概要（第五面）"
        Me.CheckBox_確認申請書_建築物_第五面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_別紙_他の床面積
        '
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.AutoSize = True
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Enabled = False
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Location = New System.Drawing.Point(60, 310)
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Name = "CheckBox_確認申請書_建築物_別紙_他の床面積"
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.TabIndex = 14
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.Text = "別紙（他の床面積）"
        Me.CheckBox_確認申請書_建築物_別紙_他の床面積.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_第一面
        '
        Me.CheckBox_建築計画概要書_第一面.AutoSize = True
        Me.CheckBox_建築計画概要書_第一面.Location = New System.Drawing.Point(400, 40)
        Me.CheckBox_建築計画概要書_第一面.Name = "CheckBox_建築計画概要書_第一面"
        Me.CheckBox_建築計画概要書_第一面.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox_建築計画概要書_第一面.TabIndex = 19
        Me.CheckBox_建築計画概要書_第一面.Text = "建築計画概要書（第一面）"
        Me.CheckBox_建築計画概要書_第一面.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_他の建築主
        '
        Me.CheckBox_建築計画概要書_別紙_他の建築主.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_他の建築主.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_他の建築主.Location = New System.Drawing.Point(426, 65)
        Me.CheckBox_建築計画概要書_別紙_他の建築主.Name = "CheckBox_建築計画概要書_別紙_他の建築主"
        Me.CheckBox_建築計画概要書_別紙_他の建築主.Size = New System.Drawing.Size(118, 16)
        Me.CheckBox_建築計画概要書_別紙_他の建築主.TabIndex = 20
        Me.CheckBox_建築計画概要書_別紙_他の建築主.Text = "別紙（他の建築主）"
        Me.CheckBox_建築計画概要書_別紙_他の建築主.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_その他の設計者
        '
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.Location = New System.Drawing.Point(426, 85)
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.Name = "CheckBox_建築計画概要書_別紙_その他の設計者"
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.TabIndex = 21
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.Text = "別紙（その他の設計者）"
        Me.CheckBox_建築計画概要書_別紙_その他の設計者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者
        '
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Location = New System.Drawing.Point(426, 105)
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Name = "CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者"
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Size = New System.Drawing.Size(312, 16)
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.TabIndex = 22
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.Text = "別紙（構造・設備設計一級建築士である旨の表示をした者）"
        Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者
        '
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(426, 125)
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Name = "CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者"
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(289, 16)
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.TabIndex = 23
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.Text = "別紙（その他の建築設備の設計に関し意見を聴いた者）"
        Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_その他の工事監理者
        '
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Location = New System.Drawing.Point(426, 145)
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Name = "CheckBox_建築計画概要書_別紙_その他の工事監理者"
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Size = New System.Drawing.Size(161, 16)
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.TabIndex = 24
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.Text = "別紙（その他の工事監理者）"
        Me.CheckBox_建築計画概要書_別紙_その他の工事監理者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_他の工事施工者
        '
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Location = New System.Drawing.Point(426, 165)
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Name = "CheckBox_建築計画概要書_別紙_他の工事施工者"
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Size = New System.Drawing.Size(142, 16)
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.TabIndex = 25
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.Text = "別紙（他の工事施工者）"
        Me.CheckBox_建築計画概要書_別紙_他の工事施工者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_第二面
        '
        Me.CheckBox_建築計画概要書_第二面.AutoSize = True
        Me.CheckBox_建築計画概要書_第二面.Location = New System.Drawing.Point(400, 190)
        Me.CheckBox_建築計画概要書_第二面.Name = "CheckBox_建築計画概要書_第二面"
        Me.CheckBox_建築計画概要書_第二面.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox_建築計画概要書_第二面.TabIndex = 26
        Me.CheckBox_建築計画概要書_第二面.Text = "建築計画概要書（第二面）"
        Me.CheckBox_建築計画概要書_第二面.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_他の許可認定等
        '
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Location = New System.Drawing.Point(426, 215)
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Name = "CheckBox_建築計画概要書_別紙_他の許可認定等"
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Size = New System.Drawing.Size(148, 16)
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.TabIndex = 27
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.Text = "別紙（他の許可・認定等）"
        Me.CheckBox_建築計画概要書_別紙_他の許可認定等.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日
        '
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.AutoSize = True
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Enabled = False
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Location = New System.Drawing.Point(426, 235)
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Name = "CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日"
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Size = New System.Drawing.Size(238, 16)
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.TabIndex = 28
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.Text = "別紙（他の特定工程工事終了予定年月日）"
        Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書_第三面
        '
        Me.CheckBox_建築計画概要書_第三面.AutoSize = True
        Me.CheckBox_建築計画概要書_第三面.Location = New System.Drawing.Point(400, 260)
        Me.CheckBox_建築計画概要書_第三面.Name = "CheckBox_建築計画概要書_第三面"
        Me.CheckBox_建築計画概要書_第三面.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox_建築計画概要書_第三面.TabIndex = 29
        Me.CheckBox_建築計画概要書_第三面.Text = "建築計画概要書（第三面）"
        Me.CheckBox_建築計画概要書_第三面.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状
        '
        Me.CheckBox_委任状.AutoSize = True
        Me.CheckBox_委任状.Location = New System.Drawing.Point(379, 355)
        Me.CheckBox_委任状.Name = "CheckBox_委任状"
        Me.CheckBox_委任状.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox_委任状.TabIndex = 31
        Me.CheckBox_委任状.Text = "委任状"
        Me.CheckBox_委任状.UseVisualStyleBackColor = True
        '
        'CheckBox_委任状_別紙_その他の委任者
        '
        Me.CheckBox_委任状_別紙_その他の委任者.AutoSize = True
        Me.CheckBox_委任状_別紙_その他の委任者.Enabled = False
        Me.CheckBox_委任状_別紙_その他の委任者.Location = New System.Drawing.Point(400, 380)
        Me.CheckBox_委任状_別紙_その他の委任者.Name = "CheckBox_委任状_別紙_その他の委任者"
        Me.CheckBox_委任状_別紙_その他の委任者.Size = New System.Drawing.Size(137, 16)
        Me.CheckBox_委任状_別紙_その他の委任者.TabIndex = 32
        Me.CheckBox_委任状_別紙_その他の委任者.Text = "別紙（その他の委任者）"
        Me.CheckBox_委任状_別紙_その他の委任者.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物
        '
        Me.CheckBox_確認申請書_建築物.AutoSize = True
        Me.CheckBox_確認申請書_建築物.Location = New System.Drawing.Point(13, 15)
        Me.CheckBox_確認申請書_建築物.Name = "CheckBox_確認申請書_建築物"
        Me.CheckBox_確認申請書_建築物.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox_確認申請書_建築物.TabIndex = 1
        Me.CheckBox_確認申請書_建築物.Text = "確認申請書（建築物）"
        Me.CheckBox_確認申請書_建築物.UseVisualStyleBackColor = True
        '
        'CheckBox_建築計画概要書
        '
        Me.CheckBox_建築計画概要書.AutoSize = True
        Me.CheckBox_建築計画概要書.Location = New System.Drawing.Point(379, 15)
        Me.CheckBox_建築計画概要書.Name = "CheckBox_建築計画概要書"
        Me.CheckBox_建築計画概要書.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox_建築計画概要書.TabIndex = 18
        Me.CheckBox_建築計画概要書.Tag = ""
        Me.CheckBox_建築計画概要書.Text = "建築計画概要書"
        Me.CheckBox_建築計画概要書.UseVisualStyleBackColor = True
        '
        'CheckBox_建築工事届
        '
        Me.CheckBox_建築工事届.AutoSize = True
        Me.CheckBox_建築工事届.Location = New System.Drawing.Point(379, 300)
        Me.CheckBox_建築工事届.Name = "CheckBox_建築工事届"
        Me.CheckBox_建築工事届.Size = New System.Drawing.Size(253, 16)
        Me.CheckBox_建築工事届.TabIndex = 30
        Me.CheckBox_建築工事届.Tag = ""
        Me.CheckBox_建築工事届.Text = "建築工事届　（国指定のEXCELファイルで出力）"
        Me.CheckBox_建築工事届.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_第六面
        '
        Me.CheckBox_確認申請書_建築物_第六面.AutoSize = True
        Me.CheckBox_確認申請書_建築物_第六面.Location = New System.Drawing.Point(34, 360)
        Me.CheckBox_確認申請書_建築物_第六面.Name = "CheckBox_確認申請書_建築物_第六面"
        Me.CheckBox_確認申請書_建築物_第六面.Size = New System.Drawing.Size(192, 16)
        Me.CheckBox_確認申請書_建築物_第六面.TabIndex = 16
        Me.CheckBox_確認申請書_建築物_第六面.Text = "建築物独立部分別概要（第六面）"
        Me.CheckBox_確認申請書_建築物_第六面.UseVisualStyleBackColor = True
        '
        'CheckBox_確認申請書_建築物_昇降機の概要
        '
        Me.CheckBox_確認申請書_建築物_昇降機の概要.AutoSize = True
        Me.CheckBox_確認申請書_建築物_昇降機の概要.Location = New System.Drawing.Point(34, 385)
        Me.CheckBox_確認申請書_建築物_昇降機の概要.Name = "CheckBox_確認申請書_建築物_昇降機の概要"
        Me.CheckBox_確認申請書_建築物_昇降機の概要.Size = New System.Drawing.Size(94, 16)
        Me.CheckBox_確認申請書_建築物_昇降機の概要.TabIndex = 17
        Me.CheckBox_確認申請書_建築物_昇降機の概要.Text = "昇降機の概要"
        Me.CheckBox_確認申請書_建築物_昇降機の概要.UseVisualStyleBackColor = True
        '
        'Label_建築工事届_注意事項
        '
        Me.Label_建築工事届_注意事項.AutoSize = True
        Me.Label_建築工事届_注意事項.ForeColor = System.Drawing.Color.Red
        Me.Label_建築工事届_注意事項.Location = New System.Drawing.Point(395, 322)
        Me.Label_建築工事届_注意事項.Name = "Label_建築工事届_注意事項"
        Me.Label_建築工事届_注意事項.Size = New System.Drawing.Size(410, 12)
        Me.Label_建築工事届_注意事項.TabIndex = 0
        Me.Label_建築工事届_注意事項.Text = "※建築工事届の注意事項を確認のうえ、申請者入力箇所を入力し、ご提出ください。"
        '
        '印刷ダイアログ_確認申請書_建築物
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 496)
        Me.Controls.Add(Me.Label_建築工事届_注意事項)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_昇降機の概要)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第六面)
        Me.Controls.Add(Me.CheckBox_委任状_別紙_その他の委任者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_第三面)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_他の許可認定等)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_第二面)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_他の工事施工者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_その他の工事監理者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_その他の設計者)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_別紙_他の建築主)
        Me.Controls.Add(Me.CheckBox_建築計画概要書_第一面)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_他の床面積)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第五面)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第四面)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第三面)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_その他の設計者)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_別紙_他の建築主)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第二面)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物_第一面)
        Me.Controls.Add(Me.CheckBox_委任状)
        Me.Controls.Add(Me.CheckBox_建築工事届)
        Me.Controls.Add(Me.CheckBox_建築計画概要書)
        Me.Controls.Add(Me.CheckBox_確認申請書_建築物)
        Me.Name = "印刷ダイアログ_確認申請書_建築物"
        Me.Controls.SetChildIndex(Me.PictureBox_電子申請受付, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_申請ファイル, 0)
        Me.Controls.SetChildIndex(Me.LinkLabel_電子申請受付, 0)
        Me.Controls.SetChildIndex(Me.AllUnSelectButton, 0)
        Me.Controls.SetChildIndex(Me.PreviewButton, 0)
        Me.Controls.SetChildIndex(Me.OutputButton, 0)
        Me.Controls.SetChildIndex(Me.CloseButton, 0)
        Me.Controls.SetChildIndex(Me.AllSelectButton, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築工事届, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_委任状, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第一面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第二面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_他の建築主, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_その他の設計者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_その他の工事監理者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_他の工事施工者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第三面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_他の許可認定等, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_他の特定工程工事終了予定年月日, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第四面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第五面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_別紙_他の床面積, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_第一面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_他の建築主, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_その他の設計者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_構造設備設計一級建築士である旨の表示をした者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_その他の建築設備の設計に関し意見を聴いた者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_その他の工事監理者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_他の工事施工者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_第二面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_他の許可認定等, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_別紙_他の特定工程工事終了予定年月日, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_建築計画概要書_第三面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_委任状_別紙_その他の委任者, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_第六面, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_確認申請書_建築物_昇降機の概要, 0)
        Me.Controls.SetChildIndex(Me.Label_建築工事届_注意事項, 0)
        CType(Me.PictureBox_電子申請受付, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
