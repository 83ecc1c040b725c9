Namespace Reports
Partial Public Class 計画変更通知書_昇降機以外の建築設備_第1面
    ''' <summary>
    ''' Fills the detail section as it formats, taking inspection-body wording from a new
    ''' Entity.検査機関 and the dates, certificate data and issuer names from the report's
    ''' XMLDataSource, and binding an applicant subreport to that same source.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        Dim ei As Entity.検査機関 = New Entity.検査機関()
        Me.TextBox_検査機関名_申請書様式1.Text = ei.確認申請書_昇降機以外の建築設備_計画変更通知_確認申請書様式1
        Me.TextBox_検査機関名_申請書様式2.Text = ei.確認申請書_昇降機以外の建築設備_計画変更通知_確認申請書様式2
        Me.TextBox_検査機関名_記載内容.Text = ei.確認申請書_昇降機以外の建築設備_計画変更通知_記載内容
        Me.TextBox_検査機関名_機関名.Text = GetTopText(ei, 2)
        Me.TextBox_検査機関名_発行者名.Text = GetBottomText(ei)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = ei.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = ei.確認済証接頭語

        ' The number gets the 第 prefix 号 wording only if it is non-empty and the XML body code
        ' equals GlobalConst.検査機関.当機関 written as its decimal value; otherwise it stays as entered.
        If Not String.IsNullOrEmpty(Me.TextBox_計画変更_確認済証番号.Text) AndAlso NothingToEmpty(xmlds.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
            Me.TextBox_計画変更_確認済証番号.Text = "第　" & ei.確認済証接頭語 & Me.TextBox_計画変更_確認済証番号.Text & "　号"
        End If

        ' The subreport reads the same XMLDataSource instance this report uses.
        Dim sr確認申請書_申請者 As 確認申請書_申請者 = New 確認申請書_申請者
        sr確認申請書_申請者.DataSource = xmlds
        SubReport_申請者.Report = sr確認申請書_申請者

        Format計画通知番号(Me.TextBox_計画通知番号)
        Me.TextBox_申請日.Text = ConvertJapanCalendar(xmlds.Field("申請日", False))
        Me.TextBox_計画変更_確認済証交付年月日.Text = ConvertJapanCalendar(xmlds.Field("計画変更/確認済証交付年月日", False))

        ' Clears the designer's placeholder year-month-day text in both date cells.
        Label_受付欄_日付.Text = String.Empty
        Label_確認番号欄_日付.Text = String.Empty

        ' Each missing field becomes empty text, so the full-width space separator always remains.
        Me.TextBox_計画変更_確認済証交付者.Text = NothingToEmpty(xmlds.Field("計画変更/確認済証交付者_機関名", False)) & "　" & NothingToEmpty(xmlds.Field("計画変更/確認済証交付者_代表者名", False))
        ' The box cannot grow, so the issuer text is wrapped here rather than clipped.
        Me.TextBox_計画変更_確認済証交付者.Text = NewWordWrap(Me.TextBox_計画変更_確認済証交付者.Text, 73)

    End Sub

End Class
End Namespace
