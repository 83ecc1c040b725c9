' Fills one report section with another owner's details. The group header copies a form label from
' a new 検査機関 entity. Each detail row joins fields of the XML data source into furigana, name and
' address text, then wraps each at 99.
Namespace Reports
Public Class 中間検査申請書_別紙_他の建築主_設置者又は築造主等の概要


    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format

        Dim 検査機関 As New Entity.検査機関

        '中間検査申請書_別紙建築主様式
        TextBox_検査機関名_中間検査申請書_別紙建築主様式.Text = 検査機関.中間検査申請書_別紙建築主様式


    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim objXDS    As GrapeCity.ActiveReports.Data.XMLDataSource
        Dim Fm_郵便番号 As String
        Dim Fm_電話番号 As String

        objXDS = Me.DataSource

        SpaceTrim(TextBox_郵便番号)
        SpaceTrim(TextBox_電話番号)

        ' Company and personal parts are separated by two spaces.
        TextBox_フリガナ.Text = NothingToEmpty(objXDS.Field("会社名のフリガナ")) & "  " & NothingToEmpty(objXDS.Field("氏名のフリガナ"))
        TextBox_氏名.Text = NothingToEmpty(objXDS.Field("会社名")) & "  " & NothingToEmpty(objXDS.Field("氏名"))


        TextBox_住所.Text = OverseasToEmpty(NothingToEmpty(objXDS.Field("住所_都道府県"))) & NothingToEmpty(objXDS.Field("住所_市区郡")) & NothingToEmpty(objXDS.Field("住所_区町村")) & NothingToEmpty(objXDS.Field("住所_番地"))

        ' Wrapping runs after joining, so each whole string is wrapped rather than its separate
        ' fields.
        TextBox_氏名.Text = NewWordWrap(TextBox_氏名.Text, 99)
        TextBox_フリガナ.Text = NewWordWrap(TextBox_フリガナ.Text, 99)
        TextBox_住所.Text = NewWordWrap(TextBox_住所.Text, 99)

    End Sub


End Class
End Namespace
