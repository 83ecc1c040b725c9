' Fills the text boxes of a report's detail section from an XML data source each time that section
' is formatted. The Format handler works in three passes, and their order matters. First, the
' postal-code and telephone boxes go through SpaceTrim. Next, the name, reading, address and
' remarks boxes are overwritten with strings joined from XML paths, each part passed through
' NothingToEmpty. Last, the long boxes are rewritten through NewWordWrap, so wrapping acts on the
' joined strings rather than on single parts.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 中間検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Static layout controls (labels, a line and two shapes); the Format handler below neither
    ''' reads nor writes any of them.
    ''' </summary>
    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label226 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label227 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape

#Region "Detail_Format"
    ''' <summary>
    ''' Runs on every Format of the detail section, before it is drawn, so the text left in each box
    ''' here is what prints. All edits happen in place on the controls, so each later step works on
    ''' the text an earlier step left behind.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' CType throws InvalidCastException if the report is bound to another kind of source. If
        ' DataSource is Nothing, the cast gives Nothing and the first Field call below fails.
        Dim xmlDataSource As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' The control itself is passed, not its text, so any change is made directly on the box.
        ' These postal-code and telephone boxes are not assigned or wrapped again later in this
        ' method.
        SpaceTrim(TextBox_建築主_設置者又は築造主_郵便番号)
        SpaceTrim(TextBox_建築主_設置者又は築造主_電話番号)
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
        SpaceTrim(TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号)
        SpaceTrim(TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号)
        SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号)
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

        ' The company reading and the personal reading are joined with two spaces. For example,
        ' "カ" and "ヨ" give "カ  ヨ". If both are missing, the box still holds the two spaces.
        TextBox_建築主_設置者又は築造主_フリガナ.Text = NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/会社名のフリガナ", False)) + "  " + NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/氏名のフリガナ", False))
        TextBox_建築主_設置者又は築造主_氏名.Text = NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/会社名", False)) + "  " + NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/氏名", False))
        ' The four address parts are joined with no separator, so "P", "C", "", "N" gives "PCN".
        ' Only the prefecture part of this role goes through OverseasToEmpty; the addresses of
        ' every other role below skip that step.
        TextBox_建築主_設置者又は築造主_住所.Text = OverseasToEmpty(NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/住所_都道府県", False))) + NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/住所_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/住所_区町村", False)) + NothingToEmpty(xmlDataSource.Field("建築主_設置者又は築造主/住所_番地", False))

        ' The agent and designer locations follow the same four-part pattern: each missing part
        ' becomes empty and drops out of the joined text.
        TextBox_代理者_所在地.Text = NothingToEmpty(xmlDataSource.Field("代理者/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("代理者/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("代理者/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("代理者/所在地_番地", False))
        TextBox_設計者_所在地.Text = NothingToEmpty(xmlDataSource.Field("設計者/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("設計者/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("設計者/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("設計者/所在地_番地", False))
        ' Additional designers are read by position [1] to [3] in the XML path. Only these three
        ' entries feed the boxes, so any further entries in the data never print.
        TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[1]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[1]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[1]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[1]/所在地_番地", False))
        TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[2]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[2]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[2]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[2]/所在地_番地", False))
        TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[3]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[3]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[3]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の設計者/設計者[3]/所在地_番地", False))

        ' The site supervisor and its three positional extras use the same four-part location
        ' join.
        TextBox_工事監理者_所在地.Text = NothingToEmpty(xmlDataSource.Field("工事監理者/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("工事監理者/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("工事監理者/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("工事監理者/所在地_番地", False))
        TextBox_その他の工事監理者_工事監理者_1_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[1]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[1]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[1]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[1]/所在地_番地", False))
        TextBox_その他の工事監理者_工事監理者_2_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[2]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[2]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[2]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[2]/所在地_番地", False))
        TextBox_その他の工事監理者_工事監理者_3_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[3]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[3]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[3]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の工事監理者/工事監理者[3]/所在地_番地", False))

        ' The building-equipment consultant and its three positional extras use the same four-part
        ' location join.
        TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text = NothingToEmpty(xmlDataSource.Field("建築設備の工事監理に関し意見を聴いた者/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("建築設備の工事監理に関し意見を聴いた者/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("建築設備の工事監理に関し意見を聴いた者/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("建築設備の工事監理に関し意見を聴いた者/所在地_番地", False))
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_番地", False))
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_番地", False))
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text = NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_番地", False))

        ' The contractor has only a primary entry, with no positional extras.
        TextBox_工事施工者_所在地.Text = NothingToEmpty(xmlDataSource.Field("工事施工者/所在地_都道府県", False)) + NothingToEmpty(xmlDataSource.Field("工事施工者/所在地_市区郡", False)) + NothingToEmpty(xmlDataSource.Field("工事施工者/所在地_区町村", False)) + NothingToEmpty(xmlDataSource.Field("工事施工者/所在地_番地", False))

        ' The structure or work name and the free remarks are split by Environment.NewLine. If
        ' both fields are missing, the box holds just a line break. This box is not passed to
        ' NewWordWrap below.
        TextBox_備考.Text = NothingToEmpty(xmlDataSource.Field("備考/建築物の名称又は工作物の名称又は工事名", False)) + Environment.NewLine + NothingToEmpty(xmlDataSource.Field("備考/備考", False))

        ' The wrap pass must run after the joins above; if it ran first, the joins would replace
        ' the wrapped text. Name, reading and location boxes are wrapped with 99, and
        ' design-document boxes with 91.
        TextBox_建築主_設置者又は築造主_氏名.Text = NewWordWrap(TextBox_建築主_設置者又は築造主_氏名.Text, 99)
        TextBox_建築主_設置者又は築造主_住所.Text = NewWordWrap(TextBox_建築主_設置者又は築造主_住所.Text, 99)
        ' The reading box is wrapped after the name and address boxes. Each box is independent, so
        ' this order has no effect on the result.
        TextBox_建築主_設置者又は築造主_フリガナ.Text = NewWordWrap(TextBox_建築主_設置者又は築造主_フリガナ.Text, 99)
        TextBox_代理者_所在地.Text = NewWordWrap(TextBox_代理者_所在地.Text, 99)
        TextBox_設計者_所在地.Text = NewWordWrap(TextBox_設計者_所在地.Text, 99)
        ' The design-document boxes are never assigned in this method, so NewWordWrap works on
        ' whatever text they already hold when Format fires.
        TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(TextBox_設計者_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_所在地.Text, 99)
        ' Each positional extra gets its location wrapped with 99 and its design-document list
        ' with 91, the same widths as the primary designer.
        TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_所在地.Text, 99)
        TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 91)
        TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_所在地.Text, 99)
        TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 91)
        TextBox_工事監理者_所在地.Text = NewWordWrap(TextBox_工事監理者_所在地.Text, 99)
        ' For supervisors the document box is the list checked against the work, and it uses the
        ' same width of 91 as the designers' lists.
        TextBox_工事監理者_工事と照合する設計図書.Text = NewWordWrap(TextBox_工事監理者_工事と照合する設計図書.Text, 91)
        TextBox_その他の工事監理者_工事監理者_1_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_1_所在地.Text, 99)
        TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text, 91)
        TextBox_その他の工事監理者_工事監理者_2_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_2_所在地.Text, 99)
        TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text, 91)
        TextBox_その他の工事監理者_工事監理者_3_所在地.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_3_所在地.Text, 99)
        TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = NewWordWrap(TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text, 91)
        TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text = NewWordWrap(TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text, 99)
        ' For consultants the document box is the list they were consulted on, again wrapped with
        ' 91.
        TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Text = NewWordWrap(TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Text, 91)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text, 99)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Text, 91)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text, 99)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Text, 91)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text, 99)
        TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Text = NewWordWrap(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Text, 91)
        ' The contractor's location is the last box wrapped. No contractor document box is handled
        ' in this method.
        TextBox_工事施工者_所在地.Text = NewWordWrap(TextBox_工事施工者_所在地.Text, 99)

    End Sub
#End Region

End Class
End Namespace
