' Fills each detail row of a report from its XML data source and sizes the row's controls. On
' Format, six text boxes take their field values with a line break appended, and the item-name box
' is rewrapped. On BeforePrint, which follows Format, the seven detail boxes and the footer label
' take their section's height.
Imports GrapeCity.ActiveReports.Document.Section

Namespace Reports
Partial Public Class 中間検査申請書_第4面

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs after Format has set the text, so Detail.Height already reflects any growth, and every
    ''' box in the row ends at equal height.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint
        TextBox_項目名.Height = Detail.Height
        TextBox_確認を行った部位_材料の種類等.Height = Detail.Height
        TextBox_照合内容.Height = Detail.Height
        TextBox_照合方法.Height = Detail.Height
        TextBox_照合を行った設計図書.Height = Detail.Height
        TextBox_設計図書の内容について設計者に確認した事項.Height = Detail.Height
        TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Height = Detail.Height

    End Sub
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As EventArgs) Handles GroupFooter1.BeforePrint
        Label4.Height = GroupFooter1.Height
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Reads the report's DataSource as an XMLDataSource so fields can be fetched by name.
        Dim da As GrapeCity.ActiveReports.Data.XMLDataSource = Me.DataSource
        TextBox_確認を行った部位_材料の種類等.Text = checkVbcrlf(da.Field("確認を行った部位_材料の種類等"))
        TextBox_照合内容.Text = checkVbcrlf(da.Field("照合内容"))
        TextBox_照合を行った設計図書.Text = checkVbcrlf(da.Field("照合を行った設計図書"))
        TextBox_設計図書の内容について設計者に確認した事項.Text = checkVbcrlf(da.Field("設計図書の内容について設計者に確認した事項"))
        TextBox_照合方法.Text = checkVbcrlf(da.Field("照合方法"))
        TextBox_照合結果_不適の場合には建築主に対して行った報告の内容.Text = checkVbcrlf(da.Field("照合結果_不適の場合には建築主に対して行った報告の内容"))
        ' Rewraps the text already bound to the item-name box, passing 22 as the width argument.
        TextBox_項目名.Text = NewWordWrap(TextBox_項目名.Text, 22)

    End Sub
    Private Function checkVbcrlf(txt) As String
        ' Appends Environment.NewLine to every field value, so "A" becomes "A" followed by a line
        ' break.
        Return NothingToEmpty(txt) & Environment.NewLine
    End Function
End Class
End Namespace
