' Fills the report's detail section as it formats by copying texts from a new 検査機関 into text
' boxes, binding the applicant subreport to this report's XML source, and showing the 申請日 field
' after ConvertJapanCalendar.
Imports CALMETRO.ModTools
Namespace Reports
Public Class 確認申請書_工作物2_第1面

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim 検査機関 As New Entity.検査機関
        TextBox_検査機関名_確認申請書_工作物2_確認申請書様式.Text = 検査機関.確認申請書_工作物2_確認申請書様式
        TextBox_検査機関名_確認申請書_工作物2_記載内容.Text = 検査機関.確認申請書_工作物2_記載内容
        TextBox_検査機関名_機関名.Text = GetTopText(検査機関, 1)
        TextBox_検査機関名_発行者名.Text = GetBottomText(検査機関)
        TextBox_検査機関名_確認済証接頭語_1.Text = 検査機関.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = 検査機関.確認済証接頭語

        ' The subreport shares this same XMLDataSource rather than getting its own copy.
        Dim xmlDS As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        Dim sr申請者 = New CALMETRO.Reports.確認申請書_申請者
        sr申請者.DataSource = xmlDS
        SubReport_申請者.Report = sr申請者
        TextBox_申請日.Text = ConvertJapanCalendar(xmlDS.Field("申請日", False))

        ' Both date labels are blanked each time the detail formats.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty

    End Sub
End Class
End Namespace
