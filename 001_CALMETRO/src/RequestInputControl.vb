Imports CALMETRO.Entity
Imports CALMETRO.Util
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RequestInputControl
    Inherits MasterControl
    Implements 物件更新IF

#Region "プロパティ"

    ''' <summary>
    ''' Plain accessor over _申請書 with no checks, so assigning here or calling InitializeEntity both
    ''' replace the entity that 物件ID reads.
    ''' </summary>
    Public Property 申請書 As 申請書
        Get
            Return _申請書
        End Get
        Set(value As 申請書)
            _申請書 = value
        End Set
    End Property

    ''' <summary>
    ''' Read from the current entity on every call, so it follows any later replacement of _申請書.
    ''' </summary>
    Public ReadOnly Property 物件ID As String Implements 物件更新IF.物件ID
        Get
            ' Throws if 申請書 has been set to Nothing. The field starts as a new instance and is not
            ' checked here.
            Return _申請書.物件ID
        End Get
    End Property

#End Region


#Region "定数"

    ''' <summary>
    ''' Passed as wParam with WM_SETREDRAW: 0 stops the control from redrawing, 1 lets it redraw
    ''' again.
    ''' </summary>
    Public Const Win32False As Integer = 0
    Public Const Win32True As Integer = 1

    '******SendMessageの定義（キャプション付きの従来のビルトインコントロール用）*********
    '通常のエディットボックス等は上のように書けば良いのですが、
    'キャプション付きの従来のビルトインコントロールにはプロパティ設定値が
    'Formへ実行時に逆反映される時がある為、色が変わってしまう事があります。
    'それを回避する方法として、SendMessageを用います。
    'SendMessage()を呼び出し関数自身が次のオーナードロー、ペインティングイベントを
    '発生させる事によりコントロールの色が変わる事を回避できます。
    Public Declare Auto Function SendMessage Lib "user32.dll" ( _
         ByVal hWnd As IntPtr, _
         ByVal msg As Int32, _
         ByVal wParam As Int32, _
         ByVal lParam As Int32 _
         ) As IntPtr

#End Region

#Region "定数"
    ''' <summary>
    ''' Fetched through GetInstance when the control is created, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Private _info物件検索 As 物件検索 = 物件検索.GetInstance()
    Private _eventCode As Integer
    ''' <summary>
    ''' Starts as a new instance so that 物件ID can be read before InitializeEntity is called.
    ''' </summary>
    Private _申請書 As New 申請書
    Private _prevRowIndex As Integer = 2
    ''' <summary>
    ''' Protected, so derived controls can read and set it directly.
    ''' </summary>
    Protected _MoveCancel As Boolean = False
    Private _SaveEntity As Object
#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region


    ''' <summary>
    ''' 物件検索Infoの		
    ''' </summary>
    Public Sub InitializeEntity(entity As 申請書)
        ' The caller's object becomes the control's entity as given. If entity is Nothing, the
        ' next line throws.
        _申請書 = entity

        ' Only existing forms, where 新規フラグ is False, try to load saved data. New forms keep the
        ' values passed in.
        If _申請書.基本情報.新規フラグ = False Then
            ' Saved data is read only when the form is not new and its data file exists. Otherwise
            ' the entity passed in is used as given, and no error is raised.
            If (System.IO.File.Exists(AppSettings.GetDataFilePath(_申請書.基本情報)) = True) Then
                'ファイルを読み込む
                Dim xml As XDocument = XDocument.Load(AppSettings.GetDataFilePath(_申請書.基本情報))
                ' The root element must be 申請書. The conversion of older entity layouts runs right
                ' after this, inside the same check, so it only touches data read from a file.
                SetXmlToEntity(xml.Element("申請書"), _申請書, False)

                '旧Entityから新Entityへの変換処理（途上対応なので随時修正要）
                ObsoleteManager.ConvertEntity(_申請書)
            End If
        End If
    End Sub


#Region "定数"
    ''' <summary>
    ''' Row height in pixels, kept apart from the designer's RowTemplate height of 21.
    ''' </summary>
    Private Const gridRowHeight As Integer = 30
    Private _RowIndex As Integer = 0

    '整合性チェックエラーダイアログ
    Private Shared _validateDialog As 整合性チェックエラーダイアログ

    ''' <summary>
    ''' Nullable, so it can hold True, False or Nothing. It starts as False rather than Nothing.
    ''' </summary>
    Private _CompareResult As Boolean? = False

