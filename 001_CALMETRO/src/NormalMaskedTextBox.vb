''' <summary>
''' 標準マスク付きテキストボックス（郵便番号など）
''' </summary>
''' <remarks>While focused the box shows FocusedBackColor, as NormalTextBox does.</remarks>
Public Class NormalMaskedTextBox
    Inherits MaskedTextBox

    'フォーカス取得前の背景色
    Private _backColor As Color

    ''' <summary>
    ''' フォーカスがある間の背景色（Color.Empty なら変えない）
    ''' </summary>
    Public Property FocusedBackColor As Color

    ''' <summary>
    ''' フォーカス取得時に背景色を切り替える
    ''' </summary>
    Protected Overrides Sub OnEnter(e As EventArgs)
        _backColor = Me.BackColor
        If Not Me.FocusedBackColor.IsEmpty Then Me.BackColor = Me.FocusedBackColor
        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' フォーカス喪失時に背景色を戻す
    ''' </summary>
    Protected Overrides Sub OnLeave(e As EventArgs)
        If Not Me.FocusedBackColor.IsEmpty Then Me.BackColor = _backColor
        MyBase.OnLeave(e)
    End Sub
End Class
