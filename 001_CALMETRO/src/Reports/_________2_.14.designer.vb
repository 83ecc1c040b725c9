Imports CALMETRO.Utility
Namespace Reports
Partial Public Class 建築計画概要書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
