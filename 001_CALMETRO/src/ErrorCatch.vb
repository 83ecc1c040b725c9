''' <summary>
''' Writes the exception to the error log through TraceSourceManager, then shows its message in an
''' error box titled with the application name, and then exits the application unless AppExit is
''' False.
''' </summary>
Module ErrorCatch
    ''' <summary>
    ''' エラー発生
    ''' </summary>
    ''' <param name="Ex"></param>
    ''' <remarks></remarks>
    Public Sub ErrorCall(Ex As Exception, Optional AppExit As Boolean = True)
        'ログ発生

        Dim TraceLog As New TraceSourceManager

        TraceLog.WriteErrorLog(Ex)

        'メッセージボックスにエラー内容をOKボタンで表示し、終了指定があればOK押下時にアプリケーション終了
        MessageBox.Show(Ex.Message.ToString, GlobalConst.ApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Error)

        If AppExit Then
            Application.Exit()
        End If
    End Sub

End Module
