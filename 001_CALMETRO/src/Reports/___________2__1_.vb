' Fills the structure plan-change notice's first page on each detail format, taking
' inspection-body texts from a new 検査機関 entity and applicant, date and issuer values from the XML
' data source, which the applicant subreport also uses.
Imports CALMETRO.DB
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Public Class 計画変更通知書_工作物2_第1面
    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format

        Dim xmlDataSource As XMLDataSource = DataSource()
        Dim entity検査機関 As New Entity.検査機関

        TextBox_検査機関名_申請書様式1.Text = entity検査機関.確認申請書_工作物2_計画変更通知_確認申請書様式1
        TextBox_検査機関名_申請書様式2.Text = entity検査機関.確認申請書_工作物2_計画変更通知_確認申請書様式2
        TextBox_検査機関名_記載内容.Text = entity検査機関.確認申請書_工作物2_計画変更通知_記載内容
        TextBox_検査機関名_機関名.Text = modTools.GetTopText(entity検査機関, 2)
        TextBox_検査機関名_発行者名.Text = modTools.GetBottomText(entity検査機関)
        TextBox_検査機関名_確認済証接頭語1.Text = entity検査機関.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語2.Text = entity検査機関.確認済証接頭語

        ' Adds 第, the prefix and 号 only when the number is non-empty and the recorded body equals
        ' 当機関 formatted with D; otherwise the number stays unchanged.
        If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) AndAlso modTools.NothingToEmpty(xmlDataSource.Field("計画変更/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            TextBox_計画変更_確認済証番号.Text = "第　" & entity検査機関.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & "　号"
        End If

        Dim sr申請者 = New 確認申請書_申請者
        sr申請者.DataSource = xmlDataSource
        SubReport_申請者.Report = sr申請者

        modTools.Format計画通知番号(TextBox_計画通知番号)
        TextBox_申請日.Text = modTools.ConvertJapanCalendar(xmlDataSource.Field("申請日"))
        TextBox_計画変更_確認済証交付年月日.Text = modTools.ConvertJapanCalendar(xmlDataSource.Field("計画変更/確認済証交付年月日"))

        ' Both date labels are blanked on every format.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty

        ' Joins the organisation and representative names with a full-width space, missing values
        ' becoming empty, then applies NewWordWrap with 73.
        TextBox_計画変更_確認済証交付者.Text = modTools.NothingToEmpty(xmlDataSource.Field("計画変更/確認済証交付者_機関名")) & "　" & modTools.NothingToEmpty(xmlDataSource.Field("計画変更/確認済証交付者_代表者名"))
        TextBox_計画変更_確認済証交付者.Text = modTools.NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

    End Sub

End Class
End Namespace
