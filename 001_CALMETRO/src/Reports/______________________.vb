Namespace Reports
Public Class 中間検査申請書_別紙_今回申請以前の中間検査
    ''' <summary>
    ''' Counts the Detail passes sent back with PrintSection. Once it reaches 2, the group header
    ''' may be shown.
    ''' </summary>
    Private layoutActionCount As Int32 = 0
    Private headerVisibleFlag As Boolean = False
    ''' <summary>
    ''' The designer height of GroupHeader1, saved while the header is collapsed so that it can be
    ''' restored later.
    ''' </summary>
    Private headerHeight As Single = 0

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The first two Detail formats request PrintSection and bump the counter. Only later
        ' passes set headerVisibleFlag, so GroupHeader1_Format keeps the header at zero height
        ' until then.
        If layoutActionCount < 2 Then

            'コミットメントライン内に収まるまでレイアウトアクションを再実行
            Me.LayoutAction = GrapeCity.ActiveReports.LayoutAction.PrintSection
            layoutActionCount += 1

        Else

            'コミットメントライン内に収まった時点でヘッダーを表示する
            headerVisibleFlag = True

        End If

        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)
        Dim KA As New CALMETRO.Entity.検査機関

        ' A missing or empty count leaves the box blank instead of printing the 第 回 frame alone.
        If Not String.IsNullOrEmpty(ModTools.NothingToEmpty(ds.Field("回数"))) Then
            TextBox_回数.Text = "第　" + ModTools.NothingToEmpty(ds.Field("回数")) + "　回"
        Else
            TextBox_回数.Text = String.Empty
        End If

        TextBox_特定工程.Text = ModTools.NothingToEmpty(ds.Field("特定工程"))
        ' If the issuer equals the configured organization and representative joined by a space,
        ' it prints on two lines instead.
        If ModTools.NothingToEmpty(ds.Field("中間検査合格証交付者")) = AppSettings.UserConfig.Organization & " " & AppSettings.UserConfig.Representative Then
            TextBox_中間検査合格証交付者.Text = AppSettings.UserConfig.Organization & Environment.NewLine & AppSettings.UserConfig.Representative
        Else
            TextBox_中間検査合格証交付者.Text = ModTools.NothingToEmpty(ds.Field("中間検査合格証交付者"))
        End If
        Dim 中間検査合格証番号 As String = ModTools.NothingToEmpty(ds.Field("中間検査合格証番号"))
        ' Only 当機関 adds the KA.確認済証接頭語 prefix and the 第…号 frame. 他機関 or any other value keeps the
        ' raw number.
        If ModTools.NothingToEmpty(ds.Field("検査機関")) = GlobalConst.検査機関.当機関.ToString("D") Then
            中間検査合格証番号 = ("第　" + KA.確認済証接頭語 + 中間検査合格証番号 + "　号")
        ElseIf ModTools.NothingToEmpty(ds.Field("検査機関")) = GlobalConst.検査機関.他機関.ToString("D") Then
            中間検査合格証番号 = 中間検査合格証番号
        End If
        TextBox_中間検査合格証番号.Text = 中間検査合格証番号


        TextBox_交付年月日.Text = ModTools.ConvertJapanCalendar(ds.Field("交付年月日"))

        ' Wrapping runs last with limit 36, so it also sees the newline inserted for the issuer.
        TextBox_特定工程.Text = ModTools.NewWordWrap(TextBox_特定工程.Text, 36)
        TextBox_中間検査合格証交付者.Text = ModTools.NewWordWrap(TextBox_中間検査合格証交付者.Text, 36)

    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        If Not headerVisibleFlag Then

            ' A zero height means none has been saved yet, so the designer height is captured only
            ' once, before the first collapse.
            If headerHeight = 0 Then
                headerHeight = Me.GroupHeader1.Height
            End If
            Me.GroupHeader1.Height = 0

        Else

            ' Restores the saved height, then raises it to at least the Detail height.
            Me.GroupHeader1.Height = headerHeight
            'Detailセクションより小さい場合にDetailセクションの高さを表示する
            If Me.GroupHeader1.Height < Me.Detail.Height Then
                Me.GroupHeader1.Height = Me.Detail.Height
            End If

        End If

    End Sub

End Class
End Namespace
