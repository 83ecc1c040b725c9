Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_設備_設計_2_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_設備_設計_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第1項の表示をした者_設備_設計_3_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_2_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_3_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設備設計一級建築士である旨の表示をした者_建築士法第20条の3第3項の表示をした者_設備_法適合_1_資格 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築設備の設計に関し意見を聴いた者_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label145 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_意見を聴いた設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_勤務先 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_その他の建築設備の設計に関し意見を聴いた者_建築設備の設計に関し意見を聴いた者_1_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
End Namespace
