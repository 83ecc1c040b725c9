' Fills one page of a section report from an XML data source each time its detail section is
' formatted, then evens out label heights just before that section prints. The Format handler
' reads fields by path from the current record. It joins address parts, builds four permit blocks
' with converted dates, and appends a change summary to the remarks. It also marks checkbox text
' boxes through decisionDyeBlack_square and wraps long texts to fixed widths. ActiveReports raises
' Format before BeforePrint for a section, so the heights copied in BeforePrint are taken after
' the text has been set.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel


Namespace Reports
Partial Public Class 確認申請書_建築物_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The report's DataSource is used as an XMLDataSource, and each Field call takes a
    ''' slash-separated path below the current record, with bracketed indexes such as [1] picking
    ''' repeated elements.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        '書式設定
        TextBox_道路_幅員.OutputFormat = "#,##0.000"

        'データソース
        Dim xmlSource As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        ' The four address parts are joined with no separator between them. The result is wrapped
        ' later by NewWordWrap, once all text has been set.
        TextBox_地名地番.Text = NothingToEmpty(xmlSource.Field("地名地番/都道府県")) & NothingToEmpty(xmlSource.Field("地名地番/市区郡")) & NothingToEmpty(xmlSource.Field("地名地番/区町村")) & NothingToEmpty(xmlSource.Field("地名地番/番地"))
        TextBox_住居表示.Text = NothingToEmpty(xmlSource.Field("住居表示/都道府県")) & NothingToEmpty(xmlSource.Field("住居表示/市区郡")) & NothingToEmpty(xmlSource.Field("住居表示/区町村")) & NothingToEmpty(xmlSource.Field("住居表示/番地"))


        '日付
        Dim wk1 As String = NothingToEmpty(xmlSource.Field("許可_認定等/許可_認定等[1]/日付"))
        ' Conversion is skipped for an empty date, so a permit with no date shows only its number
        ' followed by the two full-width spaces.
        If Not String.IsNullOrEmpty(wk1) Then
            wk1 = ConvertJapanCalendar(wk1)
        End If
        Dim wk2 As String = NothingToEmpty(xmlSource.Field("許可_認定等/許可_認定等[2]/日付"))
        If Not String.IsNullOrEmpty(wk2) Then
            wk2 = ConvertJapanCalendar(wk2)
        End If
        Dim wk3 As String = NothingToEmpty(xmlSource.Field("許可_認定等/許可_認定等[3]/日付"))
        If Not String.IsNullOrEmpty(wk3) Then
            wk3 = ConvertJapanCalendar(wk3)
        End If
        Dim wk4 As String = NothingToEmpty(xmlSource.Field("許可_認定等/許可_認定等[4]/日付"))
        If Not String.IsNullOrEmpty(wk4) Then
            wk4 = ConvertJapanCalendar(wk4)
        End If

        ' Each permit box gets three lines: law and clause separated by two full-width spaces,
        ' then permit number and date, then remarks. Every field passes through RemoveNewLine
        ' before joining, while the Environment.NewLine separators between fields set the line
        ' layout.
        TextBox_許可_認定等_許可_認定等_1.Text = RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[1]/法令")) & "　　" & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[1]/その条項")) & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[1]/許可番号")) & "　　" & wk1 & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[1]/備考内容"))
        TextBox_許可_認定等_許可_認定等_2.Text = RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[2]/法令")) & "　　" & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[2]/その条項")) & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[2]/許可番号")) & "　　" & wk2 & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[2]/備考内容"))
        TextBox_許可_認定等_許可_認定等_3.Text = RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[3]/法令")) & "　　" & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[3]/その条項")) & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[3]/許可番号")) & "　　" & wk3 & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[3]/備考内容"))
        TextBox_許可_認定等_許可_認定等_4.Text = RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[4]/法令")) & "　　" & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[4]/その条項")) & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[4]/許可番号")) & "　　" & wk4 & Environment.NewLine & RemoveNewLine(xmlSource.Field("許可_認定等/許可_認定等[4]/備考内容"))

        '備考
        Dim wk備考 As String = NothingToEmpty(xmlSource.Field("備考/備考"))

        '変更概要が入っている場合は備考の後に付加する
        Dim wk変更概要 As String = NothingToEmpty(xmlSource.Field("備考/変更概要"))
        ' Worked cases: remarks "A" with summary "B" gives "A", a blank line, "【計画変更の概要】", then
        ' "B". With empty remarks the heading starts the box. With an empty summary the remarks
        ' are shown unchanged, with no trailing line breaks.
        If Not String.IsNullOrEmpty(wk変更概要) Then

            '変更概要
            wk変更概要 = "【計画変更の概要】" & Environment.NewLine & wk変更概要

            '備考が入っている場合は変更概要の前に空白行を入れる
            If Not String.IsNullOrEmpty(wk備考) Then
                wk備考 = wk備考 & Environment.NewLine & Environment.NewLine
            End If
        End If
        TextBox_備考.Text = wk備考 & wk変更概要


        '都市計画区域の内外の別等
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/都市計画区域内"), TextBox_都市計画区域の内外の別等_都市計画区域内)
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/準都市計画区域内"), TextBox_都市計画区域の内外の別等_準都市計画区域内)
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/都市計画区域及び準都市計画区域外"), TextBox_都市計画区域の内外の別等_都市計画区域及び準都市計画区域外)
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/都市計画区域区分/市街化区域"), TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化区域)
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/都市計画区域区分/市街化調整区域"), TextBox_都市計画区域の内外の別等_都市計画区域区分_市街化調整区域)
        decisionDyeBlack_square(xmlSource.Field("都市計画区域の内外の別等/都市計画区域区分/区域区分非設定"), TextBox_都市計画区域の内外の別等_都市計画区域区分_区域区分非設定)

        '防火地域
        decisionDyeBlack_square(xmlSource.Field("防火地域/防火地域"), TextBox_防火地域_防火地域)
        decisionDyeBlack_square(xmlSource.Field("防火地域/準防火地域"), TextBox_防火地域_準防火地域)
        decisionDyeBlack_square(xmlSource.Field("防火地域/指定なし"), TextBox_防火地域_指定なし)

        '工事種別
        decisionDyeBlack_square(xmlSource.Field("工事種別/新築"), TextBox_工事種別_新築)
        decisionDyeBlack_square(xmlSource.Field("工事種別/増築"), TextBox_工事種別_増築)
        decisionDyeBlack_square(xmlSource.Field("工事種別/改築"), TextBox_工事種別_改築)
        decisionDyeBlack_square(xmlSource.Field("工事種別/移転"), TextBox_工事種別_移転)
        decisionDyeBlack_square(xmlSource.Field("工事種別/用途変更"), TextBox_工事種別_用途変更)
        decisionDyeBlack_square(xmlSource.Field("工事種別/大規模の修繕"), TextBox_工事種別_大規模の修繕)
        decisionDyeBlack_square(xmlSource.Field("工事種別/大規模の模様替"), TextBox_工事種別_大規模の模様替)

        '建築物の高さ等
        Select Case NothingToEmpty(xmlSource.Field("建築物の高さ等/特例の適用の有無"))
            Case "1"
                TextBox_建築物の高さ等_特例の適用の有無_有.Text = "■"
            Case "0"
                TextBox_建築物の高さ等_特例の適用の有無_無.Text = "■"
        End Select

        '特例の区分
        decisionDyeBlack_square(xmlSource.Field("建築物の高さ等/特例の区分/道路高さ制限不適用"), TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用)
        decisionDyeBlack_square(xmlSource.Field("建築物の高さ等/特例の区分/隣地高さ制限不適用"), TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用)
        decisionDyeBlack_square(xmlSource.Field("建築物の高さ等/特例の区分/北側高さ制限不適用"), TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用)

        '工事予定年月日
        TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(xmlSource.Field("工事着手予定年月日"))
        TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(xmlSource.Field("工事完了予定年月日"))

        '特定工程工事終了予定年月日
        If NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日チェック")) = "1" Then
            '1
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日"))
            '2
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日"))
            '3
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/回数"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text = NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/特定工程"))
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日.Text = ConvertJapanCalendar(xmlSource.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[3]/予定年月日"))
        ElseIf NothingToEmpty(xmlSource.Field("特定工程工事終了予定年月日チェック")) = "0" Then
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = TextAlignment.Center
            TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        ' Wrapping comes last so it sees the final text, including the "なし" written above. Widths
        ' are 109 for the address boxes, 93 for the main-use box and 80 for the process boxes. The
        ' main-use box is not set in this method, so it wraps whatever text the box already holds.
        TextBox_地名地番.Text = NewWordWrap(TextBox_地名地番.Text, 109)
        TextBox_住居表示.Text = NewWordWrap(TextBox_住居表示.Text, 109)
        TextBox_主要用途_概要.Text = NewWordWrap(TextBox_主要用途_概要.Text, 93)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)
        TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text = NewWordWrap(TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程.Text, 80)

    End Sub

    ''' <summary>
    ''' Each pair of labels for a land-use row takes the height of that row's site-area text box.
    ''' For example, labels 1_1 and 2_1 follow 用途地域等1, so the labels line up with the text box
    ''' height.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        '用途地域等_1_1～用途地域等_2_4のラベルの高さを設定する
        Me.Label_用途地域等_1_1.Height = Me.TextBox_敷地面積_用途地域等1.Height
        Me.Label_用途地域等_2_1.Height = Me.TextBox_敷地面積_用途地域等1.Height
        Me.Label_用途地域等_1_2.Height = Me.TextBox_敷地面積_用途地域等2.Height
        Me.Label_用途地域等_2_2.Height = Me.TextBox_敷地面積_用途地域等2.Height
        Me.Label_用途地域等_1_3.Height = Me.TextBox_敷地面積_用途地域等3.Height
        Me.Label_用途地域等_2_3.Height = Me.TextBox_敷地面積_用途地域等3.Height
        Me.Label_用途地域等_1_4.Height = Me.TextBox_敷地面積_用途地域等4.Height
        Me.Label_用途地域等_2_4.Height = Me.TextBox_敷地面積_用途地域等4.Height
    End Sub

End Class
End Namespace
