Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Public Class 確認申請書_建築物_別紙_その他の設計者
    Private layoutActionCount As Integer = 0

    '------------------------------------------------------------------------------------------------------------------------
    'アクティブレポートのバグでPageFooterとGroupFooterがすり替わるので対策
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Only the first three Detail formats force PrintSection; later rows lay out normally.
        If Me.layoutActionCount < 3 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            Me.layoutActionCount += 1
        End If

        Dim pcData As XMLDataSource = Me.DataSource
        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        ' NothingToEmpty lets a missing address part drop out of the joined address.
        Me.TextBox_所在地.Text = ModTools.NothingToEmpty(pcData.Field("所在地_都道府県", False)) & ModTools.NothingToEmpty(pcData.Field("所在地_市区郡", False)) & ModTools.NothingToEmpty(pcData.Field("所在地_区町村", False)) & ModTools.NothingToEmpty(pcData.Field("所在地_番地", False))
        Me.TextBox_所在地.Text = ModTools.NewWordWrap(Me.TextBox_所在地.Text, 100)
        ' The limit is 91 rather than 100 because this box is narrower, 5.39 against 5.88 inches.
        Me.TextBox_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_作成又は確認した設計図書.Text, 91)
    End Sub
End Class
End Namespace
