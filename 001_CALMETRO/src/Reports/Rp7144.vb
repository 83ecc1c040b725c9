' Declares part of a partial report class derived from the ActiveReports section report, holding
' the text box, label and line controls of one page layout. Each field is a WithEvents reference,
' so a Handles clause in the same class can attach to the control's events, and assigning a new
' control to the field moves those handlers to it. Every field starts as Nothing, so code that
' sets text or layout on a control must run only after the field has been given an instance. The
' text box names repeat one scheme with the numbers 1, 2 and 3 in the same position, so each item
' set appears three times.
Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' This is the only text box outside the numbered per-building scheme, so a page has a single
    ''' value for it.
    ''' </summary>
    Private WithEvents TextBox_主要用途_産業専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label numbers here are not consecutive (52, 53 and 55 to 57 are absent), so a label's number
    ''' does not tell its place in the sequence.
    ''' </summary>
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This is the only Line control declared here; it draws a rule on the page and carries no
    ''' value.
    ''' </summary>
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' There are three number boxes, one for each index 1 to 3, and each one heads the matching set
    ''' of use and structure boxes below.
    ''' </summary>
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each index gets seven use-category boxes. Indexes 2 and 3 repeat these seven suffixes in the
    ''' same order, so adding or renaming a category in one set leaves the other two out of step
    ''' unless they are changed as well.
    ''' </summary>
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Seven labels follow each seven-box set, but declaration order alone does not pair a label
    ''' with a box.
    ''' </summary>
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This is the second index's copy of the same seven use categories, declared in the same order
    ''' as the first.
    ''' </summary>
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This is the third index's copy of the use categories, completing three identical sets of
    ''' seven.
    ''' </summary>
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' There are eight labels here (72 to 79), one more than the preceding box sets, before the
    ''' structure boxes begin.
    ''' </summary>
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Structure boxes are declared for index 1 only, three in all. Indexes 2 and 3 have no
    ''' structure fields in this declaration, so code writing structure values for them has no
    ''' control here to target.
    ''' </summary>
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
