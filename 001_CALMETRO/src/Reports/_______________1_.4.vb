' Fills the detail section of this plan-change confirmation application page from the report's XML
' data source each time the section formats. Agency texts come from a fresh 検査機関 entity, dates are
' converted to the Japanese calendar, and the applicant subreport is given the same data source.
' The certificate number gets its agency prefix only when this agency issued it.
Imports CALMETRO.Entity
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
    Partial Public Class 計画変更確認申請書_昇降機_第1面

        Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

            Dim xmlDS As GrapeCity.ActiveReports.Data.XMLDataSource
            ' The field reads below rely on DataSource being an XMLDataSource.
            xmlDS = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

            Dim e_Kinshind As New CALMETRO.Entity.検査機関

            TextBox_検査機関名_確認申請書_昇降機_計画変更_確認申請書様式.Text = e_Kinshind.確認申請書_昇降機_計画変更_確認申請書様式
            TextBox_検査機関名_確認申請書_昇降機_計画変更_記載内容.Text = e_Kinshind.確認申請書_昇降機_計画変更_記載内容

            TextBox_検査機関名_機関名.Text = ModTools.GetTopText(e_Kinshind, 1)
            TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(e_Kinshind)

            TextBox_検査機関名_確認済証接頭語_1.Text = e_Kinshind.確認済証接頭語
            TextBox_検査機関名_確認済証接頭語_2.Text = e_Kinshind.確認済証接頭語

            ' Enum formatted with "D" gives its integer string, matching the stored agency code.
            If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) AndAlso
                ModTools.NothingToEmpty(xmlDS.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then

                TextBox_計画変更_確認済証番号.Text = "第　" & e_Kinshind.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & "　号"

            End If


            '申請者
            Dim report申請者 As New 確認申請書_申請者
            ' The subreport reads the same data source object.
            report申請者.DataSource = xmlDS
            SubReport_申請者.Report = report申請者

            TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xmlDS.Field("申請日", False))

            TextBox_計画変更_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(xmlDS.Field("計画変更/確認済証交付年月日", False))
            ' Agency name and representative are joined by a full-width space before wrapping at
            ' 73.
            TextBox_計画変更_確認済証交付者.Text = ModTools.NothingToEmpty(xmlDS.Field("計画変更/確認済証交付者_機関名", False)) &
                                                   "　" & ModTools.NothingToEmpty(xmlDS.Field("計画変更/確認済証交付者_代表者名", False))

            TextBox_計画変更_確認済証交付者.Text = ModTools.NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

            '受付欄　日付は手書き
            Label_受付欄_日付.Text = String.Empty
            '確認番号欄　日付は手書き
            Label_確認番号欄_日付.Text = String.Empty

        End Sub

    End Class
End Namespace
