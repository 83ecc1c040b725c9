' Report sections for an added sheet: the header numbers each page, and each detail row resets the
' four work-type boxes, applies their XML fields, and rewraps the type-name text.
Namespace Reports
Public Class 確認申請書_工作物_第2面_追加

    Public Property LabelChange As Boolean = False

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format

        Dim strText As String = If(LabelChange, "第一面", "第二面")
        Label1.Text = "（" & strText & "　追加　その-" & Me.PageNumber & "）"

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Dim xmlDB As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        ' All four boxes are reset before any field is applied to them.
        InitializeSquareBox(TextBox_工事種別_新築)
        InitializeSquareBox(TextBox_工事種別_増築)
        InitializeSquareBox(TextBox_工事種別_改築)
        InitializeSquareBox(TextBox_工事種別_その他)

        decisionDyeBlack_square(xmlDB.Field("工事種別/新築", False), TextBox_工事種別_新築)
        decisionDyeBlack_square(xmlDB.Field("工事種別/増築", False), TextBox_工事種別_増築)
        decisionDyeBlack_square(xmlDB.Field("工事種別/改築", False), TextBox_工事種別_改築)
        decisionDyeBlack_square(xmlDB.Field("工事種別/その他", False), TextBox_工事種別_その他)

        'セル幅
        TextBox_種類名称.Text = NewWordWrap(TextBox_種類名称.Text, 93)
    End Sub
End Class
End Namespace
