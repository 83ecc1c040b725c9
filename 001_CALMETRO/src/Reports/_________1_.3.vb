' Fills the first page of a completion-inspection application report each time its detail section
' formats. The fixed wording comes from a newly created inspection-body entity, and the variable
' part is read from the report's XML data source. That same data source is handed to an embedded
' applicant subreport, which is also given the supervisor label and text boxes from this page. The
' application date and the building-type checkboxes are then filled from that source.
Imports CALMETRO.Reports.RequesterControlsList

Namespace Reports
Public Class 完了検査申請書_第1面

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        '当該帳票の定型部分の表示
        Dim xms As New Entity.検査機関

        Me.TextBox_検査機関名_完了検査申請書_完了検査申請書様式.Text = xms.完了検査申請書_完了検査申請書様式
        Me.TextBox_検査機関名_完了検査申請書_記載内容.Text = xms.完了検査申請書_記載内容
        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(xms, 1)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(xms)
        ' The certificate prefix is written to two separate boxes, so the same value appears in
        ' both places on the page.
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = xms.確認済証接頭語
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = xms.確認済証接頭語

        '当該帳票のデータ部分の表示
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '申請者の部分
        Me.SubReport_申請者.Report = New 中間_完了検査_申請者(New RequesterControlsList.UnManageSection() _
              {New UnManageSection(Label_工事監理者氏名, TextBox_工事監理者_会社名, TextBox_工事監理者_氏名, Label_工事監理者_印)}) With {.DataSource = ds}

        '申請日
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))

        '検査を申請する建築物等のチェックボックス
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築物", False), Me.TextBox_検査を申請する建築物等_建築物)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築設備_昇降機", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/建築設備_昇降機以外", False), Me.TextBox_検査を申請する建築物等_建築設備_昇降機以外)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/工作物_昇降機", False), Me.TextBox_検査を申請する建築物等_工作物_昇降機)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/工作物_法第88条第1項", False), Me.TextBox_検査を申請する建築物等_工作物_法第88条第1項)
        ModTools.decisionDyeBlack_square(ds.Field("検査を申請する建築物等/工作物_法第88条第2項", False), Me.TextBox_検査を申請する建築物等_工作物_法第88条第2項)

        '当該帳票のその他部分（空欄など）の表示
        Me.Label_受付欄_日付.Text = String.Empty
        ' Both date labels are set to an empty string on every format pass, so any text the layout
        ' holds is never printed.
        Me.Label_検査済証欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
