''' <summary>
''' Maps a 委任状_委任者 entity to and from the date, address and name controls, while 番号 is held in a
''' property rather than in a control.
''' </summary>
Public Class 入力フォーム_委任者

    Public Overrides Function GetValues() As Entity.委任状_委任者
        Return New Entity.委任状_委任者 With
            {.番号 = Me.番号,
            .日付 = Me.JapaneseCalendarControl_日付.GetValue(),
            .住所 = Me.TextBox_住所.Text,
            .氏名 = Me.TextBox_氏名.Text
            }
    End Function
    ''' <summary>
    ''' SetValues leaves 番号 untouched, so GetValues returns whatever number the caller last assigned
    ''' to the property.
    ''' </summary>
    Public Overrides Sub SetValues(entity As Entity.委任状_委任者)
        With entity
            Me.JapaneseCalendarControl_日付.SetValue(.日付)
            Me.TextBox_住所.Text = .住所
            Me.TextBox_氏名.Text = .氏名
        End With
    End Sub

    Public Property 番号 As Integer?
End Class

Public Class 入力フォーム_委任者_Base
    Inherits EntityMasterControl(Of Entity.委任状_委任者)
End Class
