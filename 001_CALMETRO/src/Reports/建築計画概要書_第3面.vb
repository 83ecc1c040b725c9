' At report end, releases both picture controls and clears their images.
Namespace Reports
Public Class 建築計画概要書_第3面

    Private Sub 建築計画概要書_第3面_ReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
        '後処理
        Me.Picture_付近見取図.Dispose()
        Me.Picture_付近見取図.Image = Nothing
        Me.Picture_配置図.Dispose()
        Me.Picture_配置図.Image = Nothing

    End Sub
End Class
End Namespace
