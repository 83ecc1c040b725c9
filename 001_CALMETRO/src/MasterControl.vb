Imports System.Windows.Forms

''' <summary>
''' 画面、入力フォームの基底コントロール（MasterDialogと同じエラー処理、入力チェック済フラグを持つ）
''' </summary>
Public Class MasterControl
  Inherits UserControl

  '入力チェック済フラグ
  Private _inputCheck As Boolean

  ''' <summary>
  ''' Reading this runs InputCheck first so an override can set the flag; the base InputCheck leaves
  ''' it unchanged.
  ''' </summary>
  Public Property InputInfo() As Boolean
    Get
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

  ''' <summary>
  ''' エラーを記録して表示する。AppExitがTrueならアプリケーションを終了する。
  ''' </summary>
  Public Sub OnError(ByVal Ex As Exception, Optional ByVal AppExit As Boolean = True)
    Dim t As TraceSourceManager = New TraceSourceManager()
    t.WriteErrorLog(Ex)
    MessageBox.Show(Ex.Message.ToString, Me.Name.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
    If AppExit = True Then
      Application.Exit()
    End If

  End Sub
End Class
