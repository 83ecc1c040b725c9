' Runs on each detail band format of the report, reading its XML data source to trim the postal
' code and phone boxes and fill the address box from four joined fields.
Imports GrapeCity.ActiveReports.Data
Namespace Reports
Public Class 中間検査申請書_別紙_他の工事施工者
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlSource As XMLDataSource = CType(Me.DataSource, XMLDataSource)

        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        TextBox_所在地.Text = ModTools.NothingToEmpty(xmlSource.Field("所在地_都道府県", False)) & ModTools.NothingToEmpty(xmlSource.Field("所在地_市区郡", False)) & ModTools.NothingToEmpty(xmlSource.Field("所在地_区町村", False)) & ModTools.NothingToEmpty(xmlSource.Field("所在地_番地", False))
        ' Wrapping runs after all four parts are joined, so breaks fall across the whole address
        ' rather than per field.
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 99)

    End Sub
End Class
End Namespace
