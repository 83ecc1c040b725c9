' Cleans the phone and postal code boxes, builds the location from four XML fields, and wraps long
' texts on each detail format.
Namespace Reports
Public Class 確認申請書_建築物_別紙_その他の工事監理者
    ''' <summary>
    ''' Never reset, so only the first three detail formats of each report instance force
    ''' PrintSection.
    ''' </summary>
    Dim layoutActionCount As Integer = 0

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' CType throws if DataSource is not an XMLDataSource.
        Dim xmlData As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        'パッチ 一応念のため 1.1.0.29
        If layoutActionCount < 3 Then
            LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        '全角・半角スペース削除
        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        '所在地作成
        With TextBox_所在地
            ' The four fields are joined with no separator, in prefecture, city, town, lot-number
            ' order.
            .Text = ModTools.NothingToEmpty(xmlData.Field("所在地_都道府県", False)) _
             & ModTools.NothingToEmpty(xmlData.Field("所在地_市区郡", False)) _
             & ModTools.NothingToEmpty(xmlData.Field("所在地_区町村", False)) _
             & ModTools.NothingToEmpty(xmlData.Field("所在地_番地", False))
            .Text = ModTools.NewWordWrap(.Text, 95)
        End With

        TextBox_工事と照合する設計図書.Text = ModTools.NewWordWrap(TextBox_工事と照合する設計図書.Text, 87)

    End Sub

End Class
End Namespace
