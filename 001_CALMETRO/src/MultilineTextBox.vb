''' <summary>
''' マルチライン用TextBox
''' </summary>
''' <remarks></remarks>
Public Class MultilineTextBox
    Inherits NormalTextBox
    'アロー上下移動先の制御に利用
    Private _RowsPosition As Integer


    ''' <summary>
    ''' Carries the 1-based line number of the caret; raised when the caret or selection moves above
    ''' the last recorded line.
    ''' </summary>
    Public Event RowsMoveUp(ByVal rowIndex As Integer)

    ''' <summary>
    ''' Carries a 1-based line number; raised when the caret or selection end moves below the last
    ''' recorded line.
    ''' </summary>
    Public Event RowsMoveDown(ByVal rowIndex As Integer)

    ''' <summary>
    ''' Passes each wheel event outward so a containing control can react to it as well.
    ''' </summary>
    Public Event MultilineWheel(ByVal e As System.Windows.Forms.MouseEventArgs)


    ''' <summary>
    ''' マウスカーソルが押下されているか
    ''' </summary>
    ''' <remarks></remarks>
    Private _MouseDragMove As Boolean

    Public Sub New()
        MyBase.New()
        Me.Multiline = True
        _RowsPosition = CurrentLine()
        _MouseDragMove = False
    End Sub

    ''' <summary>
    ''' キー押下時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnKeyDown(e As System.Windows.Forms.KeyEventArgs)
        Try
            MyBase.OnKeyDown(e)

            Select Case e.KeyCode
                Case Keys.Up
                    ' Up fires RowsMoveUp when the caret line is above the recorded line, or when
                    ' the selection spans more than one line.
                    If (_RowsPosition > CurrentLine()) OrElse (EndCurrentLine <> CurrentLine()) Then
                        RaiseEvent RowsMoveUp(CurrentLine())
                    End If
                Case Keys.Down
                    If (_RowsPosition < CurrentLine()) OrElse (EndCurrentLine <> CurrentLine()) Then
                        ' For Down, the reported line is the end of the selection rather than its
                        ' start.
                        RaiseEvent RowsMoveDown(EndCurrentLine())
                    End If
            End Select

            ' Recording the line after every key gives the next handler a baseline to compare
            ' with.
            _RowsPosition = CurrentLine()
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try

    End Sub


    ''' <summary>
    ''' キーが押される時
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnKeyPress(e As System.Windows.Forms.KeyPressEventArgs)
        Try
            MyBase.OnKeyPress(e)

            ' Typing can change the caret line too, so KeyPress repeats the up and down comparison
            ' against the recorded line.
            If (_RowsPosition > CurrentLine()) Then
                RaiseEvent RowsMoveUp(CurrentLine())
            End If

            If (_RowsPosition < CurrentLine()) Then
                RaiseEvent RowsMoveDown(CurrentLine())
            End If

            _RowsPosition = CurrentLine()

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスボタン押下時
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnMouseDown(e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseDown(e)
            ' This flag is set on mouse down and cleared on mouse up, so OnMouseMove reacts only
            ' while a button is held.
            _MouseDragMove = True

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスボタンを離した時
    ''' </summary>
    ''' <param name="mevent"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnMouseUp(mevent As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseUp(mevent)
            _MouseDragMove = False

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub


    ''' <summary>
    ''' カーソル移動時
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnMouseMove(e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseMove(e)

            If (CurrentLine() = EndCurrentLine) OrElse (_MouseDragMove = False) Then Exit Sub

            If (_RowsPosition > CurrentLine()) Then
                RaiseEvent RowsMoveUp(CurrentLine())
            ElseIf (_RowsPosition < EndCurrentLine) Then
                RaiseEvent RowsMoveDown(EndCurrentLine())
            End If

            ' Recording the start line after each move means the next movement is compared against
            ' it.
            _RowsPosition = CurrentLine()

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 行数取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LineCount() As Integer
        ' The index TextLength lies on the last line, so this returns the number of lines. An
        ' empty box counts as one line.
        Return LineOf(TextLength)
    End Function

    ' Mono の GetLineFromCharIndex は行を 1 から数えるので、先頭の行番号を引いて 1 から数える
    Private Function LineOf(index As Integer) As Integer
        ' The result is 1-based whichever way the base counts. For example, a char on the third
        ' line gives 2-0+1 = 3 if the first line is 0, or 3-1+1 = 3 if it is 1.
        Return GetLineFromCharIndex(index) - GetLineFromCharIndex(0) + 1
    End Function


    ''' <summary>
    ''' カレントの行数を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CurrentLine() As Integer
        ' Returns the line holding the start of the selection, which is the caret line when
        ' nothing is selected.
        Return LineOf(SelectionStart)
    End Function


    ''' <summary>
    ''' 選択されている最後の行
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function EndCurrentLine() As Integer
        ' With no selection this equals CurrentLine, so the handlers above treat unequal values as
        ' a multi-line selection.
        Return LineOf(SelectionStart + SelectionLength)
    End Function


    ''' <summary>
    ''' ホイールイベント
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnMouseWheel(e As System.Windows.Forms.MouseEventArgs)
        Try
            ' The base handler runs first, so any default wheel handling happens before the event
            ' is raised.
            MyBase.OnMouseWheel(e)
            'イベントで通知
            RaiseEvent MultilineWheel(e)
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

End Class
