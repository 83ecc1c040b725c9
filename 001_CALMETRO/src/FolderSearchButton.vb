''' <summary>
''' フォルダ選択ボタン
''' </summary>
''' <remarks>A click opens a folder dialog starting at LinkTextBox's folder; the chosen folder is written back into it.</remarks>
Public Class FolderSearchButton
    Inherits NormalButton

    ''' <summary>
    ''' ダイアログに表示する説明（例: 物件データ保存先フォルダ）
    ''' </summary>
    Public Property Description As String

    ''' <summary>
    ''' 選択したフォルダのパスを表示するテキストボックス
    ''' </summary>
    Public Property LinkTextBox As TextBoxBase

    ''' <summary>
    ''' フォルダ選択ダイアログを表示し、選択されたパスを LinkTextBox に設定する
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        Try
            MyBase.OnClick(e)
            Using dialog As New FolderBrowserDialog With {.Description = Me.Description, .SelectedPath = Me.LinkTextBox.Text}
                If dialog.ShowDialog(Me.FindForm()) = DialogResult.OK Then
                    Me.LinkTextBox.Text = dialog.SelectedPath
                End If
            End Using
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub
End Class
