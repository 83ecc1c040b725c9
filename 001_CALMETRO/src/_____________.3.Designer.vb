<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class マスタインポートダイアログ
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
        Me.RadioButton_既存のマスタデータを追加する = New CALMETRO.NormalRadioButton()
        Me.RadioButton_既存のマスタデータを上書きする = New CALMETRO.NormalRadioButton()
        Me.Button_インポート = New CALMETRO.NormalButton()
        Me.Button_キャンセル = New CALMETRO.NormalButton()
        Me.GroupBox_インポートするマスタの選択 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_その他の区域_地域_地区又は街区 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_特定工程 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_軒裏 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_外壁 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_屋根 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築設備の設計に関し意見を聴いた者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事施工者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_代理者_設計者_工事監理者 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築主 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築設備の種類 = New CALMETRO.NormalCheckBox()
        Me.GroupBox_インポートするマスタの選択.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton_既存のマスタデータを追加する
        '
        Me.RadioButton_既存のマスタデータを追加する.AutoSize = True
        Me.RadioButton_既存のマスタデータを追加する.CancelEnable = False
        Me.RadioButton_既存のマスタデータを追加する.Location = New System.Drawing.Point(30, 200)
        Me.RadioButton_既存のマスタデータを追加する.Name = "RadioButton_既存のマスタデータを追加する"
        Me.RadioButton_既存のマスタデータを追加する.Size = New System.Drawing.Size(163, 16)
        Me.RadioButton_既存のマスタデータを追加する.TabIndex = 3
        Me.RadioButton_既存のマスタデータを追加する.Text = "既存のマスタデータに追加する"
        Me.RadioButton_既存のマスタデータを追加する.UseVisualStyleBackColor = True
        '
        'RadioButton_既存のマスタデータを上書きする
        '
        Me.RadioButton_既存のマスタデータを上書きする.AutoSize = True
        Me.RadioButton_既存のマスタデータを上書きする.CancelEnable = False
        Me.RadioButton_既存のマスタデータを上書きする.Checked = True
        Me.RadioButton_既存のマスタデータを上書きする.Location = New System.Drawing.Point(30, 170)
        Me.RadioButton_既存のマスタデータを上書きする.Name = "RadioButton_既存のマスタデータを上書きする"
        Me.RadioButton_既存のマスタデータを上書きする.Size = New System.Drawing.Size(172, 16)
        Me.RadioButton_既存のマスタデータを上書きする.TabIndex = 2
        Me.RadioButton_既存のマスタデータを上書きする.TabStop = True
        Me.RadioButton_既存のマスタデータを上書きする.Text = "既存のマスタデータを上書きする"
        Me.RadioButton_既存のマスタデータを上書きする.UseVisualStyleBackColor = True
        '
        'Button_インポート
        '
        Me.Button_インポート.Location = New System.Drawing.Point(127, 230)
        Me.Button_インポート.Name = "Button_インポート"
        Me.Button_インポート.Size = New System.Drawing.Size(75, 23)
        Me.Button_インポート.TabIndex = 4
        Me.Button_インポート.Text = "インポート"
        Me.Button_インポート.UseVisualStyleBackColor = True
        '
        'Button_キャンセル
        '
        Me.Button_キャンセル.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_キャンセル.Location = New System.Drawing.Point(224, 230)
        Me.Button_キャンセル.Name = "Button_キャンセル"
        Me.Button_キャンセル.Size = New System.Drawing.Size(75, 23)
        Me.Button_キャンセル.TabIndex = 5
        Me.Button_キャンセル.Text = "キャンセル"
        Me.Button_キャンセル.UseVisualStyleBackColor = True
        '
        'GroupBox_インポートするマスタの選択
        '
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_建築設備の種類)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_その他の区域_地域_地区又は街区)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_特定工程)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_軒裏)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_外壁)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_屋根)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_建築設備の設計に関し意見を聴いた者)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_工事施工者)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_代理者_設計者_工事監理者)
        Me.GroupBox_インポートするマスタの選択.Controls.Add(Me.CheckBox_建築主)
        Me.GroupBox_インポートするマスタの選択.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox_インポートするマスタの選択.Name = "GroupBox_インポートするマスタの選択"
        Me.GroupBox_インポートするマスタの選択.Size = New System.Drawing.Size(406, 145)
        Me.GroupBox_インポートするマスタの選択.TabIndex = 1
        Me.GroupBox_インポートするマスタの選択.TabStop = False
        Me.GroupBox_インポートするマスタの選択.Text = "インポートするマスタの選択"
        '
        'CheckBox_その他の区域_地域_地区又は街区
        '
        Me.CheckBox_その他の区域_地域_地区又は街区.AutoSize = True
        Me.CheckBox_その他の区域_地域_地区又は街区.Checked = True
        Me.CheckBox_その他の区域_地域_地区又は街区.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_その他の区域_地域_地区又は街区.Location = New System.Drawing.Point(16, 84)
        Me.CheckBox_その他の区域_地域_地区又は街区.Name = "CheckBox_その他の区域_地域_地区又は街区"
        Me.CheckBox_その他の区域_地域_地区又は街区.Size = New System.Drawing.Size(199, 16)
        Me.CheckBox_その他の区域_地域_地区又は街区.TabIndex = 5
        Me.CheckBox_その他の区域_地域_地区又は街区.Text = "その他の区域、地域、地区又は街区"
        Me.CheckBox_その他の区域_地域_地区又は街区.UseVisualStyleBackColor = True
        '
        'CheckBox_特定工程
        '
        Me.CheckBox_特定工程.AutoSize = True
        Me.CheckBox_特定工程.Checked = True
        Me.CheckBox_特定工程.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_特定工程.Location = New System.Drawing.Point(274, 114)
        Me.CheckBox_特定工程.Name = "CheckBox_特定工程"
        Me.CheckBox_特定工程.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox_特定工程.TabIndex = 10
        Me.CheckBox_特定工程.Text = "特定工程"
        Me.CheckBox_特定工程.UseVisualStyleBackColor = True
        '
        'CheckBox_軒裏
        '
        Me.CheckBox_軒裏.AutoSize = True
        Me.CheckBox_軒裏.Checked = True
        Me.CheckBox_軒裏.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_軒裏.Location = New System.Drawing.Point(186, 114)
        Me.CheckBox_軒裏.Name = "CheckBox_軒裏"
        Me.CheckBox_軒裏.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_軒裏.TabIndex = 9
        Me.CheckBox_軒裏.Text = "軒裏"
        Me.CheckBox_軒裏.UseVisualStyleBackColor = True
        '
        'CheckBox_外壁
        '
        Me.CheckBox_外壁.AutoSize = True
        Me.CheckBox_外壁.Checked = True
        Me.CheckBox_外壁.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_外壁.Location = New System.Drawing.Point(100, 114)
        Me.CheckBox_外壁.Name = "CheckBox_外壁"
        Me.CheckBox_外壁.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_外壁.TabIndex = 8
        Me.CheckBox_外壁.Text = "外壁"
        Me.CheckBox_外壁.UseVisualStyleBackColor = True
        '
        'CheckBox_屋根
        '
        Me.CheckBox_屋根.AutoSize = True
        Me.CheckBox_屋根.Checked = True
        Me.CheckBox_屋根.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_屋根.Location = New System.Drawing.Point(16, 114)
        Me.CheckBox_屋根.Name = "CheckBox_屋根"
        Me.CheckBox_屋根.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox_屋根.TabIndex = 7
        Me.CheckBox_屋根.Text = "屋根"
        Me.CheckBox_屋根.UseVisualStyleBackColor = True
        '
        'CheckBox_建築設備の設計に関し意見を聴いた者
        '
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.AutoSize = True
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.Checked = True
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.Location = New System.Drawing.Point(186, 54)
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.Name = "CheckBox_建築設備の設計に関し意見を聴いた者"
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.Size = New System.Drawing.Size(212, 16)
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.TabIndex = 4
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.Text = "建築設備の設計に関し意見を聴いた者"
        Me.CheckBox_建築設備の設計に関し意見を聴いた者.UseVisualStyleBackColor = True
        '
        'CheckBox_工事施工者
        '
        Me.CheckBox_工事施工者.AutoSize = True
        Me.CheckBox_工事施工者.Checked = True
        Me.CheckBox_工事施工者.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_工事施工者.Location = New System.Drawing.Point(16, 54)
        Me.CheckBox_工事施工者.Name = "CheckBox_工事施工者"
        Me.CheckBox_工事施工者.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox_工事施工者.TabIndex = 3
        Me.CheckBox_工事施工者.Text = "工事施工者"
        Me.CheckBox_工事施工者.UseVisualStyleBackColor = True
        '
        'CheckBox_代理者_設計者_工事監理者
        '
        Me.CheckBox_代理者_設計者_工事監理者.AutoSize = True
        Me.CheckBox_代理者_設計者_工事監理者.Checked = True
        Me.CheckBox_代理者_設計者_工事監理者.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_代理者_設計者_工事監理者.Location = New System.Drawing.Point(186, 24)
        Me.CheckBox_代理者_設計者_工事監理者.Name = "CheckBox_代理者_設計者_工事監理者"
        Me.CheckBox_代理者_設計者_工事監理者.Size = New System.Drawing.Size(172, 16)
        Me.CheckBox_代理者_設計者_工事監理者.TabIndex = 2
        Me.CheckBox_代理者_設計者_工事監理者.Text = "代理者、設計者、工事監理者"
        Me.CheckBox_代理者_設計者_工事監理者.UseVisualStyleBackColor = True
        '
        'CheckBox_建築主
        '
        Me.CheckBox_建築主.AutoSize = True
        Me.CheckBox_建築主.Checked = True
        Me.CheckBox_建築主.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_建築主.Location = New System.Drawing.Point(16, 24)
        Me.CheckBox_建築主.Name = "CheckBox_建築主"
        Me.CheckBox_建築主.Size = New System.Drawing.Size(152, 16)
        Me.CheckBox_建築主.TabIndex = 1
        Me.CheckBox_建築主.Text = "建築主（設置者、築造主）"
        Me.CheckBox_建築主.UseVisualStyleBackColor = True
        '
        'CheckBox_建築設備の種類
        '
        Me.CheckBox_建築設備の種類.AutoSize = True
        Me.CheckBox_建築設備の種類.Checked = True
        Me.CheckBox_建築設備の種類.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_建築設備の種類.Location = New System.Drawing.Point(274, 84)
        Me.CheckBox_建築設備の種類.Name = "CheckBox_建築設備の種類"
        Me.CheckBox_建築設備の種類.Size = New System.Drawing.Size(106, 16)
        Me.CheckBox_建築設備の種類.TabIndex = 6
        Me.CheckBox_建築設備の種類.Text = "建築設備の種類"
        Me.CheckBox_建築設備の種類.UseVisualStyleBackColor = True
        '
        'マスタインポートダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_キャンセル
        Me.ClientSize = New System.Drawing.Size(430, 271)
        Me.Controls.Add(Me.GroupBox_インポートするマスタの選択)
        Me.Controls.Add(Me.Button_キャンセル)
        Me.Controls.Add(Me.Button_インポート)
        Me.Controls.Add(Me.RadioButton_既存のマスタデータを上書きする)
        Me.Controls.Add(Me.RadioButton_既存のマスタデータを追加する)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "マスタインポートダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "マスタインポート"
        Me.GroupBox_インポートするマスタの選択.ResumeLayout(False)
        Me.GroupBox_インポートするマスタの選択.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton_既存のマスタデータを追加する As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_既存のマスタデータを上書きする As CALMETRO.NormalRadioButton
    Friend WithEvents Button_インポート As CALMETRO.NormalButton
    Friend WithEvents Button_キャンセル As CALMETRO.NormalButton
    Friend WithEvents GroupBox_インポートするマスタの選択 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_特定工程 As NormalCheckBox
    Friend WithEvents CheckBox_軒裏 As NormalCheckBox
    Friend WithEvents CheckBox_外壁 As NormalCheckBox
    Friend WithEvents CheckBox_屋根 As NormalCheckBox
    Friend WithEvents CheckBox_建築設備の設計に関し意見を聴いた者 As NormalCheckBox
    Friend WithEvents CheckBox_工事施工者 As NormalCheckBox
    Friend WithEvents CheckBox_代理者_設計者_工事監理者 As NormalCheckBox
    Friend WithEvents CheckBox_建築主 As NormalCheckBox
    Friend WithEvents CheckBox_その他の区域_地域_地区又は街区 As NormalCheckBox
    Friend WithEvents CheckBox_建築設備の種類 As NormalCheckBox
End Class
