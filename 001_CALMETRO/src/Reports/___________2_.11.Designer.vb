Namespace Reports
Partial Public Class 確認申請書_建築物_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        '      This call is required by the designer.
        InitializeComponent()
        '      Add any initialization after the InitializeComponent() call.

    End Sub

    '    SectionReport は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '      メモ: 以下のプロシージャは、ActiveReports デザイナで必要になります。デザイナを使用して変更できます。  
    'コード エディタを使用してコードを変更しないでください。
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
End Namespace
