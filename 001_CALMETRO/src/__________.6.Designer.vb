<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class オプションダイアログ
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OptionTab = New System.Windows.Forms.TabControl()
        Me.TabPage_物件データ保存先 = New System.Windows.Forms.TabPage()
        Me.Button_物件データ保存先_物件データインポート = New CALMETRO.NormalButton()
        Me.Button_物件データ保存先_物件データエクスポート = New CALMETRO.NormalButton()
        Me.Button_物件データ保存先_標準設定に戻す = New CALMETRO.NormalButton()
        Me.LinkLabel_物件データ保存先_移行手順 = New System.Windows.Forms.LinkLabel()
        Me.Label_物件データ保存先_移行手順 = New CALMETRO.NormalLabel()
        Me.Button_物件データ保存先_保存 = New CALMETRO.NormalButton()
        Me.InformationLabel2 = New CALMETRO.NormalLabel()
        Me.InformationLabel1 = New CALMETRO.NormalLabel()
        Me.Button_物件データ保存先_参照 = New CALMETRO.FolderSearchButton()
        Me.TextBox_物件データ保存先 = New CALMETRO.NormalTextBox()
        Me.Label_物件データ保存先 = New CALMETRO.NormalLabel()
        Me.TabPage_申請ファイル出力先 = New System.Windows.Forms.TabPage()
        Me.Label_申請ファイル出力先 = New CALMETRO.NormalLabel()
        Me.Button_申請ファイル出力先_保存 = New CALMETRO.NormalButton()
        Me.TextBox_申請ファイル出力先 = New CALMETRO.NormalTextBox()
        Me.Button_申請ファイル出力先_参照 = New CALMETRO.FolderSearchButton()
        Me.TabPage_検査機関 = New System.Windows.Forms.TabPage()
        Me.Button_検査機関_リセット = New CALMETRO.NormalButton()
        Me.TextBox_検査機関_代表者名 = New CALMETRO.NormalTextBox()
        Me.TextBox_検査機関_機関名 = New CALMETRO.NormalTextBox()
        Me.Label_検査機関_代表者名 = New CALMETRO.NormalLabel()
        Me.Label_検査機関_機関名 = New CALMETRO.NormalLabel()
        Me.Button_検査機関_保存 = New CALMETRO.NormalButton()
        Me.TabPage_郵便番号データ取込 = New System.Windows.Forms.TabPage()
        Me.Label_郵便番号CSVダウンロード = New CALMETRO.NormalLabel()
        Me.LinkLabel_郵便番号CSVダウンロードリンク = New System.Windows.Forms.LinkLabel()
        Me.Label_郵便番号CSVファイル = New CALMETRO.NormalLabel()
        Me.Button_郵便番号データ取込 = New CALMETRO.NormalButton()
        Me.TextBox_郵便番号CSVファイル = New CALMETRO.NormalTextBox()
        Me.Button_郵便番号CSVファイル_参照 = New CALMETRO.FileOpenButton()
        Me.TabPage_お知らせ表示設定 = New System.Windows.Forms.TabPage()
        Me.Label_お知らせ表示設定_日以内のもの = New CALMETRO.NormalLabel()
        Me.Label_お知らせ表示設定_日以内のものを表示 = New CALMETRO.NormalLabel()
        Me.Label_お知らせ表示設定_強調表示機関 = New CALMETRO.NormalLabel()
        Me.TextBox_お知らせ表示設定_表示期間 = New CALMETRO.NumberTextBox()
        Me.Label_お知らせ表示設定_表示対象データ = New CALMETRO.NormalLabel()
        Me.TextBox_お知らせ表示設定_アクセントカラー期間 = New CALMETRO.NumberTextBox()
        Me.Button_お知らせ表示設定_保存 = New CALMETRO.NormalButton()
        Me.TabPage_物件ロック解除 = New System.Windows.Forms.TabPage()
        Me.Label_ロック解除2 = New CALMETRO.NormalLabel()
        Me.Button_ロック解除_再表示 = New CALMETRO.NormalButton()
        Me.DataGridView_ロック解除_物件 = New CALMETRO.NormalDataGridView()
        Me.Column_ロック解除_物件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_ロック解除_物件ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_ロック解除_解除 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label_ロック解除 = New CALMETRO.NormalLabel()
        Me.TabPage_委任状本文 = New System.Windows.Forms.TabPage()
        Me.TextBox_委任状本文 = New CALMETRO.MultilineTextBox()
        Me.Label_委任状本文変更 = New CALMETRO.NormalLabel()
        Me.RadioButton_委任状本文変更_有 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_委任状本文変更_無 = New CALMETRO.NormalRadioButton()
        Me.Button_委任状本文_保存 = New CALMETRO.NormalButton()
        Me.OptionTab.SuspendLayout()
        Me.TabPage_物件データ保存先.SuspendLayout()
        Me.TabPage_申請ファイル出力先.SuspendLayout()
        Me.TabPage_検査機関.SuspendLayout()
        Me.TabPage_郵便番号データ取込.SuspendLayout()
        Me.TabPage_お知らせ表示設定.SuspendLayout()
        Me.TabPage_物件ロック解除.SuspendLayout()
        CType(Me.DataGridView_ロック解除_物件, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_委任状本文.SuspendLayout()
        Me.SuspendLayout()
        '
        'OptionTab
        '
        Me.OptionTab.Controls.Add(Me.TabPage_物件データ保存先)
        Me.OptionTab.Controls.Add(Me.TabPage_申請ファイル出力先)
        Me.OptionTab.Controls.Add(Me.TabPage_検査機関)
        Me.OptionTab.Controls.Add(Me.TabPage_郵便番号データ取込)
        Me.OptionTab.Controls.Add(Me.TabPage_お知らせ表示設定)
        Me.OptionTab.Controls.Add(Me.TabPage_物件ロック解除)
        Me.OptionTab.Controls.Add(Me.TabPage_委任状本文)
        Me.OptionTab.Location = New System.Drawing.Point(10, 10)
        Me.OptionTab.Name = "OptionTab"
        Me.OptionTab.SelectedIndex = 0
        Me.OptionTab.Size = New System.Drawing.Size(640, 195)
        Me.OptionTab.TabIndex = 0
        '
        'TabPage_物件データ保存先
        '
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_物件データインポート)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_物件データエクスポート)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_標準設定に戻す)
        Me.TabPage_物件データ保存先.Controls.Add(Me.LinkLabel_物件データ保存先_移行手順)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Label_物件データ保存先_移行手順)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_保存)
        Me.TabPage_物件データ保存先.Controls.Add(Me.InformationLabel2)
        Me.TabPage_物件データ保存先.Controls.Add(Me.InformationLabel1)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Button_物件データ保存先_参照)
        Me.TabPage_物件データ保存先.Controls.Add(Me.TextBox_物件データ保存先)
        Me.TabPage_物件データ保存先.Controls.Add(Me.Label_物件データ保存先)
        Me.TabPage_物件データ保存先.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_物件データ保存先.Name = "TabPage_物件データ保存先"
        Me.TabPage_物件データ保存先.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_物件データ保存先.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_物件データ保存先.TabIndex = 4
        Me.TabPage_物件データ保存先.Text = "物件データ保存先"
        Me.TabPage_物件データ保存先.UseVisualStyleBackColor = True
        '
        'Button_物件データ保存先_物件データインポート
        '
        Me.Button_物件データ保存先_物件データインポート.Location = New System.Drawing.Point(323, 133)
        Me.Button_物件データ保存先_物件データインポート.Name = "Button_物件データ保存先_物件データインポート"
        Me.Button_物件データ保存先_物件データインポート.Size = New System.Drawing.Size(120, 25)
        Me.Button_物件データ保存先_物件データインポート.TabIndex = 5
        Me.Button_物件データ保存先_物件データインポート.Text = "物件データインポート"
        Me.Button_物件データ保存先_物件データインポート.UseVisualStyleBackColor = True
        '
        'Button_物件データ保存先_物件データエクスポート
        '
        Me.Button_物件データ保存先_物件データエクスポート.Location = New System.Drawing.Point(180, 133)
        Me.Button_物件データ保存先_物件データエクスポート.Name = "Button_物件データ保存先_物件データエクスポート"
        Me.Button_物件データ保存先_物件データエクスポート.Size = New System.Drawing.Size(120, 25)
        Me.Button_物件データ保存先_物件データエクスポート.TabIndex = 4
        Me.Button_物件データ保存先_物件データエクスポート.Text = "物件データエクスポート"
        Me.Button_物件データ保存先_物件データエクスポート.UseVisualStyleBackColor = True
        '
        'Button_物件データ保存先_標準設定に戻す
        '
        Me.Button_物件データ保存先_標準設定に戻す.Location = New System.Drawing.Point(30, 133)
        Me.Button_物件データ保存先_標準設定に戻す.Name = "Button_物件データ保存先_標準設定に戻す"
        Me.Button_物件データ保存先_標準設定に戻す.Size = New System.Drawing.Size(100, 25)
        Me.Button_物件データ保存先_標準設定に戻す.TabIndex = 3
        Me.Button_物件データ保存先_標準設定に戻す.Text = "標準設定に戻す"
        Me.Button_物件データ保存先_標準設定に戻す.UseVisualStyleBackColor = True
        '
        'LinkLabel_物件データ保存先_移行手順
        '
        Me.LinkLabel_物件データ保存先_移行手順.AutoSize = True
        Me.LinkLabel_物件データ保存先_移行手順.Location = New System.Drawing.Point(552, 15)
        Me.LinkLabel_物件データ保存先_移行手順.Name = "LinkLabel_物件データ保存先_移行手順"
        Me.LinkLabel_物件データ保存先_移行手順.Size = New System.Drawing.Size(30, 12)
        Me.LinkLabel_物件データ保存先_移行手順.TabIndex = 7
        Me.LinkLabel_物件データ保存先_移行手順.TabStop = True
        Me.LinkLabel_物件データ保存先_移行手順.Text = "こちら"
        '
        'Label_物件データ保存先_移行手順
        '
        Me.Label_物件データ保存先_移行手順.AutoSize = True
        Me.Label_物件データ保存先_移行手順.Location = New System.Drawing.Point(380, 15)
        Me.Label_物件データ保存先_移行手順.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件データ保存先_移行手順.Name = "Label_物件データ保存先_移行手順"
        Me.Label_物件データ保存先_移行手順.Size = New System.Drawing.Size(175, 12)
        Me.Label_物件データ保存先_移行手順.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件データ保存先_移行手順.TabIndex = 0
        Me.Label_物件データ保存先_移行手順.Text = "※これまでの物件データ移行手順は"
        '
        'Button_物件データ保存先_保存
        '
        Me.Button_物件データ保存先_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_物件データ保存先_保存.Name = "Button_物件データ保存先_保存"
        Me.Button_物件データ保存先_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_物件データ保存先_保存.TabIndex = 6
        Me.Button_物件データ保存先_保存.Text = "保存"
        Me.Button_物件データ保存先_保存.UseVisualStyleBackColor = True
        '
        'InformationLabel2
        '
        Me.InformationLabel2.AutoSize = True
        Me.InformationLabel2.Location = New System.Drawing.Point(28, 107)
        Me.InformationLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationLabel2.Name = "InformationLabel2"
        Me.InformationLabel2.Size = New System.Drawing.Size(280, 12)
        Me.InformationLabel2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.InformationLabel2.TabIndex = 0
        Me.InformationLabel2.Text = "※ フォルダを変更すると、物件データの再読込を行います。"
        '
        'InformationLabel1
        '
        Me.InformationLabel1.AutoSize = True
        Me.InformationLabel1.Location = New System.Drawing.Point(28, 87)
        Me.InformationLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationLabel1.Name = "InformationLabel1"
        Me.InformationLabel1.Size = New System.Drawing.Size(552, 12)
        Me.InformationLabel1.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.InformationLabel1.TabIndex = 0
        Me.InformationLabel1.Text = "※ 複数名や複数PCで物件データを共有されたい場合はネットワークサーバ、外付けハードディスク等をご指定下さい。"
        '
        'Button_物件データ保存先_参照
        '
        Me.Button_物件データ保存先_参照.Description = "物件データ保存先フォルダ"
        Me.Button_物件データ保存先_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_物件データ保存先_参照.Name = "Button_物件データ保存先_参照"
        Me.Button_物件データ保存先_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_物件データ保存先_参照.TabIndex = 2
        Me.Button_物件データ保存先_参照.Text = "参照"
        Me.Button_物件データ保存先_参照.UseVisualStyleBackColor = True
        '
        'TextBox_物件データ保存先
        '
        Me.TextBox_物件データ保存先.BackColor = System.Drawing.Color.White
        Me.TextBox_物件データ保存先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_物件データ保存先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_物件データ保存先.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_物件データ保存先.MultiTextWidthB = 0
        Me.TextBox_物件データ保存先.Name = "TextBox_物件データ保存先"
        Me.TextBox_物件データ保存先.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_物件データ保存先.TabIndex = 1
        '
        'Label_物件データ保存先
        '
        Me.Label_物件データ保存先.AutoSize = True
        Me.Label_物件データ保存先.Location = New System.Drawing.Point(30, 30)
        Me.Label_物件データ保存先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件データ保存先.Name = "Label_物件データ保存先"
        Me.Label_物件データ保存先.Size = New System.Drawing.Size(128, 12)
        Me.Label_物件データ保存先.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_物件データ保存先.TabIndex = 0
        Me.Label_物件データ保存先.Text = "物件データ保存先フォルダ"
        '
        'TabPage_申請ファイル出力先
        '
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Label_申請ファイル出力先)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Button_申請ファイル出力先_保存)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.TextBox_申請ファイル出力先)
        Me.TabPage_申請ファイル出力先.Controls.Add(Me.Button_申請ファイル出力先_参照)
        Me.TabPage_申請ファイル出力先.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_申請ファイル出力先.Name = "TabPage_申請ファイル出力先"
        Me.TabPage_申請ファイル出力先.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_申請ファイル出力先.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_申請ファイル出力先.TabIndex = 0
        Me.TabPage_申請ファイル出力先.Text = "申請ファイル出力先"
        Me.TabPage_申請ファイル出力先.UseVisualStyleBackColor = True
        '
        'Label_申請ファイル出力先
        '
        Me.Label_申請ファイル出力先.AutoSize = True
        Me.Label_申請ファイル出力先.Location = New System.Drawing.Point(30, 30)
        Me.Label_申請ファイル出力先.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_申請ファイル出力先.Name = "Label_申請ファイル出力先"
        Me.Label_申請ファイル出力先.Size = New System.Drawing.Size(134, 12)
        Me.Label_申請ファイル出力先.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_申請ファイル出力先.TabIndex = 0
        Me.Label_申請ファイル出力先.Text = "申請ファイル出力先フォルダ"
        '
        'Button_申請ファイル出力先_保存
        '
        Me.Button_申請ファイル出力先_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_申請ファイル出力先_保存.Name = "Button_申請ファイル出力先_保存"
        Me.Button_申請ファイル出力先_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_申請ファイル出力先_保存.TabIndex = 3
        Me.Button_申請ファイル出力先_保存.Text = "保存"
        Me.Button_申請ファイル出力先_保存.UseVisualStyleBackColor = True
        '
        'TextBox_申請ファイル出力先
        '
        Me.TextBox_申請ファイル出力先.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請ファイル出力先.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_申請ファイル出力先.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_申請ファイル出力先.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_申請ファイル出力先.MultiTextWidthB = 0
        Me.TextBox_申請ファイル出力先.Name = "TextBox_申請ファイル出力先"
        Me.TextBox_申請ファイル出力先.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_申請ファイル出力先.TabIndex = 1
        '
        'Button_申請ファイル出力先_参照
        '
        Me.Button_申請ファイル出力先_参照.Description = "申請ファイル出力先フォルダ"
        Me.Button_申請ファイル出力先_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_申請ファイル出力先_参照.Name = "Button_申請ファイル出力先_参照"
        Me.Button_申請ファイル出力先_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_申請ファイル出力先_参照.TabIndex = 2
        Me.Button_申請ファイル出力先_参照.Text = "参照"
        Me.Button_申請ファイル出力先_参照.UseVisualStyleBackColor = True
        '
        'TabPage_検査機関
        '
        Me.TabPage_検査機関.Controls.Add(Me.Button_検査機関_リセット)
        Me.TabPage_検査機関.Controls.Add(Me.TextBox_検査機関_代表者名)
        Me.TabPage_検査機関.Controls.Add(Me.TextBox_検査機関_機関名)
        Me.TabPage_検査機関.Controls.Add(Me.Label_検査機関_代表者名)
        Me.TabPage_検査機関.Controls.Add(Me.Label_検査機関_機関名)
        Me.TabPage_検査機関.Controls.Add(Me.Button_検査機関_保存)
        Me.TabPage_検査機関.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_検査機関.Name = "TabPage_検査機関"
        Me.TabPage_検査機関.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_検査機関.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_検査機関.TabIndex = 3
        Me.TabPage_検査機関.Text = "検査機関"
        Me.TabPage_検査機関.UseVisualStyleBackColor = True
        '
        'Button_検査機関_リセット
        '
        Me.Button_検査機関_リセット.Location = New System.Drawing.Point(520, 15)
        Me.Button_検査機関_リセット.Name = "Button_検査機関_リセット"
        Me.Button_検査機関_リセット.Size = New System.Drawing.Size(70, 25)
        Me.Button_検査機関_リセット.TabIndex = 1
        Me.Button_検査機関_リセット.Text = "リセット"
        Me.Button_検査機関_リセット.UseVisualStyleBackColor = True
        '
        'TextBox_検査機関_代表者名
        '
        Me.TextBox_検査機関_代表者名.BackColor = System.Drawing.Color.White
        Me.TextBox_検査機関_代表者名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_検査機関_代表者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_検査機関_代表者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_検査機関_代表者名.Location = New System.Drawing.Point(110, 85)
        Me.TextBox_検査機関_代表者名.MaxLength = 100
        Me.TextBox_検査機関_代表者名.MultiTextWidthB = 0
        Me.TextBox_検査機関_代表者名.Name = "TextBox_検査機関_代表者名"
        Me.TextBox_検査機関_代表者名.Size = New System.Drawing.Size(480, 19)
        Me.TextBox_検査機関_代表者名.TabIndex = 3
        '
        'TextBox_検査機関_機関名
        '
        Me.TextBox_検査機関_機関名.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_検査機関_機関名.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_検査機関_機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_検査機関_機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_検査機関_機関名.Location = New System.Drawing.Point(110, 50)
        Me.TextBox_検査機関_機関名.MaxLength = 100
        Me.TextBox_検査機関_機関名.MultiTextWidthB = 0
        Me.TextBox_検査機関_機関名.Name = "TextBox_検査機関_機関名"
        Me.TextBox_検査機関_機関名.Size = New System.Drawing.Size(480, 19)
        Me.TextBox_検査機関_機関名.TabIndex = 2
        '
        'Label_検査機関_代表者名
        '
        Me.Label_検査機関_代表者名.AutoSize = True
        Me.Label_検査機関_代表者名.Location = New System.Drawing.Point(30, 88)
        Me.Label_検査機関_代表者名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査機関_代表者名.Name = "Label_検査機関_代表者名"
        Me.Label_検査機関_代表者名.Size = New System.Drawing.Size(53, 12)
        Me.Label_検査機関_代表者名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_検査機関_代表者名.TabIndex = 0
        Me.Label_検査機関_代表者名.Text = "代表者名"
        '
        'Label_検査機関_機関名
        '
        Me.Label_検査機関_機関名.AutoSize = True
        Me.Label_検査機関_機関名.Location = New System.Drawing.Point(30, 53)
        Me.Label_検査機関_機関名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_検査機関_機関名.Name = "Label_検査機関_機関名"
        Me.Label_検査機関_機関名.Size = New System.Drawing.Size(41, 12)
        Me.Label_検査機関_機関名.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_検査機関_機関名.TabIndex = 0
        Me.Label_検査機関_機関名.Text = "機関名"
        '
        'Button_検査機関_保存
        '
        Me.Button_検査機関_保存.Location = New System.Drawing.Point(550, 122)
        Me.Button_検査機関_保存.Name = "Button_検査機関_保存"
        Me.Button_検査機関_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_検査機関_保存.TabIndex = 4
        Me.Button_検査機関_保存.Text = "保存"
        Me.Button_検査機関_保存.UseVisualStyleBackColor = True
        '
        'TabPage_郵便番号データ取込
        '
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Label_郵便番号CSVダウンロード)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.LinkLabel_郵便番号CSVダウンロードリンク)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Label_郵便番号CSVファイル)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Button_郵便番号データ取込)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.TextBox_郵便番号CSVファイル)
        Me.TabPage_郵便番号データ取込.Controls.Add(Me.Button_郵便番号CSVファイル_参照)
        Me.TabPage_郵便番号データ取込.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_郵便番号データ取込.Name = "TabPage_郵便番号データ取込"
        Me.TabPage_郵便番号データ取込.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_郵便番号データ取込.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_郵便番号データ取込.TabIndex = 1
        Me.TabPage_郵便番号データ取込.Text = "郵便番号データ取込"
        Me.TabPage_郵便番号データ取込.UseVisualStyleBackColor = True
        '
        'Label_郵便番号CSVダウンロード
        '
        Me.Label_郵便番号CSVダウンロード.AutoSize = True
        Me.Label_郵便番号CSVダウンロード.Location = New System.Drawing.Point(30, 105)
        Me.Label_郵便番号CSVダウンロード.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号CSVダウンロード.Name = "Label_郵便番号CSVダウンロード"
        Me.Label_郵便番号CSVダウンロード.Size = New System.Drawing.Size(153, 12)
        Me.Label_郵便番号CSVダウンロード.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号CSVダウンロード.TabIndex = 5
        Me.Label_郵便番号CSVダウンロード.Text = "郵便番号CSVダウンロードURL"
        '
        'LinkLabel_郵便番号CSVダウンロードリンク
        '
        Me.LinkLabel_郵便番号CSVダウンロードリンク.AutoSize = True
        Me.LinkLabel_郵便番号CSVダウンロードリンク.Location = New System.Drawing.Point(30, 125)
        Me.LinkLabel_郵便番号CSVダウンロードリンク.Name = "LinkLabel_郵便番号CSVダウンロードリンク"
        Me.LinkLabel_郵便番号CSVダウンロードリンク.Size = New System.Drawing.Size(39, 12)
        Me.LinkLabel_郵便番号CSVダウンロードリンク.TabIndex = 4
        Me.LinkLabel_郵便番号CSVダウンロードリンク.TabStop = True
        Me.LinkLabel_郵便番号CSVダウンロードリンク.Text = "http://"
        '
        'Label_郵便番号CSVファイル
        '
        Me.Label_郵便番号CSVファイル.AutoSize = True
        Me.Label_郵便番号CSVファイル.Location = New System.Drawing.Point(30, 30)
        Me.Label_郵便番号CSVファイル.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_郵便番号CSVファイル.Name = "Label_郵便番号CSVファイル"
        Me.Label_郵便番号CSVファイル.Size = New System.Drawing.Size(110, 12)
        Me.Label_郵便番号CSVファイル.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_郵便番号CSVファイル.TabIndex = 0
        Me.Label_郵便番号CSVファイル.Text = "郵便番号CSVファイル"
        '
        'Button_郵便番号データ取込
        '
        Me.Button_郵便番号データ取込.Location = New System.Drawing.Point(550, 123)
        Me.Button_郵便番号データ取込.Name = "Button_郵便番号データ取込"
        Me.Button_郵便番号データ取込.Size = New System.Drawing.Size(70, 35)
        Me.Button_郵便番号データ取込.TabIndex = 3
        Me.Button_郵便番号データ取込.Text = "取込"
        Me.Button_郵便番号データ取込.UseVisualStyleBackColor = True
        '
        'TextBox_郵便番号CSVファイル
        '
        Me.TextBox_郵便番号CSVファイル.BackColor = System.Drawing.Color.White
        Me.TextBox_郵便番号CSVファイル.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_郵便番号CSVファイル.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_郵便番号CSVファイル.Location = New System.Drawing.Point(30, 55)
        Me.TextBox_郵便番号CSVファイル.MultiTextWidthB = 0
        Me.TextBox_郵便番号CSVファイル.Name = "TextBox_郵便番号CSVファイル"
        Me.TextBox_郵便番号CSVファイル.Size = New System.Drawing.Size(510, 19)
        Me.TextBox_郵便番号CSVファイル.TabIndex = 1
        '
        'Button_郵便番号CSVファイル_参照
        '
        Me.Button_郵便番号CSVファイル_参照.Filter = "CSV ファイル|*.csv"
        Me.Button_郵便番号CSVファイル_参照.Location = New System.Drawing.Point(550, 52)
        Me.Button_郵便番号CSVファイル_参照.Name = "Button_郵便番号CSVファイル_参照"
        Me.Button_郵便番号CSVファイル_参照.Size = New System.Drawing.Size(50, 25)
        Me.Button_郵便番号CSVファイル_参照.TabIndex = 2
        Me.Button_郵便番号CSVファイル_参照.Text = "参照"
        Me.Button_郵便番号CSVファイル_参照.Title = "郵便番号CSVファイル"
        Me.Button_郵便番号CSVファイル_参照.UseVisualStyleBackColor = True
        '
        'TabPage_お知らせ表示設定
        '
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.Label_お知らせ表示設定_日以内のもの)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.Label_お知らせ表示設定_日以内のものを表示)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.Label_お知らせ表示設定_強調表示機関)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.TextBox_お知らせ表示設定_表示期間)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.Label_お知らせ表示設定_表示対象データ)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.TextBox_お知らせ表示設定_アクセントカラー期間)
        Me.TabPage_お知らせ表示設定.Controls.Add(Me.Button_お知らせ表示設定_保存)
        Me.TabPage_お知らせ表示設定.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_お知らせ表示設定.Name = "TabPage_お知らせ表示設定"
        Me.TabPage_お知らせ表示設定.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_お知らせ表示設定.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_お知らせ表示設定.TabIndex = 2
        Me.TabPage_お知らせ表示設定.Text = "お知らせ表示設定"
        Me.TabPage_お知らせ表示設定.UseVisualStyleBackColor = True
        '
        'Label_お知らせ表示設定_日以内のもの
        '
        Me.Label_お知らせ表示設定_日以内のもの.AutoSize = True
        Me.Label_お知らせ表示設定_日以内のもの.Location = New System.Drawing.Point(175, 88)
        Me.Label_お知らせ表示設定_日以内のもの.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_お知らせ表示設定_日以内のもの.Name = "Label_お知らせ表示設定_日以内のもの"
        Me.Label_お知らせ表示設定_日以内のもの.Size = New System.Drawing.Size(70, 12)
        Me.Label_お知らせ表示設定_日以内のもの.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_お知らせ表示設定_日以内のもの.TabIndex = 5
        Me.Label_お知らせ表示設定_日以内のもの.Text = "日以内のもの"
        '
        'Label_お知らせ表示設定_日以内のものを表示
        '
        Me.Label_お知らせ表示設定_日以内のものを表示.AutoSize = True
        Me.Label_お知らせ表示設定_日以内のものを表示.Location = New System.Drawing.Point(175, 40)
        Me.Label_お知らせ表示設定_日以内のものを表示.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_お知らせ表示設定_日以内のものを表示.Name = "Label_お知らせ表示設定_日以内のものを表示"
        Me.Label_お知らせ表示設定_日以内のものを表示.Size = New System.Drawing.Size(103, 12)
        Me.Label_お知らせ表示設定_日以内のものを表示.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_お知らせ表示設定_日以内のものを表示.TabIndex = 2
        Me.Label_お知らせ表示設定_日以内のものを表示.Text = "日以内のものを表示"
        '
        'Label_お知らせ表示設定_強調表示機関
        '
        Me.Label_お知らせ表示設定_強調表示機関.AutoSize = True
        Me.Label_お知らせ表示設定_強調表示機関.Location = New System.Drawing.Point(30, 88)
        Me.Label_お知らせ表示設定_強調表示機関.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_お知らせ表示設定_強調表示機関.Name = "Label_お知らせ表示設定_強調表示機関"
        Me.Label_お知らせ表示設定_強調表示機関.Size = New System.Drawing.Size(77, 12)
        Me.Label_お知らせ表示設定_強調表示機関.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_お知らせ表示設定_強調表示機関.TabIndex = 3
        Me.Label_お知らせ表示設定_強調表示機関.Text = "強調表示期間"
        '
        'TextBox_お知らせ表示設定_表示期間
        '
        Me.TextBox_お知らせ表示設定_表示期間.BackColor = System.Drawing.Color.White
        Me.TextBox_お知らせ表示設定_表示期間.DecimalDigit = 0
        Me.TextBox_お知らせ表示設定_表示期間.DecimalValue = Nothing
        Me.TextBox_お知らせ表示設定_表示期間.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_お知らせ表示設定_表示期間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_お知らせ表示設定_表示期間.IntegerValue = Nothing
        Me.TextBox_お知らせ表示設定_表示期間.Location = New System.Drawing.Point(120, 37)
        Me.TextBox_お知らせ表示設定_表示期間.MaxLength = 3
        Me.TextBox_お知らせ表示設定_表示期間.MinusPermit = False
        Me.TextBox_お知らせ表示設定_表示期間.MultiTextWidthB = 0
        Me.TextBox_お知らせ表示設定_表示期間.Name = "TextBox_お知らせ表示設定_表示期間"
        Me.TextBox_お知らせ表示設定_表示期間.Size = New System.Drawing.Size(50, 19)
        Me.TextBox_お知らせ表示設定_表示期間.TabIndex = 1
        Me.TextBox_お知らせ表示設定_表示期間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_お知らせ表示設定_表示期間.TrimDecimalEndZero = False
        '
        'Label_お知らせ表示設定_表示対象データ
        '
        Me.Label_お知らせ表示設定_表示対象データ.AutoSize = True
        Me.Label_お知らせ表示設定_表示対象データ.Location = New System.Drawing.Point(30, 40)
        Me.Label_お知らせ表示設定_表示対象データ.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_お知らせ表示設定_表示対象データ.Name = "Label_お知らせ表示設定_表示対象データ"
        Me.Label_お知らせ表示設定_表示対象データ.Size = New System.Drawing.Size(81, 12)
        Me.Label_お知らせ表示設定_表示対象データ.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_お知らせ表示設定_表示対象データ.TabIndex = 0
        Me.Label_お知らせ表示設定_表示対象データ.Text = "表示対象データ"
        '
        'TextBox_お知らせ表示設定_アクセントカラー期間
        '
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.BackColor = System.Drawing.Color.White
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.DecimalDigit = 0
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.DecimalValue = Nothing
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.IntegerValue = Nothing
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.Location = New System.Drawing.Point(120, 85)
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.MaxLength = 3
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.MinusPermit = False
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.MultiTextWidthB = 0
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.Name = "TextBox_お知らせ表示設定_アクセントカラー期間"
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.Size = New System.Drawing.Size(50, 19)
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.TabIndex = 4
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_お知らせ表示設定_アクセントカラー期間.TrimDecimalEndZero = False
        '
        'Button_お知らせ表示設定_保存
        '
        Me.Button_お知らせ表示設定_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_お知らせ表示設定_保存.Name = "Button_お知らせ表示設定_保存"
        Me.Button_お知らせ表示設定_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_お知らせ表示設定_保存.TabIndex = 6
        Me.Button_お知らせ表示設定_保存.Text = "保存"
        Me.Button_お知らせ表示設定_保存.UseVisualStyleBackColor = True
        '
        'TabPage_物件ロック解除
        '
        Me.TabPage_物件ロック解除.Controls.Add(Me.Label_ロック解除2)
        Me.TabPage_物件ロック解除.Controls.Add(Me.Button_ロック解除_再表示)
        Me.TabPage_物件ロック解除.Controls.Add(Me.DataGridView_ロック解除_物件)
        Me.TabPage_物件ロック解除.Controls.Add(Me.Label_ロック解除)
        Me.TabPage_物件ロック解除.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_物件ロック解除.Name = "TabPage_物件ロック解除"
        Me.TabPage_物件ロック解除.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_物件ロック解除.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_物件ロック解除.TabIndex = 5
        Me.TabPage_物件ロック解除.Text = "物件ロック解除"
        Me.TabPage_物件ロック解除.UseVisualStyleBackColor = True
        '
        'Label_ロック解除2
        '
        Me.Label_ロック解除2.AutoSize = True
        Me.Label_ロック解除2.ForeColor = System.Drawing.Color.Blue
        Me.Label_ロック解除2.Location = New System.Drawing.Point(20, 43)
        Me.Label_ロック解除2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_ロック解除2.Name = "Label_ロック解除2"
        Me.Label_ロック解除2.Size = New System.Drawing.Size(556, 12)
        Me.Label_ロック解除2.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_ロック解除2.TabIndex = 0
        Me.Label_ロック解除2.Text = "※ 物件ロックを解除し複数名が同時に物件データを編集してしまった場合、後から保存した方の編集内容になります。"
        '
        'Button_ロック解除_再表示
        '
        Me.Button_ロック解除_再表示.Location = New System.Drawing.Point(440, 10)
        Me.Button_ロック解除_再表示.Name = "Button_ロック解除_再表示"
        Me.Button_ロック解除_再表示.Size = New System.Drawing.Size(60, 25)
        Me.Button_ロック解除_再表示.TabIndex = 1
        Me.Button_ロック解除_再表示.Text = "再表示"
        Me.Button_ロック解除_再表示.UseVisualStyleBackColor = True
        '
        'DataGridView_ロック解除_物件
        '
        Me.DataGridView_ロック解除_物件.AllowUserToAddRows = False
        Me.DataGridView_ロック解除_物件.AllowUserToDeleteRows = False
        Me.DataGridView_ロック解除_物件.AllowUserToResizeColumns = False
        Me.DataGridView_ロック解除_物件.AllowUserToResizeRows = False
        Me.DataGridView_ロック解除_物件.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_ロック解除_物件.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_ロック解除_物件.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_ロック解除_物件名, Me.Column_ロック解除_物件ID, Me.Column_ロック解除_解除})
        Me.DataGridView_ロック解除_物件.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.DataGridView_ロック解除_物件.Location = New System.Drawing.Point(20, 65)
        Me.DataGridView_ロック解除_物件.MultiSelect = False
        Me.DataGridView_ロック解除_物件.Name = "DataGridView_ロック解除_物件"
        Me.DataGridView_ロック解除_物件.ReadOnly = True
        Me.DataGridView_ロック解除_物件.RowHeadersVisible = False
        Me.DataGridView_ロック解除_物件.RowTemplate.Height = 21
        Me.DataGridView_ロック解除_物件.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_ロック解除_物件.Size = New System.Drawing.Size(480, 90)
        Me.DataGridView_ロック解除_物件.TabIndex = 2
        '
        'Column_ロック解除_物件名
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Column_ロック解除_物件名.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column_ロック解除_物件名.HeaderText = "物件名"
        Me.Column_ロック解除_物件名.Name = "Column_ロック解除_物件名"
        Me.Column_ロック解除_物件名.ReadOnly = True
        Me.Column_ロック解除_物件名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_ロック解除_物件名.Width = 400
        '
        'Column_ロック解除_物件ID
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Column_ロック解除_物件ID.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column_ロック解除_物件ID.HeaderText = "物件ID"
        Me.Column_ロック解除_物件ID.Name = "Column_ロック解除_物件ID"
        Me.Column_ロック解除_物件ID.ReadOnly = True
        Me.Column_ロック解除_物件ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column_ロック解除_物件ID.Visible = False
        '
        'Column_ロック解除_解除
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Column_ロック解除_解除.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_ロック解除_解除.HeaderText = ""
        Me.Column_ロック解除_解除.Name = "Column_ロック解除_解除"
        Me.Column_ロック解除_解除.ReadOnly = True
        Me.Column_ロック解除_解除.Width = 50
        '
        'Label_ロック解除
        '
        Me.Label_ロック解除.AutoSize = True
        Me.Label_ロック解除.Location = New System.Drawing.Point(20, 20)
        Me.Label_ロック解除.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_ロック解除.Name = "Label_ロック解除"
        Me.Label_ロック解除.Size = New System.Drawing.Size(377, 12)
        Me.Label_ロック解除.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_ロック解除.TabIndex = 0
        Me.Label_ロック解除.Text = "現在編集中の物件のロックを解除して、他のユーザーが編集できるようにします。"
        '
        'TabPage_委任状本文
        '
        Me.TabPage_委任状本文.Controls.Add(Me.TextBox_委任状本文)
        Me.TabPage_委任状本文.Controls.Add(Me.Label_委任状本文変更)
        Me.TabPage_委任状本文.Controls.Add(Me.RadioButton_委任状本文変更_有)
        Me.TabPage_委任状本文.Controls.Add(Me.RadioButton_委任状本文変更_無)
        Me.TabPage_委任状本文.Controls.Add(Me.Button_委任状本文_保存)
        Me.TabPage_委任状本文.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_委任状本文.Name = "TabPage_委任状本文"
        Me.TabPage_委任状本文.Size = New System.Drawing.Size(632, 169)
        Me.TabPage_委任状本文.TabIndex = 6
        Me.TabPage_委任状本文.Text = "委任状本文"
        Me.TabPage_委任状本文.UseVisualStyleBackColor = True
        '
        'TextBox_委任状本文
        '
        Me.TextBox_委任状本文.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任状本文.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_委任状本文.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_委任状本文.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_委任状本文.Location = New System.Drawing.Point(30, 80)
        Me.TextBox_委任状本文.Multiline = True
        Me.TextBox_委任状本文.MultiTextWidthB = 0
        Me.TextBox_委任状本文.Name = "TextBox_委任状本文"
        Me.TextBox_委任状本文.Size = New System.Drawing.Size(457, 44)
        Me.TextBox_委任状本文.TabIndex = 8
        '
        'Label_委任状本文変更
        '
        Me.Label_委任状本文変更.AutoSize = True
        Me.Label_委任状本文変更.Location = New System.Drawing.Point(30, 30)
        Me.Label_委任状本文変更.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_委任状本文変更.Name = "Label_委任状本文変更"
        Me.Label_委任状本文変更.Size = New System.Drawing.Size(391, 12)
        Me.Label_委任状本文変更.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_委任状本文変更.TabIndex = 5
        Me.Label_委任状本文変更.Text = "委任状の本文を変更する場合は、「変更する」を選択して本文を変更してください。"
        '
        'RadioButton_委任状本文変更_有
        '
        Me.RadioButton_委任状本文変更_有.AutoSize = True
        Me.RadioButton_委任状本文変更_有.CancelEnable = False
        Me.RadioButton_委任状本文変更_有.Location = New System.Drawing.Point(30, 55)
        Me.RadioButton_委任状本文変更_有.Name = "RadioButton_委任状本文変更_有"
        Me.RadioButton_委任状本文変更_有.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton_委任状本文変更_有.TabIndex = 6
        Me.RadioButton_委任状本文変更_有.Text = "変更する"
        Me.RadioButton_委任状本文変更_有.UseVisualStyleBackColor = True
        '
        'RadioButton_委任状本文変更_無
        '
        Me.RadioButton_委任状本文変更_無.AutoSize = True
        Me.RadioButton_委任状本文変更_無.CancelEnable = False
        Me.RadioButton_委任状本文変更_無.Location = New System.Drawing.Point(128, 55)
        Me.RadioButton_委任状本文変更_無.Name = "RadioButton_委任状本文変更_無"
        Me.RadioButton_委任状本文変更_無.Size = New System.Drawing.Size(76, 16)
        Me.RadioButton_委任状本文変更_無.TabIndex = 7
        Me.RadioButton_委任状本文変更_無.Text = "変更しない"
        Me.RadioButton_委任状本文変更_無.UseVisualStyleBackColor = True
        '
        'Button_委任状本文_保存
        '
        Me.Button_委任状本文_保存.Location = New System.Drawing.Point(550, 123)
        Me.Button_委任状本文_保存.Name = "Button_委任状本文_保存"
        Me.Button_委任状本文_保存.Size = New System.Drawing.Size(70, 35)
        Me.Button_委任状本文_保存.TabIndex = 9
        Me.Button_委任状本文_保存.Text = "保存"
        Me.Button_委任状本文_保存.UseVisualStyleBackColor = True
        '
        'オプションダイアログ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 215)
        Me.Controls.Add(Me.OptionTab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "オプションダイアログ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "オプション"
        Me.OptionTab.ResumeLayout(False)
        Me.TabPage_物件データ保存先.ResumeLayout(False)
        Me.TabPage_物件データ保存先.PerformLayout()
        Me.TabPage_申請ファイル出力先.ResumeLayout(False)
        Me.TabPage_申請ファイル出力先.PerformLayout()
        Me.TabPage_検査機関.ResumeLayout(False)
        Me.TabPage_検査機関.PerformLayout()
        Me.TabPage_郵便番号データ取込.ResumeLayout(False)
        Me.TabPage_郵便番号データ取込.PerformLayout()
        Me.TabPage_お知らせ表示設定.ResumeLayout(False)
        Me.TabPage_お知らせ表示設定.PerformLayout()
        Me.TabPage_物件ロック解除.ResumeLayout(False)
        Me.TabPage_物件ロック解除.PerformLayout()
        CType(Me.DataGridView_ロック解除_物件, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_委任状本文.ResumeLayout(False)
        Me.TabPage_委任状本文.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OptionTab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_申請ファイル出力先 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_郵便番号データ取込 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_申請ファイル出力先 As CALMETRO.NormalTextBox
    Friend WithEvents Button_申請ファイル出力先_参照 As CALMETRO.FolderSearchButton
    Friend WithEvents Button_申請ファイル出力先_保存 As CALMETRO.NormalButton
    Friend WithEvents Button_郵便番号データ取込 As CALMETRO.NormalButton
    Friend WithEvents TextBox_郵便番号CSVファイル As CALMETRO.NormalTextBox
    Friend WithEvents Button_郵便番号CSVファイル_参照 As CALMETRO.FileOpenButton
    Friend WithEvents Label_申請ファイル出力先 As CALMETRO.NormalLabel
    Friend WithEvents Label_郵便番号CSVファイル As CALMETRO.NormalLabel
    Friend WithEvents LinkLabel_郵便番号CSVダウンロードリンク As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage_お知らせ表示設定 As System.Windows.Forms.TabPage
    Friend WithEvents Button_お知らせ表示設定_保存 As CALMETRO.NormalButton
    Friend WithEvents Label_お知らせ表示設定_強調表示機関 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_お知らせ表示設定_表示期間 As CALMETRO.NumberTextBox
    Friend WithEvents Label_お知らせ表示設定_表示対象データ As CALMETRO.NormalLabel
    Friend WithEvents TextBox_お知らせ表示設定_アクセントカラー期間 As CALMETRO.NumberTextBox
    Friend WithEvents Label_郵便番号CSVダウンロード As CALMETRO.NormalLabel
    Friend WithEvents Label_お知らせ表示設定_日以内のもの As CALMETRO.NormalLabel
    Friend WithEvents Label_お知らせ表示設定_日以内のものを表示 As CALMETRO.NormalLabel
    Friend WithEvents TabPage_検査機関 As System.Windows.Forms.TabPage
    Friend WithEvents Label_検査機関_代表者名 As CALMETRO.NormalLabel
    Friend WithEvents Label_検査機関_機関名 As CALMETRO.NormalLabel
    Friend WithEvents Button_検査機関_保存 As CALMETRO.NormalButton
    Friend WithEvents TextBox_検査機関_代表者名 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_検査機関_機関名 As CALMETRO.NormalTextBox
    Friend WithEvents Button_検査機関_リセット As CALMETRO.NormalButton
    Friend WithEvents TabPage_物件データ保存先 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_物件ロック解除 As System.Windows.Forms.TabPage
    Friend WithEvents Label_物件データ保存先 As CALMETRO.NormalLabel
    Friend WithEvents Button_物件データ保存先_参照 As CALMETRO.FolderSearchButton
    Friend WithEvents TextBox_物件データ保存先 As CALMETRO.NormalTextBox
    Friend WithEvents Button_物件データ保存先_保存 As CALMETRO.NormalButton
    Friend WithEvents InformationLabel2 As CALMETRO.NormalLabel
    Friend WithEvents InformationLabel1 As CALMETRO.NormalLabel
    Friend WithEvents DataGridView_ロック解除_物件 As CALMETRO.NormalDataGridView
    Friend WithEvents Label_ロック解除 As CALMETRO.NormalLabel
    Friend WithEvents Column_ロック解除_物件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_ロック解除_物件ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_ロック解除_解除 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LinkLabel_物件データ保存先_移行手順 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label_物件データ保存先_移行手順 As CALMETRO.NormalLabel
    Friend WithEvents Button_物件データ保存先_物件データエクスポート As CALMETRO.NormalButton
    Friend WithEvents Button_物件データ保存先_標準設定に戻す As CALMETRO.NormalButton
    Friend WithEvents Button_ロック解除_再表示 As CALMETRO.NormalButton
    Friend WithEvents Button_物件データ保存先_物件データインポート As CALMETRO.NormalButton
    Friend WithEvents Label_ロック解除2 As CALMETRO.NormalLabel
    Friend WithEvents TabPage_委任状本文 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_委任状本文 As CALMETRO.MultilineTextBox
    Friend WithEvents Label_委任状本文変更 As CALMETRO.NormalLabel
    Friend WithEvents RadioButton_委任状本文変更_有 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_委任状本文変更_無 As CALMETRO.NormalRadioButton
    Friend WithEvents Button_委任状本文_保存 As CALMETRO.NormalButton
End Class
