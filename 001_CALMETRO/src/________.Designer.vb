<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メニュー選択画面
    Inherits MasterControl

    'Control は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.BodyPanel = New System.Windows.Forms.Panel()
        Me.MenuPanel = New System.Windows.Forms.Panel()
        Me.ImportButton = New CALMETRO.NormalButton()
        Me.NewRequestButton = New CALMETRO.NormalButton()
        Me.MasterUserButton = New CALMETRO.NormalButton()
        Me.SearchUserButton = New CALMETRO.NormalButton()
        Me.InformationUserButton = New CALMETRO.NormalButton()
        Me.MenuPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BodyPanel
        '
        Me.BodyPanel.AutoSize = True
        Me.BodyPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BodyPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BodyPanel.Location = New System.Drawing.Point(156, 0)
        Me.BodyPanel.Name = "BodyPanel"
        Me.BodyPanel.Size = New System.Drawing.Size(854, 700)
        Me.BodyPanel.TabIndex = 1
        '
        'MenuPanel
        '
        Me.MenuPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MenuPanel.Controls.Add(Me.ImportButton)
        Me.MenuPanel.Controls.Add(Me.NewRequestButton)
        Me.MenuPanel.Controls.Add(Me.MasterUserButton)
        Me.MenuPanel.Controls.Add(Me.SearchUserButton)
        Me.MenuPanel.Controls.Add(Me.InformationUserButton)
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuPanel.Location = New System.Drawing.Point(0, 0)
        Me.MenuPanel.Name = "MenuPanel"
        Me.MenuPanel.Size = New System.Drawing.Size(156, 700)
        Me.MenuPanel.TabIndex = 0
        '
        'ImportButton
        '
        Me.ImportButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ImportButton.Location = New System.Drawing.Point(14, 165)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(127, 36)
        Me.ImportButton.TabIndex = 4
        Me.ImportButton.Text = "申請書インポート"
        Me.ImportButton.UseVisualStyleBackColor = True
        '
        'NewRequestButton
        '
        Me.NewRequestButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NewRequestButton.Location = New System.Drawing.Point(14, 65)
        Me.NewRequestButton.Name = "NewRequestButton"
        Me.NewRequestButton.Size = New System.Drawing.Size(127, 36)
        Me.NewRequestButton.TabIndex = 2
        Me.NewRequestButton.Text = "新規物件"
        Me.NewRequestButton.UseVisualStyleBackColor = True
        '
        'MasterUserButton
        '
        Me.MasterUserButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MasterUserButton.Location = New System.Drawing.Point(14, 115)
        Me.MasterUserButton.Name = "MasterUserButton"
        Me.MasterUserButton.Size = New System.Drawing.Size(127, 36)
        Me.MasterUserButton.TabIndex = 3
        Me.MasterUserButton.Text = "マスタ設定"
        Me.MasterUserButton.UseVisualStyleBackColor = True
        '
        'SearchUserButton
        '
        Me.SearchUserButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SearchUserButton.Location = New System.Drawing.Point(14, 15)
        Me.SearchUserButton.Name = "SearchUserButton"
        Me.SearchUserButton.Size = New System.Drawing.Size(127, 36)
        Me.SearchUserButton.TabIndex = 1
        Me.SearchUserButton.Text = "物件検索"
        Me.SearchUserButton.UseVisualStyleBackColor = True
        '
        'InformationUserButton
        '
        Me.InformationUserButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.InformationUserButton.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InformationUserButton.Location = New System.Drawing.Point(14, 645)
        Me.InformationUserButton.Name = "InformationUserButton"
        Me.InformationUserButton.Size = New System.Drawing.Size(127, 36)
        Me.InformationUserButton.TabIndex = 5
        Me.InformationUserButton.Text = "お知らせ"
        Me.InformationUserButton.UseVisualStyleBackColor = True
        '
        'メニュー選択画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoSize = True
        Me.Controls.Add(Me.BodyPanel)
        Me.Controls.Add(Me.MenuPanel)
        Me.Name = "メニュー選択画面"
        Me.Size = New System.Drawing.Size(1010, 700)
        Me.MenuPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
    Friend WithEvents MenuPanel As System.Windows.Forms.Panel
    Friend WithEvents NewRequestButton As NormalButton
    Friend WithEvents MasterUserButton As NormalButton
    Friend WithEvents SearchUserButton As NormalButton
    Friend WithEvents InformationUserButton As NormalButton
    Friend WithEvents ImportButton As NormalButton
End Class
