Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports VB = Microsoft.VisualBasic

Namespace Reports
Partial Public Class 完了検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so Handles clauses can attach to their events.
    ''' </summary>
    Private WithEvents TextBox_工事施工者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The office address shown here is built in Detail_Format from the four 工事施工者/所在地_ fields,
    ''' each passed through ModTools.NothingToEmpty and then joined with nothing between them. For
    ''' example, parts "A", "B", "C" and "1-2" give "AB C"-free text "ABC1-2". The result is then
    ''' passed through NewWordWrap at width 99.
    ''' </summary>
    Private WithEvents TextBox_工事施工者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Detail_Format never assigns this box's Text. It only hands the control itself to
    ''' ModTools.SpaceTrim, so the call acts on whatever the box already holds when the detail
    ''' section is formatted.
    ''' </summary>
    Private WithEvents TextBox_工事施工者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_営業所名_営業所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_営業所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事施工者_営業所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label203 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事施工者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label241 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label242 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label243 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Filled with two lines, the name and the remarks, separated by Environment.NewLine.
    ''' </summary>
    Private WithEvents TextBox_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Fills the page-two boxes for each detail record. It trims postal codes and phone numbers,
    ''' builds names, addresses and remarks from the XML fields, then wraps long text. The wrapping
    ''' must stay after the assembly because it reads back each box's Text as set here.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' CType throws InvalidCastException when DataSource is some other kind of source, and a
        ' Nothing DataSource fails at the first .Field call.
        With CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

            '空白文字を除く。
            ModTools.SpaceTrim(TextBox_建築主_設置者又は築造主_郵便番号)
            ' Each SpaceTrim call receives a TextBox control rather than a string. Every call here
            ' names a different box, so none of them depends on another running first.
            ModTools.SpaceTrim(TextBox_建築主_設置者又は築造主_電話番号)
            ' The agent's postal code and phone pair follows the same pattern as the owner's pair
            ' above. Neither box is assigned anywhere else in this method.
            ModTools.SpaceTrim(TextBox_代理者_郵便番号)
            ModTools.SpaceTrim(TextBox_代理者_電話番号)
            ' These are the main designer's boxes. The three numbered other-designer slots follow,
            ' each with its own pair of calls.
            ModTools.SpaceTrim(TextBox_設計者_郵便番号)
            ModTools.SpaceTrim(TextBox_設計者_電話番号)
            ' The other designers, supervisors and equipment consultants each have three slots,
            ' trimmed one by one to match the three [n] paths read below; a fourth slot would need
            ' its own pair of calls here.
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_1_郵便番号)
            ' Slot numbers in the box names line up with the [1], [2] and [3] indexes in the XML
            ' paths. The _1_ boxes belong to the element read from その他の設計者/設計者[1].
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_1_電話番号)
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_2_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_2_電話番号)
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_3_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の設計者_設計者_3_電話番号)
            ' These are the main consultant's postal code and phone boxes. Its numbered slots come
            ' next and use the same _n_ to [n] pairing as the designers.
            ModTools.SpaceTrim(TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号)
            ModTools.SpaceTrim(TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号)
            ' Slot 1 of the other consultants matches the 建築設備の工事監理に関し意見を聴いた者[1] path used when
            ' its address is built below. Slots 2 and 3 follow in order.
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号)
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号)
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号)
            ' These are the main supervisor's boxes, trimmed before its three numbered slots, as
            ' with the designers and consultants.
            ModTools.SpaceTrim(TextBox_工事監理者_郵便番号)
            ModTools.SpaceTrim(TextBox_工事監理者_電話番号)
            ' Each supervisor slot gets a postal-code call and a phone call. Adding a slot means
            ' adding both calls here and a matching address block below.
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_1_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_1_電話番号)
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_2_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_2_電話番号)
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_3_郵便番号)
            ModTools.SpaceTrim(TextBox_その他の工事監理者_工事監理者_3_電話番号)
            ' This is the last trim. The field assembly that follows never reads or writes any
            ' postal-code or phone box, so these trims do not change the text built there.
            ModTools.SpaceTrim(TextBox_工事施工者_郵便番号)
            ModTools.SpaceTrim(TextBox_工事施工者_電話番号)

            '建築主_設置者又は築造主_フリガナ
            Me.TextBox_建築主_設置者又は築造主_フリガナ.Text = ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/会社名のフリガナ")) + "  " + ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/氏名のフリガナ"))

            '建築主_設置者又は築造主_氏名
            Me.TextBox_建築主_設置者又は築造主_氏名.Text = ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/会社名")) + "  " + ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/氏名"))

            '建築主_設置者又は築造主_住所
            Me.TextBox_建築主_設置者又は築造主_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/住所_都道府県"))) +
                                                   ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/住所_市区郡")) +
                                                   ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/住所_区町村")) +
                                                   ModTools.NothingToEmpty(.Field("建築主_設置者又は築造主/住所_番地"))

            '代理者_所在地
            Me.TextBox_代理者_所在地.Text = ModTools.NothingToEmpty(.Field("代理者/所在地_都道府県")) +
                                      ModTools.NothingToEmpty(.Field("代理者/所在地_市区郡")) +
                                      ModTools.NothingToEmpty(.Field("代理者/所在地_区町村")) +
                                      ModTools.NothingToEmpty(.Field("代理者/所在地_番地"))

            '設計者_所在地
            Me.TextBox_設計者_所在地.Text = ModTools.NothingToEmpty(.Field("設計者/所在地_都道府県")) +
                                      ModTools.NothingToEmpty(.Field("設計者/所在地_市区郡")) +
                                      ModTools.NothingToEmpty(.Field("設計者/所在地_区町村")) +
                                      ModTools.NothingToEmpty(.Field("設計者/所在地_番地"))

            'その他の設計者_設計者_1_所在地
            Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NothingToEmpty(.Field("その他の設計者/設計者[1]/所在地_都道府県")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[1]/所在地_市区郡")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[1]/所在地_区町村")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[1]/所在地_番地"))

            'その他の設計者_設計者_2_所在地
            Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NothingToEmpty(.Field("その他の設計者/設計者[2]/所在地_都道府県")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[2]/所在地_市区郡")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[2]/所在地_区町村")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[2]/所在地_番地"))

            'その他の設計者_設計者_3_所在地
            Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NothingToEmpty(.Field("その他の設計者/設計者[3]/所在地_都道府県")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[3]/所在地_市区郡")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[3]/所在地_区町村")) +
                                                    ModTools.NothingToEmpty(.Field("その他の設計者/設計者[3]/所在地_番地"))

            '工事監理者_所在地
            Me.TextBox_工事監理者_所在地.Text = ModTools.NothingToEmpty(.Field("工事監理者/所在地_都道府県")) +
                                           ModTools.NothingToEmpty(.Field("工事監理者/所在地_市区郡")) +
                                           ModTools.NothingToEmpty(.Field("工事監理者/所在地_区町村")) +
                                           ModTools.NothingToEmpty(.Field("工事監理者/所在地_番地"))

            'その他の工事監理者_工事監理者_1_所在地
            Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[1]/所在地_都道府県")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[1]/所在地_市区郡")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[1]/所在地_区町村")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[1]/所在地_番地"))

            'その他の工事監理者_工事監理者_2_所在地
            Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[2]/所在地_都道府県")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[2]/所在地_市区郡")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[2]/所在地_区町村")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[2]/所在地_番地"))

            'その他の工事監理者_工事監理者_3_所在地
            Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[3]/所在地_都道府県")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[3]/所在地_市区郡")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[3]/所在地_区町村")) +
                                                         ModTools.NothingToEmpty(.Field("その他の工事監理者/工事監理者[3]/所在地_番地"))

            '建築設備の工事監理に関し意見を聴いた者_所在地
            Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text = ModTools.NothingToEmpty(.Field("建築設備の工事監理に関し意見を聴いた者/所在地_都道府県")) +
                                                              ModTools.NothingToEmpty(.Field("建築設備の工事監理に関し意見を聴いた者/所在地_市区郡")) +
                                                              ModTools.NothingToEmpty(.Field("建築設備の工事監理に関し意見を聴いた者/所在地_区町村")) +
                                                              ModTools.NothingToEmpty(.Field("建築設備の工事監理に関し意見を聴いた者/所在地_番地"))

            'その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地
            Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text = ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_都道府県")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_市区郡")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_区町村")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/所在地_番地"))

            'その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地
            Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text = ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_都道府県")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_市区郡")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_区町村")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/所在地_番地"))

            'その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地
            Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text = ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_都道府県")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_市区郡")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_区町村")) +
                                                                                            ModTools.NothingToEmpty(.Field("その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/所在地_番地"))

            '工事施工者_所在地
            Me.TextBox_工事施工者_所在地.Text = ModTools.NothingToEmpty(.Field("工事施工者/所在地_都道府県")) +
                                        ModTools.NothingToEmpty(.Field("工事施工者/所在地_市区郡")) +
                                        ModTools.NothingToEmpty(.Field("工事施工者/所在地_区町村")) +
                                        ModTools.NothingToEmpty(.Field("工事施工者/所在地_番地"))

            '備考_備考
            Me.TextBox_備考.Text = ModTools.NothingToEmpty(.Field("備考/建築物の名称又は工作物の名称又は工事名")) + Environment.NewLine + ModTools.NothingToEmpty(.Field("備考/備考"))

        End With

        '行数、ワードラップの設定
        Me.TextBox_建築主_設置者又は築造主_氏名.Text = ModTools.NewWordWrap(Me.TextBox_建築主_設置者又は築造主_氏名.Text, 99)
        ' Each wrap replaces the box's Text with the result of NewWordWrap on what the box holds
        ' by now, so it also covers the design-document boxes that this method never fills itself.
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Text = ModTools.NewWordWrap(Me.TextBox_建築主_設置者又は築造主_フリガナ.Text, 99)
        ' The kana and name boxes wrapped just above hold a company part and a personal part
        ' joined by two spaces. The spaces are inserted even when either part is missing. This
        ' owner address is the only one whose prefecture part also goes through
        ' ModTools.OverseasToEmpty before the parts are joined.
        Me.TextBox_建築主_設置者又は築造主_住所.Text = ModTools.NewWordWrap(Me.TextBox_建築主_設置者又は築造主_住所.Text, 99)
        ' The agent's address is wrapped at 99 like the other address boxes. It was assembled from
        ' four parts without passing through OverseasToEmpty.
        Me.TextBox_代理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_代理者_所在地.Text, 99)
        Me.TextBox_設計者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_設計者_所在地.Text, 99)
        ' The main designer's design-document box wraps at 99. The design-document boxes of the
        ' main supervisor and main consultant wrap at 91, as do all the numbered slots. This width
        ' therefore cannot be copied from the other document boxes.
        Me.TextBox_設計者_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_設計者_作成又は確認した設計図書.Text, 99)
        ' All the wraps sit after End With and read only the boxes, never the data source. They
        ' run only if the CType cast and every Field call above succeeded, because an exception
        ' there leaves the method before this point.
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_所在地.Text, 99)
        ' The design-document boxes of the other designers, supervisors and consultants wrap at
        ' 91, while names, kana and addresses wrap at 99; a new row should take the width used by
        ' boxes of its kind.
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 91)
        ' Each designer slot wraps its address at 99 and then its document box at 91. The same
        ' pair of calls is repeated for slots 2 and 3.
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_所在地.Text, 99)
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 91)
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_所在地.Text, 99)
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 91)
        ' The main supervisor's address was built from the four 工事監理者/所在地_ fields in the With
        ' block. Here it is only wrapped.
        Me.TextBox_工事監理者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事監理者_所在地.Text, 99)
        ' This box is not filled in this method, so NewWordWrap receives whatever text it held
        ' when Detail_Format started. The width here is 91.
        Me.TextBox_工事監理者_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_工事監理者_工事と照合する設計図書.Text, 91)
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text, 99)
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text, 91)
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text, 99)
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text, 91)
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text, 99)
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text, 91)
        ' The consultant rows use 意見を聴いた設計図書 for their document box rather than 作成又は確認した設計図書 or
        ' 工事と照合する設計図書. The widths stay 99 for the address and 91 for the document.
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text, 99)
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Text, 91)
        ' Slot 1's address comes from the [1] path, and it wraps before its document box, as in
        ' every other slot.
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text, 99)
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Text, 91)
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text, 99)
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Text, 91)
        ' The slot 3 pair closes the consultant rows.
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text, 99)
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Text = ModTools.NewWordWrap(Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Text, 91)
        ' The contractor address is the last box wrapped. TextBox_備考 receives no NewWordWrap call,
        ' so its two NewLine-separated lines reach the page exactly as assembled.
        Me.TextBox_工事施工者_所在地.Text = ModTools.NewWordWrap(Me.TextBox_工事施工者_所在地.Text, 99)

    End Sub

End Class
End Namespace
