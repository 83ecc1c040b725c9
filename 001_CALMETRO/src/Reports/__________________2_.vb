' An ActiveReports section report that sets up its layout when constructed.
Namespace Reports
Partial Public Class 確認申請書_昇降機以外の建築設備_第2面
    Inherits GrapeCity.ActiveReports.SectionReport


    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Adds no cleanup of its own; disposal is left to the base report.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
