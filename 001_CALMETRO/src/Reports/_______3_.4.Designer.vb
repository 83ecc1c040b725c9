Namespace Reports
''' <summary>
''' 建築工事届_第3面
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 建築工事届_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReports Designer で生成された配置コード"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
End Namespace
