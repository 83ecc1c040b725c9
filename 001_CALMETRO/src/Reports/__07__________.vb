' Fills one row of an ActiveReports sheet on inspection progress from the bound XML data source
' and decides when the group header shows. Detail_Format copies and formats the fields into text
' boxes. It also sets a flag after its first two calls, and GroupHeader1_Format reads that flag to
' hide or restore the header.
Imports GrapeCity.ActiveReports

Namespace Reports
Public Class 完了検査申請書_別紙_検査経過


#Region " メンバ変数定義 "
    Private layoutActionCount As Integer = 0
    Private headerVisibleFlag As Boolean = False
    Private headerHeight As Single = 0
#End Region

#Region " イベント定義 "

#Region " Detail_Format "

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

        ' The first two Detail formats get LayoutAction.PrintSection; from the third call on, the
        ' flag is set, so later headers are shown.
        If Me.layoutActionCount < 2 Then
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            Me.layoutActionCount += 1
        Else
            Me.headerVisibleFlag = True
        End If


        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = DirectCast(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        Dim ORG As New Entity.検査機関
        If Not String.IsNullOrEmpty(ModTools.NothingToEmpty(ds.Field("回数", False))) Then
            Me.TextBox_回数.Text = "第　" & ModTools.NothingToEmpty(ds.Field("回数", False)) & "　回"
        Else
            Me.TextBox_回数.Text = String.Empty
        End If
        Me.TextBox_特定工程.Text = ModTools.NothingToEmpty(ds.Field("特定工程", False))
        ' An issuer equal to Organization, a space, then Representative is printed on two lines
        ' instead.
        If ModTools.NothingToEmpty(ds.Field("中間検査合格証交付者", False)) = AppSettings.UserConfig.Organization & " " & AppSettings.UserConfig.Representative Then
            Me.TextBox_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization & Environment.NewLine & AppSettings.UserConfig.Representative
        Else
            Me.TextBox_中間検査合格証交付者.Text = ModTools.NothingToEmpty(ds.Field("中間検査合格証交付者", False))
        End If
        Dim strSearch As String
        strSearch = ModTools.NothingToEmpty(ds.Field("中間検査合格証番号", False)) '中間検査合格証番号の接頭語取得用
        ' Only the 当機関 code adds the prefix and framing; for 他機関 or any other code, the raw number
        ' is kept.
        If ModTools.NothingToEmpty(ds.Field("検査機関", False)) = GlobalConst.検査機関.当機関.ToString("D") Then '以前の仕様
            strSearch = "第　" & ORG.確認済証接頭語 & strSearch & "　号"
        ElseIf ModTools.NothingToEmpty(ds.Field("検査機関", False)) = GlobalConst.検査機関.他機関.ToString("D") Then
            strSearch = strSearch
        End If
        Me.TextBox_中間検査合格証番号.Text = strSearch
        Me.TextBox_交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("交付年月日", False))
        ' Wrapping at 36 runs after the text is set, so it covers the two-line issuer form too.
        TextBox_特定工程.Text = ModTools.NewWordWrap(TextBox_特定工程.Text, 36)
        TextBox_中間検査合格証交付者.Text = ModTools.NewWordWrap(TextBox_中間検査合格証交付者.Text, 36)
    End Sub

#End Region

#Region " GroupHeader1_Format "

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader1.Format

        If Not Me.headerVisibleFlag Then
            ' The designed height is saved before the first collapse to zero; a later restore then
            ' uses at least Detail.Height, e.g. saved 0.5 with a detail of 0.8 gives 0.8.
            If Me.headerHeight = 0 Then
                Me.headerHeight = Me.GroupHeader1.Height
            End If
            Me.GroupHeader1.Height = 0
        Else
            Me.GroupHeader1.Height = Me.headerHeight
            If Me.GroupHeader1.Height < Me.Detail.Height Then
                Me.GroupHeader1.Height = Me.Detail.Height
            End If
        End If
    End Sub

#End Region

#End Region

End Class
End Namespace
