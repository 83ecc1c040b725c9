<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 申請書インポートダイアログ
	Inherits MasterDialog

	'Form は Dispose をオーバーライドして、コンポーネントの一覧をクリーンアップします。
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
		Me.CloseButton = New CALMETRO.NormalButton()
		Me.ImportButton = New CALMETRO.NormalButton()
		Me.GroupBox_インポートファイル = New System.Windows.Forms.GroupBox()
		Me.TextBox_インポートファイル = New CALMETRO.NormalTextBox()
		Me.FileOpenButton_インポートファイル = New CALMETRO.FileOpenButton()
		Me.Label_説明 = New CALMETRO.NormalLabel()
		Me.GroupBox_インポート先情報 = New System.Windows.Forms.GroupBox()
		Me.Button_物件選択 = New CALMETRO.NormalButton()
		Me.CheckBox_建物名 = New CALMETRO.NormalCheckBox()
		Me.RadioButton_既存物件 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_新規物件 = New System.Windows.Forms.RadioButton()
		Me.ComboBox_申請書 = New CALMETRO.NormalComboBox()
		Me.TextBox_物件名 = New CALMETRO.NormalTextBox()
		Me.Label_申請書 = New CALMETRO.NormalLabel()
		Me.Label_物件名 = New CALMETRO.NormalLabel()
		Me.GroupBox_インポートファイル.SuspendLayout()
		Me.GroupBox_インポート先情報.SuspendLayout()
		Me.SuspendLayout()
		'
		'CloseButton
		'
		Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.CloseButton.Location = New System.Drawing.Point(455, 260)
		Me.CloseButton.Name = "CloseButton"
		Me.CloseButton.Size = New System.Drawing.Size(75, 23)
		Me.CloseButton.TabIndex = 4
		Me.CloseButton.Text = "閉じる"
		Me.CloseButton.UseVisualStyleBackColor = True
		'
		'ImportButton
		'
		Me.ImportButton.Location = New System.Drawing.Point(365, 260)
		Me.ImportButton.Name = "ImportButton"
		Me.ImportButton.Size = New System.Drawing.Size(75, 23)
		Me.ImportButton.TabIndex = 3
		Me.ImportButton.Text = "インポート"
		Me.ImportButton.UseVisualStyleBackColor = True
		'
		'GroupBox_インポートファイル
		'
		Me.GroupBox_インポートファイル.Controls.Add(Me.TextBox_インポートファイル)
		Me.GroupBox_インポートファイル.Controls.Add(Me.FileOpenButton_インポートファイル)
		Me.GroupBox_インポートファイル.Location = New System.Drawing.Point(15, 65)
		Me.GroupBox_インポートファイル.Name = "GroupBox_インポートファイル"
		Me.GroupBox_インポートファイル.Size = New System.Drawing.Size(520, 50)
		Me.GroupBox_インポートファイル.TabIndex = 1
		Me.GroupBox_インポートファイル.TabStop = False
		Me.GroupBox_インポートファイル.Text = "インポートするファイル"
		'
		'TextBox_インポートファイル
		'
		Me.TextBox_インポートファイル.BackColor = System.Drawing.Color.PaleTurquoise
		Me.TextBox_インポートファイル.FocusedBackColor = System.Drawing.Color.PaleTurquoise
		Me.TextBox_インポートファイル.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.TextBox_インポートファイル.Location = New System.Drawing.Point(15, 20)
		Me.TextBox_インポートファイル.MultiTextWidthB = 0
		Me.TextBox_インポートファイル.Name = "TextBox_インポートファイル"
		Me.TextBox_インポートファイル.Size = New System.Drawing.Size(400, 19)
		Me.TextBox_インポートファイル.TabIndex = 1
		Me.TextBox_インポートファイル.Tag = ""
		'
		'FileOpenButton_インポートファイル
		'
		Me.FileOpenButton_インポートファイル.Filter = Nothing
		Me.FileOpenButton_インポートファイル.Location = New System.Drawing.Point(430, 18)
		Me.FileOpenButton_インポートファイル.Name = "FileOpenButton_インポートファイル"
		Me.FileOpenButton_インポートファイル.Size = New System.Drawing.Size(75, 23)
		Me.FileOpenButton_インポートファイル.TabIndex = 2
		Me.FileOpenButton_インポートファイル.Tag = ""
		Me.FileOpenButton_インポートファイル.Text = "選択"
		Me.FileOpenButton_インポートファイル.Title = Nothing
		Me.FileOpenButton_インポートファイル.UseVisualStyleBackColor = True
		'
		'Label_説明
		'
		Me.Label_説明.AutoSize = True
		Me.Label_説明.Location = New System.Drawing.Point(15, 12)
		Me.Label_説明.Margin = New System.Windows.Forms.Padding(0)
		Me.Label_説明.Name = "Label_説明"
		Me.Label_説明.Size = New System.Drawing.Size(531, 36)
		Me.Label_説明.Style = CALMETRO.NormalLabel.EnumStyle.Normal
		Me.Label_説明.TabIndex = 0
		Me.Label_説明.Text = "エクスポートされた申請書ファイルを読み込んで、新規物件の作成や既存物件上に新規申請書を作成するための" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "機能" & _
	"です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既存申請書の上書きは、申請書編集画面から「申請書データ読込」機能を利用して行っ" & _
	"て下さい。"
		'
		'GroupBox_インポート先情報
		'
		Me.GroupBox_インポート先情報.Controls.Add(Me.Button_物件選択)
		Me.GroupBox_インポート先情報.Controls.Add(Me.CheckBox_建物名)
		Me.GroupBox_インポート先情報.Controls.Add(Me.RadioButton_既存物件)
		Me.GroupBox_インポート先情報.Controls.Add(Me.RadioButton_新規物件)
		Me.GroupBox_インポート先情報.Controls.Add(Me.ComboBox_申請書)
		Me.GroupBox_インポート先情報.Controls.Add(Me.TextBox_物件名)
		Me.GroupBox_インポート先情報.Controls.Add(Me.Label_申請書)
		Me.GroupBox_インポート先情報.Controls.Add(Me.Label_物件名)
		Me.GroupBox_インポート先情報.Location = New System.Drawing.Point(15, 130)
		Me.GroupBox_インポート先情報.Name = "GroupBox_インポート先情報"
		Me.GroupBox_インポート先情報.Size = New System.Drawing.Size(520, 115)
		Me.GroupBox_インポート先情報.TabIndex = 2
		Me.GroupBox_インポート先情報.TabStop = False
		Me.GroupBox_インポート先情報.Text = "インポート先情報"
		'
		'Button_物件選択
		'
		Me.Button_物件選択.Location = New System.Drawing.Point(430, 78)
		Me.Button_物件選択.Name = "Button_物件選択"
		Me.Button_物件選択.Size = New System.Drawing.Size(75, 23)
		Me.Button_物件選択.TabIndex = 6
		Me.Button_物件選択.Text = "選択"
		Me.Button_物件選択.UseVisualStyleBackColor = True
		Me.Button_物件選択.Visible = False
		'
		'CheckBox_建物名
		'
		Me.CheckBox_建物名.AutoSize = True
		Me.CheckBox_建物名.Location = New System.Drawing.Point(310, 25)
		Me.CheckBox_建物名.Name = "CheckBox_建物名"
		Me.CheckBox_建物名.Size = New System.Drawing.Size(190, 16)
		Me.CheckBox_建物名.TabIndex = 3
		Me.CheckBox_建物名.Text = "申請書内の建物名を物件名とする"
		Me.CheckBox_建物名.UseVisualStyleBackColor = True
		Me.CheckBox_建物名.Visible = False
		'
		'RadioButton_既存物件
		'
		Me.RadioButton_既存物件.AutoSize = True
		Me.RadioButton_既存物件.Location = New System.Drawing.Point(100, 25)
		Me.RadioButton_既存物件.Name = "RadioButton_既存物件"
		Me.RadioButton_既存物件.Size = New System.Drawing.Size(71, 16)
		Me.RadioButton_既存物件.TabIndex = 2
		Me.RadioButton_既存物件.TabStop = True
		Me.RadioButton_既存物件.Text = "既存物件"
		Me.RadioButton_既存物件.UseVisualStyleBackColor = True
		'
		'RadioButton_新規物件
		'
		Me.RadioButton_新規物件.AutoSize = True
		Me.RadioButton_新規物件.Location = New System.Drawing.Point(15, 25)
		Me.RadioButton_新規物件.Name = "RadioButton_新規物件"
		Me.RadioButton_新規物件.Size = New System.Drawing.Size(71, 16)
		Me.RadioButton_新規物件.TabIndex = 1
		Me.RadioButton_新規物件.TabStop = True
		Me.RadioButton_新規物件.Text = "新規物件"
		Me.RadioButton_新規物件.UseVisualStyleBackColor = True
		'
		'ComboBox_申請書
		'
		Me.ComboBox_申請書.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.ComboBox_申請書.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox_申請書.FocusedBackColor = System.Drawing.Color.PaleTurquoise
		Me.ComboBox_申請書.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.ComboBox_申請書.FormattingEnabled = True
		Me.ComboBox_申請書.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
		Me.ComboBox_申請書.Location = New System.Drawing.Point(65, 80)
		Me.ComboBox_申請書.Name = "ComboBox_申請書"
		Me.ComboBox_申請書.Size = New System.Drawing.Size(280, 20)
		Me.ComboBox_申請書.TabIndex = 5
		'
		'TextBox_物件名
		'
		Me.TextBox_物件名.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox_物件名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
		Me.TextBox_物件名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.TextBox_物件名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.TextBox_物件名.Location = New System.Drawing.Point(65, 50)
		Me.TextBox_物件名.MaxLength = 100
		Me.TextBox_物件名.MultiTextWidthB = 0
		Me.TextBox_物件名.Name = "TextBox_物件名"
		Me.TextBox_物件名.Size = New System.Drawing.Size(440, 19)
		Me.TextBox_物件名.TabIndex = 4
		'
		'Label_申請書
		'
		Me.Label_申請書.AutoSize = True
		Me.Label_申請書.Location = New System.Drawing.Point(15, 83)
		Me.Label_申請書.Margin = New System.Windows.Forms.Padding(0)
		Me.Label_申請書.Name = "Label_申請書"
		Me.Label_申請書.Size = New System.Drawing.Size(47, 12)
		Me.Label_申請書.Style = CALMETRO.NormalLabel.EnumStyle.Normal
		Me.Label_申請書.TabIndex = 0
		Me.Label_申請書.Text = "申請書："
		'
		'Label_物件名
		'
		Me.Label_物件名.AutoSize = True
		Me.Label_物件名.Location = New System.Drawing.Point(15, 53)
		Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
		Me.Label_物件名.Name = "Label_物件名"
		Me.Label_物件名.Size = New System.Drawing.Size(47, 12)
		Me.Label_物件名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
		Me.Label_物件名.TabIndex = 0
		Me.Label_物件名.Text = "物件名："
		'
		'申請書インポートダイアログ
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.CloseButton
		Me.ClientSize = New System.Drawing.Size(554, 295)
		Me.Controls.Add(Me.GroupBox_インポート先情報)
		Me.Controls.Add(Me.Label_説明)
		Me.Controls.Add(Me.GroupBox_インポートファイル)
		Me.Controls.Add(Me.ImportButton)
		Me.Controls.Add(Me.CloseButton)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "申請書インポートダイアログ"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "申請書のインポート"
		Me.GroupBox_インポートファイル.ResumeLayout(False)
		Me.GroupBox_インポートファイル.PerformLayout()
		Me.GroupBox_インポート先情報.ResumeLayout(False)
		Me.GroupBox_インポート先情報.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents CloseButton As NormalButton
	Friend WithEvents ImportButton As NormalButton
	Friend WithEvents GroupBox_インポートファイル As System.Windows.Forms.GroupBox
	Friend WithEvents Label_説明 As NormalLabel
	Friend WithEvents GroupBox_インポート先情報 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox_インポートファイル As NormalTextBox
	Friend WithEvents FileOpenButton_インポートファイル As FileOpenButton
	Friend WithEvents ComboBox_申請書 As NormalComboBox
	Friend WithEvents TextBox_物件名 As NormalTextBox
	Friend WithEvents Label_申請書 As NormalLabel
	Friend WithEvents Label_物件名 As NormalLabel
	Friend WithEvents RadioButton_既存物件 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton_新規物件 As System.Windows.Forms.RadioButton
	Friend WithEvents CheckBox_建物名 As NormalCheckBox
	Friend WithEvents Button_物件選択 As NormalButton
End Class
