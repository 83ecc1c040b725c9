' For each detail Format event, the handler trims two text boxes, builds one address from four XML
' data fields and wraps the long text boxes. The first three Format events also have their layout
' action set to PrintSection only.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Public Class 確認申請書_昇降機以外の建築設備_別紙_その他の設計者
    ''' <summary>
    ''' This counter is never reset, so the override below applies only to the first three Format
    ''' events of this report instance.
    ''' </summary>
    Private layoutActionCount As Integer = 0

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        If layoutActionCount < 3 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        End If

        ' The code assumes the report's data source is an XMLDataSource.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource

        ModTools.SpaceTrim(Me.TextBox_郵便番号)
        ModTools.SpaceTrim(Me.TextBox_電話番号)

        ' The four 所在地 parts are joined in order with no separator, so the wrap at 100 sees the
        ' whole address.
        Me.TextBox_所在地.Text = ModTools.NothingToEmpty(ds.Field("所在地_都道府県", False)) &
                                 ModTools.NothingToEmpty(ds.Field("所在地_市区郡", False)) &
                                 ModTools.NothingToEmpty(ds.Field("所在地_区町村", False)) &
                                 ModTools.NothingToEmpty(ds.Field("所在地_番地", False))
        Me.TextBox_所在地.Text = ModTools.NewWordWrap(Me.TextBox_所在地.Text, 100)

        ' This wraps, in place, the text the box already holds, at 92 rather than 100.
        Me.TextBox_作成又は確認した設計図書.Text = ModTools.NewWordWrap(Me.TextBox_作成又は確認した設計図書.Text, 92)
    End Sub
End Class
End Namespace
