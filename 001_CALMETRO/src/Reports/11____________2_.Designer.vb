Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports デザイナーで必要です。
    'Active Reports デザイナーを使用して変更できます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設置者_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置者_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_代理者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_代理者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_代理者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事施工者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事施工者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事施工者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事施工者_営業所名_営業所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事施工者_営業所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事施工者_営業所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label203 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事施工者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設置する建築物または工作物_用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置する建築物または工作物_名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置する建築物または工作物_名称のフリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設置する建築物または工作物_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_昇降機の概要_最大定員 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_昇降機の概要_積載荷重 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_昇降機の概要_用途 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_昇降機の概要_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_昇降機の概要_その他必要な事項_認証番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_昇降機の概要_定格速度 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_昇降機の概要_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事着手予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事完了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_設計者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置者_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置者_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_営業所名_営業所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_営業所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_営業所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事施工者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物または工作物_用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物または工作物_名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物または工作物_名称のフリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設置する建築物または工作物_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_最大定員, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_積載荷重, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_用途, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_その他必要な事項_認証番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_定格速度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_昇降機の概要_番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事着手予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox_設置者_フリガナ, Me.TextBox_設置者_郵便番号, Me.TextBox_設置者_住所, Me.TextBox_設置者_電話番号, Me.TextBox_設置者_氏名, Me.Line2, Me.Label13, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.TextBox_代理者_電話番号, Me.TextBox_代理者_所在地, Me.TextBox_代理者_郵便番号, Me.TextBox_代理者_建築士事務所名_事務所名, Me.Label33, Me.Line7, Me.Label40, Me.Label47, Me.Line8, Me.Line9, Me.Label62, Me.Label61, Me.Line10, Me.Line11, Me.TextBox_代理者_資格_建設業許可, Me.TextBox_代理者_資格_登録番号, Me.Label27, Me.TextBox_代理者_建築士事務所名_建設業許可, Me.TextBox_代理者_建築士事務所名_登録番号, Me.Label28, Me.TextBox_代理者_氏名, Me.Label29, Me.Label30, Me.Label31, Me.TextBox_代理者_資格_種別, Me.Label32, Me.Label209, Me.Label210, Me.TextBox_代理者_建築士事務所名_種別, Me.Label211, Me.Label212, Me.TextBox_設計者_作成又は確認した設計図書, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.TextBox_設計者_電話番号, Me.TextBox_設計者_所在地, Me.TextBox_設計者_郵便番号, Me.TextBox_設計者_建築士事務所名_事務所名, Me.Label48, Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.TextBox_その他の設計者_設計者_1_電話番号, Me.TextBox_その他の設計者_設計者_1_所在地, Me.TextBox_その他の設計者_設計者_1_郵便番号, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, Me.Label49, Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.TextBox_その他の設計者_設計者_2_電話番号, Me.TextBox_その他の設計者_設計者_2_所在地, Me.TextBox_その他の設計者_設計者_2_郵便番号, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, Me.Label76, Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.TextBox_その他の設計者_設計者_3_電話番号, Me.TextBox_その他の設計者_設計者_3_所在地, Me.TextBox_その他の設計者_設計者_3_郵便番号, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, Me.Label196, Me.Label197, Me.Label198, Me.Label199, Me.Label200, Me.TextBox_工事施工者_電話番号, Me.TextBox_工事施工者_所在地, Me.TextBox_工事施工者_郵便番号, Me.TextBox_工事施工者_営業所名_営業所名, Me.Label202, Me.TextBox_工事施工者_営業所名_建設業許可, Me.TextBox_工事施工者_営業所名_登録番号, Me.Label203, Me.TextBox_工事施工者_氏名, Me.Label241, Me.Label242, Me.Label243, Me.Label9, Me.Line3, Me.Label11, Me.Label12, Me.Label14, Me.Label15, Me.TextBox_設置する建築物または工作物_用途, Me.TextBox_設置する建築物または工作物_名称, Me.TextBox_設置する建築物または工作物_名称のフリガナ, Me.TextBox_設置する建築物または工作物_所在地, Me.Label10, Me.Line4, Me.Label16, Me.Label17, Me.Label18, Me.Label89, Me.TextBox_昇降機の概要_最大定員, Me.TextBox_昇降機の概要_積載荷重, Me.TextBox_昇降機の概要_用途, Me.TextBox_昇降機の概要_種別, Me.Label90, Me.Label91, Me.TextBox_昇降機の概要_その他必要な事項_認証番号, Me.TextBox_昇降機の概要_定格速度, Me.Line5, Me.Label92, Me.Label93, Me.TextBox_昇降機の概要_番号, Me.Label94, Me.TextBox_工事着手予定年月日, Me.Line12, Me.Label98, Me.TextBox_工事完了予定年月日, Me.Line13, Me.Line14, Me.Label99, Me.TextBox_備考, Me.PageBreak1, Me.Line6, Me.Label2, Me.Label19, Me.Label100, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, Me.Label101, Me.Label102, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定日_2_特定工程, Me.Label106, Me.Line15, Me.TextBox_設計者_資格_建設業許可, Me.TextBox_設計者_資格_登録番号, Me.Label41, Me.TextBox_設計者_建築士事務所名_建設業許可, Me.TextBox_設計者_建築士事務所名_登録番号, Me.Label42, Me.TextBox_設計者_氏名, Me.Label43, Me.Label44, Me.Label45, Me.TextBox_設計者_資格_種別, Me.Label46, Me.Label103, Me.Label104, Me.TextBox_設計者_建築士事務所名_種別, Me.Label105, Me.Label111, Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, Me.TextBox_その他の設計者_設計者_1_資格_登録番号, Me.Label56, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, Me.Label57, Me.TextBox_その他の設計者_設計者_1_氏名, Me.Label58, Me.Label59, Me.Label60, Me.TextBox_その他の設計者_設計者_1_資格_種別, Me.Label112, Me.Label113, Me.Label114, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, Me.Label115, Me.Label116, Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, Me.TextBox_その他の設計者_設計者_2_資格_登録番号, Me.Label69, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, Me.Label70, Me.TextBox_その他の設計者_設計者_2_氏名, Me.Label71, Me.Label72, Me.Label73, Me.TextBox_その他の設計者_設計者_2_資格_種別, Me.Label74, Me.Label75, Me.Label117, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, Me.Label118, Me.Label119, Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, Me.TextBox_その他の設計者_設計者_3_資格_登録番号, Me.Label83, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, Me.Label84, Me.TextBox_その他の設計者_設計者_3_氏名, Me.Label85, Me.Label86, Me.Label87, Me.TextBox_その他の設計者_設計者_3_資格_種別, Me.Label88, Me.Label120, Me.Label121, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, Me.Label122, Me.Label123, Me.Label95, Me.Label96, Me.Label97, Me.Label124, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130})
        Me.Detail.Height = 16.61417!
        Me.Detail.Name = "Detail"
        '
        'Label1
        '
        Me.Label1.Height = 0.1599991!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "（第二面）"
        Me.Label1.Top = 0!
        Me.Label1.Width = 8.27!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.5905512!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.2279528!
        Me.Line1.Width = 7.283464!
        Me.Line1.X1 = 0.5905512!
        Me.Line1.X2 = 7.874016!
        Me.Line1.Y1 = 0.2279528!
        Me.Line1.Y2 = 0.2279528!
        '
        'Label3
        '
        Me.Label3.Height = 0.1599991!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5905512!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: " & _
    "128"
        Me.Label3.Text = "【1.設置者】"
        Me.Label3.Top = 0.2818898!
        Me.Label3.Width = 0.805!
        '
        'Label4
        '
        Me.Label4.Height = 0.1599991!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.7465513!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ｲ.氏名のﾌﾘｶﾞﾅ】"
        Me.Label4.Top = 0.4418898!
        Me.Label4.Width = 1.045!
        '
        'Label5
        '
        Me.Label5.Height = 0.1599991!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7467327!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【ﾛ.氏　　名】"
        Me.Label5.Top = 0.6889739!
        Me.Label5.Width = 0.855!
        '
        'Label6
        '
        Me.Label6.Height = 0.1599991!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7465513!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾊ.郵便番号】"
        Me.Label6.Top = 0.935826!
        Me.Label6.Width = 0.855!
        '
        'Label7
        '
        Me.Label7.Height = 0.1599991!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7465513!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾆ.住　　所】"
        Me.Label7.Top = 1.095824!
        Me.Label7.Width = 0.855!
        '
        'Label8
        '
        Me.Label8.Height = 0.1599991!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7465513!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "【ﾎ.電話番号】"
        Me.Label8.Top = 1.342827!
        Me.Label8.Width = 0.855!
        '
        'TextBox_設置者_フリガナ
        '
        Me.TextBox_設置者_フリガナ.CanGrow = False
        Me.TextBox_設置者_フリガナ.Height = 0.247003!
        Me.TextBox_設置者_フリガナ.Left = 1.991551!
        Me.TextBox_設置者_フリガナ.Name = "TextBox_設置者_フリガナ"
        Me.TextBox_設置者_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置者_フリガナ.Text = Nothing
        Me.TextBox_設置者_フリガナ.Top = 0.4418903!
        Me.TextBox_設置者_フリガナ.Width = 5.882465!
        '
        'TextBox_設置者_郵便番号
        '
        Me.TextBox_設置者_郵便番号.CanGrow = False
        Me.TextBox_設置者_郵便番号.DataField = "設置者/郵便番号"
        Me.TextBox_設置者_郵便番号.Height = 0.1599991!
        Me.TextBox_設置者_郵便番号.Left = 1.991551!
        Me.TextBox_設置者_郵便番号.MultiLine = False
        Me.TextBox_設置者_郵便番号.Name = "TextBox_設置者_郵便番号"
        Me.TextBox_設置者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置者_郵便番号.Text = Nothing
        Me.TextBox_設置者_郵便番号.Top = 0.9358268!
        Me.TextBox_設置者_郵便番号.Width = 5.882465!
        '
        'TextBox_設置者_住所
        '
        Me.TextBox_設置者_住所.CanGrow = False
        Me.TextBox_設置者_住所.Height = 0.247003!
        Me.TextBox_設置者_住所.Left = 1.991551!
        Me.TextBox_設置者_住所.Name = "TextBox_設置者_住所"
        Me.TextBox_設置者_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128" & _
    ""
        Me.TextBox_設置者_住所.Text = Nothing
        Me.TextBox_設置者_住所.Top = 1.095826!
        Me.TextBox_設置者_住所.Width = 5.882465!
        '
        'TextBox_設置者_電話番号
        '
        Me.TextBox_設置者_電話番号.CanGrow = False
        Me.TextBox_設置者_電話番号.DataField = "設置者/電話番号"
        Me.TextBox_設置者_電話番号.Height = 0.1599991!
        Me.TextBox_設置者_電話番号.Left = 1.991551!
        Me.TextBox_設置者_電話番号.MultiLine = False
        Me.TextBox_設置者_電話番号.Name = "TextBox_設置者_電話番号"
        Me.TextBox_設置者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置者_電話番号.Text = Nothing
        Me.TextBox_設置者_電話番号.Top = 1.342829!
        Me.TextBox_設置者_電話番号.Width = 5.882465!
        '
        'TextBox_設置者_氏名
        '
        Me.TextBox_設置者_氏名.CanGrow = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
