' Fills the detail section of the building plan-change notice each time it formats, reading fields
' from the report's XML data source and text from a new 検査機関 instance. The XML source is shared
' with the applicant subreport. Dates are converted to the Japanese calendar, the receipt date
' labels are blanked, and the issuer text is wrapped.
Namespace Reports
Partial Public Class 計画変更通知書_建築物_第1面
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' CType throws if DataSource is not an XMLDataSource.
        Dim xml As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim inst As CALMETRO.Entity.検査機関 = New CALMETRO.Entity.検査機関()

        TextBox_検査機関名_申請書様式1.Text = inst.確認申請書_建築物_計画変更通知_確認申請書様式1
        TextBox_検査機関名_申請書様式2.Text = inst.確認申請書_建築物_計画変更通知_確認申請書様式2
        TextBox_検査機関名_記載内容.Text = inst.確認申請書_建築物_計画変更通知_記載内容
        TextBox_検査機関名_機関名.Text = GetTopText(inst, 2)
        TextBox_検査機関名_発行者名.Text = GetBottomText(inst)
        TextBox_検査機関名_確認済証接頭語1.Text = inst.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語2.Text = inst.確認済証接頭語

        '☆確認済証番号の頭に【確認済証接頭語】を付ける。
        If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) AndAlso
            NothingToEmpty(xml.Field("計画変更/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            ' A missing field becomes empty, so it never equals the decimal form of 当機関 and the
            ' number stays unprefixed.
            TextBox_計画変更_確認済証番号.Text = "第　" & inst.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & "　号"
        End If

        Dim tmpSectionList1(0) As RequesterControlsList.UnManageSection
        tmpSectionList1(0) = New RequesterControlsList.UnManageSection(Label_設計者氏名, TextBox_設計者_会社名, TextBox_設計者_氏名, Label_設計者_印)
        SubReport_申請者.Report = New 確認申請書_申請者(tmpSectionList1) With {.DataSource = xml}

        Format計画通知番号(TextBox_計画通知番号)

        TextBox_申請日.Text = ConvertJapanCalendar(xml.Field("申請日"))
        TextBox_計画変更_確認済証交付年月日.Text = ConvertJapanCalendar(xml.Field("計画変更/確認済証交付年月日"))

        '引き受け印を空欄に
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty


        ' With both fields missing this is a lone full-width space before wrapping at 73.
        TextBox_計画変更_確認済証交付者.Text = NothingToEmpty(xml.Field("計画変更/確認済証交付者_機関名")) & "　" & NothingToEmpty(xml.Field("計画変更/確認済証交付者_代表者名"))
        '一定行数で改行する。
        TextBox_計画変更_確認済証交付者.Text = NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

    End Sub
End Class
End Namespace
