' Fills a section report bound to an XML data source: the group header sets the inspection-agency
' text, and each detail record builds the name, reading and address lines from XML fields before
' wrapping them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing


Namespace Reports
Public Class 仮使用認定申請書_別紙_他の建築主_設置者又は築造主等の概要

    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Dim DbKan As New Entity.検査機関
        TextBox_検査機関名_仮使用認定申請書_別紙建築主様式.Text = DbKan.仮使用認定申請書_別紙建築主様式
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim sec As GrapeCity.ActiveReports.Data.XMLDataSource
        ' The cast assumes the report's DataSource is an XMLDataSource.
        sec = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)


        ' Company and person parts are joined by two spaces, so that gap stays even when one part
        ' comes back empty.
        TextBox_フリガナ.Text = _
            ModTools.NothingToEmpty(sec.Field("会社名のフリガナ", False)) & "  " & _
            ModTools.NothingToEmpty(sec.Field("氏名のフリガナ", False))


        TextBox_氏名.Text = _
        ModTools.NothingToEmpty(sec.Field("会社名", False)) & "  " & _
        ModTools.NothingToEmpty(sec.Field("氏名", False))


        ModTools.SpaceTrim(TextBox_郵便番号)
        ModTools.SpaceTrim(TextBox_電話番号)

        TextBox_住所.Text = _
             ModTools.OverseasToEmpty(ModTools.NothingToEmpty(sec.Field("住所_都道府県", False))) & ModTools.NothingToEmpty(sec.Field("住所_市区郡", False)) & _
             ModTools.NothingToEmpty(sec.Field("住所_区町村", False)) & ModTools.NothingToEmpty(sec.Field("住所_番地", False))
        ' Wrapping runs only after all three texts are assembled, each with the same limit of 99.
        TextBox_氏名.Text = ModTools.NewWordWrap(TextBox_氏名.Text, 99)
        TextBox_フリガナ.Text = ModTools.NewWordWrap(TextBox_フリガナ.Text, 99)
        TextBox_住所.Text = ModTools.NewWordWrap(TextBox_住所.Text, 99)
    End Sub

End Class
End Namespace
