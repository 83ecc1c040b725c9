' Fills the report's detail section from its XML data source: the first three Format passes ask
' the engine to lay the section out again, a later pass shows the separator line, and the address
' and text boxes are assembled and wrapped.
Imports System.Runtime.InteropServices
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Public Class 完了検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者
    Dim layoutActionCount As Integer = 0            '再レイアウト回数取得用変数
    Dim line2InvisibleFlag As Boolean = True     '区切り線(Line2)の表示を制御するフラグ

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'XMLデータソースの取得
        Dim xmlData As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '条件/動的スタイル/セクション表示倍率 等の指定
        '3回まで再レイアウト
        If layoutActionCount < 3 Then
            ' The counter is shared across Format calls, so reprinting stops after three passes.
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        Else
            ' The first pass past the limit only clears the flag, so Line2 appears from the
            ' following pass on.
            If line2InvisibleFlag Then
                line2InvisibleFlag = False
            Else
                Line2.Visible = True
            End If
        End If

        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)
        ' The four address parts are joined in order.
        TextBox_所在地.Text = ModTools.NothingToEmpty(xmlData.Field("所在地_都道府県", False)) _
                            + ModTools.NothingToEmpty(xmlData.Field("所在地_市区郡", False)) _
                            + ModTools.NothingToEmpty(xmlData.Field("所在地_区町村", False)) _
                            + ModTools.NothingToEmpty(xmlData.Field("所在地_番地", False))

        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 99)
        TextBox_意見を聴いた設計図書.Text = ModTools.NewWordWrap(TextBox_意見を聴いた設計図書.Text, 91)
    End Sub
End Class
End Namespace
