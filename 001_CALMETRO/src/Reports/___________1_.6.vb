' Fills the report's detail section on each format pass: inspection-body texts come from a new
' Entity.検査機関, while the applicant subreport and the application date read the report's XML data
' source.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 計画通知書_昇降機_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' CType throws unless the report was bound to an XMLDataSource.
        Dim ds = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim d As New Entity.検査機関

        Me.TextBox_検査機関名_申請書様式1.Text = d.確認申請書_昇降機_計画通知_確認申請書様式1
        Me.TextBox_検査機関名_申請書様式2.Text = d.確認申請書_昇降機_計画通知_確認申請書様式2
        Me.TextBox_検査機関名_記載内容.Text = d.確認申請書_昇降機_計画通知_記載内容
        Me.TextBox_検査機関名_機関名.Text = GetTopText(d, 2)
        Me.TextBox_検査機関名_発行者名.Text = GetBottomText(d)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = d.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = d.確認済証接頭語

        Dim r As New 確認申請書_申請者
        ' Passes the parent's own source object, so both reports read the same XML.
        r.DataSource = ds
        Me.SubReport_申請者.Report = r

        Format計画通知番号(Me.TextBox_計画通知番号)
        Me.TextBox_申請日.Text = ConvertJapanCalendar(ds.Field("申請日", False))
        ' Cleared on every pass so these labels print blank.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_確認番号欄_日付.Text = String.Empty

    End Sub

    Public Sub New()
        Me.InitializeComponent()
    End Sub

End Class
End Namespace
