' Serves as a shared base form for dialogs: it hides its icon and taskbar entry, keeps an
' input-checked flag, reports errors and builds a preset print dialog. Reading InputInfo first
' calls the overridable InputCheck, so a subclass decides the flag's value there. OnError writes
' the exception to a log, shows its message titled with the form name, and by default exits the
' application.
Imports Ionic.Zip
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Resources

Public Class MasterDialog
  '入力チェック済フラグ
  Private _inputCheck As Boolean

  Public Property InputInfo() As Boolean
    Get
      ' The base InputCheck does nothing, so unless an override assigns the flag, the last stored
      ' value is returned.
      Call InputCheck()
      Return _inputCheck
    End Get
    Set(ByVal Value As Boolean)
      _inputCheck = Value
    End Set
  End Property

  Public Overridable Sub InputCheck()
    'オーバーライド側で実装する
  End Sub

  '----引数部分　ERIRCT特注応急部分
  Public Sub OnError(ByVal Ex As Exception, Optional ByVal AppExit As Boolean = True)
    Dim t As TraceSourceManager = New TraceSourceManager()
    t.WriteErrorLog(Ex)
    MessageBox.Show(Ex.Message.ToString, Me.Name.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
    If AppExit = True Then
      Application.Exit()
    End If

  End Sub

  '(デフォルトコンストラクタ)
  Public Sub New()
    'ここは絶対コメントアウトしたら駄目
    'InitializeComponentはデザイナーのソースコード内にある
    'フォーム、コントロールを初期化する
    'デザイナーのソースコードが消えるので削除しない
    InitializeComponent()
    'アイコン非表示
    Me.ShowIcon = False
    'タスクバーに表示しない
    Me.ShowInTaskbar = False
  End Sub

  ''' <summary>印刷ダイアログを作成する。</summary>
  ''' <returns>印刷ダイアログ。</returns>
  Protected Overridable Function CreatePrintDialog() As PrintDialog
    Dim dialog As New PrintDialog

    dialog.Document = New Printing.PrintDocument

    ' The loop has no Exit For, so the last A4 entry wins; if no A4 entry exists, the default size
    ' stays.
    For Each size As Printing.PaperSize In dialog.PrinterSettings.PaperSizes
      If size.Kind = Printing.PaperKind.A4 Then
        dialog.Document.DefaultPageSettings.PaperSize = size
        dialog.Document.DefaultPageSettings.Landscape = False
      End If
    Next

    dialog.UseEXDialog = True
    dialog.AllowSomePages = True
    dialog.PrinterSettings.MinimumPage = 1
    dialog.PrinterSettings.MaximumPage = 999
    dialog.PrinterSettings.FromPage = 1
    dialog.PrinterSettings.ToPage = 1

    Return dialog
  End Function
End Class
