Namespace Reports
Partial Public Class 計画変更確認申請書_工作物2_第1面

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs each time the detail section is formatted and fills the page from two sources: fixed
    ''' texts from a new 検査機関 entity and values read from the XML data source.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource) ' データソースを取得する
        ' Created with no arguments; every institution text below comes from this entity, not from
        ' ds.
        Dim ent As New Entity.検査機関

        ''改正に伴い文章を動的に差し込む
        Me.TextBox_検査機関名_確認申請書_工作物2_計画変更_確認申請書様式.Text = ent.確認申請書_工作物2_計画変更_確認申請書様式
        Me.TextBox_検査機関名_確認申請書_工作物2_計画変更_記載内容.Text = ent.確認申請書_工作物2_計画変更_記載内容

        ' Both name boxes are filled from the same entity instance.
        Me.TextBox_検査機関名_機関名.Text = ModTools.GetTopText(ent, 1)
        Me.TextBox_検査機関名_発行者名.Text = ModTools.GetBottomText(ent)

        '確認済証接頭記号を検査機関情報から取得する
        Me.TextBox_検査機関名_確認済証接頭語_1.Text = ent.確認済証接頭語
        ' The same prefix goes into both boxes.
        Me.TextBox_検査機関名_確認済証接頭語_2.Text = ent.確認済証接頭語

        ''検査機関種別が当会の場合、確認済証番号に「第_　～　号」の枠を追加する
        If Not String.IsNullOrEmpty(Me.TextBox_計画変更_確認済証番号.Text) AndAlso ModTools.NothingToEmpty(ds.Field("計画変更/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
            Me.TextBox_計画変更_確認済証番号.Text = "第　" & ent.確認済証接頭語 & Me.TextBox_計画変更_確認済証番号.Text & "　号"
        End If

        ''申請者情報
        Dim SubRpt_Shinseisya As 確認申請書_申請者 = New 確認申請書_申請者
        SubRpt_Shinseisya.DataSource = ds
        ' The applicant subreport reads the same XML data as this page.
        Me.SubReport_申請者.Report = SubRpt_Shinseisya

        ''申請日
        Me.TextBox_申請日.Text = ModTools.ConvertJapanCalendar(ds.Field("申請日", False))

        ''確認済証交付年月日
        Me.TextBox_計画変更_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("計画変更/確認済証交付年月日", False))

        ''確認済証交付者
        Me.TextBox_計画変更_確認済証交付者.Text = ModTools.NothingToEmpty(ds.Field("計画変更/確認済証交付者_機関名", False)) & "　" & ModTools.NothingToEmpty(ds.Field("計画変更/確認済証交付者_代表者名", False))
        ' The box cannot grow, so the joined name is pre-wrapped at 73.
        Me.TextBox_計画変更_確認済証交付者.Text = ModTools.NewWordWrap(Me.TextBox_計画変更_確認済証交付者.Text, 73)


        '受付欄・確認番号欄
        Me.Label_受付欄_日付.Text = String.Empty
        ' Blanks the designer's year/month/day text.
        Me.Label_確認番号欄_日付.Text = String.Empty

    End Sub

End Class
End Namespace
