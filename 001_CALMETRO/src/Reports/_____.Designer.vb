Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_国 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_都道府県 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_市区町村 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_会社 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_会社でない団体 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_個人 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_資本の額又は出資の総額_0_1000 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_資本の額又は出資の総額_1000_3000 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_資本の額又は出資の総額_3000_10000 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_資本の額又は出資の総額_10000_100000 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_資本の額又は出資の総額_100000_x = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_都市計画_市街化区域 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_都市計画_市街化調整区域 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_都市計画_準都市計画区域 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_敷地の位置_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_工事予定期間_着工予定期日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_工事予定期間_工事完了予定期日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_工事種別_移転 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_主要用途_居住専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_主要用途_居住産業併用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_主要用途_産業専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の床面積の合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の床面積の合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の床面積の合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_建築工事費予定額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
		Me.TextBox_新築工事の場合における敷地面積 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_主要用途_主要用途_居住専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_主要用途_主要用途_居住産業併建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_主要用途_主要用途_産業専用建築物 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_建築主_種別_国_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_会社_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_都道府県_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_市区町村_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_会社でない団体_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_建築主_種別_個人_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_資本の額又は出資の総額_0_1000_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_資本の額又は出資の総額_1000_3000_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_資本の額又は出資の総額_3000_10000_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_資本の額又は出資の総額_10000_100000_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_資本の額又は出資の総額_100000_x_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_敷地の位置_都市計画_市街化区域_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_工事種別_新築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_工事種別_増築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_工事種別_改築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_工事種別_移転_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
		Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
		Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_国, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_都道府県, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_市区町村, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_会社, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_会社でない団体, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_個人, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_0_1000, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_1000_3000, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_3000_10000, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_10000_100000, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_100000_x, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_市街化区域, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_市街化調整区域, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_準都市計画区域, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事予定期間_着工予定期日, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事予定期間_工事完了予定期日, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_移転, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_居住産業併用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の床面積の合計, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_建築工事費予定額, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_新築工事の場合における敷地面積, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_主要用途_居住専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_主要用途_居住産業併建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_主要用途_主要用途_産業専用建築物, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_国_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_会社_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_都道府県_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_市区町村_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_会社でない団体_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_建築主_種別_個人_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_0_1000_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_1000_3000_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_3000_10000_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_10000_100000_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_資本の額又は出資の総額_100000_x_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_市街化区域_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_新築_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_増築_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_改築_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_工事種別_移転_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
	End Sub
End Class
End Namespace
