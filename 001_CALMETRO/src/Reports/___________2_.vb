' Fills the detail section of the second page of a structure confirmation application from an XML
' data source each time that section is formatted. Values are read by path from the data source
' and written into named text boxes. Date fields go through ConvertJapanCalendar, the four
' work-type flags through decisionDyeBlack_square, and name and address parts are joined into
' single strings. A remarks block is built from three fields. Re-wrapping with NewWordWrap runs
' last, so it sees each box's final text.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Data


Namespace Reports
Partial Public Class 確認申請書_工作物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs once per Detail format, so every value here is recomputed for each record rather than
    ''' carried over from a previous one.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' DirectCast throws InvalidCastException if the report's DataSource is anything other than
        ' an XMLDataSource, so this report only works with XML input.
        Dim CDataSource = DirectCast(DataSource, XMLDataSource)

        TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(CDataSource.Field("工事着手予定年月日", False))
        TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(CDataSource.Field("工事完了予定年月日", False))
        ' Each work-type flag is handled on its own, paired with its own box, so any combination
        ' of the four can be marked.
        decisionDyeBlack_square(CDataSource.Field("工作物の概要/工事種別/新築", False), TextBox_工作物の概要_工事種別_新築)
        decisionDyeBlack_square(CDataSource.Field("工作物の概要/工事種別/増築", False), TextBox_工作物の概要_工事種別_増築)
        decisionDyeBlack_square(CDataSource.Field("工作物の概要/工事種別/改築", False), TextBox_工作物の概要_工事種別_改築)
        decisionDyeBlack_square(CDataSource.Field("工作物の概要/工事種別/その他", False), TextBox_工作物の概要_工事種別_その他)

        ' None of these postal code or phone boxes is assigned in this method, so SpaceTrim works
        ' on whatever text they already hold when the section formats.
        SpaceTrim(TextBox_築造主_郵便番号)
        SpaceTrim(TextBox_築造主_電話番号)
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

        ' Company part and person part are joined with two spaces; if both are missing the box
        ' holds those two spaces rather than an empty string.
        TextBox_築造主_フリガナ.Text = NothingToEmpty(CDataSource.Field("築造主/会社名のフリガナ", False)) & "  " & NothingToEmpty(CDataSource.Field("築造主/氏名のフリガナ", False))
        TextBox_築造主_氏名.Text = NothingToEmpty(CDataSource.Field("築造主/会社名", False)) & "  " & NothingToEmpty(CDataSource.Field("築造主/氏名", False))
        ' Only the owner's prefecture part also passes through OverseasToEmpty; the four address
        ' parts are concatenated with no separator.
        TextBox_築造主_住所.Text = OverseasToEmpty(NothingToEmpty(CDataSource.Field("築造主/住所_都道府県", False))) & NothingToEmpty(CDataSource.Field("築造主/住所_市区郡", False)) & NothingToEmpty(CDataSource.Field("築造主/住所_区町村", False)) & NothingToEmpty(CDataSource.Field("築造主/住所_番地", False))
        TextBox_代理者_所在地.Text = NothingToEmpty(CDataSource.Field("代理者/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("代理者/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("代理者/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("代理者/所在地_番地", False))
        TextBox_設計者_所在地.Text = NothingToEmpty(CDataSource.Field("設計者/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("設計者/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("設計者/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("設計者/所在地_番地", False))
        ' Additional designers are addressed by position [1] to [3], and each maps to its own
        ' fixed set of boxes, so a fourth designer in the data is not shown.
        TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(CDataSource.Field("その他の設計者/設計者[1]/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[1]/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[1]/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[1]/所在地_番地", False))
        TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(CDataSource.Field("その他の設計者/設計者[2]/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[2]/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[2]/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[2]/所在地_番地", False))
        TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(CDataSource.Field("その他の設計者/設計者[3]/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[3]/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[3]/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("その他の設計者/設計者[3]/所在地_番地", False))
        TextBox_工事施工者_所在地.Text = NothingToEmpty(CDataSource.Field("工事施工者/所在地_都道府県", False)) & NothingToEmpty(CDataSource.Field("工事施工者/所在地_市区郡", False)) & NothingToEmpty(CDataSource.Field("工事施工者/所在地_区町村", False)) & NothingToEmpty(CDataSource.Field("工事施工者/所在地_番地", False))
        TextBox_敷地の位置_地名地番.Text = NothingToEmpty(CDataSource.Field("敷地の位置/地名地番/都道府県", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/地名地番/市区郡", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/地名地番/区町村", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/地名地番/番地", False))
        TextBox_敷地の位置_住居表示.Text = NothingToEmpty(CDataSource.Field("敷地の位置/住居表示/都道府県", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/住居表示/市区郡", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/住居表示/区町村", False)) & NothingToEmpty(CDataSource.Field("敷地の位置/住居表示/番地", False))

        Dim 工作物の名称又は工事名 As String = NothingToEmpty(CDataSource.Field("備考/工作物の名称又は工事名", False))
        Dim 工作物の備考 As String = NothingToEmpty(CDataSource.Field("備考/備考", False))
        Dim 工作物の変更概要 As String = NothingToEmpty(CDataSource.Field("備考/変更概要", False))

        ' Worked example: name "A", remarks "", change summary "B" gives "A"+NewLine, then the
        ' heading line, then "B" appended after two more newlines, i.e. "A", three newlines,
        ' "【計画変更の概要】", newline, "B".
        If 工作物の名称又は工事名 <> "" Then
            工作物の備考 = 工作物の名称又は工事名 & Environment.NewLine & 工作物の備考
        End If
        ' The blank-line separator is added only when both the remarks text and a change summary
        ' exist; a change summary alone starts directly with its heading.
        If 工作物の変更概要 <> "" Then
            工作物の変更概要 = "【計画変更の概要】" & Environment.NewLine & 工作物の変更概要
            If 工作物の備考 <> "" Then
                工作物の備考 = 工作物の備考 & Environment.NewLine & Environment.NewLine
            End If
        End If
        TextBox_備考.Text = 工作物の備考 & 工作物の変更概要

        ' Flag "1" fills both process rows, "0" writes a placeholder, and any other value,
        ' including a missing field, leaves all these boxes untouched.
        If NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日チェック", False)) = "1" Then
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(CDataSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日", False))
        ElseIf NothingToEmpty(CDataSource.Field("特定工程工事終了予定年月日チェック", False)) = "0" Then
            ' Only the first row's process box receives the placeholder; it is centered here, and
            ' the wrap step below still processes it.
            With TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程
                .Alignment = TextAlignment.Center
                .Text = "なし"
            End With
        End If

        ' Wrapping must come after every assignment above, otherwise later assignments would
        ' replace the wrapped text; each box type uses its own second argument.
        TextBox_築造主_氏名.Text = NewWordWrap(TextBox_築造主_氏名.Text, 100)
        TextBox_築造主_フリガナ.Text = NewWordWrap(TextBox_築造主_フリガナ.Text, 100)
        TextBox_築造主_住所.Text = NewWordWrap(TextBox_築造主_住所.Text, 100)
        TextBox_代理者_所在地.Text = NewWordWrap(TextBox_代理者_所在地.Text, 100)
        TextBox_設計者_所在地.Text = NewWordWrap(TextBox_設計者_所在地.Text, 100)
        ' The design-document boxes are not filled in this method, so their existing text is only
        ' re-wrapped, with a smaller argument than the address boxes.
        TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(TextBox_設計者_作成又は確認した設計図書.Text, 90)
        TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_所在地.Text, 100)
        TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 90)
        TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_所在地.Text, 100)
        TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 90)
        TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_所在地.Text, 100)
        TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 90)
        TextBox_工事施工者_所在地.Text = NewWordWrap(TextBox_工事施工者_所在地.Text, 100)

        TextBox_敷地の位置_地名地番.Text = NewWordWrap(TextBox_敷地の位置_地名地番.Text, 100)
        TextBox_敷地の位置_住居表示.Text = NewWordWrap(TextBox_敷地の位置_住居表示.Text, 100)
        ' The structure type/name box also gets its text outside this method and is only
        ' re-wrapped here.
        TextBox_工作物の概要_種類名称.Text = NewWordWrap(TextBox_工作物の概要_種類名称.Text, 93)
        ' Both process boxes are wrapped regardless of the flag, so empty or untouched boxes pass
        ' through NewWordWrap as well.
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)

    End Sub
End Class
End Namespace
