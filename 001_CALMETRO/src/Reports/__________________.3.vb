Namespace Reports
Public Class 完了検査申請書_別紙_その他の設計者
    'レイアウト変更回数を数える
    Private layoutActionCount As Integer = 0

    ''' <summary>
    ''' Runs on each detail Format event, reading the address parts from the report's XML data
    ''' source and rewrapping two text boxes.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        'XMLデータソース
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        'レイアウト変更
        If layoutActionCount < 3 Then
            ' The counter is a field that is never reset, so only the first three detail formats
            ' get PrintSection.
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        Call ModTools.SpaceTrim(TextBox_郵便番号)
        Call ModTools.SpaceTrim(TextBox_電話番号)

        ' Joins the four 所在地 fields in this order, replacing the box's current text, before the
        ' result is wrapped at 99 below.
        TextBox_所在地.Text = _
            ModTools.NothingToEmpty(ds.Field("所在地_都道府県", False)) _
            & ModTools.NothingToEmpty(ds.Field("所在地_市区郡", False)) _
            & ModTools.NothingToEmpty(ds.Field("所在地_区町村", False)) _
            & ModTools.NothingToEmpty(ds.Field("所在地_番地", False))

        '所在地
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 99)

        '作成した設計図書
        TextBox_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_作成又は確認した設計図書.Text, 91)
    End Sub


End Class
End Namespace
