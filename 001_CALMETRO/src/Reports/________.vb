' The class fills the fourth page of the 確認申請書 report from an XML data source, and all of its work
' happens as the Detail section is formatted. Detail_Format reads values by path from
' Me.DataSource. Some checkbox groups pass each field to ModTools.decisionDyeBlack_square together
' with the text box it governs. The others read a single code string and write a black square (■)
' into the matching box or boxes. Remarks are joined into one box. The floor-area totals are
' printed through GetDisplayDecimalValue only while the per-floor list stays under 26 entries.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "コントロール"

    ''' <summary>
    ''' These four per-floor total boxes and the labels that follow are declared WithEvents, so the
    ''' designer-built layout can hook them. Detail_Format does not write to any of them.
    ''' </summary>
    Private WithEvents TextBox_床面積_階別_階_22_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_23_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_24_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_床面積_階別_階_25_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label276 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label277 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label278 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label279 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label280 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label281 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label282 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label283 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label284 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label285 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label286 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label287 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label290 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label292 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label296 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Box _1 and box _2 together show the 審査の特例の区分 code. Code "3" marks both of them, so neither
    ''' box acts as an exclusive choice.
    ''' </summary>
    Private WithEvents TextBox_確認の特例_審査の特例の区分_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認の特例_審査の特例の区分_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label298 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_確認の特例_構造設計一級建築士_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_確認の特例_構造設計一級建築士_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label302 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label303 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region 'コントロール

