' Fills the report's detail section each time it formats, taking fixed labels from a new 検査機関
' entity and values from the report's XMLDataSource. The same data source is handed to an
' applicant subreport, and dates and issuer text pass through ModTools helpers.
Namespace Reports
Public Class 計画変更通知書_工作物_第1面

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim SiteInfo As Entity.検査機関 = New Entity.検査機関

        '申請書名
        TextBox_検査機関名_申請書様式1.Text = SiteInfo.確認申請書_工作物_計画変更通知_確認申請書様式1
        TextBox_検査機関名_申請書様式2.Text = SiteInfo.確認申請書_工作物_計画変更通知_確認申請書様式2
        TextBox_検査機関名_記載内容.Text = SiteInfo.確認申請書_工作物_計画変更通知_記載内容
        '会社名&代表者名
        TextBox_検査機関名_機関名.Text = GetTopText(SiteInfo, 2)
        TextBox_検査機関名_発行者名.Text = GetBottomText(SiteInfo)
        TextBox_検査機関名_確認済証接頭語1.Text = SiteInfo.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語2.Text = SiteInfo.確認済証接頭語

        '確認済証番号
        If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) Then
            ' The prefix and the 第/号 wrapping are added only when the box already holds text and
            ' the 計画変更/検査機関 field equals 当機関 formatted with "D", its numeric value as a string.
            If ModTools.NothingToEmpty(ds.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
                TextBox_計画変更_確認済証番号.Text = "第　" & SiteInfo.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & "　号"
            End If
        End If

        Dim Child As New Reports.確認申請書_申請者
        ' The subreport reads the same data source instance as this report.
        Child.DataSource = ds
        SubReport_申請者.Report = Child

        Format計画通知番号(TextBox_計画通知番号)

        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))
        TextBox_計画変更_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("計画変更/確認済証交付年月日", False))
        ' Both date labels are blanked on every format.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty

        TextBox_計画変更_確認済証交付者.Text = NothingToEmpty(ds.Field("計画変更/確認済証交付者_機関名", False)) & "　" & NothingToEmpty(ds.Field("計画変更/確認済証交付者_代表者名", False))
        ' The issuer's name and representative, joined by a full-width space, are passed through
        ' NewWordWrap with 73.
        TextBox_計画変更_確認済証交付者.Text = ModTools.NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)


    End Sub

End Class
End Namespace
