''' <summary>
''' 電話番号・ファックス番号用テキストボックス
''' </summary>
''' <remarks>Only the digits 0-9 and "-" can be typed.</remarks>
Public Class TelNumberTextBox
    Inherits NormalTextBox

    ''' <summary>
    ''' 数字とハイフン以外の入力を受け付けない
    ''' </summary>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        If Not Char.IsControl(e.KeyChar) AndAlso Not ("0"c <= e.KeyChar AndAlso e.KeyChar <= "9"c) AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub
End Class
