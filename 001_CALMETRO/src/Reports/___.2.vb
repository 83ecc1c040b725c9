Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports

Namespace Reports
Partial Public Class 建築計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared WithEvents so methods elsewhere in the class can attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Holds Nothing until an object is assigned, like every control field here; Handles clauses on
    ''' a WithEvents field attach to whatever object is currently assigned and move to a new object
    ''' if the field is reassigned.
    ''' </summary>
    Private WithEvents Label255 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label259 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label260 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label261 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label262 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label263 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label265 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label266 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label269 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label270 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label271 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label272 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label273 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' A SectionReportModel.TextBox can print either its fixed Text or a value bound through its
    ''' DataField, so any TextBox field here may show either kind of content.
    ''' </summary>
    Private WithEvents TextBox_建築主_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認申請書_建築物_建築計画概要書様式 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A Line control draws a straight segment between two points and carries no data.
    ''' </summary>
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' A PageBreak control starts a new page at its vertical position in its section while its
    ''' Enabled property is true, so each of these two can add one break.
    ''' </summary>
    Private WithEvents PageBreak2 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents PageBreak3 As GrapeCity.ActiveReports.SectionReportModel.PageBreak
    Private WithEvents TextBox_検査機関名_機関名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_検査機関名_確認済証接頭語 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_構造設計一級建築士又は設備設計一級建築士である旨の表示をした者_建築士法第20条の2第3項の表示をした者_建築士法第20条の2第3項の表示をした者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A Shape control draws a rectangle, rounded rectangle or ellipse and holds no data, unlike
    ''' the TextBox fields.
    ''' </summary>
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_確認済証番号_日付_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' The application date is only accepted here, at construction, so a page is built for one
    ''' application date.
    ''' </summary>
    Sub New(申請日 As String)
        InitializeComponent()
        ' Assigned after InitializeComponent returns, so code run while the controls are set up
        ' cannot read it yet.
        _申請日 = 申請日
    End Sub
End Class
End Namespace