#End Region

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' InitializeComponent here never assigns components, so this check keeps Dispose from
            ' using Nothing. When disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base class is disposed even when disposing the components
            ' throws.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RequestInputControl))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AppMenuPanel = New System.Windows.Forms.Panel()
        Me.Label_物件名 = New CALMETRO.NormalLabel()
        Me.Button_申請書データ削除 = New CALMETRO.NormalButton()
        Me.Button_一覧に戻る = New CALMETRO.NormalButton()
        Me.Button_申請書データ読込 = New CALMETRO.NormalButton()
        Me.Button_電子申請書等作成 = New CALMETRO.NormalButton()
        Me.Button_書面申請書等作成 = New CALMETRO.NormalButton()
        Me.Button_保存 = New CALMETRO.NormalButton()
        Me.Button_メインメニューへ = New CALMETRO.NormalButton()
        Me.ControlMenuPanel = New System.Windows.Forms.Panel()
        Me.GridFramePanel = New System.Windows.Forms.Panel()
        Me.ControlMenuDataGridView = New CALMETRO.NormalDataGridView()
        Me.タイトル = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入力画面 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ソート = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.イベントコード = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputPanel = New System.Windows.Forms.Panel()
        Me.AppMenuPanel.SuspendLayout()
        Me.ControlMenuPanel.SuspendLayout()
        Me.GridFramePanel.SuspendLayout()
        CType(Me.ControlMenuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AppMenuPanel
        '
        Me.AppMenuPanel.Controls.Add(Me.Label_物件名)
        Me.AppMenuPanel.Controls.Add(Me.Button_申請書データ削除)
        Me.AppMenuPanel.Controls.Add(Me.Button_一覧に戻る)
        Me.AppMenuPanel.Controls.Add(Me.Button_申請書データ読込)
        Me.AppMenuPanel.Controls.Add(Me.Button_電子申請書等作成)
        Me.AppMenuPanel.Controls.Add(Me.Button_書面申請書等作成)
        Me.AppMenuPanel.Controls.Add(Me.Button_保存)
        Me.AppMenuPanel.Controls.Add(Me.Button_メインメニューへ)
        Me.AppMenuPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AppMenuPanel.Location = New System.Drawing.Point(0, 0)
        Me.AppMenuPanel.Name = "AppMenuPanel"
        Me.AppMenuPanel.Padding = New System.Windows.Forms.Padding(15, 0, 10, 10)
        Me.AppMenuPanel.Size = New System.Drawing.Size(1015, 90)
        Me.AppMenuPanel.TabIndex = 0
        '
        'Label_物件名
        '
        Me.Label_物件名.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_物件名.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label_物件名.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_物件名.ForeColor = System.Drawing.Color.White
        Me.Label_物件名.Location = New System.Drawing.Point(15, 55)
        Me.Label_物件名.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_物件名.Name = "Label_物件名"
        Me.Label_物件名.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label_物件名.Size = New System.Drawing.Size(990, 25)
        Me.Label_物件名.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_物件名.TabIndex = 8
        Me.Label_物件名.Text = "物件名"
        Me.Label_物件名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_申請書データ削除
        '
        Me.Button_申請書データ削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_申請書データ削除.Image = CType(resources.GetObject("Button_申請書データ削除.Image"), System.Drawing.Image)
        Me.Button_申請書データ削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_申請書データ削除.Location = New System.Drawing.Point(900, 12)
        Me.Button_申請書データ削除.Name = "Button_申請書データ削除"
        Me.Button_申請書データ削除.Size = New System.Drawing.Size(105, 35)
        Me.Button_申請書データ削除.TabIndex = 7
        Me.Button_申請書データ削除.Text = "申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "データ削除"
        Me.Button_申請書データ削除.UseVisualStyleBackColor = True
        '
        'Button_一覧に戻る
        '
        Me.Button_一覧に戻る.Image = CType(resources.GetObject("Button_一覧に戻る.Image"), System.Drawing.Image)
        Me.Button_一覧に戻る.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_一覧に戻る.Location = New System.Drawing.Point(545, 12)
        Me.Button_一覧に戻る.Name = "Button_一覧に戻る"
        Me.Button_一覧に戻る.Size = New System.Drawing.Size(105, 35)
        Me.Button_一覧に戻る.TabIndex = 6
        Me.Button_一覧に戻る.Text = "一覧に戻る"
        Me.Button_一覧に戻る.UseVisualStyleBackColor = True
        '
        'Button_申請書データ読込
        '
        Me.Button_申請書データ読込.Image = CType(resources.GetObject("Button_申請書データ読込.Image"), System.Drawing.Image)
        Me.Button_申請書データ読込.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_申請書データ読込.Location = New System.Drawing.Point(439, 12)
        Me.Button_申請書データ読込.Name = "Button_申請書データ読込"
        Me.Button_申請書データ読込.Size = New System.Drawing.Size(105, 35)
        Me.Button_申請書データ読込.TabIndex = 5
        Me.Button_申請書データ読込.Text = "　申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　データ読込"
        Me.Button_申請書データ読込.UseVisualStyleBackColor = True
        '
        'Button_電子申請書等作成
        '
        Me.Button_電子申請書等作成.Image = CType(resources.GetObject("Button_電子申請書等作成.Image"), System.Drawing.Image)
        Me.Button_電子申請書等作成.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_電子申請書等作成.Location = New System.Drawing.Point(333, 12)
        Me.Button_電子申請書等作成.Name = "Button_電子申請書等作成"
        Me.Button_電子申請書等作成.Size = New System.Drawing.Size(105, 35)
        Me.Button_電子申請書等作成.TabIndex = 4
        Me.Button_電子申請書等作成.Text = "　電子申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　等作成"
        Me.Button_電子申請書等作成.UseVisualStyleBackColor = True
        '
        'Button_書面申請書等作成
        '
        Me.Button_書面申請書等作成.Image = CType(resources.GetObject("Button_書面申請書等作成.Image"), System.Drawing.Image)
        Me.Button_書面申請書等作成.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_書面申請書等作成.Location = New System.Drawing.Point(227, 12)
        Me.Button_書面申請書等作成.Name = "Button_書面申請書等作成"
        Me.Button_書面申請書等作成.Size = New System.Drawing.Size(105, 35)
        Me.Button_書面申請書等作成.TabIndex = 3
        Me.Button_書面申請書等作成.Text = "　書面申請書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　等作成"
        Me.Button_書面申請書等作成.UseVisualStyleBackColor = True
        '
        'Button_保存
        '
        Me.Button_保存.Image = CType(resources.GetObject("Button_保存.Image"), System.Drawing.Image)
        Me.Button_保存.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_保存.Location = New System.Drawing.Point(121, 12)
        Me.Button_保存.Name = "Button_保存"
        Me.Button_保存.Size = New System.Drawing.Size(105, 35)
        Me.Button_保存.TabIndex = 2
        Me.Button_保存.Text = "保存"
        Me.Button_保存.UseVisualStyleBackColor = True
        '
        'Button_メインメニューへ
        '
        Me.Button_メインメニューへ.Image = CType(resources.GetObject("Button_メインメニューへ.Image"), System.Drawing.Image)
        Me.Button_メインメニューへ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_メインメニューへ.Location = New System.Drawing.Point(15, 12)
        Me.Button_メインメニューへ.Name = "Button_メインメニューへ"
        Me.Button_メインメニューへ.Size = New System.Drawing.Size(105, 35)
        Me.Button_メインメニューへ.TabIndex = 1
        Me.Button_メインメニューへ.Text = "メインメニューへ"
        Me.Button_メインメニューへ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_メインメニューへ.UseVisualStyleBackColor = True
        '
        'ControlMenuPanel
        '
        Me.ControlMenuPanel.Controls.Add(Me.GridFramePanel)
        Me.ControlMenuPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ControlMenuPanel.Location = New System.Drawing.Point(0, 90)
        Me.ControlMenuPanel.Name = "ControlMenuPanel"
        Me.ControlMenuPanel.Size = New System.Drawing.Size(165, 610)
        Me.ControlMenuPanel.TabIndex = 1
        '
        'GridFramePanel
        '
        Me.GridFramePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridFramePanel.Controls.Add(Me.ControlMenuDataGridView)
        Me.GridFramePanel.Location = New System.Drawing.Point(15, 0)
        Me.GridFramePanel.Name = "GridFramePanel"
        Me.GridFramePanel.Size = New System.Drawing.Size(148, 610)
        Me.GridFramePanel.TabIndex = 1
        '
        'ControlMenuDataGridView
        '
        Me.ControlMenuDataGridView.AllowUserToAddRows = False
        Me.ControlMenuDataGridView.AllowUserToDeleteRows = False
        Me.ControlMenuDataGridView.AllowUserToResizeColumns = False
        Me.ControlMenuDataGridView.AllowUserToResizeRows = False
        Me.ControlMenuDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.ControlMenuDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ControlMenuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ControlMenuDataGridView.ColumnHeadersVisible = False
        Me.ControlMenuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.タイトル, Me.入力画面, Me.ソート, Me.イベントコード})
        Me.ControlMenuDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.ControlMenuDataGridView.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ControlMenuDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ControlMenuDataGridView.MultiSelect = False
        Me.ControlMenuDataGridView.Name = "ControlMenuDataGridView"
        Me.ControlMenuDataGridView.RowHeadersVisible = False
        Me.ControlMenuDataGridView.RowTemplate.Height = 21
        Me.ControlMenuDataGridView.ShowCellToolTips = False
        Me.ControlMenuDataGridView.Size = New System.Drawing.Size(148, 608)
        Me.ControlMenuDataGridView.TabIndex = 0
        Me.ControlMenuDataGridView.TabStop = False
        '
        'タイトル
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
        Me.タイトル.DefaultCellStyle = DataGridViewCellStyle1
        Me.タイトル.HeaderText = ""
        Me.タイトル.Name = "タイトル"
        Me.タイトル.ReadOnly = True
        Me.タイトル.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.タイトル.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.タイトル.Width = 20
        '
        '入力画面
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.入力画面.DefaultCellStyle = DataGridViewCellStyle2
        Me.入力画面.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.入力画面.HeaderText = ""
        Me.入力画面.Name = "入力画面"
        Me.入力画面.ReadOnly = True
        Me.入力画面.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.入力画面.Width = 127
        '
        'ソート
        '
        Me.ソート.HeaderText = ""
        Me.ソート.Name = "ソート"
        Me.ソート.ReadOnly = True
        Me.ソート.Visible = False
        '
        'イベントコード
        '
        Me.イベントコード.HeaderText = ""
        Me.イベントコード.Name = "イベントコード"
        Me.イベントコード.ReadOnly = True
        Me.イベントコード.Visible = False
        '
        'InputPanel
        '
        Me.InputPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputPanel.Location = New System.Drawing.Point(165, 90)
        Me.InputPanel.Name = "InputPanel"
        Me.InputPanel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.InputPanel.Size = New System.Drawing.Size(850, 610)
        Me.InputPanel.TabIndex = 2
        '
        'RequestInputControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.InputPanel)
        Me.Controls.Add(Me.ControlMenuPanel)
        Me.Controls.Add(Me.AppMenuPanel)
        Me.Name = "RequestInputControl"
        Me.Size = New System.Drawing.Size(1015, 700)
        Me.AppMenuPanel.ResumeLayout(False)
        Me.ControlMenuPanel.ResumeLayout(False)
        Me.GridFramePanel.ResumeLayout(False)
        CType(Me.ControlMenuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AppMenuPanel As System.Windows.Forms.Panel
    Friend WithEvents ControlMenuPanel As System.Windows.Forms.Panel
    Friend WithEvents Button_メインメニューへ As CALMETRO.NormalButton
    Friend WithEvents Button_一覧に戻る As CALMETRO.NormalButton
    Friend WithEvents ControlMenuDataGridView As CALMETRO.NormalDataGridView
    Friend WithEvents GridFramePanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Unlike the Friend fields, these are Protected, so derived controls can handle the save,
    ''' create, delete and load buttons and reach InputPanel.
    ''' </summary>
    Protected WithEvents Button_保存 As CALMETRO.NormalButton
    Protected WithEvents InputPanel As System.Windows.Forms.Panel
    Protected WithEvents Button_電子申請書等作成 As CALMETRO.NormalButton
    Protected WithEvents Button_書面申請書等作成 As CALMETRO.NormalButton
    Protected WithEvents Button_申請書データ削除 As NormalButton
    Protected WithEvents Button_申請書データ読込 As NormalButton
    Friend WithEvents Label_物件名 As NormalLabel
    ''' <summary>
    ''' ソート and イベントコード are hidden. The grid therefore shows only タイトル at 20 pixels and the 入力画面
    ''' button column at 127 pixels, 147 in total, which fits the 148-pixel frame.
    ''' </summary>
    Friend WithEvents タイトル As DataGridViewTextBoxColumn
    Friend WithEvents 入力画面 As DataGridViewButtonColumn
    Friend WithEvents ソート As DataGridViewTextBoxColumn
    Friend WithEvents イベントコード As DataGridViewTextBoxColumn
End Class
