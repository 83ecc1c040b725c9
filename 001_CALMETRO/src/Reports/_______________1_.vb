' Fills page one of a temporary-use approval application when its detail section formats, taking
' fields from the report's XML data source and text from a new 検査機関 entity, and attaching an
' applicant subreport.
Namespace Reports
Public Class 仮使用認定申請書_計画通知_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Inside this With block, each .Field call reads this report's XML data source; CType
        ' throws if DataSource is another type.
        With CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
            Dim entity検査機関 As New CALMETRO.Entity.検査機関
            Me.TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Text = entity検査機関.仮使用認定申請書_計画通知_仮使用認定申請書様式
            Me.TextBox_検査機関名_仮使用認定申請書_記載内容.Text = entity検査機関.仮使用認定申請書_計画通知_記載内容
            Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(entity検査機関, 2)
            Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(entity検査機関)
            Me.TextBox_検査機関名_確認済証接頭語1.Text = entity検査機関.確認済証接頭語
            Me.TextBox_検査機関名_確認済証接頭語2.Text = entity検査機関.確認済証接頭語

            Dim report申請者 As New CALMETRO.Reports.仮使用認定申請書_申請者
            ' The subreport gets this report's data source object, so it reads the same XML.
            report申請者.DataSource = Me.DataSource
            Me.SubReport_申請者.Report = report申請者
            ModTools.Format計画通知番号(Me.TextBox_計画通知番号)
            Me.TextBox_申請日.Text = ConvertJapanCalendar(.Field("申請日", False))

            ' These labels are blanked on every detail format.
            Me.Label_受付欄_日付.Text = String.Empty
            Me.Label_認定番号_日付_元号.Text = String.Empty
            ' Each call passes the value at one path under 仮使用の認定を申請する建築物等 together with its
            ' matching text box.
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/建築物", False), Me.TextBox_仮使用の認定を申請する建築物等_建築物)
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/建築設備_昇降機", False), Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機)
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/建築設備_昇降機以外", False), Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外)
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/工作物_昇降機", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機)
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/工作物_法第88条第1項", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項)
            decisionDyeBlack_square(.Field("仮使用の認定を申請する建築物等/工作物_法第88条第2項", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項)
        End With
    End Sub

End Class
End Namespace
