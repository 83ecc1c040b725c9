''' <summary>
''' ファイル選択ボタン
''' </summary>
''' <remarks>A click opens a file dialog with Filter and Title; the chosen path is written into LinkTextBox.</remarks>
Public Class FileOpenButton
    Inherits NormalButton

    ''' <summary>
    ''' ファイルの種類（OpenFileDialog.Filter の書式）
    ''' </summary>
    Public Property Filter As String

    ''' <summary>
    ''' ダイアログのタイトル（Nothing は既定のタイトル）
    ''' </summary>
    Public Property Title As String

    ''' <summary>
    ''' 選択したファイルのパスを表示するテキストボックス
    ''' </summary>
    Public Property LinkTextBox As TextBoxBase

    ''' <summary>
    ''' ファイル選択ダイアログを表示し、選択されたパスを LinkTextBox に設定する
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Try
            MyBase.OnClick(e)
            Using dialog As New OpenFileDialog With {.Filter = Me.Filter, .Title = Me.Title, .RestoreDirectory = True}
                If dialog.ShowDialog(Me.FindForm()) = DialogResult.OK Then
                    Me.LinkTextBox.Text = dialog.FileName
                End If
            End Using
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub
End Class
