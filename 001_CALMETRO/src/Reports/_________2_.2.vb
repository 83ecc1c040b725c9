' Declares a GrapeCity ActiveReports section report whose constructor runs InitializeComponent and
' whose Dispose only passes the disposing flag to the base report.
Imports System
Imports Microsoft.VisualBasic


Namespace Reports
Partial Public Class 完了検査申請書_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
