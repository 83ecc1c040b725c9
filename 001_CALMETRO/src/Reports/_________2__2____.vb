' Lays out one extra page of a form: the header labels the page by its number and wording, and the
' detail section reads construction-type fields from its XML data source into four square boxes,
' then rewraps the usage-name text.
Namespace Reports
Public Class 確認申請書_工作物2_第2面_追加

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property LabelChange As Boolean

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' When LabelChange is True the header uses the first-face wording, otherwise the
        ' second-face wording, so page 3 reads その-3 in either case.
        If _LabelChange = True Then
            Label1.Text = "（第一面　追加　その-" & PageNumber & "）"
        Else
            Label1.Text = "（第二面　追加　その-" & PageNumber & "）"
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlDs As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        'レイアウト初期化
        ModTools.InitializeSquareBox(TextBox_工事種別_新築)
        ModTools.InitializeSquareBox(TextBox_工事種別_増築)
        ModTools.InitializeSquareBox(TextBox_工事種別_改築)
        ModTools.InitializeSquareBox(TextBox_工事種別_その他)

        '工事種別
        ModTools.decisionDyeBlack_square(xmlDs.Field("工事種別/新築", False), TextBox_工事種別_新築)
        ModTools.decisionDyeBlack_square(xmlDs.Field("工事種別/増築", False), TextBox_工事種別_増築)
        ModTools.decisionDyeBlack_square(xmlDs.Field("工事種別/改築", False), TextBox_工事種別_改築)
        ModTools.decisionDyeBlack_square(xmlDs.Field("工事種別/その他", False), TextBox_工事種別_その他)

        '用途名称
        TextBox_用途名称.Text = ModTools.NewWordWrap(TextBox_用途名称.Text, 97)

    End Sub

End Class
End Namespace
