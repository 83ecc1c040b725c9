' Runs as each detail record is formatted: tidies the postal code and phone boxes, then joins four
' location fields of the current record into one address and wraps it.
Namespace Reports
Public Class 完了検査申請書_別紙_他の工事施工者

    Private Sub Detail_Format(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles Detail.Format

        ' CType throws if the report's data source is not an XMLDataSource.
        Dim DS As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        '住所
        TextBox_所在地.Text = NothingToEmpty(DS.Field("所在地_都道府県", False)) _
                            & NothingToEmpty(DS.Field("所在地_市区郡", False)) _
                            & NothingToEmpty(DS.Field("所在地_区町村", False)) _
                            & NothingToEmpty(DS.Field("所在地_番地", False))
        ' The parts join with no separator, then NewWordWrap gets the whole address with 99.
        TextBox_所在地.Text = NewWordWrap(TextBox_所在地.Text, 99)

    End Sub

End Class
End Namespace
