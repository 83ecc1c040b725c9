' For each detail record, the handler sets the section's layout action during only the first two
' formats, then fills the date box from the XML data source and rewraps the process text.
Imports CALMETRO.util
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 確認申請書_工作物2_別紙_特定工程工事終了予定年月日

    Private layoutActionCount As Integer = 0

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim ds As Data.XMLDataSource = CType(DataSource, Data.XMLDataSource)

        '行の高さの調整

        If layoutActionCount < 2 Then
            ' This runs only while the counter, kept across every format of this report instance,
            ' is below two.
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        TextBox_予定年月日.Text = ConvertJapanCalendar(ds.Field("予定年月日", False))


        ' Rewraps the text the box already holds, with 80 passed as the wrap argument.
        TextBox_特定工程.Text = NewWordWrap(TextBox_特定工程.Text, 80)

    End Sub

End Class
End Namespace
