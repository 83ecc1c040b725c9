' Declares the controls of one section-based report page as private WithEvents fields on a class
' that inherits GrapeCity.ActiveReports.SectionReport. Labels hold fixed captions, text boxes hold
' values, and lines draw rules. Each field only declares a reference and stays Nothing until a
' control is assigned to it. A control must also be assigned and added to a section before it
' renders. Because the fields are WithEvents, methods of this class can handle control events
' through Handles clauses, and because they are Private, only code in this class can reach them.
Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents binding is by field name at compile time, so renaming a field breaks every
    ''' Handles clause and assignment that still uses the old name.
    ''' </summary>
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Unlike a Label, a TextBox can take a DataField binding or a Text value set at run time, so
    ''' the named text boxes are where this page's values get written.
    ''' </summary>
    Private WithEvents TextBox_主要用途_区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Seven text boxes share the 工事種別 prefix, from 新築 through 大規模の模様替, with labels declared
    ''' between them. Nothing here groups them, so code that fills them must address each control
    ''' separately.
    ''' </summary>
    Private WithEvents TextBox_工事種別_新築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工事種別_増築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_改築 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_移転 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_用途変更 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_大規模の修繕 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工事種別_大規模の模様替 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox48, TextBox49 and TextBox50 have only numbered names. Code that fills them must refer
    ''' to them by exactly these names.
    ''' </summary>
    Private WithEvents TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築面積_建ぺい率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These two 建築物の数 text boxes are independent controls. A value written to one is not reflected
    ''' in the other.
    ''' </summary>
    Private WithEvents TextBox_建築物の数_同一敷地内の他の建築物の数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築物の数_申請に係る建築物の数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_延べ面積_容積率 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox76 and TextBox78 also carry only numbered names, declared right after two labels.
    ''' Renumbering either one means updating every reference to it.
    ''' </summary>
    Private WithEvents TextBox76 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox78 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The two 最高の高さ text boxes are declared apart, with Label138 between them. Field declaration
    ''' order has no effect on where controls print, because each control's position comes from its
    ''' own layout properties.
    ''' </summary>
    Private WithEvents TextBox_建築物の高さ等_最高の高さ_他の建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物の高さ等_最高の高さ_申請に係る建築物 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
End Namespace
