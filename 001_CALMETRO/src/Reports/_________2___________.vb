' Formats the report's detail section from its XML data source. On each format event it trims the
' postal-code and phone boxes, builds the address from four fields and wraps the long texts.
Imports GrapeCity.ActiveReports
Imports CALMETRO.Reports
Imports Config = System.Configuration.ConfigurationManager

Namespace Reports
	Partial Public Class 確認申請書_工作物2_別紙_その他の設計者

		Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
			'ＸＭＬデータソースの取得
			Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

			' Forces PrintSection and advances the counter only while the counter is below 3, so
			' later format events leave LayoutAction untouched.
			If layoutActionCount < 3 Then
				Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
				layoutActionCount += 1
			End If

			ModTools.SpaceTrim(TextBox_郵便番号)
			ModTools.SpaceTrim(TextBox_電話番号)
			' Joins prefecture, city, town and lot-number fields in that order, each read through
			' NothingToEmpty.
			TextBox_所在地.Text = ModTools.NothingToEmpty(ds.Field("所在地_都道府県", False)) & ModTools.NothingToEmpty(ds.Field("所在地_市区郡", False)) & ModTools.NothingToEmpty(ds.Field("所在地_区町村", False)) & ModTools.NothingToEmpty(ds.Field("所在地_番地", False))
			TextBox_所在地.Text = ModTools.NewWordWrap(TextBox_所在地.Text, 100)
			' Wraps at 91 rather than the 100 used for the address.
			TextBox_作成又は確認した設計図書.Text = ModTools.NewWordWrap(TextBox_作成又は確認した設計図書.Text, 91)

		End Sub
	End Class
End Namespace
