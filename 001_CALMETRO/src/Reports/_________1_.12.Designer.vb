Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_築造主_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_築造主_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_築造主_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_築造主_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_代理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_設計者_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_設計者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事施工者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_営業所名_営業所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事施工者_営業所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事施工者_営業所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label203 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工事施工者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label241 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label242 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label156 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_許可等_許可等_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_敷地の位置_地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_敷地の位置_住居表示 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事着手予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工事完了予定年月日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_敷地の位置_用途地域 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_敷地の位置_その他の区域又は地区 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_代理者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_代理者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_代理者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_代理者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_用途区分コード = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工作物の概要_2_高さ = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工事種別_新築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工作物の概要_2_工事種別_増築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工事種別_改築 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工事種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_その他必要な事項 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label155 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label160 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_築造面積_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label161 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_築造面積_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_設計者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_設計者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_設計者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_設計者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工作物の数_申請部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_工作物の概要_2_工作物の数_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_工作物の概要_2_用途名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_検査機関名_機関名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox_検査機関名_確認済証接頭語 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_許可等_許可等_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox_確認済証番号_日付_元号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造主_フリガナ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造主_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造主_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_築造主_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_許可等_許可等_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_住居表示, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事着手予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工事完了予定年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_用途地域, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の位置_その他の区域又は地区, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_用途区分コード, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_新築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_増築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_改築, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工事種別_工事種別_その他, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_その他必要な事項, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_築造面積_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_備考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_設計者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_申請部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_工作物の数_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_工作物の概要_2_用途名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_機関名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_確認済証接頭語, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_許可等_許可等_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_確認済証番号_日付_元号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label184, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.TextBox_築造主_フリガナ, Me.TextBox_築造主_郵便番号, Me.TextBox_築造主_住所, Me.TextBox_築造主_氏名, Me.Line2, Me.Label13, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.TextBox_代理者_電話番号, Me.TextBox_代理者_所在地, Me.TextBox_代理者_郵便番号, Me.TextBox_代理者_建築士事務所名_事務所名, Me.Label33, Me.Line7, Me.Label40, Me.Label47, Me.Line8, Me.Line9, Me.Label62, Me.Label61, Me.Line10, Me.Line19, Me.TextBox_設計者_作成又は確認した設計図書, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Label39, Me.TextBox_設計者_電話番号, Me.TextBox_設計者_所在地, Me.TextBox_設計者_郵便番号, Me.TextBox_設計者_建築士事務所名_事務所名, Me.Label48, Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.TextBox_その他の設計者_設計者_1_電話番号, Me.TextBox_その他の設計者_設計者_1_所在地, Me.TextBox_その他の設計者_設計者_1_郵便番号, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, Me.Label49, Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.Label68, Me.TextBox_その他の設計者_設計者_2_電話番号, Me.TextBox_その他の設計者_設計者_2_所在地, Me.TextBox_その他の設計者_設計者_2_郵便番号, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, Me.Label76, Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.TextBox_その他の設計者_設計者_3_電話番号, Me.TextBox_その他の設計者_設計者_3_所在地, Me.TextBox_その他の設計者_設計者_3_郵便番号, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, Me.Label196, Me.Label197, Me.Label198, Me.Label199, Me.Label200, Me.TextBox_工事施工者_電話番号, Me.TextBox_工事施工者_所在地, Me.TextBox_工事施工者_郵便番号, Me.TextBox_工事施工者_営業所名_営業所名, Me.Label202, Me.TextBox_工事施工者_営業所名_建設業許可, Me.TextBox_工事施工者_営業所名_登録番号, Me.Label203, Me.TextBox_工事施工者_氏名, Me.Label241, Me.Label242, Me.Label243, Me.Line3, Me.Label2, Me.Label9, Me.Label10, Me.Line4, Me.Label18, Me.Label19, Me.Line5, Me.Label103, Me.Label104, Me.Label105, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数, Me.Label156, Me.Label157, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程, Me.TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程, Me.Label159, Me.Line11, Me.Line12, Me.Label108, Me.Line20, Me.TextBox_許可等_許可等_1, Me.TextBox_敷地の位置_地名地番, Me.TextBox_敷地の位置_住居表示, Me.TextBox_工事着手予定年月日, Me.TextBox_工事完了予定年月日, Me.PageBreak1, Me.Line13, Me.Line14, Me.Label120, Me.Label122, Me.Label123, Me.Label124, Me.Label125, Me.Label118, Me.Label126, Me.TextBox_敷地の位置_用途地域, Me.TextBox_敷地の位置_その他の区域又は地区, Me.TextBox_代理者_氏名, Me.Label27, Me.TextBox_代理者_資格_種別, Me.Label28, Me.TextBox_代理者_建築士事務所名_種別, Me.TextBox_代理者_資格_建設業許可, Me.TextBox_代理者_資格_登録番号, Me.Label29, Me.TextBox_代理者_建築士事務所名_建設業許可, Me.TextBox_代理者_建築士事務所名_登録番号, Me.Label30, Me.Label31, Me.Label32, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.Line1, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label140, Me.Label143, Me.TextBox_工作物の概要_2_用途区分コード, Me.TextBox_工作物の概要_2_高さ, Me.Label146, Me.TextBox_工作物の概要_2_工事種別_新築, Me.TextBox_工作物の概要_2_工事種別_増築, Me.Label147, Me.TextBox_工作物の概要_2_工事種別_改築, Me.Label148, Me.TextBox_工作物の概要_2_工事種別_その他, Me.Label149, Me.TextBox_工作物の概要_2_工事種別_工事種別_その他, Me.Label150, Me.TextBox_工作物の概要_2_その他必要な事項, Me.Label151, Me.Label138, Me.Label141, Me.Label142, Me.Label153, Me.Label154, Me.Label155, Me.Label158, Me.Label160, Me.TextBox_工作物の概要_2_築造面積_申請部分, Me.Label161, Me.Label162, Me.TextBox_工作物の概要_2_築造面積_申請以外の部分, Me.Label163, Me.Label164, Me.TextBox_工作物の概要_2_築造面積_合計, Me.Label165, Me.Label175, Me.Label176, Me.Line15, Me.TextBox_備考, Me.TextBox_設計者_氏名, Me.Label1, Me.TextBox_設計者_資格_種別, Me.Label26, Me.TextBox_設計者_建築士事務所名_種別, Me.TextBox_設計者_資格_建設業許可, Me.TextBox_設計者_資格_登録番号, Me.Label41, Me.TextBox_設計者_建築士事務所名_建設業許可, Me.TextBox_設計者_建築士事務所名_登録番号, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label56, Me.Label57, Me.TextBox_その他の設計者_設計者_1_氏名, Me.Label58, Me.TextBox_その他の設計者_設計者_1_資格_種別, Me.Label59, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, Me.TextBox_その他の設計者_設計者_1_資格_登録番号, Me.Label60, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, Me.Label69, Me.Label70, Me.Label71, Me.Label72, Me.Label73, Me.Label74, Me.Label75, Me.TextBox_その他の設計者_設計者_2_氏名, Me.Label83, Me.TextBox_その他の設計者_設計者_2_資格_種別, Me.Label84, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, Me.TextBox_その他の設計者_設計者_2_資格_登録番号, Me.Label85, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, Me.Label86, Me.Label87, Me.Label88, Me.Label99, Me.Label100, Me.Label101, Me.Label102, Me.TextBox_その他の設計者_設計者_3_氏名, Me.Label106, Me.TextBox_その他の設計者_設計者_3_資格_種別, Me.Label107, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, Me.TextBox_その他の設計者_設計者_3_資格_登録番号, Me.Label109, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.Label114, Me.Label115, Me.Label116, Me.Label117, Me.TextBox_工作物の概要_2_工作物の数_申請部分, Me.Label177, Me.Label178, Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分, Me.Label179, Me.Label180, Me.TextBox_工作物の概要_2_工作物の数_合計, Me.TextBox_工作物の概要_2_用途名称, Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式, Me.TextBox_検査機関名_機関名, Me.TextBox_検査機関名_確認済証接頭語, Me.Label119, Me.Label121, Me.Label144, Me.Label166, Me.Label167, Me.Label168, Me.Label169, Me.Label170, Me.Label171, Me.Label172, Me.Label173, Me.Label174, Me.Label182, Me.Label183, Me.TextBox_許可等_許可等_2, Me.Label136, Me.TextBox_確認済証番号_日付_元号})
        Me.Detail.Height = 19.078!
        Me.Detail.Name = "Detail"
        '
        'Label184
        '
        Me.Label184.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Height = 0.35!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.740001!
        Me.Label184.LineSpacing = 9.0!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label184.Text = "第　　　　　　　　　　　　　 号"
        Me.Label184.Top = 1.116!
        Me.Label184.Width = 1.979528!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
End Namespace
