Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の床面積の合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の床面積の合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の床面積の合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_建築工事費予定額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
