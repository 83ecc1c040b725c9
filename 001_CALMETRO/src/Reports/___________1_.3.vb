' Fills this report's page on each detail format: labels come from a new 検査機関 instance, the
' applicant subreport is bound to this report's XML data, and the notification number and
' application date are formatted.
Namespace Reports
Public Class 計画通知書_建築物_第1面

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        'データソース
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        Dim kikancls As New Entity.検査機関

        ''項目名書き換え
        TextBox_検査機関名_申請書様式1.Text = kikancls.確認申請書_建築物_計画通知_確認申請書様式1
        TextBox_検査機関名_申請書様式2.Text = kikancls.確認申請書_建築物_計画通知_確認申請書様式2
        TextBox_検査機関名_記載内容.Text = kikancls.確認申請書_建築物_計画通知_記載内容

        TextBox_検査機関名_機関名.Text = GetTopText(kikancls, 2)
        TextBox_検査機関名_発行者名.Text = GetBottomText(kikancls)
        TextBox_検査機関名_確認済証接頭語1.Text = kikancls.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語2.Text = kikancls.確認済証接頭語


        ' Dim arr(0) gives an array of exactly one element, holding the designer's controls passed
        ' to the applicant subreport.
        Dim arr(0) As RequesterControlsList.UnManageSection

        arr(0) = New RequesterControlsList.UnManageSection(Label_設計者氏名, TextBox_設計者_会社名, TextBox_設計者_氏名, Label_設計者_印)

        Dim 確認申請書_申請者 As New 確認申請書_申請者(arr)
        確認申請書_申請者.DataSource = ds
        SubReport_申請者.Report = 確認申請書_申請者

        '計画通知番号書式設定
        ModTools.Format計画通知番号(TextBox_計画通知番号)

        '申請日時
        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))

        ' Both date labels are blanked on every format.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty

    End Sub
End Class
End Namespace
