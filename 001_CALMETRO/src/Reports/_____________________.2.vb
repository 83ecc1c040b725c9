' Formats each detail row of the report: it forces the section to print on its first three passes,
' then left-aligns the postal code and phone boxes, joins four address fields from the XML data
' source, and wraps the address and drawings text at fixed widths.
Namespace Reports
Public Class 確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者
    ''' <summary>
    ''' Kept per report instance across detail rows, so only the first three Detail_Format calls get
    ''' PrintSection.
    ''' </summary>
    Dim layoutActionCount As Integer = 0
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource

        ' The data source must be an XMLDataSource, or this conversion fails at run time.
        ds = Me.DataSource

        '行数制御---------------------------------------------------------------
        If layoutActionCount < 3 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If
        '-----------------------------------------------------------------------

        '全角スペースを消して左詰めにする処理----------------------------------------
        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)
        '------------------------------------------------------------------------

        '所在地を連結して表示--------------------------------------------------------------------------------------------------------------------------------
        TextBox_所在地.Text = ModTools.NothingToEmpty(ds.Field("所在地_都道府県", False)) & ModTools.NothingToEmpty(ds.Field("所在地_市区郡", False)) & ModTools.NothingToEmpty(ds.Field("所在地_区町村", False)) & ModTools.NothingToEmpty(ds.Field("所在地_番地", False))
        ' The address wraps at 95 and the drawings text at 87.
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 95)
        TextBox_意見を聴いた設計図書.Text = ModTools.NewWordWrap(TextBox_意見を聴いた設計図書.Text, 87)
        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------
    End Sub


End Class
End Namespace
