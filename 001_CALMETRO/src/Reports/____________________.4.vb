' On each detail format, strips spaces from the postal code and phone boxes, then joins the
' address fields from the XML data source and wraps the result.
Namespace Reports
Public Class 確認申請書_工作物_別紙_他の工事施工者

    ''' <summary>
    ''' 取得した各種データをレポートフォームに適用する時に発生するイベント
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The report's data source must be an XMLDataSource, or this conversion fails.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        'スペース文字を除去する
        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        'textBox_所在地
        TextBox_所在地.Text = ModTools.NothingToEmpty(ds.Field("所在地_都道府県", False)) & _
                    ModTools.NothingToEmpty(ds.Field("所在地_市区郡", False)) & _
                    ModTools.NothingToEmpty(ds.Field("所在地_区町村", False)) & _
                    ModTools.NothingToEmpty(ds.Field("所在地_番地", False))
        ' Wraps the joined address with 100 as the wrap argument.
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 100)

    End Sub

End Class
End Namespace
