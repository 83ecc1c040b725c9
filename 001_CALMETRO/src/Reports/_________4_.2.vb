' Lays out the detail rows of an ActiveReports section report bound to an XML data source.
' Detail_Format copies each row's fields into text boxes, appending a newline to each, and
' re-wraps the item name. The BeforePrint handlers then stretch the detail boxes and a footer
' label to their section's final height.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document

Namespace Reports
Public Class 完了検査申請書_第4面

    ''' <summary>
    ''' BeforePrint runs after Format has fixed the grown section height, so matching every cell to
    ''' it keeps the row borders aligned.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        Me.TextBox_項目名.Height = Me.Detail.Height
        Me.TextBox_確認を行った部位_材料の種類等.Height = Me.Detail.Height
        Me.TextBox_照合内容.Height = Me.Detail.Height
        Me.TextBox_照合方法.Height = Me.Detail.Height
        Me.TextBox_照合を行った設計図書.Height = Me.Detail.Height
        Me.TextBox_設計図書の内容について設計者に確認した事項.Height = Me.Detail.Height
        Me.TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Height = Me.Detail.Height
    End Sub

    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.BeforePrint

        Me.Label4.Height = Me.GroupFooter1.Height

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'バインドされたデータを取得
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DirectCast(DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        '改行コードの追加
        TextBox_確認を行った部位_材料の種類等.Text = checkVbcrlf(ds.Field("確認を行った部位_材料の種類等", False))
        TextBox_照合内容.Text = checkVbcrlf(ds.Field("照合内容", False))
        TextBox_照合を行った設計図書.Text = checkVbcrlf(ds.Field("照合を行った設計図書", False))
        TextBox_設計図書の内容について設計者に確認した事項.Text = checkVbcrlf(ds.Field("設計図書の内容について設計者に確認した事項", False))
        TextBox_照合方法.Text = checkVbcrlf(ds.Field("照合方法", False))
        TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Text = checkVbcrlf(ds.Field("照合結果_不適の場合には建築主に対して行った報告の内容", False))

        ' The item name is not read from the data source here; its current text is re-wrapped with
        ' 22 as the width.
        TextBox_項目名.Text = ModTools.NewWordWrap(TextBox_項目名.Text, 22)
    End Sub

    Private Function checkVbcrlf(ByVal txt As Object) As String

        ' Concatenation guarantees every result ends in Environment.NewLine, even for an empty
        ' field.
        Return ModTools.NothingToEmpty(txt) & Environment.NewLine

    End Function

End Class
End Namespace
