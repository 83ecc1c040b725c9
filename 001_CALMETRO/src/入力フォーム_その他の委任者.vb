Public Class 入力フォーム_その他の委任者

    ''' <summary>
    ''' indexNumber numbers each delegator control and suffixes its label, so 2 gives "その他の委任者2".
    ''' </summary>
    Protected Overrides Function GetFormControl(indexNumber As Integer) As EntityMasterControl(Of Entity.委任状_委任者)
        Dim inputForm As New 入力フォーム_委任者
        inputForm.番号 = indexNumber
        inputForm.Label_その他の委任者.Text = "　その他の委任者" & CStr(indexNumber)

        Return inputForm
    End Function

End Class
