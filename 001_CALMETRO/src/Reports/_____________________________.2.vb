' Fills one report page for other building owners, installers or constructors. The group header
' shows the inspection agency's name from a new 検査機関 entity. Each detail row reads its fields from
' the report's XML data source and builds the name, furigana and address texts. Those three texts
' are passed to NewWordWrap last.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Public Class 完了検査申請書_別紙_他の建築主_設置者又は築造主等の概要

    ''' <summary>
    ''' グループヘッダーの書式設定時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Dim kanndatabind As New CALMETRO.Entity.検査機関

        Me.TextBox_検査機関名_完了検査申請書_別紙建築主様式.Text = kanndatabind.完了検査申請書_別紙建築主様式
    End Sub

    ''' <summary>
    ''' 明細の書式設定時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Dim mexdb As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        '他の建築主、設置者又は築造主等
        TextBox_フリガナ.Text = NothingToEmpty(mexdb.Field("会社名のフリガナ")) & "  " & NothingToEmpty(mexdb.Field("氏名のフリガナ"))
        TextBox_氏名.Text = NothingToEmpty(mexdb.Field("会社名")) & "  " & NothingToEmpty(mexdb.Field("氏名"))
        SpaceTrim(TextBox_郵便番号)
        SpaceTrim(TextBox_電話番号)
        ' Only the prefecture goes through OverseasToEmpty, and the four address parts are joined
        ' with no separator.
        TextBox_住所.Text = OverseasToEmpty(NothingToEmpty(mexdb.Field("住所_都道府県"))) & NothingToEmpty(mexdb.Field("住所_市区郡")) & NothingToEmpty(mexdb.Field("住所_区町村")) & NothingToEmpty(mexdb.Field("住所_番地"))

        ' Wrapping runs only after every text has been built, using the same 99 argument each
        ' time.
        Me.TextBox_氏名.Text = NewWordWrap(Me.TextBox_氏名.Text, 99)
        Me.TextBox_フリガナ.Text = NewWordWrap(Me.TextBox_フリガナ.Text, 99)
        Me.TextBox_住所.Text = NewWordWrap(Me.TextBox_住所.Text, 99)

    End Sub

End Class
End Namespace
