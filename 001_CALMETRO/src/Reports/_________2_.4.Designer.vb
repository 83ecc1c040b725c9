Namespace Reports
Partial Public Class 中間検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_3_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事監理者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事監理者_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_1_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label161 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label163 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の工事監理者_工事監理者_2_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の工事監理に関し意見を聴いた者_建築設備の工事監理に関し意見を聴いた者_1_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
