Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports CALMETRO.Entity
Imports CALMETRO.GlobalConst
Imports CALMETRO.ModTools

Namespace Reports
Partial Public Class 中間検査申請書_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line

#Region " イベント "

    ''' <summary>
    ''' Runs for the detail section before it is rendered; all values are read from the report's own
    ''' DataSource, so that must be set before the report runs.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The implicit conversion needs the DataSource to be an XMLDataSource; any other type
        ' raises InvalidCastException here, before any box is touched.
        Dim xml As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        '//建築場所_設置場所又は築造場所_地名地番_都道府県　～　建築場所_設置場所又は築造場所_地名地番_番地
        TextBox_建築場所_設置場所又は築造場所_地名地番.Text = NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/地名地番/都道府県", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/地名地番/市区郡", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/地名地番/区町村", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/地名地番/番地", False))

        '//建築場所_設置場所又は築造場所_住居表示_都道府県　～　建築場所_設置場所又は築造場所_住居表示_番地
        TextBox_建築場所_設置場所又は築造場所_住居表示.Text = NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/住居表示/都道府県", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/住居表示/市区郡", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/住居表示/区町村", False)) +
                                                    NothingToEmpty(xml.Field("建築場所_設置場所又は築造場所/住居表示/番地", False))

        '工事の種別のチェック（新築～移転）
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/新築", False), TextBox_工事種別_工事種別_新築)
        ' Each construction kind is read and passed with its box separately; nothing here makes
        ' the kinds exclusive, so the outcome for each box depends only on its own field.
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/増築", False), TextBox_工事種別_工事種別_増築)
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/改築", False), TextBox_工事種別_工事種別_改築)
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/移転", False), TextBox_工事種別_工事種別_移転)

        '工事の種別のチェック（大規模の修繕～建築設備の設置）
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/大規模の修繕", False), TextBox_工事種別_工事種別_大規模の修繕)
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/大規模の模様替", False), TextBox_工事種別_工事種別_大規模の模様替)
        decisionDyeBlack_square(xml.Field("工事種別/工事種別/建築設備の設置", False), TextBox_工事種別_工事種別_建築設備の設置)

        '確認済証交付年月日
        TextBox_確認済証交付年月日.Text = ConvertJapanCalendar(xml.Field("確認済証交付年月日", False))
        '工事着手年月日
        TextBox_工事着手年月日.Text = ConvertJapanCalendar(xml.Field("工事着手年月日", False))
        '工事完了予定年月日
        TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(xml.Field("工事完了予定年月日", False))
        '特定工程まで工事の終了年月日
        TextBox_特定工程_特定工程工事終了年月日.Text = ConvertJapanCalendar(xml.Field("特定工程/特定工程工事終了年月日", False))

        ' One instance supplies 確認済証接頭語 for the confirmation number and both earlier certificate
        ' numbers, and is released after the interim inspection rows are filled.
        Dim 自機関 As Entity.検査機関 = New Entity.検査機関()
        ' （確認済証　番号）
        If NothingToEmpty(xml.Field("検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
            TextBox_確認済証番号.Text = "第" + ChrW(12288) + 自機関.確認済証接頭語 + TextBox_確認済証番号.Text + ChrW(12288) + "号"
        End If

        ' （今回の申請以前に実施した中間検査　有無）
        If NothingToEmpty(xml.Field("今回申請以前の中間検査チェック", False)) = "1" Then
            ' （今回申請以前の中間検査　中間検査[1]　回数）
            If Not String.IsNullOrEmpty(NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/回数", False))) Then
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_回数.Text = "第" + ChrW(12288) + NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/回数", False)) + ChrW(12288) + "回"
            End If
            ' （今回申請以前の中間検査　中間検査[1]　特定工程）
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Text = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/特定工程", False))
            ' （今回申請以前の中間検査　中間検査[1]　中間検査合格証交付者）
            If NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/中間検査合格証交付者", False)) = AppSettings.UserConfig.Organization + " " + AppSettings.UserConfig.Representative Then
                ' An issuer stored as Organization, one space, Representative matches the
                ' configured names and is split onto two lines; any other issuer, including one
                ' with different spacing, is shown as stored.
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization + Environment.NewLine + AppSettings.UserConfig.Representative
            Else
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Text = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/中間検査合格証交付者", False))
            End If
            ' （今回申請以前の中間検査　中間検査[1]　中間検査合格証番号）
            Dim certificateOfOkNo1 As String = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/中間検査合格証番号", False))
            ' Only numbers from this organization get the prefix and 第…号 wrapper; for 他機関 or an
            ' unrecognized value the stored number is shown unchanged.
            If NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
                certificateOfOkNo1 = "第" + ChrW(12288) + 自機関.確認済証接頭語 + certificateOfOkNo1 + ChrW(12288) + "号"
            ElseIf NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/検査機関", False)) = GlobalConst.検査機関.他機関.ToString("D") Then
                certificateOfOkNo1 = certificateOfOkNo1
            End If
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証番号.Text = certificateOfOkNo1
            ' （今回申請以前の中間検査　中間検査[1]　交付年月日）
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_交付年月日.Text = ConvertJapanCalendar(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[1]/交付年月日", False))

            ' （今回申請以前の中間検査　中間検査[2]　回数）
            If Not String.IsNullOrEmpty(NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/回数", False))) Then
                ' Row 2 repeats row 1's rules and is filled independently, so row 2 can show data
                ' while row 1 is empty.
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_回数.Text = "第" + ChrW(12288) + NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/回数", False)) + ChrW(12288) + "回"
            End If
            ' （今回申請以前の中間検査　中間検査[2]　特定工程）
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Text = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/特定工程", False))
            ' （今回申請以前の中間検査　中間検査[2]　中間検査合格証交付者）
            If NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/中間検査合格証交付者", False)) = AppSettings.UserConfig.Organization + " " + AppSettings.UserConfig.Representative Then
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization + Environment.NewLine + AppSettings.UserConfig.Representative
            Else
                TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Text = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/中間検査合格証交付者", False))
            End If
            ' （今回申請以前の中間検査　中間検査[2]　中間検査合格証番号）
            Dim certificateOfOkNo2 As String = NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/中間検査合格証番号", False))
            If NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then
                certificateOfOkNo2 = "第" + ChrW(12288) + 自機関.確認済証接頭語 + certificateOfOkNo2 + ChrW(12288) + "号"
            ElseIf NothingToEmpty(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/検査機関", False)) = GlobalConst.検査機関.他機関.ToString("D") Then
                certificateOfOkNo2 = certificateOfOkNo2
            End If
            ' Row 2's number gets the same own-organization treatment as row 1, decided by row 2's
            ' own 検査機関 field.
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証番号.Text = certificateOfOkNo2
            ' （今回申請以前の中間検査　中間検査[2]　交付年月日）
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_交付年月日.Text = ConvertJapanCalendar(xml.Field("今回申請以前の中間検査/今回申請以前の中間検査[2]/交付年月日", False))

        ElseIf NothingToEmpty(xml.Field("今回申請以前の中間検査チェック", False)) = "0" Then
            ' When the flag is "0" only row 1's process box gets a centered なし; it is still
            ' wrapped below at width 36. A flag that is neither "1" nor "0", including empty,
            ' leaves the whole block untouched.
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
            TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Text = "なし"
        End If

        ' （今回の申請以降に実施した中間検査　有無）
        If NothingToEmpty(xml.Field("今回申請以降の中間検査チェック", False)) = "1" Then
            ' （今回申請以降の中間検査　中間検査[1]　回数）
            If Not String.IsNullOrEmpty(NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[1]/回数", False))) Then
                ' Later inspections carry an expected end date for the specified process instead
                ' of an issuer, number and issue date.
                TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_回数.Text = "第" + ChrW(12288) + NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[1]/回数", False)) + ChrW(12288) + "回"
            End If
            ' （今回申請以降の中間検査　中間検査[1]　特定工程）
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Text = NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[1]/特定工程", False))
            ' （今回申請以降の中間検査　中間検査[1]　特定工程工事終了予定年月日）
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程工事終了予定年月日.Text = ConvertJapanCalendar(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[1]/特定工程工事終了予定年月日", False))

            ' （今回申請以降の中間検査　中間検査[2]　回数）
            If Not String.IsNullOrEmpty(NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[2]/回数", False))) Then
                TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_回数.Text = "第" + ChrW(12288) + NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[2]/回数", False)) + ChrW(12288) + "回"
            End If
            ' （今回申請以降の中間検査　中間検査[2]　特定工程）
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Text = NothingToEmpty(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[2]/特定工程", False))
            ' （今回申請以降の中間検査　中間検査[2]　特定工程工事終了予定年月日）
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程工事終了予定年月日.Text = ConvertJapanCalendar(xml.Field("今回申請以降の中間検査/今回申請以降の中間検査[2]/特定工程工事終了予定年月日", False))
        ElseIf NothingToEmpty(xml.Field("今回申請以降の中間検査チェック", False)) = "0" Then
            ' Same なし rule as the earlier block, applied to row 1 of the later inspections.
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
            TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Text = "なし"
        End If
        自機関 = Nothing

        '//改行制御処理（桁数変更）
        TextBox_建築場所_設置場所又は築造場所_地名地番.Text = NewWordWrap(TextBox_建築場所_設置場所又は築造場所_地名地番.Text, 105)
        ' This and the surrounding wraps must stay after all assembly above: moved earlier, they
        ' would wrap partial addresses and miss the なし and two-line issuer texts. Widths are 105
        ' for addresses, 97 for the confirmation issuer and 36 for the inspection columns.
        TextBox_建築場所_設置場所又は築造場所_住居表示.Text = NewWordWrap(TextBox_建築場所_設置場所又は築造場所_住居表示.Text, 105)
        ' The confirmation issuer is not set in this method, so it is wrapped as the box already
        ' holds it.
        TextBox_確認済証交付者.Text = NewWordWrap(TextBox_確認済証交付者.Text, 97)
        ' （今回申請以前の中間検査　中間検査[1]　特定工程）
        TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Text = NewWordWrap(TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_特定工程.Text, 36)
        ' （今回申請以前の中間検査　中間検査[2]　特定工程）
        TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Text = NewWordWrap(TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_特定工程.Text, 36)
        ' （今回申請以前の中間検査　中間検査[1]　中間検査合格証交付者）
        TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Text = NewWordWrap(TextBox_今回申請以前の中間検査_今回申請以前の中間検査_1_中間検査合格証交付者.Text, 36)
        ' （今回申請以前の中間検査　中間検査[2]　中間検査合格証交付者）
        TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Text = NewWordWrap(TextBox_今回申請以前の中間検査_今回申請以前の中間検査_2_中間検査合格証交付者.Text, 36)
        ' （今回申請以降の中間検査　中間検査[1]　特定工程）
        TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Text = NewWordWrap(TextBox_今回申請以降の中間検査_今回申請以降の中間検査_1_特定工程.Text, 36)
        ' （今回申請以降の中間検査　中間検査[2]　特定工程）
        TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Text = NewWordWrap(TextBox_今回申請以降の中間検査_今回申請以降の中間検査_2_特定工程.Text, 36)

    End Sub

#End Region

End Class
End Namespace
