' Formats each detail section: it forces the first three sections to print, holds Line1 hidden for
' one more section, then tidies the postal, phone and address fields.
Namespace Reports
Partial Public Class 完了検査申請書_別紙_その他の工事監理者
    Dim layoutActionCount As Integer = 0
    Dim line1InvisibleFlag As Boolean = True
    ' /// <summary>
    ' /// 框内フィード処理（このレポートテンプレート用）
    ' /// </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim hXML As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        ' The counter is a field, so it persists across Format calls; only the first three set
        ' PrintSection.
        If layoutActionCount < 3 Then
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        Else
            ' The fourth call only clears the flag, so Line1 becomes visible from the fifth call
            ' on.
            If line1InvisibleFlag Then
                line1InvisibleFlag = False
            Else
                Line1.Visible = True
            End If
        End If

        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        ' Joins the four address parts in this order with no separator.
        Me.TextBox_所在地.Text = ModTools.NothingToEmpty(hXML.Field("所在地_都道府県", False)) & ModTools.NothingToEmpty(hXML.Field("所在地_市区郡", False)) & ModTools.NothingToEmpty(hXML.Field("所在地_区町村", False)) & ModTools.NothingToEmpty(hXML.Field("所在地_番地", False))
        Me.TextBox_所在地.Text = ModTools.NewWordWrap(Me.TextBox_所在地.Text, 99)
        Me.TextBox_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_工事と照合する設計図書.Text, 91)
    End Sub

End Class
End Namespace
