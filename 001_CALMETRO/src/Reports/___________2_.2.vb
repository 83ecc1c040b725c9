' Fills the report's text boxes from an XML data source each time the detail section is formatted,
' using a single handler that works in a fixed order. It first tidies the postal-code and phone
' boxes. It then builds each party's name and address by concatenating XML fields, and ticks
' status marks from two repeating lists. Next it wraps the long texts to fixed widths. Last, it
' blanks the supervisor or contractor block when its 未定 flag is "1", so that step overrides
' anything the earlier steps put into those boxes.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Namespace Reports
Partial Public Class 確認申請書_建築物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Handles the ActiveReports Detail.Format event, which fires before the detail section is laid
    ''' out, so whatever Text the controls hold when this method returns is what gets printed.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        ' The report's DataSource is assigned to an XMLDataSource variable without any check, so
        ' this method expects the report to be bound to XML. Each Field call below takes an XPath
        ' such as 建築主/氏名.
        Dim xmlDS As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        'データにスペースのみがある場合はNullに変換する
        ModTools.SpaceTrim(Me.TextBox_建築主_郵便番号)
        ' The postal-code and phone boxes are never assigned anywhere in this method. SpaceTrim
        ' therefore acts on whatever text each box already holds when the event fires, and each
        ' party gets exactly one postal call and one phone call.
        ModTools.SpaceTrim(Me.TextBox_建築主_電話番号)
        ModTools.SpaceTrim(Me.TextBox_代理者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_代理者_電話番号)
        ModTools.SpaceTrim(Me.TextBox_設計者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_設計者_電話番号)
        ' Additional designers have three fixed slots, numbered 1 to 3 to match the [1] to [3]
        ' indexes in the address paths further down.
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_1_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_1_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_2_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_2_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_3_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の設計者_設計者_3_電話番号)
        ModTools.SpaceTrim(Me.TextBox_建築設備の設計に関し意見を聴いた者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_建築設備の設計に関し意見を聴いた者_電話番号)
        ' The additional equipment consultants use the same three-slot layout as the additional
        ' designers.
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_電話番号)
        ' The 工事監理者 boxes trimmed here, and those of its three additional slots, are blanked again
        ' at the end of the method when the supervisor is flagged 未定.
        ModTools.SpaceTrim(Me.TextBox_工事監理者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_工事監理者_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_1_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_2_電話番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_その他の工事監理者_工事監理者_3_電話番号)
        ' The contractor's postal and phone boxes are likewise cleared at the end when the
        ' contractor's 未定 flag is "1".
        ModTools.SpaceTrim(Me.TextBox_工事施工者_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_工事施工者_電話番号)

        '建築主
        Me.TextBox_建築主_フリガナ.Text = ModTools.NothingToEmpty(xmlDS.Field("建築主/会社名のフリガナ")) & "  " _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築主/氏名のフリガナ"))
        ' Company name and personal name are joined by two spaces unconditionally, even when one
        ' part is missing. The reading box on the line above is built the same way from the フリガナ
        ' fields.
        Me.TextBox_建築主_氏名.Text = ModTools.NothingToEmpty(xmlDS.Field("建築主/会社名")) & "  " _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築主/氏名"))
        ' The address is prefecture, city or county, ward or town and block number joined with no
        ' separator. Only the builder's prefecture goes through OverseasToEmpty; every other
        ' party's address below concatenates its prefecture as it is.
        Me.TextBox_建築主_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(xmlDS.Field("建築主/住所_都道府県"))) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築主/住所_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築主/住所_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築主/住所_番地"))

        '代理者
        Me.TextBox_代理者_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("代理者/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("代理者/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("代理者/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("代理者/所在地_番地"))

        '設計者
        Me.TextBox_設計者_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("設計者/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("設計者/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("設計者/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("設計者/所在地_番地"))

        'その他の設計者
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[1]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[1]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[1]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[1]/所在地_番地"))
        ' XPath positions start at 1, so 設計者[2] is the second 設計者 element under その他の設計者, matching
        ' the _2_ text box.
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[2]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[2]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[2]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[2]/所在地_番地"))
        ' Slot 3 is the last one read, so a fourth 設計者 element in the XML is not printed by this
        ' method.
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[3]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[3]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[3]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の設計者/設計者[3]/所在地_番地"))

        '建築設備の設計に関し意見を聴いた者
        Me.TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("建築設備の設計に関し意見を聴いた者/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築設備の設計に関し意見を聴いた者/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築設備の設計に関し意見を聴いた者/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("建築設備の設計に関し意見を聴いた者/所在地_番地"))

        'その他の建築設備の設計に関し意見を聴いた者
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text _
                    = ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_都道府県")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_市区郡")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_区町村")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[1]/所在地_番地"))
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text _
                = ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_都道府県")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_市区郡")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_区町村")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[2]/所在地_番地"))
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text _
                = ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_都道府県")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_市区郡")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_区町村")) _
                    & ModTools.NothingToEmpty(xmlDS.Field("その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者[3]/所在地_番地"))

        '工事監理者
        Me.TextBox_工事監理者_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("工事監理者/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事監理者/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事監理者/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事監理者/所在地_番地"))

        'その他の工事監理者
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[1]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[1]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[1]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[1]/所在地_番地"))
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[2]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[2]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[2]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[2]/所在地_番地"))
        ' As with the designers and consultants, only the first three additional supervisors are
        ' read.
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[3]/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[3]/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[3]/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("その他の工事監理者/工事監理者[3]/所在地_番地"))

        '工事施工者
        Me.TextBox_工事施工者_所在地.Text = ModTools.NothingToEmpty(xmlDS.Field("工事施工者/所在地_都道府県")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事施工者/所在地_市区郡")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事施工者/所在地_区町村")) _
                                    & ModTools.NothingToEmpty(xmlDS.Field("工事施工者/所在地_番地"))

        '備考
        Me.TextBox_備考.Text = ModTools.NothingToEmpty(xmlDS.Field("備考/建築物の名称又は工事名")) & Environment.NewLine _
                            & ModTools.NothingToEmpty(xmlDS.Field("備考/備考"))

        '構造設備設計一級建築士である旨の表示をした者
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者チェック"), Me.TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第1項の表示をした者_建築士法第20条の2第1項の表示をした者)
        ' As on the previous line, the raw Field value is handed to decisionDyeBlack_square
        ' without NothingToEmpty. The four calls cover 第20条の2 and 第20条の3, each with paragraphs 1
        ' and 3, and each has its own box.
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第3項の表示をした者チェック"), Me.TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の2第3項の表示をした者_建築士法第20条の2第3項の表示をした者)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第1項の表示をした者チェック"), Me.TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_建築士法第20条の3第1項の表示をした者)
        ModTools.decisionDyeBlack_square(xmlDS.Field("構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第3項の表示をした者チェック"), Me.TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_建築士法第20条の3第3項の表示をした者)

        '構造計算適合性判定の申請リスト
        For Each myNode As System.Xml.XmlNode In CType(xmlDS.Field("構造計算適合性判定の申請リスト/申請項目", True), System.Xml.XmlNodeList)
            ' The second argument True makes Field return the matching nodes as an XmlNodeList, so
            ' every 申請項目 element is visited. The ?. operator leaves applyDiv or applyAgency as
            ' Nothing when that child element is missing, instead of throwing.
            Dim applyDiv As String = myNode.SelectSingleNode("申請区分")?.InnerText
            Dim applyAgency As String = myNode.SelectSingleNode("申請機関")?.InnerText
            ' A missing or unrecognised 申請区分 matches no Case, so that item changes nothing. Items
            ' with different divisions tick different boxes; for example, items with "1" and "3"
            ' tick both 申請済 and 申請不要. When two items share a division, the later item's agency
            ' text replaces the earlier one.
            Select Case applyDiv
                Case "1"
                    Me.TextBox_構造計算適合性判定の申請_申請済チェック.Text = "■"
                    Me.TextBox_構造計算適合性判定の申請_申請済.Text = applyAgency
                Case "2"
                    Me.TextBox_構造計算適合性判定の申請_未申請チェック.Text = "■"
                    Me.TextBox_構造計算適合性判定の申請_未申請.Text = applyAgency
                Case "3"
                    ' Division 3 only sets the check mark; any 申請機関 in that item is read but not
                    ' printed.
                    Me.TextBox_構造計算適合性判定の申請_申請不要チェック.Text = "■"
            End Select
        Next

        '建築物エネルギー消費性能確保計画の提出リスト
        For Each myNode As System.Xml.XmlNode In CType(xmlDS.Field("建築物エネルギー消費性能確保計画の提出リスト/提出項目", True), System.Xml.XmlNodeList)
            ' Same walk as the application list: every 提出項目 is visited, and a missing child leaves
            ' its variable Nothing, which then matches no Case.
            Dim myDiv As String = myNode.SelectSingleNode("提出区分")?.InnerText
            Dim myAgency As String = myNode.SelectSingleNode("提出機関")?.InnerText
            Dim myResult As String = myNode.SelectSingleNode("提出不要理由")?.InnerText
            Select Case myDiv
                Case "1"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済チェック.Text = "■"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Text = myAgency
                Case "2"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出チェック.Text = "■"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Text = myAgency
                ' Unlike the application list, division 3 here also prints text, namely the 提出不要理由
                ' rather than the agency.
                Case "3"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要チェック.Text = "■"
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text = myResult
            End Select
        Next

        '改行設定
        Me.TextBox_建築主_氏名.Text = ModTools.NewWordWrap(Me.TextBox_建築主_氏名.Text, 95)
        ' Wrapping runs only after every composed string is complete, so NewWordWrap sees the
        ' whole joined text. For example, it receives the full four-part address, not its separate
        ' parts.
        Me.TextBox_建築主_フリガナ.Text = ModTools.NewWordWrap(Me.TextBox_建築主_フリガナ.Text, 95)
        ' Width 95 is used for every name and address box; the boxes listing design documents use
        ' 87.
        Me.TextBox_建築主_住所.Text = ModTools.NewWordWrap(Me.TextBox_建築主_住所.Text, 95)
        Me.TextBox_代理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_代理者_所在地.Text, 95)
        Me.TextBox_設計者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_設計者_所在地.Text, 95)
        ' The 作成又は確認した設計図書 boxes are not assigned in this method, so what gets wrapped is the text
        ' the box already holds.
        Me.TextBox_設計者_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_設計者_作成又は確認した設計図書.Text, 87)
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_所在地.Text, 95)
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 87)
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_所在地.Text, 95)
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 87)
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_所在地.Text, 95)
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 87)
        Me.TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_建築設備の設計に関し意見を聴いた者_所在地.Text, 95)
        ' The 意見を聴いた設計図書 boxes, like the designers' document boxes, are wrapped in place at width
        ' 87 without being filled here.
        Me.TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書.Text, 87)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地.Text, 95)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_意見を聴いた設計図書.Text, 87)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_所在地.Text, 95)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_2_意見を聴いた設計図書.Text, 87)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_所在地.Text, 95)
        Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_3_意見を聴いた設計図書.Text, 87)
        Me.TextBox_工事監理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事監理者_所在地.Text, 95)
        ' This wrapped text, and the three additional supervisors' document boxes below, are
        ' emptied again if the supervisor's 未定 flag is "1".
        Me.TextBox_工事監理者_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_工事監理者_工事と照合する設計図書.Text, 87)
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text, 95)
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text, 87)
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text, 95)
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text, 87)
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text, 95)
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text, 87)
        ' The contractor has only its address wrapped; no document box is wrapped for it.
        Me.TextBox_工事施工者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事施工者_所在地.Text, 95)

        '工事監理者未定フラグ
        If ModTools.NothingToEmpty(xmlDS.Field("工事監理者/未定フラグ")) = "1" Then
            ' Runs after the wrapping so that the cleared boxes stay empty. The flag is compared
            ' with the string "1", so any other value leaves the supervisor data printed as
            ' composed above. Only the main supervisor's name box receives the text 未定.
            Me.TextBox_工事監理者_氏名.Text = "未定"
            Me.TextBox_工事監理者_資格_種別.Text = String.Empty
            Me.TextBox_工事監理者_資格_建設業許可.Text = String.Empty
            Me.TextBox_工事監理者_資格_登録番号.Text = String.Empty
            ' Clearing also overrides the postal and phone boxes tidied by SpaceTrim at the start
            ' of the method.
            Me.TextBox_工事監理者_郵便番号.Text = String.Empty
            Me.TextBox_工事監理者_電話番号.Text = String.Empty
            ' This discards the address that was built and wrapped earlier, so those calls leave
            ' no trace when the supervisor is 未定.
            Me.TextBox_工事監理者_所在地.Text = String.Empty
            Me.TextBox_工事監理者_建築士事務所名_種別.Text = String.Empty
            Me.TextBox_工事監理者_建築士事務所名_建設業許可.Text = String.Empty
            Me.TextBox_工事監理者_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_工事監理者_建築士事務所名_事務所名.Text = String.Empty
            Me.TextBox_工事監理者_工事と照合する設計図書.Text = String.Empty
            ' Additional supervisors 1 to 3 are blanked too, so a 未定 main supervisor is never
            ' printed next to named additional supervisors.
            Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = String.Empty
            ' Slot 2 is cleared field by field with the same box set as slot 1.
            Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = String.Empty
            ' Slot 3 is cleared the same way, completing all three additional slots.
            Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Text = String.Empty
            Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = String.Empty
        End If

        '工事施工者未定フラグ
        If ModTools.NothingToEmpty(xmlDS.Field("工事施工者/未定フラグ")) = "1" Then
            ' The contractor has no additional slots, so only the main contractor's name, office,
            ' postal, phone and address boxes are touched. As with the supervisor, the flag must
            ' equal "1".
            Me.TextBox_工事施工者_氏名.Text = "未定"
            Me.TextBox_工事施工者_営業所名_建設業許可.Text = String.Empty
            Me.TextBox_工事施工者_営業所名_登録番号.Text = String.Empty
            Me.TextBox_工事施工者_営業所名_営業所名.Text = String.Empty
            Me.TextBox_工事施工者_郵便番号.Text = String.Empty
            Me.TextBox_工事施工者_電話番号.Text = String.Empty
            ' Clearing the address here makes the earlier width-95 wrap of this box irrelevant
            ' when the contractor is 未定.
            Me.TextBox_工事施工者_所在地.Text = String.Empty
        End If

    End Sub

End Class
End Namespace
