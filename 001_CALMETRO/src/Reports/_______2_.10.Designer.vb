Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_新築工事の場合における敷地面積 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
