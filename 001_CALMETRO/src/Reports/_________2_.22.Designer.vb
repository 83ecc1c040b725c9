Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地上_他の建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地上_申請に係る建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地下_他の建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_階数_地下_申請に係る建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_構造_主要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox86 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_構造_一部 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_特例の適用の有無_有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_特例の適用の有無_無 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の高さ等_特例の区分_道路高さ制限不適用 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_特例の区分_隣地高さ制限不適用 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_特例の区分_北側高さ制限不適用 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事着手予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_回数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_1_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_3_特定工程 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事完了予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_許可_認定等_許可_認定等_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_敷地面積_敷地面積2_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_敷地面積2_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_敷地面積2_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_敷地面積2_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_主要用途_概要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_延べ面積_延べ面積_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の区域_地域_地区又は街区 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_用途地域等3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_用途地域等2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地面積_用途地域等4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_敷地面積_建築物の容積率1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
