' Fills the first page of an elevator plan-change notice whenever the Detail section formats,
' using the report's XMLDataSource and a new 検査機関 entity. Titles, issuer names and the certificate
' prefix come from the entity, dates pass through ModTools.ConvertJapanCalendar, and a subreport
' bound to the same data source shows the applicant.
Imports CALMETRO.Entity

Namespace Reports
Partial Public Class 計画変更通知書_昇降機_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '結合された単票を直接読まないように修正
        Dim xmlSource As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim 検査機関 As New CALMETRO.Entity.検査機関

        '帳票名
        Me.TextBox_検査機関名_申請書様式1.Text = 検査機関.確認申請書_昇降機_計画変更通知_確認申請書様式1
        Me.TextBox_検査機関名_申請書様式2.Text = 検査機関.確認申請書_昇降機_計画変更通知_確認申請書様式2
        Me.TextBox_検査機関名_記載内容.Text = 検査機関.確認申請書_昇降機_計画変更通知_記載内容

        '機関名、発行者名の編集
        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(検査機関, 2)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(検査機関)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = 検査機関.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = 検査機関.確認済証接頭語

        If Not String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) AndAlso ModTools.NothingToEmpty(xmlSource.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
            '計画通知/確認済証_第***号に編集

            Me.TextBox_計画変更_確認済証番号.Text = "第" + ChrW(&H3000) + 検査機関.確認済証接頭語 + TextBox_計画変更_確認済証番号.Text + ChrW(&H3000) + "号"
        End If
        Dim sr_申請者 As New CALMETRO.Reports.確認申請書_申請者
        ' Sharing xmlSource lets the subreport read the same record as this page.
        sr_申請者.DataSource = xmlSource
        Me.SubReport_申請者.Report = sr_申請者

        '計画通知番号の編集
        ModTools.Format計画通知番号(Me.TextBox_計画通知番号)

        '申請年月日
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xmlSource.Field("申請日", False))
        Me.TextBox_計画変更_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(xmlSource.Field("計画変更/確認済証交付年月日", False))

        '受付欄 (日付)
        Me.Label_受付欄_日付.Text = String.Empty

        '決裁欄 (日付)
        Me.Label_確認番号欄_日付.Text = String.Empty

        ' A missing name becomes empty, so the ideographic space separator always stays.
        Me.TextBox_計画変更_確認済証交付者.Text = ModTools.NothingToEmpty(xmlSource.Field("計画変更/確認済証交付者_機関名", False)) + ChrW(&H3000) + ModTools.NothingToEmpty(xmlSource.Field("計画変更/確認済証交付者_代表者名", False))
        Me.TextBox_計画変更_確認済証交付者.Text = ModTools.NewWordWrap(Me.TextBox_計画変更_確認済証交付者.Text, 73)

    End Sub
End Class
End Namespace
