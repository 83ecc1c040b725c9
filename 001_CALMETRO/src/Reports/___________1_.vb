Namespace Reports
Public Class 確認申請書_工作物_第1面

#Region "フォーマットイベント"

    ''' <summary>
    ''' Runs as each Detail section is formatted: fills the agency text boxes from a new 検査機関
    ''' entity, then binds the applicant subreport.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim KikanInfo As New Entity.検査機関
        Me.TextBox_検査機関名_確認申請書_工作物_確認申請書様式.Text = KikanInfo.確認申請書_工作物_確認申請書様式
        Me.TextBox_検査機関名_確認申請書_工作物_記載内容.Text = KikanInfo.確認申請書_工作物_記載内容
        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(KikanInfo, 1)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(KikanInfo)
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = KikanInfo.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = KikanInfo.確認済証接頭語

        ' The report's own DataSource is treated as an XMLDataSource; the 申請者 subreport gets this
        ' same object, so both read the same XML.
        Dim xmlds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        '申請者欄
        Dim Report_申請者 As New 確認申請書_申請者
        Report_申請者.DataSource = xmlds
        Me.SubReport_申請者.Report = Report_申請者

        '確認書直接欄
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xmlds.Field("申請日", False))

        '受付欄
        Me.Label_受付欄_日付.Text = String.Empty

        '確認番号欄
        Me.Label_確認番号欄_日付.Text = String.Empty
    End Sub

#End Region

End Class
End Namespace
