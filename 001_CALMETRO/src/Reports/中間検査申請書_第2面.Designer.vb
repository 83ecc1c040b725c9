Namespace Reports
Partial Public Class 中間検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'コントロールを一列に並べた簡素な配置です。見出しのラベルと罫線は表示しません。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label226 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築主_設置者又は築造主_フリガナ = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築主_設置者又は築造主_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_備考 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label128 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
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
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label99 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label101 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label105 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事監理者_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事監理者_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事監理者_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label117 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label160 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label161 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label163 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label139 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label144 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label146 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label174 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageBreak2 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label178 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label180 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_設計者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_設計者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事監理者_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_工事監理者_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label110 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label112 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_工事監理者_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label155 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label156 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label164 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label185 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label201 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_その他の設計者_設計者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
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
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Line19, Me.Label1, Me.Line1, Me.Label2, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.TextBox_建築主_設置者又は築造主_フリガナ, Me.TextBox_建築主_設置者又は築造主_郵便番号, Me.TextBox_建築主_設置者又は築造主_住所, Me.TextBox_建築主_設置者又は築造主_電話番号, Me.TextBox_建築主_設置者又は築造主_氏名, Me.Line2, Me.Label13, Me.Line6, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.TextBox_代理者_電話番号, Me.TextBox_代理者_所在地, Me.TextBox_代理者_郵便番号, Me.TextBox_代理者_建築士事務所名_事務所名, Me.Line7, Me.Label40, Me.Label47, Me.Line8, Me.Line9, Me.Label62, Me.Line10, Me.TextBox_備考, Me.TextBox_代理者_資格_建設業許可, Me.TextBox_代理者_資格_登録番号, Me.Label27, Me.TextBox_代理者_建築士事務所名_建設業許可, Me.TextBox_代理者_建築士事務所名_登録番号, Me.Label28, Me.TextBox_代理者_氏名, Me.Label29, Me.Label30, Me.Label31, Me.TextBox_代理者_資格_種別, Me.Label32, Me.Label209, Me.Label210, Me.TextBox_代理者_建築士事務所名_種別, Me.Label211, Me.Label212, Me.TextBox_設計者_作成又は確認した設計図書, Me.Label196, Me.Label197, Me.Label198, Me.Label199, Me.Label200, Me.TextBox_工事施工者_電話番号, Me.TextBox_工事施工者_所在地, Me.TextBox_工事施工者_郵便番号, Me.TextBox_工事施工者_営業所名_営業所名, Me.Label202, Me.TextBox_工事施工者_営業所名_建設業許可, Me.TextBox_工事施工者_営業所名_登録番号, Me.Label203, Me.TextBox_工事施工者_氏名, Me.Label241, Me.Label242, Me.Label243, Me.Label14, Me.Label15, Me.Label11, Me.Label125, Me.Label126, Me.Label127, Me.Label128, Me.Label129, Me.Label130, Me.Label131, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号, Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書, Me.Label132, Me.Label133, Me.Line13, Me.Label3, Me.Label9, Me.Label10, Me.Label16, Me.Label17, Me.Label18, Me.TextBox_設計者_電話番号, Me.TextBox_設計者_所在地, Me.TextBox_設計者_郵便番号, Me.TextBox_設計者_建築士事務所名_事務所名, Me.Label45, Me.Label46, Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, Me.Label48, Me.Label50, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.TextBox_その他の設計者_設計者_1_電話番号, Me.TextBox_その他の設計者_設計者_1_所在地, Me.TextBox_その他の設計者_設計者_1_郵便番号, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, Me.Label44, Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, Me.Label49, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label67, Me.TextBox_その他の設計者_設計者_2_電話番号, Me.TextBox_その他の設計者_設計者_2_所在地, Me.TextBox_その他の設計者_設計者_2_郵便番号, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名, Me.Line5, Me.Label76, Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81, Me.Label82, Me.TextBox_その他の設計者_設計者_3_電話番号, Me.TextBox_その他の設計者_設計者_3_所在地, Me.TextBox_その他の設計者_設計者_3_郵便番号, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名, Me.Label98, Me.Label99, Me.Label100, Me.TextBox_工事監理者_工事と照合する設計図書, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label106, Me.TextBox_工事監理者_電話番号, Me.TextBox_工事監理者_所在地, Me.TextBox_工事監理者_郵便番号, Me.TextBox_工事監理者_建築士事務所名_事務所名, Me.Line11, Me.Label117, Me.Label12, Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.Label123, Me.TextBox_その他の工事監理者_工事監理者_1_電話番号, Me.TextBox_その他の工事監理者_工事監理者_1_所在地, Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号, Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名, Me.Line16, Me.Label157, Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書, Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.TextBox_その他の工事監理者_工事監理者_2_電話番号, Me.TextBox_その他の工事監理者_工事監理者_2_所在地, Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号, Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名, Me.Line20, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書, Me.Line3, Me.Label141, Me.Label142, Me.Label143, Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書, Me.Line12, Me.Label170, Me.Label171, Me.Label172, Me.Label173, Me.Label174, Me.Label175, Me.Label176, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号, Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書, Me.Line14, Me.Label177, Me.PageBreak1, Me.Line15, Me.PageBreak2, Me.Line4, Me.Line17, Me.Label178, Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書, Me.Label179, Me.Label180, Me.Label181, Me.Label182, Me.Label183, Me.Label184, Me.TextBox_その他の工事監理者_工事監理者_3_電話番号, Me.TextBox_その他の工事監理者_工事監理者_3_所在地, Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号, Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名, Me.TextBox_設計者_資格_建設業許可, Me.TextBox_設計者_資格_登録番号, Me.Label33, Me.TextBox_設計者_建築士事務所名_建設業許可, Me.TextBox_設計者_建築士事務所名_登録番号, Me.Label34, Me.TextBox_設計者_氏名, Me.Label35, Me.Label36, Me.Label37, Me.TextBox_設計者_資格_種別, Me.Label38, Me.Label39, Me.Label41, Me.TextBox_設計者_建築士事務所名_種別, Me.Label42, Me.Label43, Me.TextBox_その他の設計者_設計者_1_資格_建設業許可, Me.TextBox_その他の設計者_設計者_1_資格_登録番号, Me.Label55, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号, Me.Label56, Me.TextBox_その他の設計者_設計者_1_氏名, Me.Label57, Me.Label58, Me.Label59, Me.TextBox_その他の設計者_設計者_1_資格_種別, Me.Label60, Me.Label61, Me.Label68, Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別, Me.Label69, Me.Label70, Me.TextBox_その他の設計者_設計者_2_資格_建設業許可, Me.TextBox_その他の設計者_設計者_2_資格_登録番号, Me.Label71, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号, Me.Label72, Me.TextBox_その他の設計者_設計者_2_氏名, Me.Label73, Me.Label74, Me.Label75, Me.TextBox_その他の設計者_設計者_2_資格_種別, Me.Label83, Me.Label84, Me.Label85, Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別, Me.Label86, Me.Label87, Me.TextBox_その他の設計者_設計者_3_資格_建設業許可, Me.TextBox_その他の設計者_設計者_3_資格_登録番号, Me.Label88, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号, Me.Label89, Me.Label90, Me.Label91, Me.Label92, Me.TextBox_その他の設計者_設計者_3_資格_種別, Me.Label93, Me.Label94, Me.Label95, Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別, Me.Label96, Me.Label97, Me.TextBox_工事監理者_資格_建設業許可, Me.TextBox_工事監理者_資格_登録番号, Me.Label107, Me.TextBox_工事監理者_建築士事務所名_建設業許可, Me.TextBox_工事監理者_建築士事務所名_登録番号, Me.Label108, Me.TextBox_工事監理者_氏名, Me.Label109, Me.Label110, Me.Label111, Me.TextBox_工事監理者_資格_種別, Me.Label112, Me.Label113, Me.Label114, Me.TextBox_工事監理者_建築士事務所名_種別, Me.Label115, Me.Label116, Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号, Me.Label124, Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号, Me.Label148, Me.TextBox_その他の工事監理者_工事監理者_1_氏名, Me.Label149, Me.Label150, Me.Label151, Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別, Me.Label152, Me.Label153, Me.Label154, Me.Label155, Me.Label156, Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号, Me.Label164, Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号, Me.Label165, Me.TextBox_その他の工事監理者_工事監理者_2_氏名, Me.Label166, Me.Label167, Me.Label168, Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別, Me.Label169, Me.Label185, Me.Label186, Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別, Me.Label187, Me.Label188, Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号, Me.Label189, Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可, Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号, Me.Label190, Me.TextBox_その他の工事監理者_工事監理者_3_氏名, Me.Label191, Me.Label192, Me.Label193, Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別, Me.Label194, Me.Label195, Me.Label201, Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別, Me.Label204, Me.Label205, Me.TextBox_その他の設計者_設計者_3_氏名, Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別, Me.Label206, Me.Label207, Me.Label208, Me.Label213})
        Me.Detail.Height = 32.666526!
        Me.Detail.Name = "Detail"
        '
        'Label214
        '
        Me.Label214.Name = "Label214"
        Me.Label214.Visible = False
        '
        'Label215
        '
        Me.Label215.Name = "Label215"
        Me.Label215.Visible = False
        '
        'Label216
        '
        Me.Label216.Name = "Label216"
        Me.Label216.Visible = False
        '
        'Label217
        '
        Me.Label217.Name = "Label217"
        Me.Label217.Visible = False
        '
        'Label218
        '
        Me.Label218.Name = "Label218"
        Me.Label218.Visible = False
        '
        'Label219
        '
        Me.Label219.Name = "Label219"
        Me.Label219.Visible = False
        '
        'Label220
        '
        Me.Label220.Name = "Label220"
        Me.Label220.Visible = False
        '
        'Label221
        '
        Me.Label221.Name = "Label221"
        Me.Label221.Visible = False
        '
        'Label222
        '
        Me.Label222.Name = "Label222"
        Me.Label222.Visible = False
        '
        'Label223
        '
        Me.Label223.Name = "Label223"
        Me.Label223.Visible = False
        '
        'Label224
        '
        Me.Label224.Name = "Label224"
        Me.Label224.Visible = False
        '
        'Label225
        '
        Me.Label225.Name = "Label225"
        Me.Label225.Visible = False
        '
        'Label226
        '
        Me.Label226.Name = "Label226"
        Me.Label226.Visible = False
        '
        'Label227
        '
        Me.Label227.Name = "Label227"
        Me.Label227.Visible = False
        '
        'Line19
        '
        Me.Line19.Name = "Line19"
        Me.Line19.Visible = False
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Visible = False
        '
        'Line1
        '
        Me.Line1.Name = "Line1"
        Me.Line1.Visible = False
        '
        'Label2
        '
        Me.Label2.Name = "Label2"
        Me.Label2.Visible = False
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Name = "Label6"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.Name = "Label7"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.Visible = False
        '
        'TextBox_建築主_設置者又は築造主_フリガナ
        '
        Me.TextBox_建築主_設置者又は築造主_フリガナ.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Height = 0.1599991!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Left = 0.5905512!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Name = "TextBox_建築主_設置者又は築造主_フリガナ"
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Top = 0.1!
        Me.TextBox_建築主_設置者又は築造主_フリガナ.Width = 7.086614!
        '
        'TextBox_建築主_設置者又は築造主_郵便番号
        '
        Me.TextBox_建築主_設置者又は築造主_郵便番号.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_郵便番号.DataField = "建築主_設置者又は築造主/郵便番号"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Height = 0.1599991!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Left = 0.5905512!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Name = "TextBox_建築主_設置者又は築造主_郵便番号"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Top = 0.44!
        Me.TextBox_建築主_設置者又は築造主_郵便番号.Width = 7.086614!
        '
        'TextBox_建築主_設置者又は築造主_住所
        '
        Me.TextBox_建築主_設置者又は築造主_住所.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_住所.Height = 0.1599991!
        Me.TextBox_建築主_設置者又は築造主_住所.Left = 0.5905512!
        Me.TextBox_建築主_設置者又は築造主_住所.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_住所.Name = "TextBox_建築主_設置者又は築造主_住所"
        Me.TextBox_建築主_設置者又は築造主_住所.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_住所.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_住所.Top = 0.61!
        Me.TextBox_建築主_設置者又は築造主_住所.Width = 7.086614!
        '
        'TextBox_建築主_設置者又は築造主_電話番号
        '
        Me.TextBox_建築主_設置者又は築造主_電話番号.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_電話番号.DataField = "建築主_設置者又は築造主/電話番号"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Height = 0.1599991!
        Me.TextBox_建築主_設置者又は築造主_電話番号.Left = 0.5905512!
        Me.TextBox_建築主_設置者又は築造主_電話番号.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_電話番号.Name = "TextBox_建築主_設置者又は築造主_電話番号"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_電話番号.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_電話番号.Top = 0.78!
        Me.TextBox_建築主_設置者又は築造主_電話番号.Width = 7.086614!
        '
        'TextBox_建築主_設置者又は築造主_氏名
        '
        Me.TextBox_建築主_設置者又は築造主_氏名.CanGrow = False
        Me.TextBox_建築主_設置者又は築造主_氏名.Height = 0.1599991!
        Me.TextBox_建築主_設置者又は築造主_氏名.Left = 0.5905512!
        Me.TextBox_建築主_設置者又は築造主_氏名.MultiLine = False
        Me.TextBox_建築主_設置者又は築造主_氏名.Name = "TextBox_建築主_設置者又は築造主_氏名"
        Me.TextBox_建築主_設置者又は築造主_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築主_設置者又は築造主_氏名.Text = Nothing
        Me.TextBox_建築主_設置者又は築造主_氏名.Top = 0.27!
        Me.TextBox_建築主_設置者又は築造主_氏名.Width = 7.086614!
        '
        'Line2
        '
        Me.Line2.Name = "Line2"
        Me.Line2.Visible = False
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        Me.Label13.Visible = False
        '
        'Line6
        '
        Me.Line6.Name = "Line6"
        Me.Line6.Visible = False
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.Name = "Label20"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.Name = "Label21"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.Name = "Label22"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.Name = "Label23"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Visible = False
        '
        'TextBox_代理者_電話番号
        '
        Me.TextBox_代理者_電話番号.CanGrow = False
        Me.TextBox_代理者_電話番号.DataField = "代理者/電話番号"
        Me.TextBox_代理者_電話番号.Height = 0.1599991!
        Me.TextBox_代理者_電話番号.Left = 0.5905512!
        Me.TextBox_代理者_電話番号.MultiLine = False
        Me.TextBox_代理者_電話番号.Name = "TextBox_代理者_電話番号"
        Me.TextBox_代理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_電話番号.Text = Nothing
        Me.TextBox_代理者_電話番号.Top = 2.65!
        Me.TextBox_代理者_電話番号.Width = 7.086614!
        '
        'TextBox_代理者_所在地
        '
        Me.TextBox_代理者_所在地.CanGrow = False
        Me.TextBox_代理者_所在地.Height = 0.1599991!
        Me.TextBox_代理者_所在地.Left = 0.5905512!
        Me.TextBox_代理者_所在地.MultiLine = False
        Me.TextBox_代理者_所在地.Name = "TextBox_代理者_所在地"
        Me.TextBox_代理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_所在地.Text = Nothing
        Me.TextBox_代理者_所在地.Top = 2.48!
        Me.TextBox_代理者_所在地.Width = 7.086614!
        '
        'TextBox_代理者_郵便番号
        '
        Me.TextBox_代理者_郵便番号.CanGrow = False
        Me.TextBox_代理者_郵便番号.DataField = "代理者/郵便番号"
        Me.TextBox_代理者_郵便番号.Height = 0.1599991!
        Me.TextBox_代理者_郵便番号.Left = 0.5905512!
        Me.TextBox_代理者_郵便番号.MultiLine = False
        Me.TextBox_代理者_郵便番号.Name = "TextBox_代理者_郵便番号"
        Me.TextBox_代理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_郵便番号.Text = Nothing
        Me.TextBox_代理者_郵便番号.Top = 2.31!
        Me.TextBox_代理者_郵便番号.Width = 7.086614!
        '
        'TextBox_代理者_建築士事務所名_事務所名
        '
        Me.TextBox_代理者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_事務所名.DataField = "代理者/建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_代理者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_事務所名.Name = "TextBox_代理者_建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_事務所名.Top = 2.14!
        Me.TextBox_代理者_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Line7
        '
        Me.Line7.Name = "Line7"
        Me.Line7.Visible = False
        '
        'Label40
        '
        Me.Label40.Name = "Label40"
        Me.Label40.Visible = False
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Visible = False
        '
        'Line8
        '
        Me.Line8.Name = "Line8"
        Me.Line8.Visible = False
        '
        'Line9
        '
        Me.Line9.Name = "Line9"
        Me.Line9.Visible = False
        '
        'Label62
        '
        Me.Label62.Name = "Label62"
        Me.Label62.Visible = False
        '
        'Line10
        '
        Me.Line10.Name = "Line10"
        Me.Line10.Visible = False
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 0.1599991!
        Me.TextBox_備考.Left = 0.5905512!
        Me.TextBox_備考.MultiLine = False
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 26.5010168!
        Me.TextBox_備考.Width = 7.086614!
        '
        'TextBox_代理者_資格_建設業許可
        '
        Me.TextBox_代理者_資格_建設業許可.CanGrow = False
        Me.TextBox_代理者_資格_建設業許可.DataField = "代理者/資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_代理者_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_代理者_資格_建設業許可.MultiLine = False
        Me.TextBox_代理者_資格_建設業許可.Name = "TextBox_代理者_資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_建設業許可.Text = Nothing
        Me.TextBox_代理者_資格_建設業許可.Top = 1.12!
        Me.TextBox_代理者_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_代理者_資格_登録番号
        '
        Me.TextBox_代理者_資格_登録番号.CanGrow = False
        Me.TextBox_代理者_資格_登録番号.DataField = "代理者/資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Height = 0.1599991!
        Me.TextBox_代理者_資格_登録番号.Left = 0.5905512!
        Me.TextBox_代理者_資格_登録番号.MultiLine = False
        Me.TextBox_代理者_資格_登録番号.Name = "TextBox_代理者_資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_登録番号.Text = Nothing
        Me.TextBox_代理者_資格_登録番号.Top = 1.29!
        Me.TextBox_代理者_資格_登録番号.Width = 7.086614!
        '
        'Label27
        '
        Me.Label27.Name = "Label27"
        Me.Label27.Visible = False
        '
        'TextBox_代理者_建築士事務所名_建設業許可
        '
        Me.TextBox_代理者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.DataField = "代理者/建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_代理者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.Name = "TextBox_代理者_建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_建設業許可.Top = 1.8!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_代理者_建築士事務所名_登録番号
        '
        Me.TextBox_代理者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_登録番号.DataField = "代理者/建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_代理者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_登録番号.Name = "TextBox_代理者_建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_登録番号.Top = 1.97!
        Me.TextBox_代理者_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Visible = False
        '
        'TextBox_代理者_氏名
        '
        Me.TextBox_代理者_氏名.CanGrow = False
        Me.TextBox_代理者_氏名.DataField = "代理者/氏名"
        Me.TextBox_代理者_氏名.Height = 0.1599991!
        Me.TextBox_代理者_氏名.Left = 0.5905512!
        Me.TextBox_代理者_氏名.MultiLine = False
        Me.TextBox_代理者_氏名.Name = "TextBox_代理者_氏名"
        Me.TextBox_代理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_氏名.Text = Nothing
        Me.TextBox_代理者_氏名.Top = 1.46!
        Me.TextBox_代理者_氏名.Width = 7.086614!
        '
        'Label29
        '
        Me.Label29.Name = "Label29"
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.Name = "Label30"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.Name = "Label31"
        Me.Label31.Visible = False
        '
        'TextBox_代理者_資格_種別
        '
        Me.TextBox_代理者_資格_種別.CanGrow = False
        Me.TextBox_代理者_資格_種別.DataField = "代理者/資格_種別"
        Me.TextBox_代理者_資格_種別.Height = 0.1599991!
        Me.TextBox_代理者_資格_種別.Left = 0.5905512!
        Me.TextBox_代理者_資格_種別.MultiLine = False
        Me.TextBox_代理者_資格_種別.Name = "TextBox_代理者_資格_種別"
        Me.TextBox_代理者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_資格_種別.Text = Nothing
        Me.TextBox_代理者_資格_種別.Top = 0.95!
        Me.TextBox_代理者_資格_種別.Width = 7.086614!
        '
        'Label32
        '
        Me.Label32.Name = "Label32"
        Me.Label32.Visible = False
        '
        'Label209
        '
        Me.Label209.Name = "Label209"
        Me.Label209.Visible = False
        '
        'Label210
        '
        Me.Label210.Name = "Label210"
        Me.Label210.Visible = False
        '
        'TextBox_代理者_建築士事務所名_種別
        '
        Me.TextBox_代理者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_種別.DataField = "代理者/建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_代理者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_種別.Name = "TextBox_代理者_建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_種別.Top = 1.63!
        Me.TextBox_代理者_建築士事務所名_種別.Width = 7.086614!
        '
        'Label211
        '
        Me.Label211.Name = "Label211"
        Me.Label211.Visible = False
        '
        'Label212
        '
        Me.Label212.Name = "Label212"
        Me.Label212.Visible = False
        '
        'TextBox_設計者_作成又は確認した設計図書
        '
        Me.TextBox_設計者_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_設計者_作成又は確認した設計図書.DataField = "設計者/作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Height = 0.1599991!
        Me.TextBox_設計者_作成又は確認した設計図書.Left = 0.5905512!
        Me.TextBox_設計者_作成又は確認した設計図書.MultiLine = False
        Me.TextBox_設計者_作成又は確認した設計図書.Name = "TextBox_設計者_作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_設計者_作成又は確認した設計図書.Top = 4.69!
        Me.TextBox_設計者_作成又は確認した設計図書.Width = 7.086614!
        '
        'Label196
        '
        Me.Label196.Name = "Label196"
        Me.Label196.Visible = False
        '
        'Label197
        '
        Me.Label197.Name = "Label197"
        Me.Label197.Visible = False
        '
        'Label198
        '
        Me.Label198.Name = "Label198"
        Me.Label198.Visible = False
        '
        'Label199
        '
        Me.Label199.Name = "Label199"
        Me.Label199.Visible = False
        '
        'Label200
        '
        Me.Label200.Name = "Label200"
        Me.Label200.Visible = False
        '
        'TextBox_工事施工者_電話番号
        '
        Me.TextBox_工事施工者_電話番号.CanGrow = False
        Me.TextBox_工事施工者_電話番号.DataField = "工事施工者/電話番号"
        Me.TextBox_工事施工者_電話番号.Height = 0.1599991!
        Me.TextBox_工事施工者_電話番号.Left = 0.5905512!
        Me.TextBox_工事施工者_電話番号.MultiLine = False
        Me.TextBox_工事施工者_電話番号.Name = "TextBox_工事施工者_電話番号"
        Me.TextBox_工事施工者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_電話番号.Text = Nothing
        Me.TextBox_工事施工者_電話番号.Top = 26.3310168!
        Me.TextBox_工事施工者_電話番号.Width = 7.086614!
        '
        'TextBox_工事施工者_所在地
        '
        Me.TextBox_工事施工者_所在地.CanGrow = False
        Me.TextBox_工事施工者_所在地.Height = 0.1599991!
        Me.TextBox_工事施工者_所在地.Left = 0.5905512!
        Me.TextBox_工事施工者_所在地.MultiLine = False
        Me.TextBox_工事施工者_所在地.Name = "TextBox_工事施工者_所在地"
        Me.TextBox_工事施工者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_所在地.Text = Nothing
        Me.TextBox_工事施工者_所在地.Top = 26.1610168!
        Me.TextBox_工事施工者_所在地.Width = 7.086614!
        '
        'TextBox_工事施工者_郵便番号
        '
        Me.TextBox_工事施工者_郵便番号.CanGrow = False
        Me.TextBox_工事施工者_郵便番号.DataField = "工事施工者/郵便番号"
        Me.TextBox_工事施工者_郵便番号.Height = 0.1599991!
        Me.TextBox_工事施工者_郵便番号.Left = 0.5905512!
        Me.TextBox_工事施工者_郵便番号.MultiLine = False
        Me.TextBox_工事施工者_郵便番号.Name = "TextBox_工事施工者_郵便番号"
        Me.TextBox_工事施工者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_郵便番号.Text = Nothing
        Me.TextBox_工事施工者_郵便番号.Top = 25.9910168!
        Me.TextBox_工事施工者_郵便番号.Width = 7.086614!
        '
        'TextBox_工事施工者_営業所名_営業所名
        '
        Me.TextBox_工事施工者_営業所名_営業所名.CanGrow = False
        Me.TextBox_工事施工者_営業所名_営業所名.DataField = "工事施工者/営業所名_営業所名"
        Me.TextBox_工事施工者_営業所名_営業所名.Height = 0.1599991!
        Me.TextBox_工事施工者_営業所名_営業所名.Left = 0.5905512!
        Me.TextBox_工事施工者_営業所名_営業所名.MultiLine = False
        Me.TextBox_工事施工者_営業所名_営業所名.Name = "TextBox_工事施工者_営業所名_営業所名"
        Me.TextBox_工事施工者_営業所名_営業所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_営業所名.Text = Nothing
        Me.TextBox_工事施工者_営業所名_営業所名.Top = 25.8210168!
        Me.TextBox_工事施工者_営業所名_営業所名.Width = 7.086614!
        '
        'Label202
        '
        Me.Label202.Name = "Label202"
        Me.Label202.Visible = False
        '
        'TextBox_工事施工者_営業所名_建設業許可
        '
        Me.TextBox_工事施工者_営業所名_建設業許可.CanGrow = False
        Me.TextBox_工事施工者_営業所名_建設業許可.DataField = "工事施工者/営業所名_建設業許可"
        Me.TextBox_工事施工者_営業所名_建設業許可.Height = 0.1599991!
        Me.TextBox_工事施工者_営業所名_建設業許可.Left = 0.5905512!
        Me.TextBox_工事施工者_営業所名_建設業許可.MultiLine = False
        Me.TextBox_工事施工者_営業所名_建設業許可.Name = "TextBox_工事施工者_営業所名_建設業許可"
        Me.TextBox_工事施工者_営業所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_建設業許可.Text = Nothing
        Me.TextBox_工事施工者_営業所名_建設業許可.Top = 25.4810168!
        Me.TextBox_工事施工者_営業所名_建設業許可.Width = 7.086614!
        '
        'TextBox_工事施工者_営業所名_登録番号
        '
        Me.TextBox_工事施工者_営業所名_登録番号.CanGrow = False
        Me.TextBox_工事施工者_営業所名_登録番号.DataField = "工事施工者/営業所名_登録番号"
        Me.TextBox_工事施工者_営業所名_登録番号.Height = 0.1599991!
        Me.TextBox_工事施工者_営業所名_登録番号.Left = 0.5905512!
        Me.TextBox_工事施工者_営業所名_登録番号.MultiLine = False
        Me.TextBox_工事施工者_営業所名_登録番号.Name = "TextBox_工事施工者_営業所名_登録番号"
        Me.TextBox_工事施工者_営業所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_登録番号.Text = Nothing
        Me.TextBox_工事施工者_営業所名_登録番号.Top = 25.6510168!
        Me.TextBox_工事施工者_営業所名_登録番号.Width = 7.086614!
        '
        'Label203
        '
        Me.Label203.Name = "Label203"
        Me.Label203.Visible = False
        '
        'TextBox_工事施工者_氏名
        '
        Me.TextBox_工事施工者_氏名.CanGrow = False
        Me.TextBox_工事施工者_氏名.DataField = "工事施工者/氏名"
        Me.TextBox_工事施工者_氏名.Height = 0.1599991!
        Me.TextBox_工事施工者_氏名.Left = 0.5905512!
        Me.TextBox_工事施工者_氏名.MultiLine = False
        Me.TextBox_工事施工者_氏名.Name = "TextBox_工事施工者_氏名"
        Me.TextBox_工事施工者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_氏名.Text = Nothing
        Me.TextBox_工事施工者_氏名.Top = 25.3110168!
        Me.TextBox_工事施工者_氏名.Width = 7.086614!
        '
        'Label241
        '
        Me.Label241.Name = "Label241"
        Me.Label241.Visible = False
        '
        'Label242
        '
        Me.Label242.Name = "Label242"
        Me.Label242.Visible = False
        '
        'Label243
        '
        Me.Label243.Name = "Label243"
        Me.Label243.Visible = False
        '
        'Label14
        '
        Me.Label14.Name = "Label14"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.Name = "Label15"
        Me.Label15.Visible = False
        '
        'Label11
        '
        Me.Label11.Name = "Label11"
        Me.Label11.Visible = False
        '
        'Label125
        '
        Me.Label125.Name = "Label125"
        Me.Label125.Visible = False
        '
        'Label126
        '
        Me.Label126.Name = "Label126"
        Me.Label126.Visible = False
        '
        'Label127
        '
        Me.Label127.Name = "Label127"
        Me.Label127.Visible = False
        '
        'Label128
        '
        Me.Label128.Name = "Label128"
        Me.Label128.Visible = False
        '
        'Label129
        '
        Me.Label129.Name = "Label129"
        Me.Label129.Visible = False
        '
        'Label130
        '
        Me.Label130.Name = "Label130"
        Me.Label130.Visible = False
        '
        'Label131
        '
        Me.Label131.Name = "Label131"
        Me.Label131.Visible = False
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_氏名
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.DataField = "建築設備の工事監理に関し意見を聴いた者/氏名"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_氏名"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Top = 19.8455084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_氏名.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.DataField = "建築設備の工事監理に関し意見を聴いた者/勤務先"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Top = 20.0155084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_勤務先.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.DataField = "建築設備の工事監理に関し意見を聴いた者/郵便番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Top = 20.1855084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_郵便番号.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_所在地
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_所在地"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Top = 20.3555084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_所在地.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.DataField = "建築設備の工事監理に関し意見を聴いた者/電話番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Top = 20.5255084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_電話番号.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.DataField = "建築設備の工事監理に関し意見を聴いた者/登録番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Top = 20.6955084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_登録番号.Width = 7.086614!
        '
        'TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書
        '
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.CanGrow = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.DataField = "建築設備の工事監理に関し意見を聴いた者/意見を聴いた設計図書"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Height = 0.1599991!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Left = 0.5905512!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.MultiLine = False
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Name = "TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Text = Nothing
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Top = 20.8655084!
        Me.TextBox_建築設備の工事監理に関し意見を聴いた者_意見を聴いた設計図書.Width = 7.086614!
        '
        'Label132
        '
        Me.Label132.Name = "Label132"
        Me.Label132.Visible = False
        '
        'Label133
        '
        Me.Label133.Name = "Label133"
        Me.Label133.Visible = False
        '
        'Line13
        '
        Me.Line13.Name = "Line13"
        Me.Line13.Visible = False
        '
        'Label3
        '
        Me.Label3.Name = "Label3"
        Me.Label3.Visible = False
        '
        'Label9
        '
        Me.Label9.Name = "Label9"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.Name = "Label10"
        Me.Label10.Visible = False
        '
        'Label16
        '
        Me.Label16.Name = "Label16"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.Name = "Label17"
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.Name = "Label18"
        Me.Label18.Visible = False
        '
        'TextBox_設計者_電話番号
        '
        Me.TextBox_設計者_電話番号.CanGrow = False
        Me.TextBox_設計者_電話番号.DataField = "設計者/電話番号"
        Me.TextBox_設計者_電話番号.Height = 0.1599991!
        Me.TextBox_設計者_電話番号.Left = 0.5905512!
        Me.TextBox_設計者_電話番号.MultiLine = False
        Me.TextBox_設計者_電話番号.Name = "TextBox_設計者_電話番号"
        Me.TextBox_設計者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_電話番号.Text = Nothing
        Me.TextBox_設計者_電話番号.Top = 4.52!
        Me.TextBox_設計者_電話番号.Width = 7.086614!
        '
        'TextBox_設計者_所在地
        '
        Me.TextBox_設計者_所在地.CanGrow = False
        Me.TextBox_設計者_所在地.Height = 0.1599991!
        Me.TextBox_設計者_所在地.Left = 0.5905512!
        Me.TextBox_設計者_所在地.MultiLine = False
        Me.TextBox_設計者_所在地.Name = "TextBox_設計者_所在地"
        Me.TextBox_設計者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_所在地.Text = Nothing
        Me.TextBox_設計者_所在地.Top = 4.35!
        Me.TextBox_設計者_所在地.Width = 7.086614!
        '
        'TextBox_設計者_郵便番号
        '
        Me.TextBox_設計者_郵便番号.CanGrow = False
        Me.TextBox_設計者_郵便番号.DataField = "設計者/郵便番号"
        Me.TextBox_設計者_郵便番号.Height = 0.1599991!
        Me.TextBox_設計者_郵便番号.Left = 0.5905512!
        Me.TextBox_設計者_郵便番号.MultiLine = False
        Me.TextBox_設計者_郵便番号.Name = "TextBox_設計者_郵便番号"
        Me.TextBox_設計者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_郵便番号.Text = Nothing
        Me.TextBox_設計者_郵便番号.Top = 4.18!
        Me.TextBox_設計者_郵便番号.Width = 7.086614!
        '
        'TextBox_設計者_建築士事務所名_事務所名
        '
        Me.TextBox_設計者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_事務所名.DataField = "設計者/建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_設計者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_事務所名.Name = "TextBox_設計者_建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_事務所名.Top = 4.01!
        Me.TextBox_設計者_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Label45
        '
        Me.Label45.Name = "Label45"
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.Name = "Label46"
        Me.Label46.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.DataField = "その他の設計者/設計者[1]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_1_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Top = 6.73!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Width = 7.086614!
        '
        'Label48
        '
        Me.Label48.Name = "Label48"
        Me.Label48.Visible = False
        '
        'Label50
        '
        Me.Label50.Name = "Label50"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.Name = "Label51"
        Me.Label51.Visible = False
        '
        'Label52
        '
        Me.Label52.Name = "Label52"
        Me.Label52.Visible = False
        '
        'Label53
        '
        Me.Label53.Name = "Label53"
        Me.Label53.Visible = False
        '
        'Label54
        '
        Me.Label54.Name = "Label54"
        Me.Label54.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_電話番号
        '
        Me.TextBox_その他の設計者_設計者_1_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.DataField = "その他の設計者/設計者[1]/電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.Name = "TextBox_その他の設計者_設計者_1_電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_電話番号.Top = 6.56!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_1_所在地
        '
        Me.TextBox_その他の設計者_設計者_1_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_所在地.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_所在地.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_所在地.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_所在地.Name = "TextBox_その他の設計者_設計者_1_所在地"
        Me.TextBox_その他の設計者_設計者_1_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_所在地.Top = 6.39!
        Me.TextBox_その他の設計者_設計者_1_所在地.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_1_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.DataField = "その他の設計者/設計者[1]/郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Name = "TextBox_その他の設計者_設計者_1_郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Top = 6.22!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[1]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Top = 6.05!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Label44
        '
        Me.Label44.Name = "Label44"
        Me.Label44.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.DataField = "その他の設計者/設計者[2]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_2_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Top = 8.77!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Width = 7.086614!
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Visible = False
        '
        'Label63
        '
        Me.Label63.Name = "Label63"
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.Name = "Label65"
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.Name = "Label66"
        Me.Label66.Visible = False
        '
        'Label67
        '
        Me.Label67.Name = "Label67"
        Me.Label67.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_電話番号
        '
        Me.TextBox_その他の設計者_設計者_2_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.DataField = "その他の設計者/設計者[2]/電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.Name = "TextBox_その他の設計者_設計者_2_電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_電話番号.Top = 8.6!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_2_所在地
        '
        Me.TextBox_その他の設計者_設計者_2_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_所在地.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_所在地.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Name = "TextBox_その他の設計者_設計者_2_所在地"
        Me.TextBox_その他の設計者_設計者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_所在地.Top = 8.43!
        Me.TextBox_その他の設計者_設計者_2_所在地.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_2_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.DataField = "その他の設計者/設計者[2]/郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Name = "TextBox_その他の設計者_設計者_2_郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Top = 8.26!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[2]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Top = 8.09!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Line5
        '
        Me.Line5.Name = "Line5"
        Me.Line5.Visible = False
        '
        'Label76
        '
        Me.Label76.Name = "Label76"
        Me.Label76.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.DataField = "その他の設計者/設計者[3]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_3_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Top = 11.5155084!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Width = 7.086614!
        '
        'Label77
        '
        Me.Label77.Name = "Label77"
        Me.Label77.Visible = False
        '
        'Label78
        '
        Me.Label78.Name = "Label78"
        Me.Label78.Visible = False
        '
        'Label79
        '
        Me.Label79.Name = "Label79"
        Me.Label79.Visible = False
        '
        'Label80
        '
        Me.Label80.Name = "Label80"
        Me.Label80.Visible = False
        '
        'Label81
        '
        Me.Label81.Name = "Label81"
        Me.Label81.Visible = False
        '
        'Label82
        '
        Me.Label82.Name = "Label82"
        Me.Label82.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_電話番号
        '
        Me.TextBox_その他の設計者_設計者_3_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.DataField = "その他の設計者/設計者[3]/電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.Name = "TextBox_その他の設計者_設計者_3_電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_電話番号.Top = 11.3455084!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_3_所在地
        '
        Me.TextBox_その他の設計者_設計者_3_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_所在地.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_所在地.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_所在地.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_所在地.Name = "TextBox_その他の設計者_設計者_3_所在地"
        Me.TextBox_その他の設計者_設計者_3_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_所在地.Top = 11.1755084!
        Me.TextBox_その他の設計者_設計者_3_所在地.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_3_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_3_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.DataField = "その他の設計者/設計者[3]/郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Name = "TextBox_その他の設計者_設計者_3_郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Top = 11.0055084!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[3]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Top = 10.13!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Label98
        '
        Me.Label98.Name = "Label98"
        Me.Label98.Visible = False
        '
        'Label99
        '
        Me.Label99.Name = "Label99"
        Me.Label99.Visible = False
        '
        'Label100
        '
        Me.Label100.Name = "Label100"
        Me.Label100.Visible = False
        '
        'TextBox_工事監理者_工事と照合する設計図書
        '
        Me.TextBox_工事監理者_工事と照合する設計図書.CanGrow = False
        Me.TextBox_工事監理者_工事と照合する設計図書.DataField = "工事監理者/工事と照合する設計図書"
        Me.TextBox_工事監理者_工事と照合する設計図書.Height = 0.1599991!
        Me.TextBox_工事監理者_工事と照合する設計図書.Left = 0.5905512!
        Me.TextBox_工事監理者_工事と照合する設計図書.MultiLine = False
        Me.TextBox_工事監理者_工事と照合する設計図書.Name = "TextBox_工事監理者_工事と照合する設計図書"
        Me.TextBox_工事監理者_工事と照合する設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_工事と照合する設計図書.Text = Nothing
        Me.TextBox_工事監理者_工事と照合する設計図書.Top = 13.5555084!
        Me.TextBox_工事監理者_工事と照合する設計図書.Width = 7.086614!
        '
        'Label101
        '
        Me.Label101.Name = "Label101"
        Me.Label101.Visible = False
        '
        'Label102
        '
        Me.Label102.Name = "Label102"
        Me.Label102.Visible = False
        '
        'Label103
        '
        Me.Label103.Name = "Label103"
        Me.Label103.Visible = False
        '
        'Label104
        '
        Me.Label104.Name = "Label104"
        Me.Label104.Visible = False
        '
        'Label105
        '
        Me.Label105.Name = "Label105"
        Me.Label105.Visible = False
        '
        'Label106
        '
        Me.Label106.Name = "Label106"
        Me.Label106.Visible = False
        '
        'TextBox_工事監理者_電話番号
        '
        Me.TextBox_工事監理者_電話番号.CanGrow = False
        Me.TextBox_工事監理者_電話番号.DataField = "工事監理者/電話番号"
        Me.TextBox_工事監理者_電話番号.Height = 0.1599991!
        Me.TextBox_工事監理者_電話番号.Left = 0.5905512!
        Me.TextBox_工事監理者_電話番号.MultiLine = False
        Me.TextBox_工事監理者_電話番号.Name = "TextBox_工事監理者_電話番号"
        Me.TextBox_工事監理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_電話番号.Text = Nothing
        Me.TextBox_工事監理者_電話番号.Top = 13.3855084!
        Me.TextBox_工事監理者_電話番号.Width = 7.086614!
        '
        'TextBox_工事監理者_所在地
        '
        Me.TextBox_工事監理者_所在地.CanGrow = False
        Me.TextBox_工事監理者_所在地.Height = 0.1599991!
        Me.TextBox_工事監理者_所在地.Left = 0.5905512!
        Me.TextBox_工事監理者_所在地.MultiLine = False
        Me.TextBox_工事監理者_所在地.Name = "TextBox_工事監理者_所在地"
        Me.TextBox_工事監理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_所在地.Text = Nothing
        Me.TextBox_工事監理者_所在地.Top = 13.2155084!
        Me.TextBox_工事監理者_所在地.Width = 7.086614!
        '
        'TextBox_工事監理者_郵便番号
        '
        Me.TextBox_工事監理者_郵便番号.CanGrow = False
        Me.TextBox_工事監理者_郵便番号.DataField = "工事監理者/郵便番号"
        Me.TextBox_工事監理者_郵便番号.Height = 0.1599991!
        Me.TextBox_工事監理者_郵便番号.Left = 0.5905512!
        Me.TextBox_工事監理者_郵便番号.MultiLine = False
        Me.TextBox_工事監理者_郵便番号.Name = "TextBox_工事監理者_郵便番号"
        Me.TextBox_工事監理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_郵便番号.Text = Nothing
        Me.TextBox_工事監理者_郵便番号.Top = 13.0455084!
        Me.TextBox_工事監理者_郵便番号.Width = 7.086614!
        '
        'TextBox_工事監理者_建築士事務所名_事務所名
        '
        Me.TextBox_工事監理者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_工事監理者_建築士事務所名_事務所名.DataField = "工事監理者/建築士事務所名_事務所名"
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_工事監理者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Name = "TextBox_工事監理者_建築士事務所名_事務所名"
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Top = 12.8755084!
        Me.TextBox_工事監理者_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Line11
        '
        Me.Line11.Name = "Line11"
        Me.Line11.Visible = False
        '
        'Label117
        '
        Me.Label117.Name = "Label117"
        Me.Label117.Visible = False
        '
        'Label12
        '
        Me.Label12.Name = "Label12"
        Me.Label12.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.DataField = "その他の工事監理者/工事監理者[1]/工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Name = "TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Top = 15.5955084!
        Me.TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書.Width = 7.086614!
        '
        'Label118
        '
        Me.Label118.Name = "Label118"
        Me.Label118.Visible = False
        '
        'Label119
        '
        Me.Label119.Name = "Label119"
        Me.Label119.Visible = False
        '
        'Label120
        '
        Me.Label120.Name = "Label120"
        Me.Label120.Visible = False
        '
        'Label121
        '
        Me.Label121.Name = "Label121"
        Me.Label121.Visible = False
        '
        'Label122
        '
        Me.Label122.Name = "Label122"
        Me.Label122.Visible = False
        '
        'Label123
        '
        Me.Label123.Name = "Label123"
        Me.Label123.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_電話番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.DataField = "その他の工事監理者/工事監理者[1]/電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Name = "TextBox_その他の工事監理者_工事監理者_1_電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Top = 15.4255084!
        Me.TextBox_その他の工事監理者_工事監理者_1_電話番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_所在地
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Name = "TextBox_その他の工事監理者_工事監理者_1_所在地"
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Top = 15.2555084!
        Me.TextBox_その他の工事監理者_工事監理者_1_所在地.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_郵便番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.DataField = "その他の工事監理者/工事監理者[1]/郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Name = "TextBox_その他の工事監理者_工事監理者_1_郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Top = 15.0855084!
        Me.TextBox_その他の工事監理者_工事監理者_1_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.DataField = "その他の工事監理者/工事監理者[1]/建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Name = "TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Top = 14.9155084!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Line16
        '
        Me.Line16.Name = "Line16"
        Me.Line16.Visible = False
        '
        'Label157
        '
        Me.Label157.Name = "Label157"
        Me.Label157.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.DataField = "その他の工事監理者/工事監理者[2]/工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Name = "TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Top = 17.6355084!
        Me.TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書.Width = 7.086614!
        '
        'Label158
        '
        Me.Label158.Name = "Label158"
        Me.Label158.Visible = False
        '
        'Label159
        '
        Me.Label159.Name = "Label159"
        Me.Label159.Visible = False
        '
        'Label160
        '
        Me.Label160.Name = "Label160"
        Me.Label160.Visible = False
        '
        'Label161
        '
        Me.Label161.Name = "Label161"
        Me.Label161.Visible = False
        '
        'Label162
        '
        Me.Label162.Name = "Label162"
        Me.Label162.Visible = False
        '
        'Label163
        '
        Me.Label163.Name = "Label163"
        Me.Label163.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_電話番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.DataField = "その他の工事監理者/工事監理者[2]/電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Name = "TextBox_その他の工事監理者_工事監理者_2_電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Top = 17.4655084!
        Me.TextBox_その他の工事監理者_工事監理者_2_電話番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_2_所在地
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Name = "TextBox_その他の工事監理者_工事監理者_2_所在地"
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Top = 17.2955084!
        Me.TextBox_その他の工事監理者_工事監理者_2_所在地.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_2_郵便番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.DataField = "その他の工事監理者/工事監理者[2]/郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Name = "TextBox_その他の工事監理者_工事監理者_2_郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Top = 17.1255084!
        Me.TextBox_その他の工事監理者_工事監理者_2_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.DataField = "その他の工事監理者/工事監理者[2]/建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Name = "TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Top = 16.9555084!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名.Width = 7.086614!
        '
        'Line20
        '
        Me.Line20.Name = "Line20"
        Me.Line20.Visible = False
        '
        'Label134
        '
        Me.Label134.Name = "Label134"
        Me.Label134.Visible = False
        '
        'Label135
        '
        Me.Label135.Name = "Label135"
        Me.Label135.Visible = False
        '
        'Label136
        '
        Me.Label136.Name = "Label136"
        Me.Label136.Visible = False
        '
        'Label137
        '
        Me.Label137.Name = "Label137"
        Me.Label137.Visible = False
        '
        'Label138
        '
        Me.Label138.Name = "Label138"
        Me.Label138.Visible = False
        '
        'Label139
        '
        Me.Label139.Name = "Label139"
        Me.Label139.Visible = False
        '
        'Label140
        '
        Me.Label140.Name = "Label140"
        Me.Label140.Visible = False
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Top = 21.0355084!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Top = 21.9110168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Top = 22.0810168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Top = 22.2510168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Top = 22.4210168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Top = 22.5910168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[1]/意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Top = 22.7610168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書.Width = 7.086614!
        '
        'Line3
        '
        Me.Line3.Name = "Line3"
        Me.Line3.Visible = False
        '
        'Label141
        '
        Me.Label141.Name = "Label141"
        Me.Label141.Visible = False
        '
        'Label142
        '
        Me.Label142.Name = "Label142"
        Me.Label142.Visible = False
        '
        'Label143
        '
        Me.Label143.Name = "Label143"
        Me.Label143.Visible = False
        '
        'Label144
        '
        Me.Label144.Name = "Label144"
        Me.Label144.Visible = False
        '
        'Label145
        '
        Me.Label145.Name = "Label145"
        Me.Label145.Visible = False
        '
        'Label146
        '
        Me.Label146.Name = "Label146"
        Me.Label146.Visible = False
        '
        'Label147
        '
        Me.Label147.Name = "Label147"
        Me.Label147.Visible = False
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Top = 22.9310168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_氏名.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Top = 23.1010168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_勤務先.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Top = 23.2710168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Top = 23.4410168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_所在地.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Top = 23.6110168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_電話番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Top = 23.7810168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_登録番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[2]/意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Top = 23.9510168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_2_意見を聴いた設計図書.Width = 7.086614!
        '
        'Line12
        '
        Me.Line12.Name = "Line12"
        Me.Line12.Visible = False
        '
        'Label170
        '
        Me.Label170.Name = "Label170"
        Me.Label170.Visible = False
        '
        'Label171
        '
        Me.Label171.Name = "Label171"
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.Name = "Label172"
        Me.Label172.Visible = False
        '
        'Label173
        '
        Me.Label173.Name = "Label173"
        Me.Label173.Visible = False
        '
        'Label174
        '
        Me.Label174.Name = "Label174"
        Me.Label174.Visible = False
        '
        'Label175
        '
        Me.Label175.Name = "Label175"
        Me.Label175.Visible = False
        '
        'Label176
        '
        Me.Label176.Name = "Label176"
        Me.Label176.Visible = False
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Top = 24.1210168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_氏名.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Top = 24.2910168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_勤務先.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Top = 24.4610168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Top = 24.6310168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_所在地.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Top = 24.8010168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_電話番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Top = 24.9710168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_登録番号.Width = 7.086614!
        '
        'TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書
        '
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.CanGrow = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.DataField = "その他の建築設備の工事監理に関し意見を聴いた者/建築設備の工事監理に関し意見を聴いた者[3]/意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Height = 0.1599991!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Left = 0.5905512!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.MultiLine = False
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Name = "TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Text = Nothing
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Top = 25.1410168!
        Me.TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_3_意見を聴いた設計図書.Width = 7.086614!
        '
        'Line14
        '
        Me.Line14.Name = "Line14"
        Me.Line14.Visible = False
        '
        'Label177
        '
        Me.Label177.Name = "Label177"
        Me.Label177.Visible = False
        '
        'PageBreak1
        '
        Me.PageBreak1.Height = 0.01!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Top = 10.888842!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Width = 8.267717!
        '
        'Line15
        '
        Me.Line15.Name = "Line15"
        Me.Line15.Visible = False
        '
        'PageBreak2
        '
        Me.PageBreak2.Height = 0.01!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Top = 21.777684!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Width = 8.267717!
        '
        'Line4
        '
        Me.Line4.Name = "Line4"
        Me.Line4.Visible = False
        '
        'Line17
        '
        Me.Line17.Name = "Line17"
        Me.Line17.Visible = False
        '
        'Label178
        '
        Me.Label178.Name = "Label178"
        Me.Label178.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.DataField = "その他の工事監理者/工事監理者[3]/工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Name = "TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書"
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Top = 19.6755084!
        Me.TextBox_その他の工事監理者_工事監理者_3_工事と照合する設計図書.Width = 7.086614!
        '
        'Label179
        '
        Me.Label179.Name = "Label179"
        Me.Label179.Visible = False
        '
        'Label180
        '
        Me.Label180.Name = "Label180"
        Me.Label180.Visible = False
        '
        'Label181
        '
        Me.Label181.Name = "Label181"
        Me.Label181.Visible = False
        '
        'Label182
        '
        Me.Label182.Name = "Label182"
        Me.Label182.Visible = False
        '
        'Label183
        '
        Me.Label183.Name = "Label183"
        Me.Label183.Visible = False
        '
        'Label184
        '
        Me.Label184.Name = "Label184"
        Me.Label184.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_電話番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.DataField = "その他の工事監理者/工事監理者[3]/電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Name = "TextBox_その他の工事監理者_工事監理者_3_電話番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Top = 19.5055084!
        Me.TextBox_その他の工事監理者_工事監理者_3_電話番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_3_所在地
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Name = "TextBox_その他の工事監理者_工事監理者_3_所在地"
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Top = 19.3355084!
        Me.TextBox_その他の工事監理者_工事監理者_3_所在地.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_3_郵便番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.DataField = "その他の工事監理者/工事監理者[3]/郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Name = "TextBox_その他の工事監理者_工事監理者_3_郵便番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Top = 19.1655084!
        Me.TextBox_その他の工事監理者_工事監理者_3_郵便番号.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.DataField = "その他の工事監理者/工事監理者[3]/建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Name = "TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Top = 18.9955084!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_事務所名.Width = 7.086614!
        '
        'TextBox_設計者_資格_建設業許可
        '
        Me.TextBox_設計者_資格_建設業許可.CanGrow = False
        Me.TextBox_設計者_資格_建設業許可.DataField = "設計者/資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_設計者_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_設計者_資格_建設業許可.MultiLine = False
        Me.TextBox_設計者_資格_建設業許可.Name = "TextBox_設計者_資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_建設業許可.Text = Nothing
        Me.TextBox_設計者_資格_建設業許可.Top = 2.99!
        Me.TextBox_設計者_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_設計者_資格_登録番号
        '
        Me.TextBox_設計者_資格_登録番号.CanGrow = False
        Me.TextBox_設計者_資格_登録番号.DataField = "設計者/資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Height = 0.1599991!
        Me.TextBox_設計者_資格_登録番号.Left = 0.5905512!
        Me.TextBox_設計者_資格_登録番号.MultiLine = False
        Me.TextBox_設計者_資格_登録番号.Name = "TextBox_設計者_資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_登録番号.Text = Nothing
        Me.TextBox_設計者_資格_登録番号.Top = 3.16!
        Me.TextBox_設計者_資格_登録番号.Width = 7.086614!
        '
        'Label33
        '
        Me.Label33.Name = "Label33"
        Me.Label33.Visible = False
        '
        'TextBox_設計者_建築士事務所名_建設業許可
        '
        Me.TextBox_設計者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.DataField = "設計者/建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_設計者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.Name = "TextBox_設計者_建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_建設業許可.Top = 3.67!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_設計者_建築士事務所名_登録番号
        '
        Me.TextBox_設計者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_登録番号.DataField = "設計者/建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_設計者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_登録番号.Name = "TextBox_設計者_建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_登録番号.Top = 3.84!
        Me.TextBox_設計者_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label34
        '
        Me.Label34.Name = "Label34"
        Me.Label34.Visible = False
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1599991!
        Me.TextBox_設計者_氏名.Left = 0.5905512!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 3.33!
        Me.TextBox_設計者_氏名.Width = 7.086614!
        '
        'Label35
        '
        Me.Label35.Name = "Label35"
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.Name = "Label36"
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.Name = "Label37"
        Me.Label37.Visible = False
        '
        'TextBox_設計者_資格_種別
        '
        Me.TextBox_設計者_資格_種別.CanGrow = False
        Me.TextBox_設計者_資格_種別.DataField = "設計者/資格_種別"
        Me.TextBox_設計者_資格_種別.Height = 0.1599991!
        Me.TextBox_設計者_資格_種別.Left = 0.5905512!
        Me.TextBox_設計者_資格_種別.MultiLine = False
        Me.TextBox_設計者_資格_種別.Name = "TextBox_設計者_資格_種別"
        Me.TextBox_設計者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_種別.Text = Nothing
        Me.TextBox_設計者_資格_種別.Top = 2.82!
        Me.TextBox_設計者_資格_種別.Width = 7.086614!
        '
        'Label38
        '
        Me.Label38.Name = "Label38"
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.Name = "Label39"
        Me.Label39.Visible = False
        '
        'Label41
        '
        Me.Label41.Name = "Label41"
        Me.Label41.Visible = False
        '
        'TextBox_設計者_建築士事務所名_種別
        '
        Me.TextBox_設計者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_種別.DataField = "設計者/建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_設計者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_種別.Name = "TextBox_設計者_建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_種別.Top = 3.5!
        Me.TextBox_設計者_建築士事務所名_種別.Width = 7.086614!
        '
        'Label42
        '
        Me.Label42.Name = "Label42"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.Name = "Label43"
        Me.Label43.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.DataField = "その他の設計者/設計者[1]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_1_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Top = 5.03!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_1_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.DataField = "その他の設計者/設計者[1]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Name = "TextBox_その他の設計者_設計者_1_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Top = 5.2!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Width = 7.086614!
        '
        'Label55
        '
        Me.Label55.Name = "Label55"
        Me.Label55.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[1]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Top = 5.71!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[1]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Top = 5.88!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label56
        '
        Me.Label56.Name = "Label56"
        Me.Label56.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_氏名
        '
        Me.TextBox_その他の設計者_設計者_1_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_氏名.DataField = "その他の設計者/設計者[1]/氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_氏名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_氏名.Name = "TextBox_その他の設計者_設計者_1_氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_氏名.Top = 5.37!
        Me.TextBox_その他の設計者_設計者_1_氏名.Width = 7.086614!
        '
        'Label57
        '
        Me.Label57.Name = "Label57"
        Me.Label57.Visible = False
        '
        'Label58
        '
        Me.Label58.Name = "Label58"
        Me.Label58.Visible = False
        '
        'Label59
        '
        Me.Label59.Name = "Label59"
        Me.Label59.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_1_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.DataField = "その他の設計者/設計者[1]/資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Name = "TextBox_その他の設計者_設計者_1_資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Top = 4.86!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Width = 7.086614!
        '
        'Label60
        '
        Me.Label60.Name = "Label60"
        Me.Label60.Visible = False
        '
        'Label61
        '
        Me.Label61.Name = "Label61"
        Me.Label61.Visible = False
        '
        'Label68
        '
        Me.Label68.Name = "Label68"
        Me.Label68.Visible = False
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.DataField = "その他の設計者/設計者[1]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Top = 5.54!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Width = 7.086614!
        '
        'Label69
        '
        Me.Label69.Name = "Label69"
        Me.Label69.Visible = False
        '
        'Label70
        '
        Me.Label70.Name = "Label70"
        Me.Label70.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.DataField = "その他の設計者/設計者[2]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_2_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Top = 7.07!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.DataField = "その他の設計者/設計者[2]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Name = "TextBox_その他の設計者_設計者_2_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Top = 7.24!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Width = 7.086614!
        '
        'Label71
        '
        Me.Label71.Name = "Label71"
        Me.Label71.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[2]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Top = 7.75!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Top = 7.92!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label72
        '
        Me.Label72.Name = "Label72"
        Me.Label72.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_氏名
        '
        Me.TextBox_その他の設計者_設計者_2_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_氏名.DataField = "その他の設計者/設計者[2]/氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_氏名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_氏名.Name = "TextBox_その他の設計者_設計者_2_氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_氏名.Top = 7.41!
        Me.TextBox_その他の設計者_設計者_2_氏名.Width = 7.086614!
        '
        'Label73
        '
        Me.Label73.Name = "Label73"
        Me.Label73.Visible = False
        '
        'Label74
        '
        Me.Label74.Name = "Label74"
        Me.Label74.Visible = False
        '
        'Label75
        '
        Me.Label75.Name = "Label75"
        Me.Label75.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.DataField = "その他の設計者/設計者[2]/資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Name = "TextBox_その他の設計者_設計者_2_資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Top = 6.9!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Width = 7.086614!
        '
        'Label83
        '
        Me.Label83.Name = "Label83"
        Me.Label83.Visible = False
        '
        'Label84
        '
        Me.Label84.Name = "Label84"
        Me.Label84.Visible = False
        '
        'Label85
        '
        Me.Label85.Name = "Label85"
        Me.Label85.Visible = False
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.DataField = "その他の設計者/設計者[2]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Top = 7.58!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Width = 7.086614!
        '
        'Label86
        '
        Me.Label86.Name = "Label86"
        Me.Label86.Visible = False
        '
        'Label87
        '
        Me.Label87.Name = "Label87"
        Me.Label87.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.DataField = "その他の設計者/設計者[3]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_3_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Top = 9.11!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 9.28!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 7.086614!
        '
        'Label88
        '
        Me.Label88.Name = "Label88"
        Me.Label88.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Top = 9.79!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 9.96!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label89
        '
        Me.Label89.Name = "Label89"
        Me.Label89.Visible = False
        '
        'Label90
        '
        Me.Label90.Name = "Label90"
        Me.Label90.Visible = False
        '
        'Label91
        '
        Me.Label91.Name = "Label91"
        Me.Label91.Visible = False
        '
        'Label92
        '
        Me.Label92.Name = "Label92"
        Me.Label92.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 8.94!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 7.086614!
        '
        'Label93
        '
        Me.Label93.Name = "Label93"
        Me.Label93.Visible = False
        '
        'Label94
        '
        Me.Label94.Name = "Label94"
        Me.Label94.Visible = False
        '
        'Label95
        '
        Me.Label95.Name = "Label95"
        Me.Label95.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 9.62!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 7.086614!
        '
        'Label96
        '
        Me.Label96.Name = "Label96"
        Me.Label96.Visible = False
        '
        'Label97
        '
        Me.Label97.Name = "Label97"
        Me.Label97.Visible = False
        '
        'TextBox_工事監理者_資格_建設業許可
        '
        Me.TextBox_工事監理者_資格_建設業許可.CanGrow = False
        Me.TextBox_工事監理者_資格_建設業許可.DataField = "工事監理者/資格_建設業許可"
        Me.TextBox_工事監理者_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_工事監理者_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_工事監理者_資格_建設業許可.MultiLine = False
        Me.TextBox_工事監理者_資格_建設業許可.Name = "TextBox_工事監理者_資格_建設業許可"
        Me.TextBox_工事監理者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_資格_建設業許可.Text = Nothing
        Me.TextBox_工事監理者_資格_建設業許可.Top = 11.8555084!
        Me.TextBox_工事監理者_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_工事監理者_資格_登録番号
        '
        Me.TextBox_工事監理者_資格_登録番号.CanGrow = False
        Me.TextBox_工事監理者_資格_登録番号.DataField = "工事監理者/資格_登録番号"
        Me.TextBox_工事監理者_資格_登録番号.Height = 0.1599991!
        Me.TextBox_工事監理者_資格_登録番号.Left = 0.5905512!
        Me.TextBox_工事監理者_資格_登録番号.MultiLine = False
        Me.TextBox_工事監理者_資格_登録番号.Name = "TextBox_工事監理者_資格_登録番号"
        Me.TextBox_工事監理者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_資格_登録番号.Text = Nothing
        Me.TextBox_工事監理者_資格_登録番号.Top = 12.0255084!
        Me.TextBox_工事監理者_資格_登録番号.Width = 7.086614!
        '
        'Label107
        '
        Me.Label107.Name = "Label107"
        Me.Label107.Visible = False
        '
        'TextBox_工事監理者_建築士事務所名_建設業許可
        '
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.DataField = "工事監理者/建築士事務所名_建設業許可"
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Name = "TextBox_工事監理者_建築士事務所名_建設業許可"
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Top = 12.5355084!
        Me.TextBox_工事監理者_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_工事監理者_建築士事務所名_登録番号
        '
        Me.TextBox_工事監理者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_工事監理者_建築士事務所名_登録番号.DataField = "工事監理者/建築士事務所名_登録番号"
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_工事監理者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Name = "TextBox_工事監理者_建築士事務所名_登録番号"
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Top = 12.7055084!
        Me.TextBox_工事監理者_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label108
        '
        Me.Label108.Name = "Label108"
        Me.Label108.Visible = False
        '
        'TextBox_工事監理者_氏名
        '
        Me.TextBox_工事監理者_氏名.CanGrow = False
        Me.TextBox_工事監理者_氏名.DataField = "工事監理者/氏名"
        Me.TextBox_工事監理者_氏名.Height = 0.1599991!
        Me.TextBox_工事監理者_氏名.Left = 0.5905512!
        Me.TextBox_工事監理者_氏名.MultiLine = False
        Me.TextBox_工事監理者_氏名.Name = "TextBox_工事監理者_氏名"
        Me.TextBox_工事監理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_氏名.Text = Nothing
        Me.TextBox_工事監理者_氏名.Top = 12.1955084!
        Me.TextBox_工事監理者_氏名.Width = 7.086614!
        '
        'Label109
        '
        Me.Label109.Name = "Label109"
        Me.Label109.Visible = False
        '
        'Label110
        '
        Me.Label110.Name = "Label110"
        Me.Label110.Visible = False
        '
        'Label111
        '
        Me.Label111.Name = "Label111"
        Me.Label111.Visible = False
        '
        'TextBox_工事監理者_資格_種別
        '
        Me.TextBox_工事監理者_資格_種別.CanGrow = False
        Me.TextBox_工事監理者_資格_種別.DataField = "工事監理者/資格_種別"
        Me.TextBox_工事監理者_資格_種別.Height = 0.1599991!
        Me.TextBox_工事監理者_資格_種別.Left = 0.5905512!
        Me.TextBox_工事監理者_資格_種別.MultiLine = False
        Me.TextBox_工事監理者_資格_種別.Name = "TextBox_工事監理者_資格_種別"
        Me.TextBox_工事監理者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_資格_種別.Text = Nothing
        Me.TextBox_工事監理者_資格_種別.Top = 11.6855084!
        Me.TextBox_工事監理者_資格_種別.Width = 7.086614!
        '
        'Label112
        '
        Me.Label112.Name = "Label112"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.Name = "Label113"
        Me.Label113.Visible = False
        '
        'Label114
        '
        Me.Label114.Name = "Label114"
        Me.Label114.Visible = False
        '
        'TextBox_工事監理者_建築士事務所名_種別
        '
        Me.TextBox_工事監理者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_工事監理者_建築士事務所名_種別.DataField = "工事監理者/建築士事務所名_種別"
        Me.TextBox_工事監理者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_工事監理者_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_工事監理者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_工事監理者_建築士事務所名_種別.Name = "TextBox_工事監理者_建築士事務所名_種別"
        Me.TextBox_工事監理者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事監理者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_工事監理者_建築士事務所名_種別.Top = 12.3655084!
        Me.TextBox_工事監理者_建築士事務所名_種別.Width = 7.086614!
        '
        'Label115
        '
        Me.Label115.Name = "Label115"
        Me.Label115.Visible = False
        '
        'Label116
        '
        Me.Label116.Name = "Label116"
        Me.Label116.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.DataField = "その他の工事監理者/工事監理者[1]/資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Top = 13.8955084!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_資格_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.DataField = "その他の工事監理者/工事監理者[1]/資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_1_資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Top = 14.0655084!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_登録番号.Width = 7.086614!
        '
        'Label124
        '
        Me.Label124.Name = "Label124"
        Me.Label124.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.DataField = "その他の工事監理者/工事監理者[1]/建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Top = 14.5755084!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.DataField = "その他の工事監理者/工事監理者[1]/建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Top = 14.7455084!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label148
        '
        Me.Label148.Name = "Label148"
        Me.Label148.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_氏名
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.DataField = "その他の工事監理者/工事監理者[1]/氏名"
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Name = "TextBox_その他の工事監理者_工事監理者_1_氏名"
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Top = 14.2355084!
        Me.TextBox_その他の工事監理者_工事監理者_1_氏名.Width = 7.086614!
        '
        'Label149
        '
        Me.Label149.Name = "Label149"
        Me.Label149.Visible = False
        '
        'Label150
        '
        Me.Label150.Name = "Label150"
        Me.Label150.Visible = False
        '
        'Label151
        '
        Me.Label151.Name = "Label151"
        Me.Label151.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_1_資格_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.DataField = "その他の工事監理者/工事監理者[1]/資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Name = "TextBox_その他の工事監理者_工事監理者_1_資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Top = 13.7255084!
        Me.TextBox_その他の工事監理者_工事監理者_1_資格_種別.Width = 7.086614!
        '
        'Label152
        '
        Me.Label152.Name = "Label152"
        Me.Label152.Visible = False
        '
        'Label153
        '
        Me.Label153.Name = "Label153"
        Me.Label153.Visible = False
        '
        'Label154
        '
        Me.Label154.Name = "Label154"
        Me.Label154.Visible = False
        '
        'Label155
        '
        Me.Label155.Name = "Label155"
        Me.Label155.Visible = False
        '
        'Label156
        '
        Me.Label156.Name = "Label156"
        Me.Label156.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.DataField = "その他の工事監理者/工事監理者[2]/資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Top = 15.9355084!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_2_資格_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.DataField = "その他の工事監理者/工事監理者[2]/資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_2_資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Top = 16.1055084!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_登録番号.Width = 7.086614!
        '
        'Label164
        '
        Me.Label164.Name = "Label164"
        Me.Label164.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.DataField = "その他の工事監理者/工事監理者[2]/建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Top = 16.6155084!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.DataField = "その他の工事監理者/工事監理者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Top = 16.7855084!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label165
        '
        Me.Label165.Name = "Label165"
        Me.Label165.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_氏名
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.DataField = "その他の工事監理者/工事監理者[2]/氏名"
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Name = "TextBox_その他の工事監理者_工事監理者_2_氏名"
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Top = 16.2755084!
        Me.TextBox_その他の工事監理者_工事監理者_2_氏名.Width = 7.086614!
        '
        'Label166
        '
        Me.Label166.Name = "Label166"
        Me.Label166.Visible = False
        '
        'Label167
        '
        Me.Label167.Name = "Label167"
        Me.Label167.Visible = False
        '
        'Label168
        '
        Me.Label168.Name = "Label168"
        Me.Label168.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_資格_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.DataField = "その他の工事監理者/工事監理者[2]/資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Name = "TextBox_その他の工事監理者_工事監理者_2_資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Top = 15.7655084!
        Me.TextBox_その他の工事監理者_工事監理者_2_資格_種別.Width = 7.086614!
        '
        'Label169
        '
        Me.Label169.Name = "Label169"
        Me.Label169.Visible = False
        '
        'Label185
        '
        Me.Label185.Name = "Label185"
        Me.Label185.Visible = False
        '
        'Label186
        '
        Me.Label186.Name = "Label186"
        Me.Label186.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.DataField = "その他の工事監理者/工事監理者[2]/建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Name = "TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Top = 16.4455084!
        Me.TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_種別.Width = 7.086614!
        '
        'Label187
        '
        Me.Label187.Name = "Label187"
        Me.Label187.Visible = False
        '
        'Label188
        '
        Me.Label188.Name = "Label188"
        Me.Label188.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.DataField = "その他の工事監理者/工事監理者[3]/資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Top = 17.9755084!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_3_資格_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.DataField = "その他の工事監理者/工事監理者[3]/資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_3_資格_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Top = 18.1455084!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_登録番号.Width = 7.086614!
        '
        'Label189
        '
        Me.Label189.Name = "Label189"
        Me.Label189.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.DataField = "その他の工事監理者/工事監理者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Top = 18.6555084!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_建設業許可.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.DataField = "その他の工事監理者/工事監理者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Name = "TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Top = 18.8255084!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_登録番号.Width = 7.086614!
        '
        'Label190
        '
        Me.Label190.Name = "Label190"
        Me.Label190.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_氏名
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.DataField = "その他の工事監理者/工事監理者[3]/氏名"
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Name = "TextBox_その他の工事監理者_工事監理者_3_氏名"
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Top = 18.3155084!
        Me.TextBox_その他の工事監理者_工事監理者_3_氏名.Width = 7.086614!
        '
        'Label191
        '
        Me.Label191.Name = "Label191"
        Me.Label191.Visible = False
        '
        'Label192
        '
        Me.Label192.Name = "Label192"
        Me.Label192.Visible = False
        '
        'Label193
        '
        Me.Label193.Name = "Label193"
        Me.Label193.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_資格_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.DataField = "その他の工事監理者/工事監理者[3]/資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Name = "TextBox_その他の工事監理者_工事監理者_3_資格_種別"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Top = 17.8055084!
        Me.TextBox_その他の工事監理者_工事監理者_3_資格_種別.Width = 7.086614!
        '
        'Label194
        '
        Me.Label194.Name = "Label194"
        Me.Label194.Visible = False
        '
        'Label195
        '
        Me.Label195.Name = "Label195"
        Me.Label195.Visible = False
        '
        'Label201
        '
        Me.Label201.Name = "Label201"
        Me.Label201.Visible = False
        '
        'TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.DataField = "その他の工事監理者/工事監理者[3]/建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Name = "TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Top = 18.4855084!
        Me.TextBox_その他の工事監理者_工事監理者_3_建築士事務所名_種別.Width = 7.086614!
        '
        'Label204
        '
        Me.Label204.Name = "Label204"
        Me.Label204.Visible = False
        '
        'Label205
        '
        Me.Label205.Name = "Label205"
        Me.Label205.Visible = False
        '
        'TextBox_その他の設計者_設計者_3_氏名
        '
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 0.5905512!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 9.45!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 7.086614!
        '
        'TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.DataField = "その他の工事監理者/工事監理者[1]/建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Left = 0.5905512!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Name = "TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Top = 14.4055084!
        Me.TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_種別.Width = 7.086614!
        '
        'Label206
        '
        Me.Label206.Name = "Label206"
        Me.Label206.Visible = False
        '
        'Label207
        '
        Me.Label207.Name = "Label207"
        Me.Label207.Visible = False
        '
        'Label208
        '
        Me.Label208.Name = "Label208"
        Me.Label208.Visible = False
        '
        'Label213
        '
        Me.Label213.Name = "Label213"
        Me.Label213.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.5905511!
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
