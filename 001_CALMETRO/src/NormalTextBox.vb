''' <summary>
''' 標準テキストボックス
''' </summary>
''' <remarks>While focused the box shows FocusedBackColor; on leaving it gets its own colour back.</remarks>
Public Class NormalTextBox
    Inherits TextBox

    'フォーカス取得前の背景色
    Private _backColor As Color

    ''' <summary>
    ''' フォーカスがある間の背景色（Color.Empty なら変えない）
    ''' </summary>
    Public Property FocusedBackColor As Color

    ''' <summary>
    ''' 複数行入力時の1行の幅（バイト数、0 は指定なし）
    ''' </summary>
    Public Property MultiTextWidthB As Integer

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
