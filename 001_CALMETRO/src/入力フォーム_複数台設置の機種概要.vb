Public Class 入力フォーム_複数台設置の機種概要

    ''' <summary>
    ''' Builds the elevator entry for one index; indexNumber is stored as 番号 and shown on the entry.
    ''' </summary>
    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.昇降機の概要)
        Dim inputForm As New 入力フォーム_昇降機の概要
        inputForm.番号 = indexNumber
        inputForm.Button_複数台設置の機種概要を入力.Visible = False

        Return inputForm
    End Function

End Class
