' Fills a report page for another builder: the group header shows a name from a new 検査機関 entity,
' and each detail row joins data-source fields into address, reading and name text and then wraps
' them.
Namespace Reports
Public Class 確認申請書_工作物_別紙_他の築造主

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Dim 検査機関 As New Entity.検査機関
        TextBox_検査機関名_確認申請書_工作物_別紙築造主様式.Text = 検査機関.確認申請書_工作物_別紙築造主様式
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles [Detail].Format
        Dim _ds As GrapeCity.ActiveReports.Data.XMLDataSource = DataSource

        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        ' The address parts are joined with no separator, and only the prefecture passes through
        ' OverseasToEmpty.
        TextBox_住所.Text =
            ModTools.OverseasToEmpty(ModTools.NothingToEmpty(_ds.Field("住所_都道府県"))) &
            ModTools.NothingToEmpty(_ds.Field("住所_市区郡")) &
            ModTools.NothingToEmpty(_ds.Field("住所_区町村")) &
            ModTools.NothingToEmpty(_ds.Field("住所_番地"))

        ' The two-space separator is always inserted, even when either part is empty.
        TextBox_フリガナ.Text =
            ModTools.NothingToEmpty(_ds.Field("会社名のフリガナ")) & _
            "  " & _
            ModTools.NothingToEmpty(_ds.Field("氏名のフリガナ"))

        TextBox_氏名.Text =
            ModTools.NothingToEmpty(_ds.Field("会社名")) & _
            "  " & _
            ModTools.NothingToEmpty(_ds.Field("氏名"))

        ' Wrapping runs after all joining, so the width of 100 applies to the whole combined text.
        TextBox_氏名.Text = ModTools.NewWordWrap(TextBox_氏名.Text, 100)
        TextBox_フリガナ.Text = ModTools.NewWordWrap(TextBox_フリガナ.Text, 100)
        TextBox_住所.Text = ModTools.NewWordWrap(TextBox_住所.Text, 100)
    End Sub
End Class
End Namespace
