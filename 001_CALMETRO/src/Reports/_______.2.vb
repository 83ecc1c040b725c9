Namespace Reports
Public Class 確認申請書_建築物_別紙_他の工事施工者
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' Fields below come from the report's XML data source for the record being formatted.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        SpaceTrim(Me.TextBox_郵便番号)
        SpaceTrim(Me.TextBox_電話番号)


        ' The four address parts are joined in order with no separators, then the result is
        ' rewrapped at width 95.
        Me.TextBox_所在地.Text = NothingToEmpty(ds.Field("所在地_都道府県")) & NothingToEmpty(ds.Field("所在地_市区郡")) & NothingToEmpty(ds.Field("所在地_区町村")) & NothingToEmpty(ds.Field("所在地_番地"))
        Me.TextBox_所在地.Text = NewWordWrap(Me.TextBox_所在地.Text, 95)
    End Sub


End Class
End Namespace
