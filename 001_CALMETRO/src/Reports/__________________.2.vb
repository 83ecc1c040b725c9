' Fills the report's first page each time its detail section is formatted: it reads the XML data
' source, copies inspection-agency texts onto the page, attaches the applicant sub-report sharing
' that same data, and marks the building-category boxes from data fields.
Imports GrapeCity.ActiveReports

Namespace Reports
Public Class 特定工程工事終了通知書_第1面
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        '各申請書で変化する項目を設定する
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        Dim 検査機関 As New Entity.検査機関

        Me.TextBox_検査機関名_中間検査申請書_中間検査申請書様式.Text = 検査機関.中間検査申請書_計画通知_中間検査申請書様式
        Me.TextBox_検査機関名_中間検査申請書_記載内容.Text = 検査機関.中間検査申請書_計画通知_記載内容
        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(検査機関, 2)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(検査機関)
        Me.TextBox_検査機関名_確認済証接頭語1.Text = 検査機関.確認済証接頭語
        ' Both prefix boxes show the same agency value.
        Me.TextBox_検査機関名_確認済証接頭語2.Text = 検査機関.確認済証接頭語

        ' The sub-report reads the same ds, and receives this page's supervisor label and text
        ' boxes.
        SubReport_申請者.Report = New 中間_完了検査_申請者({New RequesterControlsList.UnManageSection(Me.Label_工事監理者氏名, Me.TextBox_工事監理者_会社名, Me.TextBox_工事監理者_氏名, Me.Label_工事監理者_印)}) With {.DataSource = ds}
        ModTools.Format計画通知番号(Me.TextBox_計画通知番号)

        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))


        ' Receipt and certificate dates are left blank.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_中間検査合格証欄_日付.Text = String.Empty

        ' Each data flag and its matching box go to decisionDyeBlack_square.
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築物", False), Me.TextBox_検査を申請する建築物等_建築物)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築設備_昇降機", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築設備_昇降機以外", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/工作物_昇降機", False), Me.TextBox_検査を申請する建築物等_工作物_昇降機)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/工作物_法第88条第1項", False), Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項)

    End Sub

End Class
End Namespace
