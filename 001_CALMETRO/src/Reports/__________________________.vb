' Formats each detail row by converting the scheduled date to the Japanese calendar and wrapping
' the process text at 80.
Namespace Reports
Public Class 確認申請書_工作物_別紙_特定工程工事終了予定年月日
    ''' <summary>データーフィールドの結合数</summary>
    Private layoutActionCount As Integer = 0

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        ' For the first two format passes only, PrintSection alone leaves out NextRecord, so the
        ' same record is used again.
        If layoutActionCount < 2 Then
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        Me.TextBox_予定年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("予定年月日", False))
        ' Wraps the control's current text, not a data field.
        Me.TextBox_特定工程.Text = ModTools.NewWordWrap(Me.TextBox_特定工程.Text, 80)
    End Sub
End Class

End Namespace
