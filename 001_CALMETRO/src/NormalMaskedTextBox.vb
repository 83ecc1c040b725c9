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

    ''' <summary>
    ''' クリックで入力の後ろ（キーを受け付けないマスクの末尾など）に置かれたキャレットを、入力の末尾へ移す
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If Me.SelectionLength = 0 Then Me.SelectionStart = Math.Min(Me.SelectionStart, Me.MaskedTextProvider.LastAssignedPosition + 1)
    End Sub

    ''' <summary>
    ''' 入力された値（何も入力がなければ空文字。マスクのリテラルだけの "   -" は返さない）
    ''' </summary>
    Public Overrides Property Text As String
        Get
            If MyBase.Text = String.Empty OrElse Me.MaskedTextProvider.AssignedEditPositionCount = 0 Then Return String.Empty
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = value
        End Set
    End Property
End Class
