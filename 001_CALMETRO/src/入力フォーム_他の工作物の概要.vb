Public Class 入力フォーム_他の工作物の概要

    ''' <summary>
    ''' Builds the entry for one index; indexNumber is stored as 番号 and shown on the entry.
    ''' </summary>
    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.工作物の概要)
        Dim inputForm As New 入力フォーム_工作物の概要
        inputForm.番号 = indexNumber
        inputForm.Button_工作物の概要を入力.Visible = False

        Return inputForm
    End Function

End Class
