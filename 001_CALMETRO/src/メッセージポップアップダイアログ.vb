''' <summary>
''' 入力の補足説明を表示する小さなポップアップ。一つのインスタンスを使い回し、表示中でも画面の入力を続けられる。
''' </summary>
Public Class メッセージポップアップダイアログ

    ''' <summary>
    ''' One instance is shared by every caller, so each ShowMessage reuses the same window instead
    ''' of stacking new popups.
    ''' </summary>
    Private Shared _instance As メッセージポップアップダイアログ

    ''' <summary>
    ''' 共有のインスタンスを返す。閉じられて破棄されていれば作り直す。
    ''' </summary>
    Public Shared Function GetInstance() As メッセージポップアップダイアログ
        ' Closing a form opened with Show disposes it, so after the close button the next call
        ' builds a fresh instance.
        If _instance Is Nothing OrElse _instance.IsDisposed Then
            _instance = New メッセージポップアップダイアログ
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' メッセージを表示する。表示中なら内容を差し替えて前面に出す。
    ''' </summary>
    ''' <param name="message">表示するメッセージ</param>
    ''' <param name="owner">所有するコントロール（画面）</param>
    Public Sub ShowMessage(ByVal message As String, Optional ByVal owner As IWin32Window = Nothing)
        Label_メッセージ.Text = message
        If Me.Visible Then
            Me.Activate()
        Else
            ' Show rather than ShowDialog keeps the popup modeless, so the owner screen stays
            ' usable.
            Me.Show(owner)
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
