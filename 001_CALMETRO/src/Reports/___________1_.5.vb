' Fills this page's detail section each time it formats. Inspection-body text is set first, then
' the applicant subreport and application date are taken from the report's XML data source.
Imports GrapeCity.ActiveReports.SectionReportModel

Imports GrapeCity.ActiveReports.Data

Namespace Reports
''' <summary>
''' 確認申請書_昇降機_第1面 の概要の説明です。
''' </summary>
Partial Public Class 確認申請書_昇降機_第1面

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

        Dim 台帳情報 As New Entity.検査機関

#Region "デフォルト値設定"

        TextBox_検査機関名_確認申請書_昇降機_確認申請書様式.Text = 台帳情報.確認申請書_昇降機_確認申請書様式
        TextBox_検査機関名_確認申請書_昇降機_記載内容.Text = 台帳情報.確認申請書_昇降機_記載内容
        TextBox_検査機関名_機関名.Text = ModTools.GetTopText(台帳情報, 1)
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(台帳情報)
        TextBox_検査機関名_確認済証接頭語_1.Text = 台帳情報.確認済証接頭語
        ' One prefix value fills both prefix boxes, so the two always match.
        TextBox_検査機関名_確認済証接頭語_2.Text = 台帳情報.確認済証接頭語

#End Region

        'データソースを取得
        Dim mXmlData As GrapeCity.ActiveReports.Data.XMLDataSource = CType(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

#Region "データソースからコピーされた値を表示するControlを初期化"

        '申請者情報
        Dim rpt申請者 As 確認申請書_申請者 '申請者
        rpt申請者 = New 確認申請書_申請者
        ' The subreport gets the same XML data source, so it reads this report's record.
        rpt申請者.DataSource = mXmlData
        Me.SubReport_申請者.Report = rpt申請者

        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(mXmlData.Field("申請日", False)) '申請日
        ' Both date labels are cleared on every format, so they print blank.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty
#End Region

    End Sub

End Class
End Namespace
