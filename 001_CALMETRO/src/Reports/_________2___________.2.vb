' Formats each detail row by trimming the postal code and phone boxes, then joining four address
' fields from the XML data source into one wrapped address.
Namespace Reports
Public Class 確認申請書_工作物2_別紙_他の工事施工者

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        '所在地
        TextBox_所在地.Text = ModTools.NothingToEmpty(ds.Field("所在地_都道府県")) _
                                & ModTools.NothingToEmpty(ds.Field("所在地_市区郡")) _
                                & ModTools.NothingToEmpty(ds.Field("所在地_区町村")) _
                                & ModTools.NothingToEmpty(ds.Field("所在地_番地"))
        ' Wrapping runs after the join, so the width of 100 applies to the whole address rather
        ' than to each part.
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 100)

    End Sub

End Class
End Namespace
