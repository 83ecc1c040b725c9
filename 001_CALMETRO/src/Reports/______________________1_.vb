Namespace Reports
Public Class 計画変更確認申請書_昇降機以外の建築設備_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Dim xd As GrapeCity.ActiveReports.Data.XMLDataSource
        ' DataSource must be an XMLDataSource; any other type makes this cast throw.
        xd = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        ' Each formatting pass builds a new 検査機関 entity, which supplies the form-wording strings
        ' and the certificate prefix shown in two places.
        Dim KK As New Entity.検査機関
        TextBox_検査機関名_確認申請書_昇降機以外の建築設備_計画変更_確認申請書様式.Text = KK.確認申請書_昇降機以外の建築設備_計画変更_確認申請書様式
        TextBox_検査機関名_確認申請書_昇降機以外の建築設備_計画変更_記載内容.Text = KK.確認申請書_昇降機以外の建築設備_計画変更_記載内容
        TextBox_検査機関名_機関名.Text = GetTopText(KK, 1)
        TextBox_検査機関名_発行者名.Text = GetBottomText(KK)
        TextBox_検査機関名_確認済証接頭語_1.Text = KK.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = KK.確認済証接頭語
        '自判定かつ検査機関入力の場合、頭に確認済証接頭語をつける
        If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) AndAlso NothingToEmpty(xd.Field("計画変更/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            TextBox_計画変更_確認済証番号.Text = "第　" & KK.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & "　号"
        End If

        ' A fresh applicant sub-report is created on every pass and bound to this report's own
        ' XMLDataSource, so both read the same XML record.
        Dim NewRep2 As New 確認申請書_申請者
        NewRep2.DataSource = xd
        Me.SubReport_申請者.Report = NewRep2

        TextBox_申請日.Text = ConvertJapanCalendar(xd.Field("申請日")) '申請書_申請者レポートに変わったが、こことここでやっておく
        TextBox_計画変更_確認済証交付年月日.Text = ConvertJapanCalendar(xd.Field("計画変更/確認済証交付年月日"))
        ' The issuing body's name and its representative are joined by a full-width space, then
        ' passed to NewWordWrap with a width of 73.
        TextBox_計画変更_確認済証交付者.Text = NothingToEmpty(xd.Field("計画変更/確認済証交付者_機関名")) & "　" & NothingToEmpty(xd.Field("計画変更/確認済証交付者_代表者名"))
        TextBox_計画変更_確認済証交付者.Text = NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

        ' ※ columns are filled in by the inspection body, so the date template is cleared.
        Label_受付欄_日付.Text = String.Empty '※※※※※
        Label_確認番号欄_日付.Text = String.Empty '※※※※※
    End Sub
End Class
End Namespace
