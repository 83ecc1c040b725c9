' Fills the upper half of the temporary-use certification application form each time the detail
' section is formatted. Inspection-body wording comes from a new entity object. The applicant
' subreport, the application date and six building-type boxes come from the report's XML data
' source.
Namespace Reports
Public Class 仮使用認定申請書_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    '＊＊＊   帳票レイアウト   ＊＊＊
    '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    '･帳票ヘッダー
    '・明細
    '　XMLが記載している仮使用認定申請書を読み込み、仮使用認定申請書様式の上半分を出力する。
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' A fresh entity is built on every Format call, so its values are read anew for each
        ' detail record.
        Dim entity_kinyobi As New CALMETRO.Entity.検査機関
        TextBox_検査機関名_仮使用認定申請書_仮使用認定申請書様式.Text = entity_kinyobi.仮使用認定申請書_仮使用認定申請書様式
        TextBox_検査機関名_仮使用認定申請書_記載内容.Text = entity_kinyobi.仮使用認定申請書_記載内容
        TextBox_検査機関名_機関名.Text = ModTools.GetTopText(entity_kinyobi, 1)
        TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(entity_kinyobi)
        TextBox_検査機関名_確認済証接頭語_1.Text = entity_kinyobi.確認済証接頭語
        TextBox_検査機関名_確認済証接頭語_2.Text = entity_kinyobi.確認済証接頭語

        ' The report must be bound to an XMLDataSource before it runs; any other source type makes
        ' this cast throw.
        Dim xds_XMLデータ As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)


        '申請者開始
        Dim 申請者Field As New 仮使用認定申請書_申請者
        申請者Field.DataSource = xds_XMLデータ
        ' The subreport gets the same XML source, so applicant fields come from the same document
        ' as this form.
        SubReport_申請者.Report = 申請者Field
        '申請者終わり


        TextBox_申請日.Text = ModTools.ConvertJapanCalendar(xds_XMLデータ.Field("申請日", False))
        ' Each call pairs one XML path with its text box and leaves the marking decision to
        ' ModTools.decisionDyeBlack_square.
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/建築物", False), Me.TextBox_仮使用の認定を申請する建築物等_建築物)
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/建築設備_昇降機", False), Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機)
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/建築設備_昇降機以外", False), Me.TextBox_仮使用の認定を申請する建築物等_建築設備_昇降機以外)
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/工作物_昇降機", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_昇降機)
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/工作物_法第88条第1項", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第1項)
        ModTools.decisionDyeBlack_square(xds_XMLデータ.Field("仮使用の認定を申請する建築物等/工作物_法第88条第2項", False), Me.TextBox_仮使用の認定を申請する建築物等_工作物_法第88条第2項)

        ' These labels are blanked on every pass so the reception date and era print empty.
        Me.Label_受付欄_日付.Text = String.Empty
        Me.Label_認定番号_日付_元号.Text = String.Empty
    End Sub

End Class
End Namespace
