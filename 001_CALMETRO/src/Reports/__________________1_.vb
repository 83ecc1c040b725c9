' Fills page one of the confirmation application when its detail section formats, taking
' inspection-body text from a new 検査機関 entity and the applicant and application date from the
' report's XML data source.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing

Namespace Reports
Public Class 確認申請書_昇降機以外の建築設備_第1面
  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    Dim tmpエンティティ As New Entity.検査機関

    Me.TextBox_検査機関名_確認申請書_昇降機以外の建築設備_確認申請書様式.Text = tmpエンティティ.確認申請書_昇降機以外の建築設備_確認申請書様式
    Me.TextBox_検査機関名_確認申請書_昇降機以外の建築設備_記載内容.Text = tmpエンティティ.確認申請書_昇降機以外の建築設備_記載内容
    Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(tmpエンティティ, 1)
    Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(tmpエンティティ)

    '確認済証接頭語
    Me.TextBox_検査機関名_確認済証接頭語_1.Text = tmpエンティティ.確認済証接頭語
    Me.TextBox_検査機関名_確認済証接頭語_2.Text = tmpエンティティ.確認済証接頭語

    ' DirectCast throws if DataSource is not an XMLDataSource.
    Dim tmp確認申請書データ As GrapeCity.ActiveReports.Data.XMLDataSource = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

    Dim tmpサブレポート_確認申請書_申請者 As New 確認申請書_申請者
    ' The applicant subreport reads the same data source object as this page.
    tmpサブレポート_確認申請書_申請者.DataSource = tmp確認申請書データ
    Me.SubReport_申請者.Report = tmpサブレポート_確認申請書_申請者

    Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(tmp確認申請書データ.Field("申請日", False))

    ' Cleared so both date areas print blank.
    Me.Label_受付欄_日付.Text = String.Empty
    Me.Label_確認番号欄_日付.Text = String.Empty
  End Sub

End Class
End Namespace
