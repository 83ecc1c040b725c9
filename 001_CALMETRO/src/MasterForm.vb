Imports System.Windows.Forms

''' <summary>
''' メインメニューの基底フォーム（MasterDialogと同じエラー処理を持つ）
''' </summary>
Public Class MasterForm
  Inherits Form

  ''' <summary>
  ''' エラーを記録して表示する。AppExitがTrueならアプリケーションを終了する。
  ''' </summary>
  Public Sub OnError(ByVal Ex As Exception, Optional ByVal AppExit As Boolean = True)
    ' The error is logged first, then shown. Because AppExit defaults to True, a caller that
    ' passes only Ex ends the application after OK.
    Dim t As TraceSourceManager = New TraceSourceManager()
    t.WriteErrorLog(Ex)
    MessageBox.Show(Ex.Message.ToString, Me.Name.ToString, MessageBoxButtons.OK, MessageBoxIcon.Error)
    If AppExit = True Then
      Application.Exit()
    End If

  End Sub
End Class
