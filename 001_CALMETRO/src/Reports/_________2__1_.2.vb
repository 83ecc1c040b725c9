' Each time the detail section is formatted, fills the page's text boxes from a new 検査機関 object
' and the report's XML data source, binds that same data source to the applicant subreport, and
' blanks the date labels for the reception and confirmation-number fields.
Imports CALMETRO.Entity

Namespace Reports
Public Class 計画通知書_工作物2_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Converted from DataSource, so a data source of any other type fails here.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource       'XMLデータソース

        Dim s As New 検査機関

        '申請書様式
        TextBox_検査機関名_申請書様式1.Text = s.確認申請書_工作物2_計画通知_確認申請書様式1
        TextBox_検査機関名_申請書様式2.Text = s.確認申請書_工作物2_計画通知_確認申請書様式2

        '記載内容
        TextBox_検査機関名_記載内容.Text = s.確認申請書_工作物2_計画通知_記載内容


        '機関名
        TextBox_検査機関名_機関名.Text = GetTopText(s, 2)
        '発行者名
        TextBox_検査機関名_発行者名.Text = GetBottomText(s)

        TextBox_検査機関名_確認済証接頭語1.Text = s.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語2.Text = s.確認済証接頭語

        '申請者情報
        Dim li_sr As New 確認申請書_申請者
        ' Sharing the parent's data source makes the applicant fields come from the same XML.
        li_sr.DataSource = ds
        SubReport_申請者.Report = li_sr

        'ラベル欄
        '計画通知番号
        Format計画通知番号(TextBox_計画通知番号)

        '申請日
        TextBox_申請日.Text = ConvertJapanCalendar(ds.Field("申請日", False))

        '受付欄日付
        Label_受付欄_日付.Text = String.Empty
        '確認番号欄日付
        Label_確認番号欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
