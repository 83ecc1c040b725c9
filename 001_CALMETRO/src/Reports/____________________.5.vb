' Overrides the detail section's layout action on its first Format event only, using a
' per-instance counter that is never reset.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Namespace Reports
Public Class 確認申請書_建築物_別紙_構造設計２第１
    Private layoutActionCount As Integer = 0
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        '1ページ以内の時、レイアウトさせるためのコード
        If layoutActionCount < 1 Then
            ' Later Format events skip this and keep the default layout action.
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

    End Sub


End Class
End Namespace
