' Fills page 1 of the 建築計画概要書 report each time its Detail section is formatted. The
' inspection-body header comes from user settings and an Entity.検査機関 instance, and the rest comes
' from the report's XMLDataSource. Processing runs in a fixed order: header and font fit, then
' SpaceTrim on postal and phone boxes, then names, addresses and 備考 built from several data
' fields, then check marks, then NewWordWrap with fixed widths. Last, the 未定フラグ checks blank the
' 工事監理者 and 工事施工者 blocks, overwriting anything the earlier steps wrote there.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' ActiveReports raises Detail.Format before the section is rendered, so any Text or Font set
    ''' here is what prints. Everything below runs on each format of the section, and no state is
    ''' kept between calls.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Only two properties of this fresh instance are read, on the next lines. Their values
        ' depend entirely on how Entity.検査機関 fills itself when constructed.
        Dim 検査機関 As New Entity.検査機関
        TextBox_検査機関名_機関名.Text = AppSettings.UserConfig.Organization
        TextBox_検査機関名_確認申請書_建築物_建築計画概要書様式.Text = 検査機関.確認申請書_建築物_建築計画概要書様式
        TextBox_検査機関名_確認済証接頭語.Text = 検査機関.確認済証接頭語
        ' Declared here but assigned only after the font check. Nothing between these lines needs
        ' the data source.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource
        ' This must run after the organization text is assigned above, because it measures that
        ' text. A ByteCount of 31 or more switches the box to 5.55 points in the same font family,
        ' and a count of exactly 30 keeps the designed size.
        With TextBox_検査機関名_機関名
            If CommonTools.ByteCount(.Text) > 30 Then
                .Font = New System.Drawing.Font(.Font.FontFamily, 5.55F)
            End If
        End With
        ' Every ds.Field call below depends on this cast. If DataSource is some other type, CType
        ' throws InvalidCastException. If DataSource is Nothing, ds is Nothing and the first Field
        ' call fails.
        ds = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        ' SpaceTrim receives the control itself, not a string, so it works on whatever text each
        ' box already holds. Only postal and phone boxes go through it. Address boxes are rebuilt
        ' from data below instead.
        SpaceTrim(TextBox_建築主_郵便番号)
        SpaceTrim(TextBox_代理者_郵便番号)
        SpaceTrim(TextBox_代理者_電話番号)
        SpaceTrim(TextBox_設計者_郵便番号)
        SpaceTrim(TextBox_設計者_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_1_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_1_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_2_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_2_電話番号)
        SpaceTrim(TextBox_その他の設計者_設計者_3_郵便番号)
        SpaceTrim(TextBox_その他の設計者_設計者_3_電話番号)
        SpaceTrim(TextBox_建築設備の設計に関し意見を聴いた者_郵便番号)
        SpaceTrim(TextBox_建築設備の設計に関し意見を聴いた者_電話番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_電話番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_電話番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_電話番号)
        SpaceTrim(TextBox_工事監理者_郵便番号)
        SpaceTrim(TextBox_工事監理者_電話番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_1_郵便番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_1_電話番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_2_郵便番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_2_電話番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_3_郵便番号)
        SpaceTrim(TextBox_その他の工事監理者_工事監理者_3_電話番号)
        SpaceTrim(TextBox_工事施工者_郵便番号)
        SpaceTrim(TextBox_工事施工者_電話番号)
        ' Company and personal parts are joined by two spaces added unconditionally. A person with
        ' no 会社名 therefore still gets the leading separator, and the 氏名 line below does the same.
        TextBox_建築主_フリガナ.Text = NothingToEmpty(ds.Field("建築主/会社名のフリガナ")) + "  " + NothingToEmpty(ds.Field("建築主/氏名のフリガナ"))
        TextBox_建築主_氏名.Text = NothingToEmpty(ds.Field("建築主/会社名")) + "  " + NothingToEmpty(ds.Field("建築主/氏名"))
        ' Address parts are concatenated with no separator in 都道府県, 市区郡, 区町村, 番地 order. Only the
        ' 建築主 address passes its 都道府県 through OverseasToEmpty; every other party's 都道府県 is used as
        ' read.
        TextBox_建築主_住所.Text = OverseasToEmpty(NothingToEmpty(ds.Field("建築主/住所_都道府県"))) + NothingToEmpty(ds.Field("建築主/住所_市区郡")) +
            NothingToEmpty(ds.Field("建築主/住所_区町村")) + NothingToEmpty(ds.Field("建築主/住所_番地"))
        TextBox_代理者_所在地.Text = NothingToEmpty(ds.Field("代理者/所在地_都道府県")) + NothingToEmpty(ds.Field("代理者/所在地_市区郡")) +
            NothingToEmpty(ds.Field("代理者/所在地_区町村")) + NothingToEmpty(ds.Field("代理者/所在地_番地"))
        TextBox_設計者_所在地.Text = NothingToEmpty(ds.Field("設計者/所在地_都道府県")) + NothingToEmpty(ds.Field("設計者/所在地_市区郡")) +
            NothingToEmpty(ds.Field("設計者/所在地_区町村")) + NothingToEmpty(ds.Field("設計者/所在地_番地"))
        ' The [1] to [3] indexes are 1-based XPath positions, so only the first three 設計者 entries
        ' under その他の設計者 reach these fixed boxes. Any further entries are not printed.
        TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_番地"))
        TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_番地"))
        TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_番地"))
        TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text = NothingToEmpty(ds.Field("建築設備の設計に関し意見を聴いた者/所在地_都道府県")) + NothingToEmpty(ds.Field("建築設備の設計に関し意見を聴いた者/所在地_市区郡")) +
            NothingToEmpty(ds.Field("建築設備の設計に関し意見を聴いた者/所在地_区町村")) + NothingToEmpty(ds.Field("建築設備の設計に関し意見を聴いた者/所在地_番地"))
        ' Same four-part address build as above for up to three additional 建築設備の設計に関し意見を聴いた者
        ' entries. Each is addressed by XPath position under its parent element.
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text = NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_番地"))
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text = NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_番地"))
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text = NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_番地"))
        TextBox_工事監理者_所在地.Text = NothingToEmpty(ds.Field("工事監理者/所在地_都道府県")) + NothingToEmpty(ds.Field("工事監理者/所在地_市区郡")) +
            NothingToEmpty(ds.Field("工事監理者/所在地_区町村")) + NothingToEmpty(ds.Field("工事監理者/所在地_番地"))
        ' Same pattern for the first three additional 工事監理者 entries. The 未定フラグ check at the end of
        ' the method may blank these boxes again.
        TextBox_その他の工事監理者_工事監理者_1_所在地.Text = NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[1]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[1]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[1]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[1]/所在地_番地"))
        TextBox_その他の工事監理者_工事監理者_2_所在地.Text = NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[2]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[2]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[2]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[2]/所在地_番地"))
        TextBox_その他の工事監理者_工事監理者_3_所在地.Text = NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[3]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[3]/所在地_市区郡")) +
            NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[3]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の工事監理者/工事監理者[3]/所在地_番地"))
        TextBox_工事施工者_所在地.Text = NothingToEmpty(ds.Field("工事施工者/所在地_都道府県")) + NothingToEmpty(ds.Field("工事施工者/所在地_市区郡")) +
            NothingToEmpty(ds.Field("工事施工者/所在地_区町村")) + NothingToEmpty(ds.Field("工事施工者/所在地_番地"))
        ' The newline always sits between the two parts, so an empty 建築物の名称又は工事名 leaves a blank
        ' first line above 備考.
        TextBox_備考.Text = NothingToEmpty(ds.Field("備考/建築物の名称又は工事名")) + Environment.NewLine + NothingToEmpty(ds.Field("備考/備考"))

        ' The raw field value goes to decisionDyeBlack_square without NothingToEmpty, together
        ' with the box it marks. Each of the four 構造設備設計一級建築士 options is handled separately, so
        ' several can be marked at once.
        decisionDyeBlack_square(ds.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者チェック"), TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第1項の表示をした者_建築士法第20条の2第1項の表示をした者)
        decisionDyeBlack_square(ds.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第3項の表示をした者チェック"), TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第3項の表示をした者_建築士法第20条の2第3項の表示をした者)
        decisionDyeBlack_square(ds.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第1項の表示をした者チェック"), TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_建築士法第20条の3第1項の表示をした者)
        decisionDyeBlack_square(ds.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第3項の表示をした者チェック"), TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_建築士法第20条の3第3項の表示をした者)
        ' Wrapping must follow the concatenation above, because NewWordWrap reads each box's
        ' current Text. Moving it earlier would wrap only the pre-built content. The widths used
        ' are 96 for name lines, 57 for every address, 82 for 設計者 drawing lists and 88 for the
        ' other drawing lists.
        TextBox_建築主_氏名.Text = NewWordWrap(TextBox_建築主_氏名.Text, 96)
        TextBox_建築主_フリガナ.Text = NewWordWrap(TextBox_建築主_フリガナ.Text, 96)
        TextBox_建築主_住所.Text = NewWordWrap(TextBox_建築主_住所.Text, 57)
        TextBox_代理者_所在地.Text = NewWordWrap(TextBox_代理者_所在地.Text, 57)
        TextBox_設計者_所在地.Text = NewWordWrap(TextBox_設計者_所在地.Text, 57)
        ' This box is not assigned in this method, so it wraps whatever text it already holds when
        ' Format runs.
        TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(TextBox_設計者_作成又は確認した設計図書.Text, 82)
        TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_所在地.Text, 57)
        TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 82)
        TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_所在地.Text, 57)
        TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 82)
        TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_所在地.Text, 57)
        TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 82)
        TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text = NewWordWrap(TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text, 57)
        ' The 意見を聴いた設計図書 boxes use width 88 rather than the 82 used for the 設計者 lists above.
        TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書.Text = NewWordWrap(TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書.Text, 88)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text, 57)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_意見を聴いた設計図書.Text, 88)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text, 57)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_意見を聴いた設計図書.Text, 88)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text, 57)
        TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_意見を聴いた設計図書.Text, 88)
        TextBox_工事監理者_所在地.Text = NewWordWrap(TextBox_工事監理者_所在地.Text, 57)
        ' Wrapped here, but cleared again below when the 工事監理者 未定フラグ is "1".
        TextBox_工事監理者_工事と照合する設計図書.Text = NewWordWrap(TextBox_工事監理者_工事と照合する設計図書.Text, 88)
        TextBox_その他の工事監理者_工事監理者_1_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_1_所在地.Text, 57)
        TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text, 88)
        TextBox_その他の工事監理者_工事監理者_2_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_2_所在地.Text, 57)
        TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text, 88)
        TextBox_その他の工事監理者_工事監理者_3_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_3_所在地.Text, 57)
        TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text, 88)
        ' This is the last wrap. The 工事施工者 block has no additional-entry boxes, so only this one
        ' address is wrapped.
        TextBox_工事施工者_所在地.Text = NewWordWrap(TextBox_工事施工者_所在地.Text, 57)
        ' Only the exact string "1" counts as set. A missing field, "0" or any other value leaves
        ' all the data in place. This block comes after wrapping and trimming so that its blanks
        ' are final. It shows 未定 in the main 氏名 and clears every other 工事監理者 box, including all
        ' three additional entries, because they cannot be listed once the main one is
        ' undetermined.
        If NothingToEmpty(ds.Field("工事監理者/未定フラグ")) = "1" Then
            TextBox_工事監理者_氏名.Text = "未定"
            TextBox_工事監理者_資格_種別.Text = String.Empty
            TextBox_工事監理者_資格_建設業許可.Text = String.Empty
            TextBox_工事監理者_資格_登録番号.Text = String.Empty
            TextBox_工事監理者_郵便番号.Text = String.Empty
            TextBox_工事監理者_電話番号.Text = String.Empty
            TextBox_工事監理者_所在地.Text = String.Empty
            TextBox_工事監理者_建築士事務所名_種別.Text = String.Empty
            TextBox_工事監理者_建築士事務所名_建設業許可.Text = String.Empty
            TextBox_工事監理者_建築士事務所名_登録番号.Text = String.Empty
            TextBox_工事監理者_建築士事務所名_事務所名.Text = String.Empty
            TextBox_工事監理者_工事と照合する設計図書.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_氏名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_資格_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_郵便番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_電話番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_所在地.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_氏名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_資格_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_郵便番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_電話番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_所在地.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_氏名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_資格_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_郵便番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_電話番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_所在地.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Text = String.Empty
            TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = String.Empty
        End If
        ' Same exact "1" test for 工事施工者. Here only the single block's own boxes are cleared and 氏名
        ' shows 未定, while unrelated sections keep their values.
        If NothingToEmpty(ds.Field("工事施工者/未定フラグ")) = "1" Then
            TextBox_工事施工者_氏名.Text = "未定"
            TextBox_工事施工者_営業所名_建設業許可.Text = String.Empty
            TextBox_工事施工者_営業所名_登録番号.Text = String.Empty
            TextBox_工事施工者_営業所名_営業所名.Text = String.Empty
            TextBox_工事施工者_郵便番号.Text = String.Empty
            TextBox_工事施工者_電話番号.Text = String.Empty
            TextBox_工事施工者_所在地.Text = String.Empty
        End If
    End Sub

End Class
End Namespace
