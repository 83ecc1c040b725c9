Imports GrapeCity.ActiveReports.Data

Namespace Reports
Public Class 委任状_別紙_委任者
    Private layoutActionCount As Integer = 0

    ''' <summary>
    ''' Prints one further principal per record. The first two other principals are already on the
    ''' letter itself (slots 2 and 3), so the first two records give no row here.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If Me.layoutActionCount < 2 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            Me.layoutActionCount += 1
        End If

        Dim ds As XMLDataSource = CType(Me.DataSource, XMLDataSource)
        Me.TextBox_日付.Text = ModTools.ConvertJapanCalendar(ds.Field("日付", False))
    End Sub
End Class
End Namespace
