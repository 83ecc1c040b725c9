' Fills an ActiveReports form: the group header shows the inspection body's name, and each detail
' row builds the address and name text from XML fields.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Public Class 確認申請書_昇降機_別紙_その他の設置者

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Dim kikan As New CALMETRO.Entity.検査機関
        ' A new 検査機関 entity is created on every header format, and only its 確認申請書_昇降機_別紙設置者様式
        ' value is shown.
        Me.TextBox_検査機関名_確認申請書_昇降機_別紙設置者様式.Text = kikan.確認申請書_昇降機_別紙設置者様式

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim xmlDataSource As GrapeCity.ActiveReports.Data.XMLDataSource

        ' Casting the DataSource lets each Field call below read the record currently being
        ' formatted.
        xmlDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        ' Missing fields become empty, so the parts join without gaps; only the prefecture also
        ' passes through OverseasToEmpty.
        Me.TextBox_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(xmlDataSource.Field("住所_都道府県"))) & ModTools.NothingToEmpty(xmlDataSource.Field("住所_市区郡")) & ModTools.NothingToEmpty(xmlDataSource.Field("住所_区町村")) & ModTools.NothingToEmpty(xmlDataSource.Field("住所_番地"))


        Me.TextBox_フリガナ.Text = ModTools.NothingToEmpty(xmlDataSource.Field("会社名のフリガナ")) & "  " & ModTools.NothingToEmpty(xmlDataSource.Field("氏名のフリガナ"))
        ' Company and personal names are joined with two spaces, even when either is empty.
        Me.TextBox_氏名.Text = ModTools.NothingToEmpty(xmlDataSource.Field("会社名")) & "  " & ModTools.NothingToEmpty(xmlDataSource.Field("氏名"))

        ' Wrapping comes after joining, so each combined string is wrapped with 100 as the
        ' NewWordWrap argument.
        Me.TextBox_氏名.Text = ModTools.NewWordWrap(Me.TextBox_氏名.Text, 100)
        Me.TextBox_フリガナ.Text = ModTools.NewWordWrap(Me.TextBox_フリガナ.Text, 100)
        Me.TextBox_住所.Text = ModTools.NewWordWrap(Me.TextBox_住所.Text, 100)

    End Sub


End Class
End Namespace
