' Formats each detail section of an XML-bound report: it trims the postal code and phone boxes,
' joins and wraps the address, and wraps the design-documents text.
Namespace Reports
Public Class 中間検査申請書_別紙_その他の設計者
    Dim layoutActionCount As Integer = 0

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        With CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
            ' The counter lives on the report instance and is never reset, so only the first three
            ' detail formats set the print-section layout action.
            If layoutActionCount < 3 Then
                Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
                layoutActionCount += 1
            End If

            Call SpaceTrim(Me.TextBox_郵便番号)
            Call SpaceTrim(Me.TextBox_電話番号)

            ' The four address parts are joined in order with no separator.
            Me.TextBox_所在地.Text = NothingToEmpty(.Field("所在地_都道府県", False)) + NothingToEmpty(.Field("所在地_市区郡", False)) + NothingToEmpty(.Field("所在地_区町村", False)) + NothingToEmpty(.Field("所在地_番地", False))
            Me.TextBox_所在地.Text = NewWordWrap(Me.TextBox_所在地.Text, 99)

            Me.TextBox_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_作成又は確認した設計図書.Text, 91)

        End With
    End Sub

End Class
End Namespace
