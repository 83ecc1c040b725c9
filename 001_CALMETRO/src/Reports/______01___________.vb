' Each time the report's Detail section formats, it tidies the postal code and phone text boxes,
' then fills the location box by joining four address fields from the XML data source and wrapping
' the result.
Imports System.Math
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
    Partial Public Class 確認申請書_昇降機以外の建築設備_別紙_他の工事施工者

        Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
            With DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
                ModTools.SpaceTrim(TextBox_郵便番号)
                ModTools.SpaceTrim(TextBox_電話番号)

                ' The four parts are concatenated in this order with no separator, each passed
                ' through NothingToEmpty first.
                TextBox_所在地.Text = ModTools.NothingToEmpty(.Field("所在地_都道府県", False)) + ModTools.NothingToEmpty(.Field("所在地_市区郡", False)) + ModTools.NothingToEmpty(.Field("所在地_区町村", False)) + ModTools.NothingToEmpty(.Field("所在地_番地", False))
                ' Wrapping must follow the join so it sees the whole address.
                TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 100)
            End With
        End Sub

    End Class
End Namespace
