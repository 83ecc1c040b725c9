Public Class 入力フォーム_他の住宅部分の概要

    ''' <summary>
    ''' 一の建築物ごとの内容（各入力フォームの番号の選択肢）
    ''' </summary>
    Public Property 一の建築物ごとの内容リスト As New List(Of Entity.建築工事届_一の建築物ごとの内容)

    ''' <summary>
    ''' Builds the entry for one index; indexNumber is stored as 番号 and shown in its title.
    ''' </summary>
    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.建築工事届_住宅部分の概要)
        Dim inputForm As New 入力フォーム_住宅部分の概要(Me.一の建築物ごとの内容リスト)
        inputForm.番号 = indexNumber

        Return inputForm
    End Function

End Class
