' On each detail format, fills this report page from the XML data source and a new inspection-body
' entity, attaches an applicant subreport on the same source, and converts dates to the Japanese
' calendar.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Public Class 計画変更確認申請書_工作物_第1面
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim source = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim 検査機関情報 = New Entity.検査機関()
        TextBox_検査機関名_確認申請書_工作物_計画変更_確認申請書様式.Text = 検査機関情報.確認申請書_工作物_計画変更_確認申請書様式
        TextBox_検査機関名_確認申請書_工作物_計画変更_記載内容.Text = 検査機関情報.確認申請書_工作物_計画変更_記載内容
        TextBox_検査機関名_機関名.Text = ModTools.GetTopText(検査機関情報, 1)
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(検査機関情報)
        TextBox_検査機関名_確認済証接頭語_1.Text = 検査機関情報.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = 検査機関情報.確認済証接頭語
        ' ToString("D") turns the enum value into its integer text, so the field must hold that
        ' number; an empty certificate number is left untouched.
        If (String.IsNullOrEmpty(TextBox_計画変更_確認済証番号.Text) = False) AndAlso (ModTools.NothingToEmpty(source.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D")) Then
            ' Wrapping twice would duplicate the prefix, so this relies on the box holding the
            ' bare number.
            TextBox_計画変更_確認済証番号.Text = ("第　" + 検査機関情報.確認済証接頭語) + TextBox_計画変更_確認済証番号.Text + "　号"
        End If
        Dim sr As New 確認申請書_申請者
        sr.DataSource = source
        SubReport_申請者.Report = sr
        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(source.Field("申請日", False))
        TextBox_計画変更_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(source.Field("計画変更/確認済証交付年月日", False))
        TextBox_計画変更_確認済証交付者.Text = ModTools.NothingToEmpty(source.Field("計画変更/確認済証交付者_機関名", False)) + "　" + ModTools.NothingToEmpty(source.Field("計画変更/確認済証交付者_代表者名", False))
        ' The issuer's organisation and representative names are joined with a full-width space
        ' before wrapping.
        TextBox_計画変更_確認済証交付者.Text = ModTools.NewWordWrap(TextBox_計画変更_確認済証交付者.Text, 73)

        ' These date labels are cleared on every format, whatever the layout held.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_確認番号欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
