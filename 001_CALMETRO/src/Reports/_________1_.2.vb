' Fills the first page of the completion-inspection notice each time the Detail section formats.
' Text comes from two sources: a new 検査機関 entity supplies the agency name, issuer and certificate
' prefix, and the report's XML data source supplies the application fields. An applicant subreport
' gets the same data source and the supervisor controls. The date labels are cleared and the six
' inspection-target boxes are marked from the XML fields.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Public Class 工事完了通知書_第1面

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The report's DataSource must be an XMLDataSource, because every field lookup below reads
        ' from it.
        Dim MDataSource As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        Dim KIKAN As New CALMETRO.Entity.検査機関

        Me.TextBox_検査機関名_完了検査申請書_完了検査申請書様式.Text = KIKAN.完了検査申請書_計画通知_完了検査申請書様式
        Me.TextBox_検査機関名_完了検査申請書_記載内容.Text = KIKAN.完了検査申請書_計画通知_記載内容

        Me.TextBox_検査機関名_機関名.Text = GetTopText(KIKAN, 2)
        Me.TextBox_検査機関名_発行者名.Text = GetBottomText(KIKAN)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = KIKAN.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語2.Text = KIKAN.確認済証接頭語


        ' The supervisor label, company, name and seal controls are grouped as one UnManageSection
        ' and handed to the subreport's constructor.
        Dim NOTE As New List(Of RequesterControlsList.UnManageSection)

        NOTE.Add(New RequesterControlsList.UnManageSection(Me.Label_工事監理者氏名, Me.TextBox_工事監理者_会社名, Me.TextBox_工事監理者_氏名, Me.Label_工事監理者_印))

        Dim SUB報告書 As New 中間_完了検査_申請者(NOTE.ToArray)
        ' The subreport reads the same XML as this page.
        SUB報告書.DataSource = MDataSource

        Me.SubReport_申請者.Report = SUB報告書

        Format計画通知番号(Me.TextBox_計画通知番号)
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(MDataSource.Field("申請日", False))

        ' The reception and certificate date labels are emptied on every format, whatever the
        ' designer text was.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_検査済証欄_日付.Text = String.Empty

        ' Each of the six fields is passed with its own text box to decisionDyeBlack_square, which
        ' sets that box's mark.
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/建築物", False), Me.TextBox_検査を申請する建築物等_建築物)
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/建築設備_昇降機", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機)
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/建築設備_昇降機以外", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外)
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/工作物_昇降機", False), Me.TextBox_検査を申請する建築物等_工作物_昇降機)
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/工作物_法第88条第1項", False), Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項)
        decisionDyeBlack_square(MDataSource.Field("検査を申請する建築物等/工作物_法第88条第2項", False), Me.TextBox_検査を申請する建築物等_工作物_法第88条第2項)
    End Sub


End Class
End Namespace
