''' <summary>
''' Builds each numbered entry form for an additional owner by passing this control's 種別, 区分 and
''' copy callback into it, labelling it with its index, and showing the copy button instead of the
''' add button.
''' </summary>
Public Class 入力フォーム_他の建築主_設置者_築造主

    Public Property 種別 As 入力フォーム_建築主_設置者_築造主.Enum_種別
    Public Property 区分 As GlobalConst.区分
    ''' <summary>
    ''' Each new entry gets the value held when it is created, so set this before entries are built.
    ''' </summary>
    Public Event_代表となる建築主の内容をコピー As Func(Of Entity.建築主_設置者_築造主)

    Protected Overrides Function GetFormControl(ByVal indexNumber As Integer) As EntityMasterControl(Of Entity.建築主_設置者_築造主)
        Dim result As New 入力フォーム_建築主_設置者_築造主

        result.種別 = Me.種別
        result.番号 = indexNumber
        ' 0 means no 区分 was set; the entry then keeps its own.
        If Me.区分 <> 0 Then
            result.区分 = Me.区分
        End If
        Dim 種別Name = 種別.ToString
        If 種別 = 入力フォーム_建築主_設置者_築造主.Enum_種別.建築主_設置者又は築造主 Then
            種別Name = "建築主、設置者又は築造主" '表示が異なる
        End If

        result.Label_建築主.Text = "　【1." & 種別Name & "】" & String.Format(" ({0})", indexNumber)
        result.Button_他の建築主を入力.Visible = False
        result.Button_代表となる建築主の内容をコピー.Visible = True
        result.Event_代表となる建築主の内容をコピー = Me.Event_代表となる建築主の内容をコピー

        Return result
    End Function
End Class

Public Class 入力フォーム_他の建築主_Base
    Inherits RequestInputIndexControl(Of Entity.建築主_設置者_築造主)
End Class
