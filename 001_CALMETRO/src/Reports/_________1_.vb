' On each Detail format, fills the first page of the interim inspection application from two
' sources: a fresh 検査機関 entity supplies institution texts and the certificate prefix, and the
' report's XMLDataSource supplies the request fields. That same data source is handed to a
' 中間_完了検査_申請者 subreport. The CType cast throws unless DataSource is an XMLDataSource.
Namespace Reports
Partial Public Class 中間検査申請書_第1面

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim KIND As New CALMETRO.Entity.検査機関()

        TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Text = KIND.中間検査申請書_中間検査申請書様式
        TextBox_検査機関名_中間検査申請書_記載内容.Text = KIND.中間検査申請書_記載内容

        TextBox_検査機関名_機関名.Text = ModTools.GetTopText(KIND, 1)
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(KIND)

        TextBox_検査機関名_確認済証接頭語_1.Text = KIND.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = KIND.確認済証接頭語

        Dim xmlDs As GrapeCity.ActiveReports.Data.XMLDataSource

        xmlDs = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        Dim ary(0) As RequesterControlsList.UnManageSection

        ' The single array element groups this page's supervisor label, company, name and seal
        ' controls into an UnManageSection for the applicant subreport's constructor.
        ary(0) = New RequesterControlsList.UnManageSection(Label_工事監理者氏名, TextBox_工事監理者_会社名, TextBox_工事監理者_氏名, Label_工事監理者_印)

        Dim report申請者 = New 中間_完了検査_申請者(ary)
        report申請者.DataSource = xmlDs
        SubReport_申請者.Report = report申請者

        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xmlDs.Field("申請日"))

        ' Each path under 検査を申請する建築物等 is paired with its own TextBox and passed to
        ' decisionDyeBlack_square.
        ModTools.decisionDyeBlack_square(xmlDs.Field("検査を申請する建築物等/建築物"), TextBox_検査を申請する建築物等_建築物)
        ModTools.decisionDyeBlack_square(xmlDs.Field("検査を申請する建築物等/建築設備_昇降機"), TextBox_検査を申請する建築物等_建築設備_昇降機)
        ModTools.decisionDyeBlack_square(xmlDs.Field("検査を申請する建築物等/建築設備_昇降機以外"), TextBox_検査を申請する建築物等_建築設備_昇降機以外)
        ModTools.decisionDyeBlack_square(xmlDs.Field("検査を申請する建築物等/工作物_昇降機"), TextBox_検査を申請する建築物等_工作物_昇降機)
        ModTools.decisionDyeBlack_square(xmlDs.Field("検査を申請する建築物等/工作物_法第88条第1項"), TextBox_検査を申請する建築物等_工作物_法第88条第1項)


        ' These run last, so both date labels are left empty whatever the earlier steps set.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_中間検査合格証欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
