' Handles the detail section's format event, printing the section and advancing a counter only
' while that counter is below one.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
''' <summary>
''' 確認申請書_建築物_別紙_構造設計２第３
''' </summary>
Public Class 確認申請書_建築物_別紙_構造設計２第３

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' If the counter starts at zero, only the first format pass sets PrintSection, and later
        ' passes leave LayoutAction as it is.
        If layoutActionCount < 1 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If
    End Sub
End Class
End Namespace
