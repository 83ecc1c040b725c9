' Fills the detail section of a GrapeCity section report from an XML data source each time that
' section is formatted. Detail_Format first trims postal-code and phone boxes, then builds
' composite strings for names, addresses, permits and remarks and sets the construction-type marks
' and calendar dates. It word-wraps the long fields last, so the wrapping always works on the
' fully assembled text. Field values come in through path-style keys such as "設計者/所在地_番地", and
' repeated entries use 1-based indexes like "[1]".
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
Partial Public Class 確認申請書_工作物2_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Report controls held WithEvents; Detail_Format writes to TextBox_許可等_許可等_2 among these,
    ''' while the other text boxes it uses come from the rest of the partial class.
    ''' </summary>
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_敷地の位置_用途地域 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_その他の区域又は地区 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_許可等_許可等_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Runs once per Format of the Detail section, so every assignment below replaces whatever the
    ''' controls held from the previous record.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' DataSource is converted implicitly to XMLDataSource, so the report must be bound to an
        ' XML source or this assignment fails at run time.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        ' SpaceTrim takes the control itself rather than a string, so it edits each postal-code
        ' and phone box in place before anything else is written.
        SpaceTrim(Me.TextBox_築造主_電話番号)
        SpaceTrim(Me.TextBox_築造主_郵便番号)
        SpaceTrim(Me.TextBox_代理者_郵便番号)
        SpaceTrim(Me.TextBox_代理者_電話番号)
        SpaceTrim(Me.TextBox_設計者_郵便番号)
        SpaceTrim(Me.TextBox_設計者_電話番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_1_郵便番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_1_電話番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_2_郵便番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_2_電話番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_3_郵便番号)
        SpaceTrim(Me.TextBox_その他の設計者_設計者_3_電話番号)
        SpaceTrim(Me.TextBox_工事施工者_郵便番号)
        SpaceTrim(Me.TextBox_工事施工者_電話番号)

        ' The reading line puts two half-width spaces between company and person; when both fields
        ' are empty the box still gets those two spaces rather than an empty string.
        Me.TextBox_築造主_フリガナ.Text = NothingToEmpty(ds.Field("築造主/会社名のフリガナ")) & "  " & NothingToEmpty(ds.Field("築造主/氏名のフリガナ"))
        Me.TextBox_築造主_氏名.Text = NothingToEmpty(ds.Field("築造主/会社名")) & "  " & NothingToEmpty(ds.Field("築造主/氏名"))
        ' Only this address passes the prefecture through OverseasToEmpty. All addresses join
        ' their four parts with no separator, for example "東京都", "千代田区", "" and "1-1" give
        ' "東京都千代田区1-1".
        Me.TextBox_築造主_住所.Text = OverseasToEmpty(NothingToEmpty(ds.Field("築造主/住所_都道府県"))) & NothingToEmpty(ds.Field("築造主/住所_市区郡")) & NothingToEmpty(ds.Field("築造主/住所_区町村")) & NothingToEmpty(ds.Field("築造主/住所_番地"))

        Me.TextBox_代理者_所在地.Text = NothingToEmpty(ds.Field("代理者/所在地_都道府県")) & NothingToEmpty(ds.Field("代理者/所在地_市区郡")) & NothingToEmpty(ds.Field("代理者/所在地_区町村")) & NothingToEmpty(ds.Field("代理者/所在地_番地"))

        Me.TextBox_設計者_所在地.Text = NothingToEmpty(ds.Field("設計者/所在地_都道府県")) & NothingToEmpty(ds.Field("設計者/所在地_市区郡")) & NothingToEmpty(ds.Field("設計者/所在地_区町村")) & NothingToEmpty(ds.Field("設計者/所在地_番地"))
        ' The three other designers use XPath-style indexes [1] to [3], each mapped to its own set
        ' of text boxes.
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_都道府県")) & NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_市区郡")) & NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_区町村")) & NothingToEmpty(ds.Field("その他の設計者/設計者[1]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_都道府県")) & NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_市区郡")) & NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_区町村")) & NothingToEmpty(ds.Field("その他の設計者/設計者[2]/所在地_番地"))
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_都道府県")) & NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_市区郡")) & NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_区町村")) & NothingToEmpty(ds.Field("その他の設計者/設計者[3]/所在地_番地"))

        Me.TextBox_工事施工者_所在地.Text = NothingToEmpty(ds.Field("工事施工者/所在地_都道府県")) & NothingToEmpty(ds.Field("工事施工者/所在地_市区郡")) & NothingToEmpty(ds.Field("工事施工者/所在地_区町村")) & NothingToEmpty(ds.Field("工事施工者/所在地_番地"))

        Me.TextBox_敷地の位置_地名地番.Text = NothingToEmpty(ds.Field("敷地の位置/地名地番/都道府県")) & NothingToEmpty(ds.Field("敷地の位置/地名地番/市区郡")) & NothingToEmpty(ds.Field("敷地の位置/地名地番/区町村")) & NothingToEmpty(ds.Field("敷地の位置/地名地番/番地"))
        Me.TextBox_敷地の位置_住居表示.Text = NothingToEmpty(ds.Field("敷地の位置/住居表示/都道府県")) & NothingToEmpty(ds.Field("敷地の位置/住居表示/市区郡")) & NothingToEmpty(ds.Field("敷地の位置/住居表示/区町村")) & NothingToEmpty(ds.Field("敷地の位置/住居表示/番地"))

        ' Each permit becomes three lines: law and clause, then number and date, each pair split
        ' by two full-width spaces, then the remark text. The date goes straight to
        ' ConvertJapanCalendar without NothingToEmpty.
        Me.TextBox_許可等_許可等_1.Text = NothingToEmpty(ds.Field("許可等/許可等[1]/法令")) & "　　" & NothingToEmpty(ds.Field("許可等/許可等[1]/その条項")) & System.Environment.NewLine _
             & NothingToEmpty(ds.Field("許可等/許可等[1]/許可番号")) & "　　" & ConvertJapanCalendar(ds.Field("許可等/許可等[1]/日付")) & System.Environment.NewLine _
             & NothingToEmpty(ds.Field("許可等/許可等[1]/備考内容"))
        Me.TextBox_許可等_許可等_2.Text = NothingToEmpty(ds.Field("許可等/許可等[2]/法令")) & "　　" & NothingToEmpty(ds.Field("許可等/許可等[2]/その条項")) & System.Environment.NewLine _
             & NothingToEmpty(ds.Field("許可等/許可等[2]/許可番号")) & "　　" & ConvertJapanCalendar(ds.Field("許可等/許可等[2]/日付")) & System.Environment.NewLine _
             & NothingToEmpty(ds.Field("許可等/許可等[2]/備考内容"))

        '備考への転記
        Dim num = NothingToEmpty(ds.Field("備考/工作物の名称又は工事名"))
        ' The remarks box is built in order: name of the work, then the remarks, then a headed
        ' summary of plan changes. For example "A", "B" and "C" give "A", "B", a blank line, the
        ' heading and "C". With a name but no remarks, biko ends in a trailing newline.
        Dim biko = NothingToEmpty(ds.Field("備考/備考"))
        Dim hensyu = NothingToEmpty(ds.Field("備考/変更概要"))

        If Not String.IsNullOrEmpty(num) Then
            biko = num & Environment.NewLine & biko
        End If
        ' The blank-line separator is added only when a change summary exists and something comes
        ' before it, so a summary alone starts directly with its heading.
        If Not String.IsNullOrEmpty(hensyu) Then
            hensyu = "【計画変更の概要】" & Environment.NewLine & hensyu
            If Not String.IsNullOrEmpty(biko) Then
                biko = biko & Environment.NewLine & Environment.NewLine
            End If
        End If
        Me.TextBox_備考.Text = biko & hensyu

        ' Each construction-type flag is passed with its own box to decisionDyeBlack_square, which
        ' decides how that box is marked.
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/新築"), TextBox_工作物の概要_工事種別_新築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/増築"), TextBox_工作物の概要_工事種別_増築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/改築"), TextBox_工作物の概要_工事種別_改築)
        decisionDyeBlack_square(ds.Field("工作物の概要/工事種別/その他"), TextBox_工作物の概要_工事種別_その他)

        ' Planned start and completion dates are converted from the raw field values.
        Me.TextBox_工事着手予定年月日.Text = ConvertJapanCalendar(ds.Field("工事着手予定年月日"))
        Me.TextBox_工事完了予定年月日.Text = ConvertJapanCalendar(ds.Field("工事完了予定年月日"))

        ' A flag of "1" fills up to two specific-process entries. A flag of "0" writes "なし"
        ' centred in the first process box. Any other value, including empty, leaves those boxes
        ' unchanged.
        If NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "1" Then
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[1]/予定年月日"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/回数"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NothingToEmpty(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/特定工程"))
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日.Text = ConvertJapanCalendar(ds.Field("特定工程工事終了予定年月日/特定工程工事終了予定年月日[2]/予定年月日"))
        ElseIf NothingToEmpty(ds.Field("特定工程工事終了予定年月日チェック")) = "0" Then
            ' The centring applies only in the "0" case, so it stays on that control until
            ' something else sets its alignment.
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Alignment = TextAlignment.Center
            Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = "なし"
        End If

        ' Wrapping comes after every assignment above so it measures the final composed strings.
        ' Names and addresses use 100, design documents 91, use name 97 and specific processes 80.
        Me.TextBox_築造主_氏名.Text = NewWordWrap(Me.TextBox_築造主_氏名.Text, 100)
        Me.TextBox_築造主_フリガナ.Text = NewWordWrap(Me.TextBox_築造主_フリガナ.Text, 100)

        Me.TextBox_築造主_住所.Text = NewWordWrap(Me.TextBox_築造主_住所.Text, 100)
        Me.TextBox_代理者_所在地.Text = NewWordWrap(Me.TextBox_代理者_所在地.Text, 100)

        Me.TextBox_設計者_所在地.Text = NewWordWrap(Me.TextBox_設計者_所在地.Text, 100)
        ' This box gets no text in this method, so NewWordWrap wraps whatever text it already
        ' holds.
        Me.TextBox_設計者_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_設計者_作成又は確認した設計図書.Text, 91)
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_1_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text, 91)
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_2_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text, 91)
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_3_所在地.Text, 100)
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = NewWordWrap(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text, 91)

        Me.TextBox_工事施工者_所在地.Text = NewWordWrap(Me.TextBox_工事施工者_所在地.Text, 100)

        Me.TextBox_敷地の位置_地名地番.Text = NewWordWrap(Me.TextBox_敷地の位置_地名地番.Text, 100)
        Me.TextBox_敷地の位置_住居表示.Text = NewWordWrap(Me.TextBox_敷地の位置_住居表示.Text, 100)

        Me.TextBox_工作物の概要_用途名称.Text = NewWordWrap(Me.TextBox_工作物の概要_用途名称.Text, 97)

        ' The "なし" placed in the "0" case also passes through this wrap.
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text = NewWordWrap(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程.Text, 80)
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text = NewWordWrap(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程.Text, 80)

    End Sub

End Class
End Namespace
