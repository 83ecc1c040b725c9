' Fills the Detail section of the ActiveReports section report from the XML data source bound to
' the report, each time that section is formatted. Address parts are joined into single lines, up
' to four permit entries become three-line blocks, and flag fields mark boxes with "■" directly or
' through decisionDyeBlack_square. Dates go through ConvertJapanCalendar. Wrapping with
' NewWordWrap runs only after every box has its text, so it sees the final values. The 主要用途 概要 box
' is never assigned here, so it is wrapped from whatever text it already holds.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs on every Format of the Detail section, so every assignment below is recomputed for each
    ''' record that section renders.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object,
                              ByVal e As System.EventArgs) Handles Detail.Format

        ' The report's DataSource is assigned straight to an XMLDataSource variable, so the report
        ' must be bound to an XMLDataSource before rendering; every ds.Field call below depends on
        ' that.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ' 地名地番 
        TextBox_地名地番.Text = NothingToEmpty(ds.Field("地名地番/都道府県", False)) & NothingToEmpty(ds.Field("地名地番/市区郡", False)) & NothingToEmpty(ds.Field("地名地番/区町村", False)) & NothingToEmpty(ds.Field("地名地番/番地", False))
        ' 住居表示
        TextBox_住居表示.Text = NothingToEmpty(ds.Field("住居表示/都道府県", False)) & NothingToEmpty(ds.Field("住居表示/市区郡", False)) & NothingToEmpty(ds.Field("住居表示/区町村", False)) & NothingToEmpty(ds.Field("住居表示/番地", False))

        Dim 許可_認定等1 As String = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[1]/日付", False))
        If Not String.IsNullOrEmpty(許可_認定等1) Then
            許可_認定等1 = ConvertJapanCalendar(許可_認定等1)
        End If
        Dim 許可_認定等2 As String = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[2]/日付", False))
        If Not String.IsNullOrEmpty(許可_認定等2) Then
            許可_認定等2 = ConvertJapanCalendar(許可_認定等2)
        End If
        Dim 許可_認定等3 As String = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[3]/日付", False))
        If Not String.IsNullOrEmpty(許可_認定等3) Then
            許可_認定等3 = ConvertJapanCalendar(許可_認定等3)
        End If
        ' The fourth permit block reads its four text fields through RemoveNewLine, while blocks 1
        ' to 3 use NothingToEmpty; only the date field follows the same path for all four.
        Dim 許可_認定等4 As String = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[4]/日付", False))
        If Not String.IsNullOrEmpty(許可_認定等4) Then
            許可_認定等4 = ConvertJapanCalendar(許可_認定等4)
        End If
        ' 許可_認定等1
        TextBox_許可_認定等_許可_認定等_1.Text = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[1]/法令", False)) _
                                                    & "　　" _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[1]/その条項", False)) _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[1]/許可番号", False)) _
                                                    & "　　" _
                                                    & 許可_認定等1 _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[1]/備考内容", False))
        ' 許可_認定等2
        TextBox_許可_認定等_許可_認定等_2.Text = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[2]/法令", False)) _
                                                    & "　　" _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[2]/その条項", False)) _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[2]/許可番号", False)) _
                                                    & "　　" _
                                                    & 許可_認定等2 _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[2]/備考内容", False))
        ' 許可_認定等3
        TextBox_許可_認定等_許可_認定等_3.Text = NothingToEmpty(ds.Field("許可_認定等/許可_認定等[3]/法令", False)) _
                                                    & "　　" _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[3]/その条項", False)) _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[3]/許可番号", False)) _
                                                    & "　　" _
                                                    & 許可_認定等3 _
                                                    & System.Environment.NewLine _
                                                    & NothingToEmpty(ds.Field("許可_認定等/許可_認定等[3]/備考内容", False))
        ' 許可_認定等4
        TextBox_許可_認定等_許可_認定等_4.Text = RemoveNewLine(ds.Field("許可_認定等/許可_認定等[4]/法令", False)) _
                                                    & "　　" _
                                                    & RemoveNewLine(ds.Field("許可_認定等/許可_認定等[4]/その条項", False)) _
                                                    & System.Environment.NewLine _
                                                    & RemoveNewLine(ds.Field("許可_認定等/許可_認定等[4]/許可番号", False)) _
                                                    & "　　" _
                                                    & 許可_認定等4 _
                                                    & System.Environment.NewLine _
                                                    & RemoveNewLine(ds.Field("許可_認定等/許可_認定等[4]/備考内容", False))

        ' Each flag field goes to decisionDyeBlack_square together with its target box; these
        ' calls cover the planning-area, fire-zone and construction-type groups.
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/都市計画区域内", False), TextBox_都市計画区域の内外の別等_都市計画区域内)
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/準都市計画区域内", False), TextBox_都市計画区域の内外の別等_準都市計画区域内)
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/都市計画区域及び準都市計画区域外", False), TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外)
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/都市計画区域区分/市街化区域", False), TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域)
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/都市計画区域区分/市街化調整区域", False), TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域)
        decisionDyeBlack_square(ds.Field("都市計画区域の内外の別等/都市計画区域区分/区域区分非設定", False), TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定)
        decisionDyeBlack_square(ds.Field("防火地域/防火地域", False), TextBox_防火地域_防火地域)
        decisionDyeBlack_square(ds.Field("防火地域/準防火地域", False), TextBox_防火地域_準防火地域)
        decisionDyeBlack_square(ds.Field("防火地域/指定なし", False), TextBox_防火地域_指定なし)
        decisionDyeBlack_square(ds.Field("工事種別/新築", False), TextBox_工事種別_新築)
        decisionDyeBlack_square(ds.Field("工事種別/増築", False), TextBox_工事種別_増築)
        decisionDyeBlack_square(ds.Field("工事種別/改築", False), TextBox_工事種別_改築)
        decisionDyeBlack_square(ds.Field("工事種別/移転", False), TextBox_工事種別_移転)
        decisionDyeBlack_square(ds.Field("工事種別/用途変更", False), TextBox_工事種別_用途変更)
        decisionDyeBlack_square(ds.Field("工事種別/大規模の修繕", False), TextBox_工事種別_大規模の修繕)
        decisionDyeBlack_square(ds.Field("工事種別/大規模の模様替", False), TextBox_工事種別_大規模の模様替)

        ' 特例の適用の有無
        Select Case NothingToEmpty(ds.Field("建築物の高さ等/特例の適用の有無", False))
            ' "1" marks only the 有 box and "0" only the 無 box; an empty or any other value sets
            ' neither, so both boxes keep their designed text.
            Case "1"
                Me.TextBox_建築物の高さ等_特例の適用の有無_有.Text = "■"
            Case "0"
                Me.TextBox_建築物の高さ等_特例の適用の有無_無.Text = "■"
        End Select
        ' The three exemption types are separate flags, so any combination of them can be marked
        ' independently of the 有/無 answer above.
        decisionDyeBlack_square(ds.Field("建築物の高さ等/特例の区分/道路高さ制限不適用", False), TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用)
        decisionDyeBlack_square(ds.Field("建築物の高さ等/特例の区分/隣地高さ制限不適用", False), TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用)
        decisionDyeBlack_square(ds.Field("建築物の高さ等/特例の区分/北側高さ制限不適用", False), TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用)

        '建築基準法第12条第1項の規定による調査の要否
        Select Case NothingToEmpty(ds.Field("//建築計画概要書/第二面/建築基準法第12条第1項の規定による調査の要否", False))
            ' This query starts with "//", so in XPath it matches the element anywhere in the
            ' document rather than relative to the current node. "1" marks 要 and "0" marks 否;
            ' other values mark neither.
            Case "1"
                Me.TextBox_建築基準法第12条第1項の規定による調査の要否_要.Text = "■"
            Case "0"
                Me.TextBox_建築基準法第12条第1項の規定による調査の要否_否.Text = "■"
        End Select

        '建築基準法第12条第3項の規定による検査を要する防火設備の有無
        Select Case NothingToEmpty(ds.Field("//建築計画概要書/第二面/建築基準法第12条第3項の規定による検査を要する防火設備の有無", False))
            ' Uses the same absolute "//" query and the same "1"/"0" rule as the survey question
            ' above; any other value leaves both the 有 and 無 boxes untouched.
            Case "1"
                Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_有.Text = "■"
            Case "0"
                Me.TextBox_建築基準法第12条第3項の規定による検査を要する防火設備の有無_無.Text = "■"
        End Select

        ' Unlike the permit dates, these two are passed to ConvertJapanCalendar with no empty
        ' check, so an empty value goes straight to the conversion.
        TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(ds.Field("工事着手予定年月日", False))
        TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(ds.Field("工事完了予定年月日", False))

        '特定工程工事終了予定年月日
        If NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック", False)) = "1" Then
            ' When the check flag is "1", exactly three rows of count, process and date are
            ' filled. Each date goes to ConvertJapanCalendar without an empty check, even for rows
            ' that have no data.
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/回数", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/特定工程", False))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/予定年月日", False))
        ElseIf NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック", False)) = "0" Then
            ' When the flag is "0", only the first row's process box gets "なし", right-aligned;
            ' rows 2 and 3 stay blank. Any other flag value leaves all rows blank. The "なし" text
            ' still passes through NewWordWrap below.
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = TextAlignment.Right
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        ' 主要用途 概要
        TextBox_主要用途_概要.Text = NewWordWrap(TextBox_主要用途_概要.Text, 96)

        ' 地名地番
        TextBox_地名地番.Text = NewWordWrap(TextBox_地名地番.Text, 102)

        ' 住居表示
        TextBox_住居表示.Text = NewWordWrap(TextBox_住居表示.Text, 102)

        ' 特定工程工事終了予定年月日 1 特定工程
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        ' 特定工程工事終了予定年月日 2 特定工程
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)
        ' 特定工程工事終了予定年月日 3 特定工程
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text, 80)

        ' Collects the first 10 pieces of その他必要な事項, and the loop below joins them with no
        ' separator.
        Dim その他必要な事項 As String = String.Empty   ' ＊１
        Dim カウント As Integer = 0

        ' Splitting is on carriage return only, so the line breaks are dropped. For example, "a",
        ' CR, "b", CR, "c" becomes "abc". With CR LF text, each later piece keeps its leading LF.
        ' With 12 pieces, only pieces 0 to 9 are kept, and the counter keeps counting past 10
        ' without effect.
        For Each Items As String In NothingToEmpty(ds.Field("その他必要な事項", False)).Split(ControlChars.Cr)

            If カウント < 10 Then
                その他必要な事項 += Items

            End If

            カウント += 1
        Next

        ' Collects the plan-change summary for the end of the same text box, built by the same
        ' split rule as その他必要な事項.
        Dim 計画変更の概要 As String = String.Empty   ' ＊２
        カウント = 0

        ' Keeps only the first three CR-separated pieces of 備考/変更概要, also joined with no
        ' separator. For example, 5 pieces keeps pieces 0 to 2.
        For Each Items As String In NothingToEmpty(ds.Field("備考/変更概要", False)).Split(ControlChars.Cr)

            If カウント < 3 Then
                計画変更の概要 += Items
            End If

            カウント += 1
        Next

        ' A trailing line break is added only when there is other text, so an empty その他 section
        ' adds no blank line of its own.
        If Not String.IsNullOrEmpty(その他必要な事項) Then
            その他必要な事項 += System.Environment.NewLine
        End If

        ' The heading is added only when a change summary exists. If その他 is "X" and the summary is
        ' "Y", the box reads "X", a blank line, "【計画変更の概要】", then "Y". If その他 is empty, the text
        ' starts with one line break before the heading.
        If Not String.IsNullOrEmpty(計画変更の概要) Then
            その他必要な事項 += System.Environment.NewLine + "【計画変更の概要】" + System.Environment.NewLine
        End If

        ' When both parts are empty the box is set to an empty string, clearing any designed text.
        Me.TextBox_その他必要な事項.Text = その他必要な事項 & 計画変更の概要

    End Sub

End Class
End Namespace
