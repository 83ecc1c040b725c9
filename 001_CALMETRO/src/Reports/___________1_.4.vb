' Fills this report's header text boxes each time the detail section formats. A new
' inspection-agency entity supplies the texts, the applicant subreport is handed this report's XML
' data source, and the two date labels are left blank.
Imports CALMETRO.Forms

Namespace Reports
Public Class 確認申請書_建築物_第1面

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' A fresh entity is created on every format pass, and all the header, issuer and prefix
        ' texts below are read from it.
        Dim kensa_kikan As New Entity.検査機関
        'ヘッダ部
        '確認申請書_建築物_確認申請書様式
        TextBox_検査機関名_確認申請書_建築物_確認申請書様式.Text = kensa_kikan.確認申請書_建築物_確認申請書様式
        '確認申請書_建築物_記載内容
        TextBox_検査機関名_確認申請書_建築物_記載内容.Text = kensa_kikan.確認申請書_建築物_記載内容
        '機関名
        TextBox_検査機関名_機関名.Text = ModTools.GetTopText(kensa_kikan, 1)

        '発行者名
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(kensa_kikan)
        '確認済証接頭語_1
        TextBox_検査機関名_確認済証接頭語_1.Text = kensa_kikan.確認済証接頭語
        '確認済証接頭語_2
        TextBox_検査機関名_確認済証接頭語_2.Text = kensa_kikan.確認済証接頭語

        'データソース
        Dim xml As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        '子レポートへのデータソースの受け渡し
#Region "申請者"
        ' The applicant subreport gets one UnManageSection built from four controls that belong to
        ' this parent report.
        Dim shinseisha As New 確認申請書_申請者(
                                    {
                                        New RequesterControlsList.UnManageSection(Me.Label_設計者氏名, Me.TextBox_設計者_会社名, Me.TextBox_設計者_氏名, Me.Label_設計者_印)
                                    })
        ' The subreport shares the parent's XMLDataSource, so it reads the same data.
        shinseisha.DataSource = xml
        Me.SubReport_申請者.Report = shinseisha

#End Region
        '申請日
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xml.Field("申請日", False))

        '■■■空欄■■■
        '受付欄＿日付
        Me.Label_受付欄_日付.Text = String.Empty
        '確認番号欄＿日付
        Me.Label_確認番号欄_日付.Text = String.Empty
    End Sub

End Class
End Namespace
