<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRAVAREL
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
    'コード エディターを使って変更しないでください。変更しようとすると
    'Windows フォーム デザイナーで表示できない場合があります。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRAVAREL))
        Me.ButtonAST = New System.Windows.Forms.Button()
        Me.ButtonRCT = New System.Windows.Forms.Button()
        Me.ButtonEKT = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.markPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label_最新版のダウンロードは = New System.Windows.Forms.Label()
        Me.LinkLabel_申請書式のダウンロード = New System.Windows.Forms.LinkLabel()
        Me.groupHeader1PictureBox = New System.Windows.Forms.PictureBox()
        Me.groupHeader2PictureBox = New System.Windows.Forms.PictureBox()
        Me.markPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel_最新版のダウンロード = New System.Windows.Forms.LinkLabel()
        Me.groupHeader3PictureBox = New System.Windows.Forms.PictureBox()
        Me.ButtonBELS = New System.Windows.Forms.Button()
        Me.ButtonENE = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.markPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHeader1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHeader2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.markPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHeader3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonAST
        '
        Me.ButtonAST.Enabled = False
        Me.ButtonAST.FlatAppearance.BorderSize = 0
        Me.ButtonAST.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAST.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAST.Image = CType(resources.GetObject("ButtonAST.Image"), System.Drawing.Image)
        Me.ButtonAST.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAST.Location = New System.Drawing.Point(327, 105)
        Me.ButtonAST.Name = "ButtonAST"
        Me.ButtonAST.Size = New System.Drawing.Size(230, 64)
        Me.ButtonAST.TabIndex = 1
        Me.ButtonAST.Text = "  申請支援ツール" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   (共同住宅等) "
        Me.ButtonAST.UseVisualStyleBackColor = True
        '
        'ButtonRCT
        '
        Me.ButtonRCT.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonRCT.Enabled = False
        Me.ButtonRCT.FlatAppearance.BorderSize = 0
        Me.ButtonRCT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRCT.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRCT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRCT.Image = CType(resources.GetObject("ButtonRCT.Image"), System.Drawing.Image)
        Me.ButtonRCT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonRCT.Location = New System.Drawing.Point(47, 105)
        Me.ButtonRCT.Name = "ButtonRCT"
        Me.ButtonRCT.Size = New System.Drawing.Size(230, 64)
        Me.ButtonRCT.TabIndex = 0
        Me.ButtonRCT.Text = "  申請書作成ツール"
        Me.ButtonRCT.UseVisualStyleBackColor = True
        '
        'ButtonEKT
        '
        Me.ButtonEKT.Enabled = False
        Me.ButtonEKT.FlatAppearance.BorderSize = 0
        Me.ButtonEKT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonEKT.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEKT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEKT.Image = CType(resources.GetObject("ButtonEKT.Image"), System.Drawing.Image)
        Me.ButtonEKT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonEKT.Location = New System.Drawing.Point(327, 184)
        Me.ButtonEKT.Name = "ButtonEKT"
        Me.ButtonEKT.Size = New System.Drawing.Size(230, 64)
        Me.ButtonEKT.TabIndex = 2
        Me.ButtonEKT.Text = "    申請書作成ツール" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   (戸建住宅等)"
        Me.ButtonEKT.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(870, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'markPictureBox2
        '
        Me.markPictureBox2.Image = CType(resources.GetObject("markPictureBox2.Image"), System.Drawing.Image)
        Me.markPictureBox2.Location = New System.Drawing.Point(31, 254)
        Me.markPictureBox2.Name = "markPictureBox2"
        Me.markPictureBox2.Size = New System.Drawing.Size(17, 17)
        Me.markPictureBox2.TabIndex = 12
        Me.markPictureBox2.TabStop = False
        '
        'Label_最新版のダウンロードは
        '
        Me.Label_最新版のダウンロードは.AutoSize = True
        Me.Label_最新版のダウンロードは.Location = New System.Drawing.Point(45, 254)
        Me.Label_最新版のダウンロードは.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_最新版のダウンロードは.Name = "Label_最新版のダウンロードは"
        Me.Label_最新版のダウンロードは.Size = New System.Drawing.Size(116, 12)
        Me.Label_最新版のダウンロードは.TabIndex = 6
        Me.Label_最新版のダウンロードは.Text = "その他の申請書書式は"
        '
        'LinkLabel_申請書式のダウンロード
        '
        Me.LinkLabel_申請書式のダウンロード.AccessibleDescription = ""
        Me.LinkLabel_申請書式のダウンロード.AccessibleName = ""
        Me.LinkLabel_申請書式のダウンロード.AutoSize = True
        Me.LinkLabel_申請書式のダウンロード.Location = New System.Drawing.Point(161, 254)
        Me.LinkLabel_申請書式のダウンロード.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel_申請書式のダウンロード.Name = "LinkLabel_申請書式のダウンロード"
        Me.LinkLabel_申請書式のダウンロード.Size = New System.Drawing.Size(30, 12)
        Me.LinkLabel_申請書式のダウンロード.TabIndex = 7
        Me.LinkLabel_申請書式のダウンロード.TabStop = True
        Me.LinkLabel_申請書式のダウンロード.Text = "こちら"
        '
        'groupHeader1PictureBox
        '
        Me.groupHeader1PictureBox.Image = CType(resources.GetObject("groupHeader1PictureBox.Image"), System.Drawing.Image)
        Me.groupHeader1PictureBox.Location = New System.Drawing.Point(31, 65)
        Me.groupHeader1PictureBox.Name = "groupHeader1PictureBox"
        Me.groupHeader1PictureBox.Size = New System.Drawing.Size(246, 34)
        Me.groupHeader1PictureBox.TabIndex = 15
        Me.groupHeader1PictureBox.TabStop = False
        '
        'groupHeader2PictureBox
        '
        Me.groupHeader2PictureBox.Image = CType(resources.GetObject("groupHeader2PictureBox.Image"), System.Drawing.Image)
        Me.groupHeader2PictureBox.Location = New System.Drawing.Point(311, 65)
        Me.groupHeader2PictureBox.Name = "groupHeader2PictureBox"
        Me.groupHeader2PictureBox.Size = New System.Drawing.Size(246, 34)
        Me.groupHeader2PictureBox.TabIndex = 16
        Me.groupHeader2PictureBox.TabStop = False
        '
        'markPictureBox1
        '
        Me.markPictureBox1.Image = CType(resources.GetObject("markPictureBox1.Image"), System.Drawing.Image)
        Me.markPictureBox1.Location = New System.Drawing.Point(31, 235)
        Me.markPictureBox1.Name = "markPictureBox1"
        Me.markPictureBox1.Size = New System.Drawing.Size(17, 17)
        Me.markPictureBox1.TabIndex = 12
        Me.markPictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 235)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "最新版のダウンロードは"
        '
        'LinkLabel_最新版のダウンロード
        '
        Me.LinkLabel_最新版のダウンロード.AccessibleDescription = ""
        Me.LinkLabel_最新版のダウンロード.AccessibleName = ""
        Me.LinkLabel_最新版のダウンロード.AutoSize = True
        Me.LinkLabel_最新版のダウンロード.Location = New System.Drawing.Point(161, 235)
        Me.LinkLabel_最新版のダウンロード.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel_最新版のダウンロード.Name = "LinkLabel_最新版のダウンロード"
        Me.LinkLabel_最新版のダウンロード.Size = New System.Drawing.Size(30, 12)
        Me.LinkLabel_最新版のダウンロード.TabIndex = 5
        Me.LinkLabel_最新版のダウンロード.TabStop = True
        Me.LinkLabel_最新版のダウンロード.Text = "こちら"
        '
        'groupHeader3PictureBox
        '
        Me.groupHeader3PictureBox.Image = CType(resources.GetObject("groupHeader3PictureBox.Image"), System.Drawing.Image)
        Me.groupHeader3PictureBox.Location = New System.Drawing.Point(591, 65)
        Me.groupHeader3PictureBox.Name = "groupHeader3PictureBox"
        Me.groupHeader3PictureBox.Size = New System.Drawing.Size(246, 34)
        Me.groupHeader3PictureBox.TabIndex = 18
        Me.groupHeader3PictureBox.TabStop = False
        '
        'ButtonBELS
        '
        Me.ButtonBELS.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonBELS.Enabled = False
        Me.ButtonBELS.FlatAppearance.BorderSize = 0
        Me.ButtonBELS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBELS.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBELS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBELS.Image = CType(resources.GetObject("ButtonBELS.Image"), System.Drawing.Image)
        Me.ButtonBELS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonBELS.Location = New System.Drawing.Point(607, 183)
        Me.ButtonBELS.Name = "ButtonBELS"
        Me.ButtonBELS.Size = New System.Drawing.Size(230, 64)
        Me.ButtonBELS.TabIndex = 3
        Me.ButtonBELS.Text = "  BELS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  申請書作成ツール" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  （戸建住宅）"
        Me.ButtonBELS.UseVisualStyleBackColor = True
        '
        'ButtonENE
        '
        Me.ButtonENE.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ButtonENE.Enabled = False
        Me.ButtonENE.FlatAppearance.BorderSize = 0
        Me.ButtonENE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonENE.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonENE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonENE.Image = CType(resources.GetObject("ButtonENE.Image"), System.Drawing.Image)
        Me.ButtonENE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonENE.Location = New System.Drawing.Point(607, 105)
        Me.ButtonENE.Name = "ButtonENE"
        Me.ButtonENE.Size = New System.Drawing.Size(230, 64)
        Me.ButtonENE.TabIndex = 19
        Me.ButtonENE.Text = " 省エネ計画書作成ツール"
        Me.ButtonENE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonENE.UseVisualStyleBackColor = True
        '
        'DRAVAREL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(868, 288)
        Me.Controls.Add(Me.ButtonENE)
        Me.Controls.Add(Me.groupHeader3PictureBox)
        Me.Controls.Add(Me.ButtonBELS)
        Me.Controls.Add(Me.groupHeader2PictureBox)
        Me.Controls.Add(Me.groupHeader1PictureBox)
        Me.Controls.Add(Me.LinkLabel_最新版のダウンロード)
        Me.Controls.Add(Me.LinkLabel_申請書式のダウンロード)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.markPictureBox1)
        Me.Controls.Add(Me.Label_最新版のダウンロードは)
        Me.Controls.Add(Me.markPictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonEKT)
        Me.Controls.Add(Me.ButtonRCT)
        Me.Controls.Add(Me.ButtonAST)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRAVAREL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日本ERI申請書作成ツール"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.markPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupHeader1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupHeader2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.markPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupHeader3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonAST As System.Windows.Forms.Button
    Friend WithEvents ButtonRCT As System.Windows.Forms.Button
    Friend WithEvents ButtonEKT As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents markPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_最新版のダウンロードは As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_申請書式のダウンロード As System.Windows.Forms.LinkLabel
    Friend WithEvents groupHeader1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents groupHeader2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents markPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_最新版のダウンロード As System.Windows.Forms.LinkLabel
    Friend WithEvents groupHeader3PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonBELS As System.Windows.Forms.Button
    Friend WithEvents ButtonENE As System.Windows.Forms.Button

End Class
