' Fills each detail row of the report: the first three rows are skipped with NoLayout, Line2
' becomes visible from the fifth row on, and the location box is built from four address fields.
' The instance fields carry the row count across Format calls.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Controls

Namespace Reports
Public Class 中間検査申請書_別紙_その他の建築設備の工事監理に関し意見を聴いた者

    ''' <summary>
    ''' Counts the rows given NoLayout; once it reaches 3, rows are laid out normally.
    ''' </summary>
    Private layoutActionCount As Integer = 0
    Private line2InvisibleFlag As Boolean = True
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim xmlds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        'グループヘッダーで３行レイアウトした場合に、改ページのバグを回避
        '３行しかない場合は、LayoutAction=4（NoLayout)を設定し、３回改行する。
        '４行目から、改行をECCM0102でついているのでなにもしない。
        If layoutActionCount < 3 Then

            '送り
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.NoLayout
            ' Without this increment every row would be skipped.
            Me.layoutActionCount += 1

        ElseIf line2InvisibleFlag Then

            ' The fourth row only clears this flag, so Line2 is first shown on the fifth row.
            line2InvisibleFlag = False

        Else
            Me.Line2.Visible = True
        End If

        'PDF化スペースを取り除き
        SpaceTrim(TextBox_郵便番号)
        SpaceTrim(TextBox_電話番号)

        '所在地
        TextBox_所在地.Text = _
             NothingToEmpty(xmlds.Field("所在地_都道府県", False)) & _
             NothingToEmpty(xmlds.Field("所在地_市区郡", False)) & _
             NothingToEmpty(xmlds.Field("所在地_区町村", False)) & _
             NothingToEmpty(xmlds.Field("所在地_番地", False))
        ' The four address parts are joined with no separator before wrapping.
        TextBox_所在地.Text = NewWordWrap(TextBox_所在地.Text, 99)
        TextBox_意見を聴いた設計図書.Text = NewWordWrap(TextBox_意見を聴いた設計図書.Text, 91)

    End Sub
End Class
End Namespace
