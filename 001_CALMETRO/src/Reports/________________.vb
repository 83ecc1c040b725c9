' Fills the three floor-area total text boxes from fields two levels up in the XML data source,
' formatting each value to three decimals with a square-metre suffix.
Imports System.Globalization
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Namespace Reports
Public Class 確認申請書_建築物_別紙_床面積
    Dim layoutActionCount As Integer = 0

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        With CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
            ' The counter lives for the whole report instance, so only the first 25 format passes
            ' set PrintSection.
            If layoutActionCount < 25 Then
                Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
                layoutActionCount += 1
            End If


            Me.TextBox_合計_申請部分.Text = FormatArea(ModTools.NothingToEmpty(.Field("../../合計/申請部分", False))) & "  ㎡"
            Me.TextBox_合計_申請以外の部分.Text = FormatArea(ModTools.NothingToEmpty(.Field("../../合計/申請以外の部分", False))) & "  ㎡"
            Me.TextBox_合計_合計.Text = FormatArea(ModTools.NothingToEmpty(.Field("../../合計/合計", False))) & "  ㎡"
        End With
    End Sub

    Private Shared Function FormatArea(value As String) As String
        Dim number As Decimal
        ' Parsing uses the invariant culture, so "1234.5" becomes 1234.500 with group separators;
        ' empty or non-numeric text is returned unchanged.
        If Decimal.TryParse(value, NumberStyles.Number, CultureInfo.InvariantCulture, number) Then
            Return String.Format("{0:#,##0.000}", number)
        End If
        Return value
    End Function
End Class
End Namespace
