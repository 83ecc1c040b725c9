' Fills a sheet of details for another installer on a building-equipment confirmation application.
' The group header copies a caption from a new 検査機関 entity. Each detail pass reads the current
' record from the XML data source, joins the address, reading and name parts, and wraps each
' result at 100.
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Data
Imports System.Drawing.Printing

Namespace Reports
Public Class 確認申請書_昇降機以外の建築設備_別紙_他の設置者

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Dim MyKIKAN As New Entity.検査機関

        'ﾍｯﾀﾞﾃｷｽﾄﾎﾞｯｸｽ
        Me.TextBox_検査機関名_確認申請書_昇降機以外の建築設備_別紙設置者様式.Text = MyKIKAN.確認申請書_昇降機以外の建築設備_別紙設置者様式

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' CType throws InvalidCastException if the report's DataSource is not an XMLDataSource.
        Dim ds As XMLDataSource = CType(DataSource, XMLDataSource)

        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        '住所
        Me.TextBox_住所.Text = ModTools.OverseasToEmpty(ModTools.NothingToEmpty(ds.Field("住所_都道府県"))) & ModTools.NothingToEmpty(ds.Field("住所_市区郡")) & ModTools.NothingToEmpty(ds.Field("住所_区町村")) & ModTools.NothingToEmpty(ds.Field("住所_番地"))

        'フリガナ
        Me.TextBox_フリガナ.Text = ModTools.NothingToEmpty(ds.Field("会社名のフリガナ")) & "  " _
        & ModTools.NothingToEmpty(ds.Field("氏名のフリガナ"))
        '氏名
        Me.TextBox_氏名.Text = ModTools.NothingToEmpty(ds.Field("会社名")) & "  " _
        & ModTools.NothingToEmpty(ds.Field("氏名"))

        '折り返し
        Me.TextBox_氏名.Text = ModTools.NewWordWrap(Me.TextBox_氏名.Text, 100)
        ' Wrapping runs on the joined text, so the company and person reading, split by two
        ' spaces, is wrapped as one string.
        Me.TextBox_フリガナ.Text = ModTools.NewWordWrap(Me.TextBox_フリガナ.Text, 100)
        Me.TextBox_住所.Text = ModTools.NewWordWrap(Me.TextBox_住所.Text, 100)
    End Sub
End Class
End Namespace
