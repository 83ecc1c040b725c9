' Fills the text boxes of one report page each time its Detail section is formatted, taking values
' from the report's XML data source and from the inspection-body settings. Address parts are
' joined into single lines, dates go through ConvertJapanCalendar, and checkbox marks come from
' decisionDyeBlack_square. Some boxes are later rewritten in place, so the step order matters:
' values are assigned first, the "なし" marker is applied, and line wrapping runs last on the final
' text of each box.
Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim kikan As New CALMETRO.Entity.検査機関
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Text = kikan.確認申請書_工作物2_築造計画概要書様式
        Me.TextBox_検査機関名_機関名.Text = AppSettings.UserConfig.Organization
        Me.TextBox_検査機関名_確認済証接頭語.Text = kikan.確認済証接頭語
        With Me.TextBox_検査機関名_機関名
            ' An organisation name longer than 30 by CommonTools.ByteCount gets a fixed 4.95-point
            ' font in the same family, so it still fits. Shorter names keep the designed font
            ' size.
            If CommonTools.ByteCount(.Text) > 30 Then
                .Font = New Font(.Font.FontFamily, 4.95F)
            End If
        End With

        ' DirectCast throws if the report is bound to any other kind of source. Every later
        ' ds.Field call reads a path relative to the current record, with bracketed indices
        ' counting from 1.
        Dim ds = DirectCast(MyBase.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '郵便番号、電話番号に含まれているスペースを除去
        SpaceTrim(TextBox_築造主_郵便番号)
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
        SpaceTrim(TextBox_工事施工者_郵便番号)
        SpaceTrim(TextBox_工事施工者_電話番号)

        ' ConvertJapanCalendar is given the raw field value. Most other fields here are first
        ' passed through NothingToEmpty.
        Me.TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(ds.Field("工事着手予定年月日"))
        Me.TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(ds.Field("工事完了予定年月日"))



        ' A flag of "1" fills up to two scheduled entries, and "0" puts a centred "なし" in the
        ' first row only. Any other value, including a missing flag (read as ""), leaves these
        ' boxes unchanged.
        If NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "1" Then

            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日"))

        ElseIf NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "0" Then
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        '築造主のふりがな・氏名
        Me.TextBox_築造主_フリガナ.Text = NothingToEmpty(ds.Field("築造主/会社名のフリガナ")) + "  " + NothingToEmpty(ds.Field("築造主/氏名のフリガナ"))
        ' Company and person parts are always joined by two spaces. If both are empty, the box
        ' holds just those two spaces rather than nothing.
        Me.TextBox_築造主_氏名.Text = NothingToEmpty(ds.Field("築造主/会社名")) + "  " + NothingToEmpty(ds.Field("築造主/氏名"))
        ' Only the builder's prefecture goes through OverseasToEmpty. The other address lines
        ' below join their four parts directly, with no separators between them.
        Me.TextBox_築造主_住所.Text = OverseasToEmpty(NothingToEmpty(ds.Field("築造主/住所_都道府県"))) + NothingToEmpty(ds.Field("築造主/住所_市区郡")) + NothingToEmpty(ds.Field("築造主/住所_区町村")) + NothingToEmpty(ds.Field("築造主/住所_番地"))
        Me.TextBox_代理者_所在地.Text = NothingToEmpty(ds.Field("代理者/所在地_都道府県")) + NothingToEmpty(ds.Field("代理者/所在地_市区郡")) + NothingToEmpty(ds.Field("代理者/所在地_区町村")) + NothingToEmpty(ds.Field("代理者/所在地_番地"))

        Me.TextBox_設計者_所在地.Text = NothingToEmpty(ds.Field("設計者/所在地_都道府県")) + NothingToEmpty(ds.Field("設計者/所在地_市区郡")) + NothingToEmpty(ds.Field("設計者/所在地_区町村")) + NothingToEmpty(ds.Field("設計者/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_市区郡")) + NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_市区郡")) + NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_都道府県")) + NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_市区郡")) + NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_区町村")) + NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_番地"))
        Me.TextBox_工事施工者_所在地.Text = NothingToEmpty(ds.Field("工事施工者/所在地_都道府県")) + NothingToEmpty(ds.Field("工事施工者/所在地_市区郡")) + NothingToEmpty(ds.Field("工事施工者/所在地_区町村")) + NothingToEmpty(ds.Field("工事施工者/所在地_番地"))

        Me.TextBox_敷地の位置_地名地番.Text = NothingToEmpty(ds.Field("敷地の位置/地名地番/都道府県")) + NothingToEmpty(ds.Field("敷地の位置/地名地番/市区郡")) + NothingToEmpty(ds.Field("敷地の位置/地名地番/区町村")) + NothingToEmpty(ds.Field("敷地の位置/地名地番/番地"))
        Me.TextBox_敷地の位置_住居表示.Text = NothingToEmpty(ds.Field("敷地の位置/住居表示/都道府県")) + NothingToEmpty(ds.Field("敷地の位置/住居表示/市区郡")) + NothingToEmpty(ds.Field("敷地の位置/住居表示/区町村")) + NothingToEmpty(ds.Field("敷地の位置/住居表示/番地"))

        ' Each permit box has three lines: law and clause, then permit number and date, then the
        ' remark indented by two spaces. The spaces and line breaks remain even when every field
        ' is empty.
        Me.TextBox_許可等_許可等_1.Text = NothingToEmpty(ds.Field("許可等/許可等[1]/法令")) + "  " + NothingToEmpty(ds.Field("許可等/許可等[1]/その条項")) _
                                        + Environment.NewLine + NothingToEmpty(ds.Field("許可等/許可等[1]/許可番号")) + "  " + ConvertJapanCalendar(ds.Field("許可等/許可等[1]/日付")) _
                                        + Environment.NewLine + "  " + NothingToEmpty(ds.Field("許可等/許可等[1]/備考内容"))
        Me.TextBox_許可等_許可等_2.Text = NothingToEmpty(ds.Field("許可等/許可等[2]/法令")) + "  " + NothingToEmpty(ds.Field("許可等/許可等[2]/その条項")) _
                                        + Environment.NewLine + NothingToEmpty(ds.Field("許可等/許可等[2]/許可番号")) + "  " + ConvertJapanCalendar(ds.Field("許可等/許可等[2]/日付")) _
                                        + Environment.NewLine + "  " + NothingToEmpty(ds.Field("許可等/許可等[2]/備考内容"))

        Me.TextBox_備考.Text = NothingToEmpty(ds.Field("備考/工作物の名称又は工事名")) _
                                        + Environment.NewLine + NothingToEmpty(ds.Field("備考/備考")) _
                                        + Environment.NewLine + NothingToEmpty(ds.Field("備考/変更概要"))


        ' Each construction type's raw field and its target box go to decisionDyeBlack_square,
        ' which handles the mark for that one box.
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/新築"), Me.TextBox_工作物の概要_2_工事種別_新築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/増築"), Me.TextBox_工作物の概要_2_工事種別_増築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/改築"), Me.TextBox_工作物の概要_2_工事種別_改築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/その他"), Me.TextBox_工作物の概要_2_工事種別_その他)

        ' With True, Field returns the matching node list. When it has zero entries, the first row
        ' shows "なし" even if the flag above was "1". This step runs after that branch, so it can
        ' override it.
        If DirectCast(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日", True), System.Xml.XmlNodeList).Count = 0 Then
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If


        '20160830 築造主欄の折り返しを実施

        Me.TextBox_築造主_氏名.Text = NewWordWrap(Me.TextBox_築造主_氏名.Text, 102)
        ' Wrapping runs only after all values are joined, so it sees the final strings. The second
        ' argument is 102 for names and addresses, 101 for design-document lists, 94 for the use
        ' name and 80 for the scheduled-process rows.
        Me.TextBox_築造主_フリガナ.Text = NewWordWrap(Me.TextBox_築造主_フリガナ.Text, 102)
        Me.TextBox_築造主_住所.Text = NewWordWrap(Me.TextBox_築造主_住所.Text, 102)
        '2017/03/13 追加 代理者所在地を折り返し 
        Me.TextBox_代理者_所在地.Text = NewWordWrap(Me.TextBox_代理者_所在地.Text, 102)
        '設計者欄，工事施工者欄の折り返しを実施
        Me.TextBox_設計者_所在地.Text = NewWordWrap(Me.TextBox_設計者_所在地.Text, 102)
        Me.TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_設計者_作成又は確認した設計図書.Text, 101)
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_1_所在地.Text, 102)
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 101)
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_2_所在地.Text, 102)
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 101)
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_3_所在地.Text, 102)
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 101)
        Me.TextBox_工事施工者_所在地.Text = NewWordWrap(Me.TextBox_工事施工者_所在地.Text, 102)

        '敷地の位置，用途名称欄の折り返しを実施
        Me.TextBox_敷地の位置_地名地番.Text = NewWordWrap(Me.TextBox_敷地の位置_地名地番.Text, 102)
        Me.TextBox_敷地の位置_住居表示.Text = NewWordWrap(Me.TextBox_敷地の位置_住居表示.Text, 102)
        Me.TextBox_工作物の概要_2_用途名称.Text = NewWordWrap(Me.TextBox_工作物の概要_2_用途名称.Text, 94)

        ' Both steps that may write "なし" have already run. This wraps whatever text the box ends
        ' up holding, whether that is the marker or a data value.
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)

    End Sub


End Class
End Namespace
