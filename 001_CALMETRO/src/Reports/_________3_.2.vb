' Fills the third page of the completion inspection application report from its XML data source
' each time the Detail section formats. It first copies the location address, construction-type
' marks, dates and the certificate number into the text boxes. It then fills up to two rows of
' intermediate inspection history, but only when the history flag is "1". Line wrapping runs last,
' so it applies to the finished text of each box.
Namespace Reports
Public Class 完了検査申請書_第3面

    ''' <summary>
    ''' Every value is read through the XMLDataSource by a slash path, so renaming a node in the XML
    ''' breaks the matching field without any error.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        'XML取得用のデータソース設定
        Dim _ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        'レポートのフィールドにデータソースのフィールドの内容を設定
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Text = NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/地名地番/都道府県")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/地名地番/市区郡")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/地名地番/区町村")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/地名地番/番地"))
        ' The four address parts are joined with no separator, and a missing part adds nothing.
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Text = NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/住居表示/都道府県")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/住居表示/市区郡")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/住居表示/区町村")) & NothingToEmpty(_ds.Field("建築場所_設置場所又は築造場所/住居表示/番地"))

        ' Each construction type passes its raw field and its own box to decisionDyeBlack_square,
        ' without going through NothingToEmpty.
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/新築"), TextBox_工事種別_工事種別_新築)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/増築"), TextBox_工事種別_工事種別_増築)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/改築"), TextBox_工事種別_工事種別_改築)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/移転"), TextBox_工事種別_工事種別_移転)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/大規模の修繕"), TextBox_工事種別_工事種別_大規模の修繕)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/大規模の模様替"), TextBox_工事種別_工事種別_大規模の模様替)
        ModTools.decisionDyeBlack_square(_ds.Field("工事種別/工事種別/建築設備の設置"), TextBox_工事種別_工事種別_建築設備の設置)

        ' Dates are passed to ConvertJapanCalendar as raw field values.
        Me.TextBox_確認済証交付年月日.Text = ConvertJapanCalendar(_ds.Field("確認済証交付年月日"))
        Me.TextBox_工事着手年月日.Text = ConvertJapanCalendar(_ds.Field("工事着手年月日"))
        Me.TextBox_工事完了年月日.Text = ConvertJapanCalendar(_ds.Field("工事完了年月日"))

        '当機関の場合
        Dim kikan As New Entity.検査機関
        ' ToString("D") gives the enum's numeric value as a decimal string, so the XML field must
        ' hold that number. One kikan instance supplies the prefix for this number and for both
        ' intermediate certificate numbers.
        If NothingToEmpty(_ds.Field("検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            ' This wraps the text the box already holds rather than reading a field, so the box
            ' must already be filled before Format runs.
            Me.TextBox_確認済証番号.Text = "第　" & kikan.確認済証接頭語 & Me.TextBox_確認済証番号.Text & "　号"
        End If

        '検査経過チェック
        If NothingToEmpty(_ds.Field("検査経過チェック")) = "1" Then
            If String.IsNullOrEmpty(NothingToEmpty(_ds.Field("検査経過/検査経過[1]/回数"))) = False Then
                Me.TextBox_検査経過_検査経過_1_回数.Text = "第　" & NothingToEmpty(_ds.Field("検査経過/検査経過[1]/回数")) & "　回"
            End If
            Me.TextBox_検査経過_検査経過_1_特定工程.Text = NothingToEmpty(_ds.Field("検査経過/検査経過[1]/特定工程"))
            ' An issuer stored as the configured organization plus a space plus the representative
            ' is shown with a line break in place of the space, so the two parts print on separate
            ' lines.
            If NothingToEmpty(_ds.Field("検査経過/検査経過[1]/中間検査合格証交付者")) = AppSettings.UserConfig.Organization + " " + AppSettings.UserConfig.Representative Then
                Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization + Environment.NewLine + AppSettings.UserConfig.Representative
            Else
                Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Text = NothingToEmpty(_ds.Field("検査経過/検査経過[1]/中間検査合格証交付者"))
            End If

            Dim ncardNo1 As String = NothingToEmpty(_ds.Field("検査経過/検査経過[1]/中間検査合格証番号"))
            '当機関の場合
            If NothingToEmpty(_ds.Field("検査経過/検査経過[1]/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
                ncardNo1 = "第　" & kikan.確認済証接頭語 & ncardNo1 & "　号"
            ElseIf NothingToEmpty(_ds.Field("検査経過/検査経過[1]/検査機関")) = GlobalConst.検査機関.他機関.ToString("D") Then
                ncardNo1 = ncardNo1
            End If
            Me.TextBox_検査経過_検査経過_1_中間検査合格証番号.Text = ncardNo1
            Me.TextBox_検査経過_検査経過_1_交付年月日.Text = ConvertJapanCalendar(_ds.Field("検査経過/検査経過[1]/交付年月日"))

            ' The second history row repeats the first row's steps with the [2] paths.
            If String.IsNullOrEmpty(NothingToEmpty(_ds.Field("検査経過/検査経過[2]/回数"))) = False Then
                Me.TextBox_検査経過_検査経過_2_回数.Text = "第　" & NothingToEmpty(_ds.Field("検査経過/検査経過[2]/回数")) & "　回"
            End If
            Me.TextBox_検査経過_検査経過_2_特定工程.Text = NothingToEmpty(_ds.Field("検査経過/検査経過[2]/特定工程"))
            If NothingToEmpty(_ds.Field("検査経過/検査経過[2]/中間検査合格証交付者")) = AppSettings.UserConfig.Organization + " " + AppSettings.UserConfig.Representative Then
                Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization + Environment.NewLine + AppSettings.UserConfig.Representative
            Else
                Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Text = NothingToEmpty(_ds.Field("検査経過/検査経過[2]/中間検査合格証交付者"))
            End If

            Dim ncardNo2 As String = NothingToEmpty(_ds.Field("検査経過/検査経過[2]/中間検査合格証番号"))

            '当機関の場合
            If NothingToEmpty(_ds.Field("検査経過/検査経過[2]/検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
                ncardNo2 = "第　" & kikan.確認済証接頭語 & ncardNo2 & "　号"
            ElseIf NothingToEmpty(_ds.Field("検査経過/検査経過[2]/検査機関")) = GlobalConst.検査機関.他機関.ToString("D") Then
                ncardNo2 = ncardNo2
            End If
            Me.TextBox_検査経過_検査経過_2_中間検査合格証番号.Text = ncardNo2

            Me.TextBox_検査経過_検査経過_2_交付年月日.Text = ConvertJapanCalendar(_ds.Field("検査経過/検査経過[2]/交付年月日"))

        ElseIf NothingToEmpty(_ds.Field("検査経過チェック")) = "0" Then
            ' A flag of "0" centres "なし" in the first row's process box. Any other flag value
            ' leaves all history boxes untouched.
            Me.TextBox_検査経過_検査経過_1_特定工程.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
            Me.TextBox_検査経過_検査経過_1_特定工程.Text = "なし"
        End If

        ' Wrapping comes after every assignment, so the line-broken issuer text and the prefixed
        ' numbers are wrapped too. Each box gets its own width: 105, 97 or 36.
        Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Text = NewWordWrap(Me.TextBox_建築場所_設置場所又は築造場所_地名地番.Text, 105)
        Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Text = NewWordWrap(Me.TextBox_建築場所_設置場所又は築造場所_住居表示.Text, 105)
        ' This box is not assigned in this method, so only its existing text is wrapped.
        Me.TextBox_確認済証交付者.Text = NewWordWrap(Me.TextBox_確認済証交付者.Text, 97)
        Me.TextBox_検査経過_検査経過_1_特定工程.Text = NewWordWrap(Me.TextBox_検査経過_検査経過_1_特定工程.Text, 36)
        Me.TextBox_検査経過_検査経過_2_特定工程.Text = NewWordWrap(Me.TextBox_検査経過_検査経過_2_特定工程.Text, 36)
        Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Text = NewWordWrap(Me.TextBox_検査経過_検査経過_1_中間検査合格証交付者.Text, 36)
        Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Text = NewWordWrap(Me.TextBox_検査経過_検査経過_2_中間検査合格証交付者.Text, 36)
    End Sub
End Class
End Namespace
