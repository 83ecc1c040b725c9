' Fills each detail row from the XML data source and keeps GroupHeader1 collapsed until Detail has
' been formatted twice. Detail_Format counts its own calls and then sets the flag;
' GroupHeader1_Format reads that flag to collapse the header or restore its saved height.
Namespace Reports
Public Class 中間検査申請書_別紙_今回申請以降の中間検査

    ''' <summary>
    ''' Counts the Detail formats that used the PrintSection-only layout action, and stops at 2.
    ''' </summary>
    Dim layoutActionCount As Integer = 0
    Dim headerVisibleFlag As Boolean = False
    ''' <summary>
    ''' The header's designed height, captured on the first collapse; 0.0 means it has not been
    ''' captured yet.
    ''' </summary>
    Dim headerHeight As Single = 0.0

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        'オリジナルのデータソースを取得
        Dim XMLDataSource As GrapeCity.ActiveReports.Data.XMLDataSource
        XMLDataSource = Me.DataSource

        ' The first two calls get PrintSection alone; from the third call on, the header may show.
        If layoutActionCount < 2 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1
        Else
            headerVisibleFlag = True
        End If

        ' For example, 回数 "3" gives "第 3 回", while an empty or missing value leaves the box empty.
        If (String.IsNullOrEmpty(ModTools.NothingToEmpty(XMLDataSource.Field("回数", False)))) = False Then
            Me.TextBox_回数.Text = "第 " _
            & ModTools.NothingToEmpty(XMLDataSource.Field("回数", False)) _
            & " 回"
        Else
            Me.TextBox_回数.Text = String.Empty
        End If

        Me.TextBox_特定工程.Text = ModTools.NothingToEmpty(XMLDataSource.Field("特定工程", False))

        Me.TextBox_予定年月日.Text = ModTools.ConvertJapanCalendar(XMLDataSource.Field("特定工程工事終了予定年月日", False))

        '文字列の折り返し
        Me.TextBox_特定工程.Text = ModTools.NewWordWrap(Me.TextBox_特定工程.Text, 36)
    End Sub

    Private Sub GroupHeader1_Format(sender As System.Object, e As System.EventArgs) Handles GroupHeader1.Format
        If headerVisibleFlag Then
            GroupHeader1.Height = headerHeight
            ' The restored header is never shorter than Detail.
            If (Me.GroupHeader1.Height < Me.Detail.Height) Then
                Me.GroupHeader1.Height = Me.Detail.Height
            End If
        Else
            ' The height is saved only once, so later collapses cannot overwrite it with 0.
            If headerHeight = 0.0 Then
                headerHeight = GroupHeader1.Height
            End If
            GroupHeader1.Height = 0.0
        End If
    End Sub

End Class
End Namespace
