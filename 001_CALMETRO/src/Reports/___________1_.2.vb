' Fills page one of a notification report for a structure each time the detail section formats: it
' copies agency text into boxes, gives the applicant subreport the same XML data source and
' formats the notification number and application date.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Public Class 計画通知書_工作物_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' CType throws if DataSource is not an XMLDataSource, so this section needs an XML source
        ' before it formats.
        Dim hashtable As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' A new agency object is built on every Format call and is not kept between calls.
        Dim 検査機関 As Entity.検査機関 = New Entity.検査機関

        '検査機関情報
        Me.TextBox_検査機関名_申請書様式1.Text = 検査機関.確認申請書_工作物_計画通知_確認申請書様式1
        Me.TextBox_検査機関名_申請書様式2.Text = 検査機関.確認申請書_工作物_計画通知_確認申請書様式2
        Me.TextBox_検査機関名_記載内容.Text = 検査機関.確認申請書_工作物_計画通知_記載内容
        Me.TextBox_検査機関名_機関名.Text = GetTopText(検査機関, 2)
        Me.TextBox_検査機関名_発行者名.Text = GetBottomText(検査機関)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = 検査機関.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = 検査機関.確認済証接頭語

        '申請者情報フォーム
        Dim frm_申請者 As New 確認申請書_申請者
        ' The subreport reads the same XML source as this page, so both show the same record.
        frm_申請者.DataSource = hashtable
        SubReport_申請者.Report = frm_申請者

        Format計画通知番号(Me.TextBox_計画通知番号)

        '申請日
        Me.TextBox_申請日.Text = ConvertJapanCalendar(hashtable.Field("申請日", False))

        '建築主事記載：非表示
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_確認番号欄_日付.Text = String.Empty
    End Sub

End Class
End Namespace
