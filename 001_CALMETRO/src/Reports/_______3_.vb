Namespace Reports
Partial Public Class 建築工事届_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_新設とその他の別_新設 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_新設とその他の別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each field ending in _Check is tied in Detail_Format either to one XML field path or to one
    ''' code value under 種類. On every Detail format the box is first passed to InitializeSquareBox
    ''' and then to decisionDyeBlack_square, which decides whether to mark it.
    ''' </summary>
    Private WithEvents TextBox_新設とその他の別_新設_新築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_新設とその他の別_新設_増築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_新設とその他の別_新設_改築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_新設とその他の別_その他_増築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_新設とその他の別_その他_改築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資金_民間資金_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資金_独立行政法人都市再生機構_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資金_公営_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資金_独立行政法人住宅金融支援機構_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資金_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築工法_在来工法_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築工法_プレハブ工法_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築工法_枠組壁工法_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の種類_専用住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の種類_併用住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の種類_その他の住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_住宅の建て方_一戸建住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の建て方_長屋建住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_住宅の建て方_共同住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_利用関係_持家_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_利用関係_貸家_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_利用関係_給与住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_利用関係_分譲住宅_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs on every Detail format and sets the check boxes of this page from the current record of
    ''' the bound XML data.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' rec is a local variable that is assigned again on each Format event. The DataSource is
        ' therefore re-read for every detail record, and nothing read from one record is kept for
        ' the next.
        Dim rec As GrapeCity.ActiveReports.Data.XMLDataSource

        ' The report's DataSource has to be an XMLDataSource, because every value below is read
        ' from it by a slash-separated field path.
        rec = Me.DataSource

        ' Holds the 住宅の種類 code read from 種類/種類1.
        Dim i As Integer

        '新設とその他の別
        Call InitializeSquareBox(TextBox_新設とその他の別_新設_新築_Check)
        ' Every check box, including those of the 種類 codes, passes through InitializeSquareBox
        ' before any decisionDyeBlack_square call. A box that nothing below marks keeps the state
        ' InitializeSquareBox gave it during this same Format event, not the state it had after
        ' the previous record.
        Call InitializeSquareBox(TextBox_新設とその他の別_新設_増築_Check)
        Call InitializeSquareBox(TextBox_新設とその他の別_新設_改築_Check)
        Call InitializeSquareBox(TextBox_新設とその他の別_その他_増築_Check)
        Call InitializeSquareBox(TextBox_新設とその他の別_その他_改築_Check)

        ' 資金
        Call InitializeSquareBox(TextBox_資金_民間資金_Check)
        Call InitializeSquareBox(TextBox_資金_公営_Check)
        Call InitializeSquareBox(TextBox_資金_独立行政法人住宅金融支援機構_Check)
        Call InitializeSquareBox(TextBox_資金_独立行政法人都市再生機構_Check)
        Call InitializeSquareBox(TextBox_資金_その他_Check)

        '建築工法
        Call InitializeSquareBox(TextBox_建築工法_在来工法_Check)
        Call InitializeSquareBox(TextBox_建築工法_プレハブ工法_Check)
        Call InitializeSquareBox(TextBox_建築工法_枠組壁工法_Check)

        '住宅の種類
        Call InitializeSquareBox(TextBox_住宅の種類_専用住宅_Check)
        Call InitializeSquareBox(TextBox_住宅の種類_併用住宅_Check)
        Call InitializeSquareBox(TextBox_住宅の種類_その他の住宅_Check)

        '住宅の建て方
        Call InitializeSquareBox(TextBox_住宅の建て方_一戸建住宅_Check)
        Call InitializeSquareBox(TextBox_住宅の建て方_長屋建住宅_Check)
        Call InitializeSquareBox(TextBox_住宅の建て方_共同住宅_Check)

        '利用関係
        Call InitializeSquareBox(TextBox_利用関係_持家_Check)
        Call InitializeSquareBox(TextBox_利用関係_貸家_Check)
        Call InitializeSquareBox(TextBox_利用関係_給与住宅_Check)
        Call InitializeSquareBox(TextBox_利用関係_分譲住宅_Check)

        '新設とその他の別
        Call decisionDyeBlack_square(rec.Field("新設とその他の別/新設/新築", False), TextBox_新設とその他の別_新設_新築_Check)
        ' For these flag fields, the raw result of rec.Field is handed straight to
        ' decisionDyeBlack_square, and that call decides from the value whether to mark the box.
        ' Unlike the 種類 codes below, these values are not passed through NothingToEmpty or ValInt
        ' first.
        Call decisionDyeBlack_square(rec.Field("新設とその他の別/新設/増築", False), TextBox_新設とその他の別_新設_増築_Check)
        Call decisionDyeBlack_square(rec.Field("新設とその他の別/新設/改築", False), TextBox_新設とその他の別_新設_改築_Check)
        Call decisionDyeBlack_square(rec.Field("新設とその他の別/その他/増築", False), TextBox_新設とその他の別_その他_増築_Check)
        Call decisionDyeBlack_square(rec.Field("新設とその他の別/その他/改築", False), TextBox_新設とその他の別_その他_改築_Check)

        ' The five funding fields are each decided on their own, so this method can mark any
        ' number of the 資金 boxes for one record, from none up to all five.
        Call decisionDyeBlack_square(rec.Field("資金/民間資金", False), TextBox_資金_民間資金_Check)
        Call decisionDyeBlack_square(rec.Field("資金/公営", False), TextBox_資金_公営_Check)
        Call decisionDyeBlack_square(rec.Field("資金/独立行政法人住宅金融支援機構", False), TextBox_資金_独立行政法人住宅金融支援機構_Check)
        Call decisionDyeBlack_square(rec.Field("資金/独立行政法人都市再生機構", False), TextBox_資金_独立行政法人都市再生機構_Check)
        Call decisionDyeBlack_square(rec.Field("資金/その他", False), TextBox_資金_その他_Check)

        '建築工法
        Call decisionDyeBlack_square(rec.Field("建築工法/在来工法", False), TextBox_建築工法_在来工法_Check)
        Call decisionDyeBlack_square(rec.Field("建築工法/プレハブ工法", False), TextBox_建築工法_プレハブ工法_Check)
        Call decisionDyeBlack_square(rec.Field("建築工法/枠組壁工法", False), TextBox_建築工法_枠組壁工法_Check)

        ' 住宅の種類
        i = ValInt(NothingToEmpty(rec.Field("種類/種類1", False)))
        ' 種類1 holds a single code, not a set of flags, so at most one of the three 住宅の種類 boxes is
        ' marked. For example, a field value of "2" goes through NothingToEmpty and then ValInt,
        ' which gives i = 2, so only 併用住宅 is marked. A code that comes out as anything other than
        ' 1, 2 or 3 matches no Case, and all three boxes are left as InitializeSquareBox set them.
        Select Case i
            Case 1
                ' The constant 1 is passed in place of a field value, so the box chosen by the
                ' code is always marked.
                Call decisionDyeBlack_square(1, TextBox_住宅の種類_専用住宅_Check)
            Case 2
                Call decisionDyeBlack_square(1, TextBox_住宅の種類_併用住宅_Check)
            Case 3
                Call decisionDyeBlack_square(1, TextBox_住宅の種類_その他の住宅_Check)
        End Select

        ' 住宅の建て方
        Select Case ValInt(NothingToEmpty(rec.Field("種類/種類2", False)))
            Case 1
                Call decisionDyeBlack_square(1, TextBox_住宅の建て方_一戸建住宅_Check)
            Case 2
                Call decisionDyeBlack_square(1, TextBox_住宅の建て方_長屋建住宅_Check)
            Case 3
                Call decisionDyeBlack_square(1, TextBox_住宅の建て方_共同住宅_Check)
        End Select

        ' 利用関係
        Call decisionDyeBlack_square(rec.Field("利用関係/持家", False), TextBox_利用関係_持家_Check)
        Call decisionDyeBlack_square(rec.Field("利用関係/貸家", False), TextBox_利用関係_貸家_Check)
        Call decisionDyeBlack_square(rec.Field("利用関係/給与住宅", False), TextBox_利用関係_給与住宅_Check)
        Call decisionDyeBlack_square(rec.Field("利用関係/分譲住宅", False), TextBox_利用関係_分譲住宅_Check)
    End Sub

End Class
End Namespace
