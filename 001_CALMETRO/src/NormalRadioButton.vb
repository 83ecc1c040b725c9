''' <summary>
''' 標準ラジオボタン
''' </summary>
Public Class NormalRadioButton
    Inherits RadioButton

    ''' <summary>
    ''' True のとき、選択済みのボタンをもう一度クリックすると選択を解除する（回答を空に戻せる）
    ''' </summary>
    Public Property CancelEnable As Boolean

    ''' <summary>
    ''' クリック時処理
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        Dim wasChecked As Boolean = Me.Checked
        MyBase.OnClick(e)
        If Me.CancelEnable AndAlso wasChecked Then Me.Checked = False
    End Sub
End Class
