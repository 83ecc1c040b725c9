Namespace Reports
Partial Public Class 計画変更確認申請書_建築物_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on each Detail format pass and fills the page from two sources: a fresh 検査機関 object for
    ''' the issuing body's fixed texts, and the report's XML data for the applicant-specific fields.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource
        Dim criteria As New CALMETRO.Entity.検査機関

        TextBox_検査機関名_確認申請書_建築物_計画変更_確認申請書様式.Text = criteria.確認申請書_建築物_計画変更_確認申請書様式
        TextBox_検査機関名_確認申請書_建築物_計画変更_記載内容.Text = criteria.確認申請書_建築物_計画変更_記載内容
        TextBox_検査機関名_機関名.Text = GetTopText(criteria, 1)
        TextBox_検査機関名_発行者名.Text = GetBottomText(criteria)
        TextBox_検査機関名_確認済証接頭語_1.Text = criteria.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = criteria.確認済証接頭語

        If String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) = False Then
            If ModTools.NothingToEmpty(ds.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
                TextBox_計画変更_確認済証番号.Text = "第" & ChrW(12288) & criteria.確認済証接頭語 & TextBox_計画変更_確認済証番号.Text & ChrW(12288) & "号"
            End If
        End If

        ' The designer's label and boxes are grouped as one UnManageSection and passed to the
        ' applicant subreport's constructor.
        Dim unManageSections As RequesterControlsList.UnManageSection() = { _
                        New RequesterControlsList.UnManageSection( _
                            Label_設計者氏名, _
                            TextBox_設計者_会社名, _
                            TextBox_設計者_氏名, _
                            Label_設計者_印) _
                        }
        Dim subrep As New 確認申請書_申請者(unManageSections)
        ' The subreport reads from the same XML source, so its fields come from the same
        ' application record.
        subrep.DataSource = ds
        SubReport_申請者.Report = subrep

        TextBox_申請日.Text = ConvertJapanCalendar(ds.Field("申請日", False))
        TextBox_計画変更_確認済証交付年月日.Text = ConvertJapanCalendar(ds.Field("計画変更/確認済証交付年月日", False))
        ' The body name and representative name are joined with a full-width space.
        TextBox_計画変更_確認済証交付者.Text = NothingToEmpty(ds.Field("計画変更/確認済証交付者_機関名", False)) & ChrW(12288) & NothingToEmpty(ds.Field("計画変更/確認済証交付者_代表者名", False))
        ' The issuer box cannot grow, so the joined names are wrapped here instead.
        TextBox_計画変更_確認済証交付者.Text = NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

        '内部使用分
        Label_受付欄_日付.Text = String.Empty
        ' These boxes are office-only; clearing them removes the 年月日 placeholder text so they
        ' print empty.
        Label_確認番号欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
