' A SectionReport that builds its layout through InitializeComponent when constructed and leaves
' disposal entirely to the base report.
Imports GrapeCity.ActiveReports

Namespace Reports
    Partial Public Class 確認申請書_工作物2_第2面
        Inherits SectionReport

        Public Sub New()
            MyBase.New()

            ' 必要なコンストラクタ呼び出しです。
            InitializeComponent()

        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            MyBase.Dispose(disposing)
        End Sub

    End Class
End Namespace
