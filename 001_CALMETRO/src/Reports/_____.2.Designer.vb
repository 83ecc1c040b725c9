Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_主要用途_主要用途_居住専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_主要用途_主要用途_居住産業併建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_主要用途_主要用途_産業専用建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築主_種別_国_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_種別_会社_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_種別_都道府県_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_種別_市区町村_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_種別_会社でない団体_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築主_種別_個人_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資本の額又は出資の総額_0_1000_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資本の額又は出資の総額_1000_3000_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資本の額又は出資の総額_3000_10000_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資本の額又は出資の総額_10000_100000_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資本の額又は出資の総額_100000_x_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_都市計画_市街化区域_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_都市計画_市街化調整区域_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_都市計画_準都市計画区域_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_新築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_増築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_改築_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_移転_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check As GrapeCity.ActiveReports.SectionReportModel.TextBox

End Class
End Namespace
