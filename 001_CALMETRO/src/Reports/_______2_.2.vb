' Fills the detail section of a section report from its XML data source each time that section is
' formatted. One handler reads fields by XPath-style paths from Me.DataSource and writes them into
' controls in two ways. Date fields go through ModTools.ConvertJapanCalendar into a text box's
' Text. Flag fields are passed, together with their target box, to
' ModTools.decisionDyeBlack_square. The same three steps then repeat for building entries [1] to
' [3]: mark the use flags, map the use-type code to one box, mark the structure flags, then show
' the entry's sequence number only when that entry holds any data.
Imports GrapeCity.ActiveReports.Drawing

Imports GrapeCity.ActiveReports.Extensibility.Rendering


Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.SectionReportModel


Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs on every Detail.Format event. Me.DataSource is assigned to an XMLDataSource variable
    ''' through an implicit conversion, so a data source of another type raises an error here before
    ''' any control is filled. The fields of entries [2] and [3] are read even when those nodes are
    ''' missing. The only places that compare an entry node with Nothing are the 番号 blocks.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'XMLのテーブル
        Dim myDs As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '■工事予定期間
        '着工予定期日
        Me.TextBox_工事予定期間_着工予定期日.Text = ModTools.ConvertJapanCalendar(ModTools.NothingToEmpty(myDs.Field("工事予定期間/工事着手予定年月日")))
        '工事完了予定期日
        Me.TextBox_工事予定期間_工事完了予定期日.Text = ModTools.ConvertJapanCalendar(ModTools.NothingToEmpty(myDs.Field("工事予定期間/工事完了予定年月日")))
        '■建築主
        '建築主】種別】国
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/国"), Me.TextBox_建築主_種別_国_Check)
        '建築主】種別】都道府県
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/都道府県"), Me.TextBox_建築主_種別_都道府県_Check)
        '建築主】種別】市区町村
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/市区町村"), Me.TextBox_建築主_種別_市区町村_Check)
        '建築主】種別】会社
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/会社"), Me.TextBox_建築主_種別_会社_Check)
        '建築主】種別】会社でない団体
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/会社でない団体"), Me.TextBox_建築主_種別_会社でない団体_Check)
        '建築主】種別】個人
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/種別/個人"), Me.TextBox_建築主_種別_個人_Check)

        '資本の額又は出資の総額】0～1000
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/資本の額又は出資の総額/M_0_1000"), Me.TextBox_資本の額又は出資の総額_0_1000_Check)
        ' 資本の額又は出資の総額】1000～3000
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/資本の額又は出資の総額/M_1000_3000"), Me.TextBox_資本の額又は出資の総額_1000_3000_Check)
        '資本の額又は出資の総額】3000～1億
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/資本の額又は出資の総額/M_3000_10000"), Me.TextBox_資本の額又は出資の総額_3000_10000_Check)
        '資本の額又は出資の総額】1億～10億
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/資本の額又は出資の総額/M_10000_100000"), Me.TextBox_資本の額又は出資の総額_10000_100000_Check)
        '資本の額又は出資の総額】10億～
        ModTools.decisionDyeBlack_square(myDs.Field("建築主/資本の額又は出資の総額/M_100000_x"), Me.TextBox_資本の額又は出資の総額_100000_x_Check)

        '■敷地の位置
        '敷地の位置】都市計画】市街化区域
        ModTools.decisionDyeBlack_square(myDs.Field("敷地の位置/都市計画/市街化区域"), Me.TextBox_敷地の位置_都市計画_市街化区域_Check)
        '敷地の位置】都市計画】市街化調整区域
        ModTools.decisionDyeBlack_square(myDs.Field("敷地の位置/都市計画/市街化調整区域"), Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check)
        '敷地の位置】都市計画】区域区分非設定都市計画区域
        ModTools.decisionDyeBlack_square(myDs.Field("敷地の位置/都市計画/区域区分非設定都市計画区域"), Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check)
        '敷地の位置】都市計画】準都市計画区域
        ModTools.decisionDyeBlack_square(myDs.Field("敷地の位置/都市計画/準都市計画区域"), Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check)
        '敷地の位置】都市計画】都市計画区域及び準都市計画区域外
        ModTools.decisionDyeBlack_square(myDs.Field("敷地の位置/都市計画/都市計画区域及び準都市計画区域外"), Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check)

        '■工事種別
        '工事種別】新築
        ModTools.decisionDyeBlack_square(myDs.Field("工事種別/新築"), Me.TextBox_工事種別_新築_Check)
        '工事種別】増築
        ModTools.decisionDyeBlack_square(myDs.Field("工事種別/増築"), Me.TextBox_工事種別_増築_Check)
        '工事種別】改築
        ModTools.decisionDyeBlack_square(myDs.Field("工事種別/改築"), Me.TextBox_工事種別_改築_Check)
        '工事種別】移転
        ModTools.decisionDyeBlack_square(myDs.Field("工事種別/移転"), Me.TextBox_工事種別_移転_Check)

        '一の建築物ごとの内容1の【用途】【種別】
        '一の建築物ごとの内容1の【用途】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/用途/多用途"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check)
        ' The use type is one code, not one flag per box. CommonTools.ValInt turns the text into
        ' an integer, and the matching box is marked by passing a literal 1. Codes 1 to 6 and 9
        ' each have a box; any other result, such as 0, 7 or 8, marks none. The boxes that are not
        ' chosen are not passed to decisionDyeBlack_square at all here.
        Select Case CommonTools.ValInt(ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/用途/用途種別")))
            Case 1
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check)
            Case 2
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check)
            Case 3
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check)
            Case 4
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check)
            Case 5
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check)
            Case 6
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check)
            ' Code 9, not 7, selects the その他 box, so 7 and 8 fall through the Select with nothing
            ' marked.
            Case 9
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check)
        End Select
        '一の建築物ごとの内容1の【工事部分の構造】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/木造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check)
        ' Each structure kind is its own field under 工事部分の構造, so several structure boxes can be
        ' marked for one entry, unlike the single use-type code above.
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/鉄骨鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/鉄骨造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/コンクリートブロック造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造/その他"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check)


        '一の建築物ごとの内容1の【番号】
        If myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]") IsNot Nothing Then
            ' The number is shown when the entry holds any data at all. That means the multi-use
            ' flag is exactly "1", or the use-type code is not empty, or the structure text is
            ' neither empty nor "000000", or any of floor area, cost, floors above ground or
            ' floors below ground is not empty. Example: structure "000000" with every other field
            ' blank leaves the number empty, while setting only the floor area to "120" shows it.
            ' A use-type such as "7" also shows the number, even though no use box was marked for
            ' it.
            If (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/用途/多用途")).ToString = "1" _
            OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/用途/用途種別")).ToString <> String.Empty _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造")).ToString <> "000000" _
                AndAlso ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の構造")).ToString <> String.Empty) _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/工事部分の床面積の合計")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/建築工事費予定額")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/地上の階数")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[1]/地下の階数")).ToString <> String.Empty)) Then
                ' The number is the fixed entry index, not a count of filled entries, so entry 1
                ' shows "1" whenever it holds data.
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号.Text = "1"
            Else
                ' Both failing branches clear the box, so every pass through the handler sets the
                ' text and no number is left over from an earlier format.
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号.Text = String.Empty
            End If
        Else
            ' A missing entry node skips all the field checks and leaves the number blank.
            Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号.Text = String.Empty
        End If


        '一の建築物ごとの内容2の【用途】【種別】
        '一の建築物ごとの内容2の【用途】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/用途/多用途"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check)
        ' Same code-to-box mapping as entry 1, read from entry [2]. A change to the codes has to
        ' be made in all three blocks.
        Select Case CommonTools.ValInt(ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/用途/用途種別")))
            Case 1
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check)
            Case 2
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check)
            Case 3
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check)
            Case 4
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check)
            Case 5
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check)
            Case 6
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check)
            Case 9
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check)
        End Select
        '一の建築物ごとの内容2の【工事部分の構造】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/木造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check)
        ' Structure flags for entry [2], one field per box, read even when entry [2] is missing
        ' from the XML.
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/鉄骨鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/鉄骨造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/コンクリートブロック造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造/その他"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check)

        '一の建築物ごとの内容2の【番号】
        If myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]") IsNot Nothing Then
            ' Same emptiness test as entry 1, applied only to entry [2]'s own fields, so "2" can
            ' appear while entry 1's number stays blank.
            If (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/用途/多用途")).ToString = "1" _
            OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/用途/用途種別")).ToString <> String.Empty _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造")).ToString <> "000000" _
                AndAlso ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の構造")).ToString <> String.Empty) _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/工事部分の床面積の合計")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/建築工事費予定額")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/地上の階数")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[2]/地下の階数")).ToString <> String.Empty)) Then
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号.Text = "2"
            Else
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号.Text = String.Empty
            End If
        Else
            ' A missing [2] node leaves the number blank.
            Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号.Text = String.Empty
        End If
        '一の建築物ごとの内容3の【用途】【種別】
        '一の建築物ごとの内容3の【用途】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/用途/多用途"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check)
        ' Third and last repetition of the use-type mapping; this handler never reads entries
        ' beyond [3].
        Select Case CommonTools.ValInt(ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/用途/用途種別")))
            Case 1
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check)
            Case 2
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check)
            Case 3
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check)
            Case 4
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check)
            Case 5
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check)
            Case 6
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check)
            Case 9
                ModTools.decisionDyeBlack_square(1, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check)
        End Select
        '一の建築物ごとの内容3の【工事部分の構造】
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/木造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check)
        ' Structure flags for entry [3], handled the same way as for the first two entries.
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/鉄骨鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/鉄筋コンクリート造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/鉄骨造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/コンクリートブロック造"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check)
        ModTools.decisionDyeBlack_square(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造/その他"), Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check)

        '一の建築物ごとの内容3の【番号】

        If myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]") IsNot Nothing Then
            ' Same test as for the other two entries, applied to entry [3]. The three conditions
            ' have to stay in step, or one added field would give a number to one entry and not
            ' the others.
            If (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/用途/多用途")).ToString = "1" _
            OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/用途/用途種別")).ToString <> String.Empty _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造")).ToString <> "000000" _
                AndAlso ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の構造")).ToString <> String.Empty) _
            OrElse (ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/工事部分の床面積の合計")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/建築工事費予定額")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/地上の階数")).ToString <> String.Empty _
                OrElse ModTools.NothingToEmpty(myDs.Field("一の建築物ごとの内容/一の建築物ごとの内容[3]/地下の階数")).ToString <> String.Empty)) Then
                ' Entry 3 shows its fixed index "3" when any of its fields is filled.
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号.Text = "3"
            Else
                Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号.Text = String.Empty
            End If
        Else
            ' A missing [3] node leaves the third number blank.
            Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号.Text = String.Empty
        End If

    End Sub

End Class
End Namespace
