' Fills the detail section when it is formatted: inspection-body wording comes from a new
' Entity.検査機関, an applicant subreport is bound to this report's XML data source, the plan notice
' number is formatted, and the application date is converted.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Extensibility.Document
Imports GrapeCity.ActiveReports.Data
Namespace Reports
Partial Public Class 計画通知書_昇降機以外の建築設備_第1面

#Region "レポート イベント"

#Region "Detail_Format"
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' The report's DataSource is read as an XMLDataSource so the subreport and the date field
        ' share it.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        Dim entity As New Entity.検査機関


        Me.TextBox_検査機関名_申請書様式1.Text = entity.確認申請書_昇降機以外の建築設備_計画通知_確認申請書様式1
        Me.TextBox_検査機関名_申請書様式2.Text = entity.確認申請書_昇降機以外の建築設備_計画通知_確認申請書様式2
        Me.TextBox_検査機関名_記載内容.Text = entity.確認申請書_昇降機以外の建築設備_計画通知_記載内容

        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(entity, 2)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(entity)

        Me.TextBox_検査機関名_確認済証接頭語1.Text = entity.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = entity.確認済証接頭語


        Dim sApp As New 確認申請書_申請者
        ' Sharing the data source lets the applicant subreport read the same XML data as this
        ' report.
        sApp.DataSource = ds
        Me.SubReport_申請者.Report = sApp

        '番号のフォーマット化
        ModTools.Format計画通知番号(Me.TextBox_計画通知番号)

        ' The 申請日 field is passed through ModTools.ConvertJapanCalendar before display.
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))
        ' Both date labels are reset to empty on every detail format.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_確認番号欄_日付.Text = String.Empty
    End Sub
#End Region

#End Region


End Class
End Namespace
