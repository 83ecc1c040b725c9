' Sub-page that lists the other building owners, one per detail record from the XML data source.
' The header text comes from the overridable 様式名, which a derived report can change while keeping
' this layout. Each detail builds address, furigana and name from the record's fields, then wraps
' them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Public Class 確認申請書_建築物_別紙_他の建築主

	Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
		TextBox_検査機関名_確認申請書_建築物_別紙建築主様式.Text = 様式名(New CALMETRO.Entity.検査機関)
	End Sub

	''' <summary>
	''' 見出しに出す検査機関の様式名。建築計画概要書の別紙は同じ様式でこれだけが違う。
	''' </summary>
	Protected Overridable Function 様式名(ByVal Kikan As CALMETRO.Entity.検査機関) As String
		Return Kikan.確認申請書_建築物_別紙建築主様式
	End Function

  Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		Dim ds As XMLDataSource = CType(DataSource, XMLDataSource)

		' Both boxes are passed to ModTools.SpaceTrim before the other fields are built.
		Call ModTools.SpaceTrim(TextBox_郵便番号)
		Call ModTools.SpaceTrim(TextBox_電話番号)

		'住所を作る
		TextBox_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(ds.Field("住所_都道府県", False))) + ModTools.NothingToEmpty(ds.Field("住所_市区郡", False)) + ModTools.NothingToEmpty(ds.Field("住所_区町村", False)) + ModTools.NothingToEmpty(ds.Field("住所_番地", False))

		' The company field and the person field are joined with two spaces.
		TextBox_フリガナ.Text = ModTools.NothingToEmpty(ds.Field("会社名のフリガナ", False)) + "  " + ModTools.NothingToEmpty(ds.Field("氏名のフリガナ", False))

		TextBox_氏名.Text = ModTools.NothingToEmpty(ds.Field("会社名", False)) + "  " + ModTools.NothingToEmpty(ds.Field("氏名", False))

		' Wrapping runs only after all three texts are built, so it applies to the joined strings.
		TextBox_氏名.Text = ModTools.NewWordWrap(TextBox_氏名.Text, 100)
		TextBox_フリガナ.Text = ModTools.NewWordWrap(TextBox_フリガナ.Text, 100)
		TextBox_住所.Text = ModTools.NewWordWrap(TextBox_住所.Text, 100)

	End Sub

End Class
End Namespace
