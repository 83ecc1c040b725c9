Namespace Reports
Partial Public Class 建築工事届_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.TextBox_建築主_種別_国, Me.TextBox_建築主_種別_都道府県, Me.Label5, Me.TextBox_建築主_種別_市区町村, Me.Label6, Me.TextBox_建築主_種別_会社, Me.Label7, Me.TextBox_建築主_種別_会社でない団体, Me.Label8, Me.TextBox_建築主_種別_個人, Me.Label9, Me.TextBox_資本の額又は出資の総額_0_1000, Me.Label11, Me.TextBox_資本の額又は出資の総額_1000_3000, Me.Label12, Me.TextBox_資本の額又は出資の総額_3000_10000, Me.Label13, Me.TextBox_資本の額又は出資の総額_10000_100000, Me.Label14, Me.TextBox_資本の額又は出資の総額_100000_x, Me.Label15, Me.Label26, Me.Line2, Me.Label27, Me.Label28, Me.Label29, Me.TextBox_敷地の位置_都市計画_市街化区域, Me.Label30, Me.TextBox_敷地の位置_都市計画_市街化調整区域, Me.Label31, Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域, Me.Label32, Me.TextBox_敷地の位置_都市計画_準都市計画区域, Me.Label33, Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外, Me.Label34, Me.TextBox_敷地の位置_地名地番, Me.Line3, Me.Label35, Me.TextBox_工事予定期間_着工予定期日, Me.TextBox_工事予定期間_工事完了予定期日, Me.Line4, Me.Label36, Me.Label37, Me.TextBox_工事種別_新築, Me.Label38, Me.TextBox_工事種別_増築, Me.TextBox_工事種別_改築, Me.Label39, Me.TextBox_工事種別_移転, Me.Label40, Me.Line5, Me.Label41, Me.Label42, Me.TextBox_主要用途_居住専用建築物, Me.Label43, Me.Label44, Me.TextBox_主要用途_居住産業併用建築物, Me.Label45, Me.Label46, Me.TextBox_主要用途_産業専用建築物, Me.Label47, Me.Label48, Me.Line6, Me.Label49, Me.Label50, Me.Label51, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_番号, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_番号, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_番号, Me.Label54, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Label63, Me.Label64, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他, Me.Label86, Me.Label87, Me.Label88, Me.Label89, Me.Label90, Me.Label91, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他, Me.Label92, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の床面積の合計, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の床面積の合計, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の床面積の合計, Me.Label102, Me.Label103, Me.Label104, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_建築工事費予定額, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_建築工事費予定額, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_建築工事費予定額, Me.Label107, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地上の階数, Me.Label110, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地上の階数, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地上の階数, Me.Label111, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_地下の階数, Me.Label114, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_地下の階数, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_地下の階数, Me.Label115, Me.Label116, Me.Label117, Me.Line7, Me.Label118, Me.Line8, Me.TextBox_新築工事の場合における敷地面積, Me.TextBox_主要用途_主要用途_居住専用建築物, Me.TextBox_主要用途_主要用途_居住産業併建築物, Me.TextBox_主要用途_主要用途_産業専用建築物, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途, Me.Label55, Me.Label56, Me.Label52, Me.Label57, Me.Label53, Me.Label121, Me.Label100, Me.Label105, Me.Label108, Me.Label112, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label101, Me.Label106, Me.Label109, Me.Label113, Me.TextBox_建築主_種別_国_Check, Me.TextBox_建築主_種別_会社_Check, Me.TextBox_建築主_種別_都道府県_Check, Me.TextBox_建築主_種別_市区町村_Check, Me.TextBox_建築主_種別_会社でない団体_Check, Me.TextBox_建築主_種別_個人_Check, Me.TextBox_資本の額又は出資の総額_0_1000_Check, Me.TextBox_資本の額又は出資の総額_1000_3000_Check, Me.TextBox_資本の額又は出資の総額_3000_10000_Check, Me.TextBox_資本の額又は出資の総額_10000_100000_Check, Me.TextBox_資本の額又は出資の総額_100000_x_Check, Me.TextBox_敷地の位置_都市計画_市街化区域_Check, Me.TextBox_敷地の位置_都市計画_市街化調整区域_Check, Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域_Check, Me.TextBox_敷地の位置_都市計画_準都市計画区域_Check, Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外_Check, Me.Label10, Me.Label16, Me.TextBox_工事種別_新築_Check, Me.TextBox_工事種別_増築_Check, Me.TextBox_工事種別_改築_Check, Me.TextBox_工事種別_移転_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_事務所等_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_事務所等_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_事務所等_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_物品販売業_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_工場_作業場_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_倉庫_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_学校_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_病院_診療所_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_用途種別_その他_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_物品販売業_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_工場_作業場_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_倉庫_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_学校_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_病院_診療所_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_用途種別_その他_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_物品販売業_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_工場_作業場_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_倉庫_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_学校_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_病院_診療所_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_用途種別_その他_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_用途_多用途_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_用途_多用途_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_用途_多用途_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_木造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_鉄骨造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_コンクリートブロック造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事部分の構造_その他_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_木造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_鉄骨造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_コンクリートブロック造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事部分の構造_その他_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_木造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄筋コンクリート造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_鉄骨造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_コンクリートブロック造_Check, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事部分の構造_その他_Check, Me.Label17, Me.Label18, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_1_工事の予定期間, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_2_工事の予定期間, Me.TextBox_一の建築物ごとの内容_一の建築物ごとの内容_3_工事の予定期間, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23})
        Me.Detail.Height = 10.23622!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0.0001890063!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.261811!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.261811!
        Me.Line1.Y2 = 0.262!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.448!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面）"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.344!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5905512!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align:" & _
            " left; ddo-char-set: 128"
        Me.Label2.Text = "【2.建築主】"
        Me.Label2.Top = 1.059449!
        Me.Label2.Width = 1.344!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7365512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label3.Text = "【ｲ.建築主の種別】"
        Me.Label3.Top = 1.259449!
        Me.Label3.Width = 1.574803!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.79567!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label4.Text = "国"
        Me.Label4.Top = 1.259449!
        Me.Label4.Width = 0.7874016!
        '
        'TextBox_建築主_種別_国
        '
        Me.TextBox_建築主_種別_国.CanGrow = False
        Me.TextBox_建築主_種別_国.Height = 0.2!
        Me.TextBox_建築主_種別_国.Left = 2.47267!
        Me.TextBox_建築主_種別_国.MultiLine = False
        Me.TextBox_建築主_種別_国.Name = "TextBox_建築主_種別_国"
        Me.TextBox_建築主_種別_国.Style = "color: Black; font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_建築主_種別_国.Text = "(1)"
        Me.TextBox_建築主_種別_国.Top = 1.259449!
        Me.TextBox_建築主_種別_国.Width = 0.323!
        '
        'TextBox_建築主_種別_都道府県
        '
        Me.TextBox_建築主_種別_都道府県.CanGrow = False
        Me.TextBox_建築主_種別_都道府県.Height = 0.2!
        Me.TextBox_建築主_種別_都道府県.Left = 3.740551!
        Me.TextBox_建築主_種別_都道府県.MultiLine = False
        Me.TextBox_建築主_種別_都道府県.Name = "TextBox_建築主_種別_都道府県"
        Me.TextBox_建築主_種別_都道府県.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_種別_都道府県.Text = "(2)"
        Me.TextBox_建築主_種別_都道府県.Top = 1.259449!
        Me.TextBox_建築主_種別_都道府県.Width = 0.323!
        '
        'Label5
        '
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.063547!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label5.Text = "都道府県"
        Me.Label5.Top = 1.259449!
        Me.Label5.Width = 1.181102!
        '
        'TextBox_建築主_種別_市区町村
        '
        Me.TextBox_建築主_種別_市区町村.CanGrow = False
        Me.TextBox_建築主_種別_市区町村.Height = 0.2!
        Me.TextBox_建築主_種別_市区町村.Left = 5.394882!
        Me.TextBox_建築主_種別_市区町村.MultiLine = False
        Me.TextBox_建築主_種別_市区町村.Name = "TextBox_建築主_種別_市区町村"
        Me.TextBox_建築主_種別_市区町村.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_種別_市区町村.Text = "(3)"
        Me.TextBox_建築主_種別_市区町村.Top = 1.259449!
        Me.TextBox_建築主_種別_市区町村.Width = 0.323!
        '
        'Label6
        '
        Me.Label6.Height = 0.2!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.721807!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label6.Text = "市区町村"
        Me.Label6.Top = 1.259449!
        Me.Label6.Width = 0.7874016!
        '
        'TextBox_建築主_種別_会社
        '
        Me.TextBox_建築主_種別_会社.CanGrow = False
        Me.TextBox_建築主_種別_会社.Height = 0.2!
        Me.TextBox_建築主_種別_会社.Left = 2.47267!
        Me.TextBox_建築主_種別_会社.MultiLine = False
        Me.TextBox_建築主_種別_会社.Name = "TextBox_建築主_種別_会社"
        Me.TextBox_建築主_種別_会社.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_種別_会社.Text = "(4)"
        Me.TextBox_建築主_種別_会社.Top = 1.459449!
        Me.TextBox_建築主_種別_会社.Width = 0.323!
        '
        'Label7
        '
        Me.Label7.Height = 0.2!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.79567!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label7.Text = "会社"
        Me.Label7.Top = 1.459449!
        Me.Label7.Width = 0.7874016!
        '
        'TextBox_建築主_種別_会社でない団体
        '
        Me.TextBox_建築主_種別_会社でない団体.CanGrow = False
        Me.TextBox_建築主_種別_会社でない団体.Height = 0.2!
        Me.TextBox_建築主_種別_会社でない団体.Left = 3.740551!
        Me.TextBox_建築主_種別_会社でない団体.MultiLine = False
        Me.TextBox_建築主_種別_会社でない団体.Name = "TextBox_建築主_種別_会社でない団体"
        Me.TextBox_建築主_種別_会社でない団体.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_種別_会社でない団体.Text = "(5)"
        Me.TextBox_建築主_種別_会社でない団体.Top = 1.459449!
        Me.TextBox_建築主_種別_会社でない団体.Width = 0.323!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.063547!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label8.Text = "会社でない団体"
        Me.Label8.Top = 1.459449!
        Me.Label8.Width = 1.181102!
        '
        'TextBox_建築主_種別_個人
        '
        Me.TextBox_建築主_種別_個人.CanGrow = False
        Me.TextBox_建築主_種別_個人.Height = 0.2!
        Me.TextBox_建築主_種別_個人.Left = 5.394882!
        Me.TextBox_建築主_種別_個人.MultiLine = False
        Me.TextBox_建築主_種別_個人.Name = "TextBox_建築主_種別_個人"
        Me.TextBox_建築主_種別_個人.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_種別_個人.Text = "(6)"
        Me.TextBox_建築主_種別_個人.Top = 1.459449!
        Me.TextBox_建築主_種別_個人.Width = 0.323!
        '
        'Label9
        '
        Me.Label9.Height = 0.2!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.721787!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label9.Text = "個人"
        Me.Label9.Top = 1.459449!
        Me.Label9.Width = 0.7874016!
        '
        'TextBox_資本の額又は出資の総額_0_1000
        '
        Me.TextBox_資本の額又は出資の総額_0_1000.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_0_1000.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_0_1000.Left = 2.947638!
        Me.TextBox_資本の額又は出資の総額_0_1000.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_0_1000.Name = "TextBox_資本の額又は出資の総額_0_1000"
        Me.TextBox_資本の額又は出資の総額_0_1000.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_0_1000.Text = "(1)"
        Me.TextBox_資本の額又は出資の総額_0_1000.Top = 1.687402!
        Me.TextBox_資本の額又は出資の総額_0_1000.Width = 0.323!
        '
        'Label11
        '
        Me.Label11.Height = 0.2!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.274575!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label11.Text = "1,000万円以下"
        Me.Label11.Top = 1.687402!
        Me.Label11.Width = 1.968504!
        '
        'TextBox_資本の額又は出資の総額_1000_3000
        '
        Me.TextBox_資本の額又は出資の総額_1000_3000.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_1000_3000.Left = 5.394882!
        Me.TextBox_資本の額又は出資の総額_1000_3000.Name = "TextBox_資本の額又は出資の総額_1000_3000"
        Me.TextBox_資本の額又は出資の総額_1000_3000.Style = "font-family: ＭＳ 明朝; text-align: center; ddo-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_1000_3000.Text = "(2)"
        Me.TextBox_資本の額又は出資の総額_1000_3000.Top = 1.687402!
        Me.TextBox_資本の額又は出資の総額_1000_3000.Width = 0.323!
        '
        'Label12
        '
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.72182!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label12.Text = "1,000万円超 ～ 3,000万円以下"
        Me.Label12.Top = 1.687402!
        Me.Label12.Width = 2.086614!
        '
        'TextBox_資本の額又は出資の総額_3000_10000
        '
        Me.TextBox_資本の額又は出資の総額_3000_10000.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_3000_10000.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_3000_10000.Left = 2.946063!
        Me.TextBox_資本の額又は出資の総額_3000_10000.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_3000_10000.Name = "TextBox_資本の額又は出資の総額_3000_10000"
        Me.TextBox_資本の額又は出資の総額_3000_10000.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_3000_10000.Text = "(3)"
        Me.TextBox_資本の額又は出資の総額_3000_10000.Top = 1.886221!
        Me.TextBox_資本の額又は出資の総額_3000_10000.Width = 0.323!
        '
        'Label13
        '
        Me.Label13.Height = 0.2!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.273!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label13.Text = "3,000万円超 ～ 1億円以下"
        Me.Label13.Top = 1.886221!
        Me.Label13.Width = 1.968504!
        '
        'TextBox_資本の額又は出資の総額_10000_100000
        '
        Me.TextBox_資本の額又は出資の総額_10000_100000.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_10000_100000.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_10000_100000.Left = 5.394095!
        Me.TextBox_資本の額又は出資の総額_10000_100000.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_10000_100000.Name = "TextBox_資本の額又は出資の総額_10000_100000"
        Me.TextBox_資本の額又は出資の総額_10000_100000.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_10000_100000.Text = "(4)"
        Me.TextBox_資本の額又は出資の総額_10000_100000.Top = 1.885039!
        Me.TextBox_資本の額又は出資の総額_10000_100000.Width = 0.323!
        '
        'Label14
        '
        Me.Label14.Height = 0.2!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.721032!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label14.Text = "1億円超 ～ 10億円以下"
        Me.Label14.Top = 1.885039!
        Me.Label14.Width = 2.086614!
        '
        'TextBox_資本の額又は出資の総額_100000_x
        '
        Me.TextBox_資本の額又は出資の総額_100000_x.CanGrow = False
        Me.TextBox_資本の額又は出資の総額_100000_x.Height = 0.2!
        Me.TextBox_資本の額又は出資の総額_100000_x.Left = 2.949606!
        Me.TextBox_資本の額又は出資の総額_100000_x.MultiLine = False
        Me.TextBox_資本の額又は出資の総額_100000_x.Name = "TextBox_資本の額又は出資の総額_100000_x"
        Me.TextBox_資本の額又は出資の総額_100000_x.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資本の額又は出資の総額_100000_x.Text = "(5)"
        Me.TextBox_資本の額又は出資の総額_100000_x.Top = 2.083071!
        Me.TextBox_資本の額又は出資の総額_100000_x.Width = 0.323!
        '
        'Label15
        '
        Me.Label15.Height = 0.2!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.272595!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label15.Text = "10億円超"
        Me.Label15.Top = 2.083071!
        Me.Label15.Width = 1.968504!
        '
        'Label26
        '
        Me.Label26.Height = 0.2!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.7366142!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label26.Text = "【ﾛ.資本の額又は出資の総額】"
        Me.Label26.Top = 1.686221!
        Me.Label26.Width = 2.047244!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.346063!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 2.346063!
        Me.Line2.Y2 = 2.346063!
        '
        'Label27
        '
        Me.Label27.Height = 0.2!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.5909449!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align:" & _
            " left; ddo-char-set: 128"
        Me.Label27.Text = "【3.敷地の位置】"
        Me.Label27.Top = 2.410764!
        Me.Label27.Width = 1.344!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.7369449!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label28.Text = "【ｲ.地名地番】"
        Me.Label28.Top = 2.610764!
        Me.Label28.Width = 1.073!
        '
        'Label29
        '
        Me.Label29.Height = 0.2!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.7370079!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label29.Text = "【ﾛ.都市計画】"
        Me.Label29.Top = 3.092126!
        Me.Label29.Width = 1.073!
        '
        'TextBox_敷地の位置_都市計画_市街化区域
        '
        Me.TextBox_敷地の位置_都市計画_市街化区域.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_市街化区域.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_市街化区域.Left = 1.971717!
        Me.TextBox_敷地の位置_都市計画_市街化区域.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_市街化区域.Name = "TextBox_敷地の位置_都市計画_市街化区域"
        Me.TextBox_敷地の位置_都市計画_市街化区域.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_市街化区域.Text = "(1)"
        Me.TextBox_敷地の位置_都市計画_市街化区域.Top = 3.092055!
        Me.TextBox_敷地の位置_都市計画_市街化区域.Width = 0.3229999!
        '
        'Label30
        '
        Me.Label30.Height = 0.2!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 2.294717!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label30.Text = "市街化区域"
        Me.Label30.Top = 3.092055!
        Me.Label30.Width = 2.480315!
        '
        'TextBox_敷地の位置_都市計画_市街化調整区域
        '
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Left = 4.925654!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Name = "TextBox_敷地の位置_都市計画_市街化調整区域"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Text = "(2)"
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Top = 3.092055!
        Me.TextBox_敷地の位置_都市計画_市街化調整区域.Width = 0.3229999!
        '
        'Label31
        '
        Me.Label31.Height = 0.2!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.252572!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label31.Text = "市街化調整区域"
        Me.Label31.Top = 3.092055!
        Me.Label31.Width = 2.086614!
        '
        'TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域
        '
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Left = 1.971717!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Name = "TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Text = "(3)"
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Top = 3.288118!
        Me.TextBox_敷地の位置_都市計画_区域区分非設定都市計画区域.Width = 0.3229999!
        '
        'Label32
        '
        Me.Label32.Height = 0.2!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.294717!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label32.Text = "区域区分非設定都市計画区域"
        Me.Label32.Top = 3.288118!
        Me.Label32.Width = 2.480315!
        '
        'TextBox_敷地の位置_都市計画_準都市計画区域
        '
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Left = 4.927229!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Name = "TextBox_敷地の位置_都市計画_準都市計画区域"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Text = "(4)"
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Top = 3.288118!
        Me.TextBox_敷地の位置_都市計画_準都市計画区域.Width = 0.3229999!
        '
        'Label33
        '
        Me.Label33.Height = 0.2!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 5.250228!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label33.Text = "準都市計画区域"
        Me.Label33.Top = 3.288118!
        Me.Label33.Width = 2.086614!
        '
        'TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外
        '
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.CanGrow = False
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Height = 0.2!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Left = 1.971717!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.MultiLine = False
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Name = "TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Style = "font-family: ＭＳ 明朝; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Text = "(5)"
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Top = 3.488118!
        Me.TextBox_敷地の位置_都市計画_都市計画区域及び準都市計画区域外.Width = 0.3229999!
        '
        'Label34
        '
        Me.Label34.Height = 0.2!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 2.294717!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; ddo-char-set: 128"
        Me.Label34.Text = "都市計画区域及び準都市計画区域外"
        Me.Label34.Top = 3.488118!
        Me.Label34.Width = 2.480315!
        '
        'TextBox_敷地の位置_地名地番
        '
        Me.TextBox_敷地の位置_地名地番.CanGrow = False
        Me.TextBox_敷地の位置_地名地番.DataField = "敷地の位置/地名地番"
        Me.TextBox_敷地の位置_地名地番.Height = 0.4330709!
        Me.TextBox_敷地の位置_地名地番.Left = 1.809945!
        Me.TextBox_敷地の位置_地名地番.Name = "TextBox_敷地の位置_地名地番"
        Me.TextBox_敷地の位置_地名地番.Style = "font-family: ＭＳ 明朝; text-align: left; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の位置_地名地番.Text = Nothing
        Me.TextBox_敷地の位置_地名地番.Top = 2.610764!
        Me.TextBox_敷地の位置_地名地番.Width = 6.064072!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.9929138!
        Me.Line3.Width = 7.283464!
        Me.Line3.X1 = 0.5905512!
        Me.Line3.X2 = 7.874016!
        Me.Line3.Y1 = 0.9929138!
        Me.Line3.Y2 = 0.9929138!
        '
        'Label35
        '
        Me.Label35.Height = 0.2!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.5905512!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align:" & _
            " left; ddo-char-set: 128"
        Me.Label35.Text = "【1.着工及び工事完了の予定期日】"
        Me.Label35.Top = 0.338189!
        Me.Label35.Width = 2.51063!
        '
        'TextBox_工事予定期間_着工予定期日
        '
        Me.TextBox_工事予定期間_着工予定期日.CanGrow = False
        Me.TextBox_工事予定期間_着工予定期日.Height = 0.2!
        Me.TextBox_工事予定期間_着工予定期日.Left = 2.472835!
        Me.TextBox_工事予定期間_着工予定期日.MultiLine = False
        Me.TextBox_工事予定期間_着工予定期日.Name = "TextBox_工事予定期間_着工予定期日"
        Me.TextBox_工事予定期間_着工予定期日.Style = "font-family: ＭＳ 明朝; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事予定期間_着工予定期日.Text = Nothing
        Me.TextBox_工事予定期間_着工予定期日.Top = 0.534252!
        Me.TextBox_工事予定期間_着工予定期日.Width = 1.889764!
        '
        'TextBox_工事予定期間_工事完了予定期日
        '
        Me.TextBox_工事予定期間_工事完了予定期日.CanGrow = False
        Me.TextBox_工事予定期間_工事完了予定期日.Height = 0.2!
        Me.TextBox_工事予定期間_工事完了予定期日.Left = 2.472835!
        Me.TextBox_工事予定期間_工事完了予定期日.MultiLine = False
        Me.TextBox_工事予定期間_工事完了予定期日.Name = "TextBox_工事予定期間_工事完了予定期日"
        Me.TextBox_工事予定期間_工事完了予定期日.Style = "font-family: ＭＳ 明朝; text-align: left; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事予定期間_工事完了予定期日.Text = Nothing
        Me.TextBox_工事予定期間_工事完了予定期日.Top = 0.7314961!
        Me.TextBox_工事予定期間_工事完了予定期日.Width = 1.889764!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.5905512!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.750394!
        Me.Line4.Width = 7.294093!
        Me.Line4.X1 = 0.5905512!
        Me.Line4.X2 = 7.884644!
        Me.Line4.Y1 = 3.750394!
        Me.Line4.Y2 = 3.750394!
        '
        'Label36
        '
        Me.Label36.Height = 0.2!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.5929134!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: normal; text-align:" & _
            " left; ddo-char-set: 128"
        Me.Label36.Text = "【4.工事種別】"
        Me.Label36.Top = 3.827953!
        Me.Label36.Width = 1.219!
        '
        'Label37
        '
        Me.Label37.Height = 0.2!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.296228!
        Me.Label37.Name = "Label37"
    End Sub

End Class
End Namespace
