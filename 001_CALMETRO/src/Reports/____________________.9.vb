' Each time the detail section is formatted, the handler fills the address text box by joining
' four fields from the report's XML data source and passing the result to NewWordWrap with 100.
Namespace Reports
Public Class 確認申請書_昇降機_別紙_他の工事施工者

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        SpaceTrim(TextBox_郵便番号)
        SpaceTrim(TextBox_電話番号)

        ' The four parts are concatenated in the order listed, with no separator between them.
        TextBox_所在地.Text = CStr(NothingToEmpty(xmlds.Field("所在地_都道府県", False))) & _
                              CStr(NothingToEmpty(xmlds.Field("所在地_市区郡", False))) & _
                              CStr(NothingToEmpty(xmlds.Field("所在地_区町村", False))) & _
                              CStr(NothingToEmpty(xmlds.Field("所在地_番地", False)))
        TextBox_所在地.Text = NewWordWrap(TextBox_所在地.Text, 100)
    End Sub

End Class
End Namespace
