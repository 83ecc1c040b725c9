' Formats each detail section from the report's XML data source, converting the scheduled date to
' the Japanese calendar and rewrapping the 特定工程 text box's existing text at width 80.
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports

Namespace Reports
Public Class 確認申請書_建築物_別紙_他の特定工程工事終了予定年月日

    '2016/07/19 追加
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlData As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        ' While the counter is below 3, PrintSection alone omits the NextRecord flag, so the
        ' current record is not advanced for those passes.
        If layoutActionCount < 3 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        'テキストボックスの設定 和暦へ変更 予定年月日
        Me.TextBox_予定年月日.Text = ConvertJapanCalendar(xmlData.Field("予定年月日", False))
        '○特定工程
        Me.TextBox_特定工程.Text = NewWordWrap(Me.TextBox_特定工程.Text, 80)

    End Sub
End Class
End Namespace
