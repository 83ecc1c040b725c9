Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport
#Region "ActiveReport Designer で生成されたコード"

    Private WithEvents TextBox_延べ面積_備蓄倉庫の部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_備蓄倉庫の部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_延べ面積_蓄電池の設置部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_蓄電池の設置部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_蓄電池の設置部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_延べ面積_自家発電設備の設置部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_自家発電設備の設置部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label175 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label176 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label177 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label179 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_延べ面積_貯水槽の設置部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_貯水槽の設置部分_申請以外の部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_延べ面積_貯水槽の設置部分_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents PageBreak1 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents TextBox_許可_認定等_許可_認定等_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_許可_認定等_許可_認定等_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_用途地域等_1_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途地域等_2_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label145 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途地域等_1_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途地域等_2_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label164 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label180 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途地域等_1_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_用途地域等_2_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label163 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_延べ面積_エレベーターの昇降路の部分_申請部分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region
End Class
End Namespace
