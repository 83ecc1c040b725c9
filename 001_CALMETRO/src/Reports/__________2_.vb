' Fills the text boxes of one form page each time its detail section formats, reading values from
' the report's XML data source. Bound phone and postal code boxes are trimmed first. Name, kana
' and address boxes are then built by joining several data fields, with missing fields treated as
' empty. Dates are converted to the Japanese calendar, and the certificate number is framed only
' when the inspection body is this body. Long texts are wrapped last, so the width limits apply to
' the finished strings.
Imports CALMETRO.Entity
Imports CALMETRO.GlobalConst
Imports GrapeCity.ActiveReports.Document.Section
Namespace Reports
Public Class 仮使用認定申請書_第2面

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Every field below is read from this source by a slash-separated path of group and field
        ' name.
        Dim DS As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

#Region " 数字等の初期処理 "

        '郵便番号のスペース削除（全角・半角）
        ModTools.SpaceTrim(TextBox_建築主_設置者又は築造主_郵便番号)
        ' The same trim also runs on the phone number and on both of the agent's fields, before
        ' any other box is filled.
        ModTools.SpaceTrim(TextBox_建築主_設置者又は築造主_電話番号)
        ModTools.SpaceTrim(TextBox_代理者_郵便番号)
        ModTools.SpaceTrim(TextBox_代理者_電話番号)

#End Region

        '◆氏名フリガナ
        TextBox_建築主_設置者又は築造主_フリガナ.Text = ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/会社名のフリガナ")) & "  " & _
                                                  ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/氏名のフリガナ"))
        '◆氏名(法人番号)代表者氏名
        TextBox_建築主_設置者又は築造主_氏名.Text = ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/会社名")) & "  " & _
                                              ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/氏名"))
        '◆住所
        TextBox_建築主_設置者又は築造主_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/住所_都道府県"))) & _
                                                  ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/住所_市区郡")) & _
                                                  ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/住所_区町村")) & _
                                                  ModTools.NothingToEmpty(DS.Field("建築主_設置者又は築造主/住所_番地"))

        ' The four address parts are joined with no separator, so a missing part simply drops out.
        ' Unlike the owner's address, the prefecture here does not pass through OverseasToEmpty.
        TextBox_代理者_所在地.Text = ModTools.NothingToEmpty(DS.Field("代理者/所在地_都道府県")) & _
                                           ModTools.NothingToEmpty(DS.Field("代理者/所在地_市区郡")) & _
                                           ModTools.NothingToEmpty(DS.Field("代理者/所在地_区町村")) & _
                                           ModTools.NothingToEmpty(DS.Field("代理者/所在地_番地"))

        TextBox_敷地の位置_地名地番.Text = ModTools.NothingToEmpty(DS.Field("敷地の位置/地名地番/都道府県")) & ModTools.NothingToEmpty(DS.Field("敷地の位置/地名地番/市区郡")) & _
                                           ModTools.NothingToEmpty(DS.Field("敷地の位置/地名地番/区町村")) & _
                                           ModTools.NothingToEmpty(DS.Field("敷地の位置/地名地番/番地"))

        TextBox_敷地の位置_住居表示.Text = ModTools.NothingToEmpty(DS.Field("敷地の位置/住居表示/都道府県")) & ModTools.NothingToEmpty(DS.Field("敷地の位置/住居表示/市区郡")) & _
                                           ModTools.NothingToEmpty(DS.Field("敷地の位置/住居表示/区町村")) & _
                                           ModTools.NothingToEmpty(DS.Field("敷地の位置/住居表示/番地"))

        TextBox_設置する建築物又は工作物_所在地.Text = ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/所在地_都道府県")) & ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/所在地_市区郡")) & _
                                                        ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/所在地_区町村")) & _
                                                        ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/所在地_番地"))

        '◆名称
        TextBox_設置する建築物又は工作物_名称.Text = ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/名称"))
        '◆名称のフリガナ
        TextBox_設置する建築物又は工作物_名称のフリガナ.Text = ModTools.NothingToEmpty(DS.Field("設置する建築物又は工作物/名称のフリガナ"))

        ' The raw field value goes to ConvertJapanCalendar here without NothingToEmpty, unlike the
        ' period dates further down.
        TextBox_確認済証交付年月日.Text = ModTools.ConvertJapanCalendar(DS.Field("建築確認/確認済証交付年月日"))

        TextBox_工事完了予定年月日.Text = ModTools.ConvertJapanCalendar(DS.Field("工事完了予定年月日"))

        ' This instance is created only to read the certificate-number prefix in the branch below.
        Dim UserKikan As New Entity.検査機関
        ' The field string is compared with the enum member formatted as its decimal integer
        ' ("D"), so the field must hold that number as text.
        If ModTools.NothingToEmpty(DS.Field("建築確認/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            ' The box's existing bound text is wrapped with the prefix, full-width spaces and the
            ' 第…号 frame. For any other inspection body the bound number is left as it is.
            Me.TextBox_確認済証番号.Text = "第　" & UserKikan.確認済証接頭語 & Me.TextBox_確認済証番号.Text & "　号"
        End If


        ' Both period dates are first normalised to strings, so a missing date reaches the
        ' converter as an empty string.
        Dim strSTART As String = ModTools.NothingToEmpty(DS.Field("仮使用期間/仮使用開始日"))
        Dim strEND As String = ModTools.NothingToEmpty(DS.Field("仮使用期間/仮使用終了日"))
        TextBox_仮使用期間_仮使用開始日.Text = ModTools.ConvertJapanCalendar(strSTART)
        TextBox_仮使用期間_仮使用終了日.Text = ModTools.ConvertJapanCalendar(strEND)

        '全角で文字を区切る
        TextBox_建築主_設置者又は築造主_氏名.Text = ModTools.NewWordWrap(TextBox_建築主_設置者又は築造主_氏名.Text, 99)
        ' The wrap widths used are 99 for most boxes, 95 for the issuer and 109 for the reason and
        ' remarks.
        TextBox_建築主_設置者又は築造主_フリガナ.Text = ModTools.NewWordWrap(TextBox_建築主_設置者又は築造主_フリガナ.Text, 99)
        TextBox_建築主_設置者又は築造主_住所.Text = ModTools.NewWordWrap(TextBox_建築主_設置者又は築造主_住所.Text, 99)

        TextBox_代理者_所在地.Text = ModTools.NewWordWrap(TextBox_代理者_所在地.Text, 99)
        ' This box is never assigned in this method, so its bound value is wrapped as it stands.
        TextBox_確認済証交付者.Text = ModTools.NewWordWrap(TextBox_確認済証交付者.Text, 95)
        TextBox_敷地の位置_地名地番.Text = ModTools.NewWordWrap(TextBox_敷地の位置_地名地番.Text, 99)
        TextBox_敷地の位置_住居表示.Text = ModTools.NewWordWrap(TextBox_敷地の位置_住居表示.Text, 99)
        TextBox_設置する建築物又は工作物_所在地.Text = ModTools.NewWordWrap(TextBox_設置する建築物又は工作物_所在地.Text, 99)

        ' The reason and remarks boxes are wrapped from their bound text at the widest limit, 109.
        TextBox_申請の理由.Text = ModTools.NewWordWrap(TextBox_申請の理由.Text, 109)
        TextBox_備考.Text = ModTools.NewWordWrap(TextBox_備考.Text, 109)

    End Sub


End Class
End Namespace
