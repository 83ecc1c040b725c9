' Defines part of a report that derives from ActiveReports' SectionReport. It holds label, text
' box and shape controls as WithEvents fields, and a constructor that calls InitializeComponent
' and then records a category value and an application-date string on the instance.
Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is declared WithEvents, so handlers with Handles clauses can attach to its
    ''' events. Each field holds Nothing until it is assigned.
    ''' </summary>
    Private WithEvents Label180 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_工作物の概要_2_工作物の数_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_工作物の概要_2_用途名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_特定工程工事終了予定年月日_特定工程工事終了予定年月日_2_予定年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label167 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label168 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label169 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label170 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label172 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label173 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label174 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_許可等_許可等_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_確認済証番号_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' InitializeComponent is called before the two assignments. Neither argument is checked, so an
    ''' empty or Nothing 申請日 is stored unchanged.
    ''' </summary>
    Public Sub New(ByVal 区分 As GlobalConst.区分, ByVal 申請日 As String)
        InitializeComponent()

        ' The constructor does nothing else with its arguments, so _区分 and _申請日 are the only place
        ' where the values remain available once construction finishes.
        Me._区分 = 区分
        Me._申請日 = 申請日

    End Sub
End Class
End Namespace
