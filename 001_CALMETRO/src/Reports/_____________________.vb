' Fills each detail row from the report's XML data source: the first three Format calls force the
' section to print, the fourth leaves Line1 as it is, later calls show Line1, and every call joins
' four address fields into one wrapped text.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 確認申請書_工作物_別紙_その他の設計者
    Dim firstLineInvisible As Boolean = False
    Dim layoutActionCount As Integer = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlResult As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ' The count and flag are class fields, so they carry over between Format calls rather than
        ' resetting per row.
        If layoutActionCount < 3 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        ElseIf firstLineInvisible = False Then
            '１行目は非表示にする
            firstLineInvisible = True
        Else
            Line1.Visible = True '２行目からは表示する
        End If


        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        ' Missing fields become empty, so an absent part drops out of the address.
        TextBox_所在地.Text = ModTools.NothingToEmpty(xmlResult.Field("所在地_都道府県", False)) & _
                            ModTools.NothingToEmpty(xmlResult.Field("所在地_市区郡", False)) & _
                            ModTools.NothingToEmpty(xmlResult.Field("所在地_区町村", False)) & _
                            ModTools.NothingToEmpty(xmlResult.Field("所在地_番地", False))
        TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 100)

        TextBox_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_作成又は確認した設計図書.Text, 90)
    End Sub

End Class

End Namespace