#Region "イベント"

    ''' <summary>
    ''' レポートのDetailが描画される前に発生します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' Me.DataSource is converted implicitly, so it must be an XMLDataSource when the section
        ' formats. Any other type fails the conversion. A Nothing source makes the first ds.Field
        ' call fail.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource
        ds = Me.DataSource

        ''工事種別
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/新築", False), TextBox_工事種別_新築)
        ' Every call here passes False as the second Field argument to get a single value rather
        ' than a node list. The raw value and its target box go to
        ' ModTools.decisionDyeBlack_square, one call per box.
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/増築", False), TextBox_工事種別_増築)
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/改築", False), TextBox_工事種別_改築)
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/移転", False), TextBox_工事種別_移転)
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/用途変更", False), TextBox_工事種別_用途変更)
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/大規模の修繕", False), TextBox_工事種別_大規模の修繕)
        ModTools.decisionDyeBlack_square(ds.Field("工事種別/大規模の模様替", False), TextBox_工事種別_大規模の模様替)

        ''主要構造部
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/耐火構造_防火上及び避難上支障がない主要構造部を有しない場合", False), TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/耐火構造_防火上及び避難上支障がない主要構造部を有する場合", False), TextBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造", False), TextBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/準耐火構造", False), TextBox_主要構造部_準耐火構造)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/準耐火構造と同等の準耐火性能を有する構造_ロ_1", False), TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/準耐火構造と同等の準耐火性能を有する構造_ロ_2", False), TextBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2)
        ModTools.decisionDyeBlack_square(ds.Field("主要構造部/その他", False), TextBox_主要構造部_その他)

        ''建築基準法第21条及び第27条の規定の適用
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/建築基準法施行令第109条の5第1号に掲げる基準に適合する構造", False), TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造)
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/建築基準法第21条第1項ただし書に該当する建築物", False), TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物)
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造", False), TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造)
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/建築基準法施行令第110条第1号に掲げる基準に適合する構造", False), TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造)
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/その他", False), TextBox_建築基準法第21条及び第27条の規定の適用_その他)
        ModTools.decisionDyeBlack_square(ds.Field("建築基準法第21条及び第27条の規定の適用/建築基準法第21条又は第27条の規定の適用を受けない", False), TextBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない)

        ''防火地域又は準防火地域における対策の状況
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/耐火建築物", False), TextBox_防火地域又は準防火地域における対策の状況_耐火建築物)
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/延焼防止建築物", False), TextBox_防火地域又は準防火地域における対策の状況_延焼防止建築物)
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/準耐火建築物", False), TextBox_防火地域又は準防火地域における対策の状況_準耐火建築物)
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/準延焼防止建築物", False), TextBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物)
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/その他", False), TextBox_防火地域又は準防火地域における対策の状況_その他)
        ModTools.decisionDyeBlack_square(ds.Field("防火地域又は準防火地域における対策の状況/建築基準法第61条の規定の適用を受けない", False), TextBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない)

        ''確認の特例
        '審査の特例の適用の有無
        Dim r As String = ModTools.NothingToEmpty(ds.Field("確認の特例/審査の特例の適用の有無", False))
        ' NothingToEmpty turns an absent field into a string so that Select Case can compare it.
        ' Only "1" marks the 有 box and only "0" marks the 無 box. Any other value, including empty,
        ' leaves both boxes as designed.
        Select Case r
            Case "1"
                TextBox_確認の特例_審査の特例の適用の有無_有.Text = ChrW(9632)
            Case "0"
                TextBox_確認の特例_審査の特例の適用の有無_無.Text = ChrW(9632)
        End Select

        ''審査の特例の区分
        Dim t As String = ModTools.NothingToEmpty(ds.Field("確認の特例/審査の特例の区分", False))
        ' "1" marks box 1 and "2" marks box 2. "3" falls to the last case and marks both, so a
        ' value of 3 prints two squares. Values such as "0" or "" mark nothing.
        Select Case t
            Case "1"
                TextBox_確認の特例_審査の特例の区分_1.Text = ChrW(9632)
            Case "2"
                TextBox_確認の特例_審査の特例の区分_2.Text = ChrW(9632)
            Case "3"
                TextBox_確認の特例_審査の特例の区分_1.Text = ChrW(9632)
                TextBox_確認の特例_審査の特例の区分_2.Text = ChrW(9632)
        End Select

        ''確認の特例の適用の有無
        Dim u As String = ModTools.NothingToEmpty(ds.Field("確認の特例/確認の特例の適用の有無", False))
        ' This follows the same 有/無 rule as the review-exception flag above. Only the exact
        ' strings "1" and "0" have an effect.
        Select Case u
            Case "1"
                TextBox_確認の特例_確認の特例の適用の有無_有.Text = ChrW(9632)
            Case "0"
                TextBox_確認の特例_確認の特例の適用の有無_無.Text = ChrW(9632)
        End Select

        ''適合する一連の規定の区分
        Dim v As String = ModTools.NothingToEmpty(ds.Field("確認の特例/適合する一連の規定の区分", False))
        ' The code maps onto two boxes: "1" selects イ and "2" selects ロ. No case exists for any
        ' other value, so "3" or "0" leaves both blank.
        Select Case v
            Case "1"
                TextBox_確認の特例_適合する一連の規定の区分_イ.Text = ChrW(9632)
            Case "2"
                TextBox_確認の特例_適合する一連の規定の区分_ロ.Text = ChrW(9632)
        End Select


        ''備考
        TextBox_備考.Text =
            ModTools.NothingToEmpty(ds.Field("備考/備考", False)) & Environment.NewLine &
            ModTools.NothingToEmpty(ds.Field("備考/変更概要", False))

        ''床面積
        If CType(ds.Field("床面積/階別/階", True), System.Xml.XmlNodeList).Count < 26 Then
            ' Each total goes through GetDisplayDecimalValue. An absent or non-numeric value still
            ' prints the bare unit rather than an empty box.
            TextBox_床面積_合計_申請部分.Text = GetDisplayDecimalValue(ds.Field("床面積/合計/申請部分", False))
            TextBox_床面積_合計_申請以外の部分.Text = GetDisplayDecimalValue(ds.Field("床面積/合計/申請以外の部分", False))
            TextBox_床面積_合計_合計.Text = GetDisplayDecimalValue(ds.Field("床面積/合計/合計", False))
        End If

    End Sub

    ''' <summary>
    ''' The function returns a display string that always ends in two spaces and ㎡. A numeric value
    ''' is converted to Decimal and formatted with thousands separators and exactly two decimals.
    ''' For example, "12345.6" becomes "12,345.60  ㎡". Nothing or "abc" becomes "  ㎡".
    ''' </summary>
    Private Function GetDisplayDecimalValue(value As Object) As String

        ' The default holds only the unit suffix. It serves as the whole result for missing input
        ' and as the tail for numeric input.
        Dim result As String = "  ㎡"

        ' Is and = share precedence and evaluate left to right, so this reads as (value Is
        ' Nothing) = False, meaning value IsNot Nothing.
        If value Is Nothing = False Then
            ' IsNumeric guards Convert.ToDecimal, so a non-numeric string never reaches the
            ' conversion and just keeps the default suffix.
            If IsNumeric(value) Then
                ' The number is placed before the existing suffix. With 1234 the result is
                ' "1,234.00" followed by the two spaces and ㎡.
                result = String.Format("{0:#,##0.00}", Convert.ToDecimal(value)) & result
            End If
        End If

        ' The result is never Nothing or empty, so callers can assign it straight to a text box.
        Return result

    End Function

#End Region 'イベント


End Class
End Namespace
