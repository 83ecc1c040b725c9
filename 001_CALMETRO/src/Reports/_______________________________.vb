' Each detail row takes its date field from the XML data source through
' ModTools.ConvertJapanCalendar, and rewraps the other text box with ModTools.NewWordWrap at width
' 80.
Namespace Reports
Public Class 確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日

    Dim layoutActionCount As Integer = 0

    ''明細出力書式イベント
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        ' Only the first two Detail formats of a report instance set PrintSection, because this
        ' counter is never reset.
        If layoutActionCount < 2 Then
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        '日付変換
        TextBox_予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("予定年月日", False))
        '改行コードを入れる
        TextBox_特定工程.Text = ModTools.NewWordWrap(TextBox_特定工程.Text, 80)
    End Sub

End Class
End Namespace
