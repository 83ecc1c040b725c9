' Fills the group combo cell of every row in SpecificProcessDataGridView by passing it, cast to
' the custom combo cell type, to the single-cell overload.
Partial Public Class マスタ設定画面
    Inherits CALMETRO.MasterControl

    Sub SetListItem特定工程マスタグループ()
        For Each row As DataGridViewRow In SpecificProcessDataGridView.Rows
            SetListItem特定工程マスタグループ(CType(row.Cells(特定工程_グループ.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
        Next
    End Sub

End Class
