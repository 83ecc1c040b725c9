''' <summary>
''' Finds property records in an index file by property name, owner, agent, designer, prefecture and
''' city, and lists one row per property ID, most recently updated first. The search criteria are
''' kept in the shared 物件検索 instance, so when the screen loads again with 検索フラグ set, the previous
''' criteria are put back into the controls and the search is rerun. Otherwise only the ten most
''' recent properties are shown. Clicking a row's 選択 cell checks the property's lock state before
''' the main menu switches to the application list for that property. ReDefaultSearch clears both
''' the controls and the stored criteria, then shows the default list again.
''' </summary>
Public Class 物件検索画面

    Private _info物件検索 As Entity.物件検索 = Entity.物件検索.GetInstance

    Private Sub SearchUserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' The combo box needs its items filled before the saved SelectedIndex is assigned
            ' further down.
            ComboBox_都道府県.SetListItems("都道府県")

            'DatagridViewのヘッダー設定
            SearchDataGridView.HeaderTextChange(1, "建築主名" & vbNewLine & "（設置者、築造主）")

            '検索フラグ
            If _info物件検索.検索フラグ Then

                'テキストボックスに値を保持
                TextBox_物件名.Text = _info物件検索.物件名
                TextBox_建築主名.Text = _info物件検索.建築主名
                TextBox_代理者名.Text = _info物件検索.代理者名
                TextBox_設計者名.Text = _info物件検索.設計者名
                ComboBox_都道府県.SelectedIndex = _info物件検索.都道府県
                TextBox_市区郡.Text = _info物件検索.市区郡

                ' SearchXml reads the controls, not the stored values, so the controls must be
                ' restored first.
                SearchXml()

                Label_RecentMessage.Visible = False

            Else

            ' With no saved search, the list is limited to ten rows and the recent-items label
            ' stays as it is.
            SearchXml(10)

            End If


        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Try

            ' Setting the flag makes the next Load restore these criteria instead of showing the
            ' default list.
            _info物件検索.検索フラグ = True

            _info物件検索.物件名 = TextBox_物件名.Text
            _info物件検索.建築主名 = TextBox_建築主名.Text
            _info物件検索.代理者名 = TextBox_代理者名.Text
            _info物件検索.設計者名 = TextBox_設計者名.Text
            ' The prefecture is saved as an index, while SearchXml filters by the combo box's
            ' text.
            _info物件検索.都道府県 = ComboBox_都道府県.SelectedIndex
            _info物件検索.市区郡 = TextBox_市区郡.Text

            SearchXml()

            Label_RecentMessage.Visible = False

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try

            '不正な値の場合はこれ以上処理を進めない
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Return

            If SearchDataGridView.Columns("選択").Index = e.ColumnIndex Then

                Dim 物件ID As String = SearchDataGridView.Rows(e.RowIndex).Cells("物件ID").Value.ToString

                'ロックチェック
                Dim ifc As New IndexFileController

                ' A lock or a missing record stops the navigation; any other result falls through
                ' and opens the property.
                Select Case ifc.CheckLocked物件(物件ID)
                    Case IndexFileController.LockResult.Locked
                        MessageBox.Show("他のユーザーが物件を編集中です。", Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return
                    Case IndexFileController.LockResult.NotFound
                        MessageBox.Show("物件データが存在しません。" & vbNewLine & _
                                        "他のユーザーが物件を削除した可能性があります。" & vbNewLine & _
                                        "物件を再検索してください。", _
                                        Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return
                End Select

                ' The cast requires the hosting form to be メインメニュー; any other form throws, and
                ' OnError handles it.
                CType(Me.ParentForm, メインメニュー).frameChange(New 申請書一覧画面(物件ID))

            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 同一物件チェックボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_同一物件チェック_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_同一物件チェック.Click

        Try

            'リストを作成
            Dim 同一物件リストダイアログ As New 同一物件リストダイアログ

            'リストに表示すべきものがある場合
            If 同一物件リストダイアログ.同一物件数 > 0 Then

                'リストを表示
                同一物件リストダイアログ.Show(Me)

            Else

                'リストがないことを告知
                MessageBox.Show("同一の物件はありません。", "同一物件チェック", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Public Sub SearchXml(Optional ByVal maxRows As Integer = 0)

        ' The sort compares the 最終更新日 text as strings, so it matches date order only when the
        ' dates are stored in a sortable format.
        Dim result = From i In IndexFileController.Search物件(AppSettings.GetFilePath_物件インデックス, _
                     TextBox_物件名.Text, _
                     TextBox_建築主名.Text, _
                     TextBox_代理者名.Text, _
                     TextBox_設計者名.Text, _
                     ComboBox_都道府県.Text, _
                     TextBox_市区郡.Text, _
                     Nothing) _
                     Order By i.<最終更新日>.Value Descending

        With SearchDataGridView

            .Rows.Clear()

            ' GroupBy keeps the order in which each ID first appears. For example, entries
            ' A(newer), B, A(older) give groups A then B, so the rows stay newest-first.
            For Each item In result.GroupBy(Function(i) i.<物件ID>.Value)
                ' Within each ID group, the newest entry supplies the row's values.
                Dim d = item.OrderByDescending(Function(i) i.<最終更新日>.Value).FirstOrDefault

                Dim index As Integer = .Rows.Add
                With .Rows(index)

                    .Cells("物件名").Value = d.<物件名>.Value

                    .Cells("建築主名").Value = d.<代表者名>.Value

                    ' The address parts are joined with no separator.
                    .Cells("地名地番").Value = d.<住所_都道府県>.Value & d.<住所_市区郡>.Value & d.<住所_区町村>.Value & d.<住所_番地>.Value

                    .Cells("最終更新日").Value = d.<最終更新日>.Value

                    .Cells("物件ID").Value = d.<物件ID>.Value

                    .Cells("選択").Value = "選択"

                End With

                ' A maxRows of 0 means no limit. The check runs after each add, so a limit of 10
                ' stops at exactly ten rows.
                If maxRows > 0 AndAlso .Rows.Count >= maxRows Then Exit For

            Next
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' デフォルトの検索結果を渡す
    ''' </summary>
    ''' <remarks>
    ''' 同じ内容でも申請書一覧から物件検索に戻った時はそのまま
    ''' 物件検索を何回か挟んで再度移動した時はデフォルトの検索結果を渡す
    ''' </remarks>
    Public Sub ReDefaultSearch()

        TextBox_建築主名.Text = String.Empty
        TextBox_代理者名.Text = String.Empty
        TextBox_設計者名.Text = String.Empty
        TextBox_物件名.Text = String.Empty
        ' Only the text is cleared here, while the stored prefecture index is reset to 0 below.
        ComboBox_都道府県.Text = String.Empty
        TextBox_市区郡.Text = String.Empty

        _info物件検索.検索フラグ = False

        _info物件検索.物件名 = String.Empty
        _info物件検索.建築主名 = String.Empty
        _info物件検索.代理者名 = String.Empty
        _info物件検索.設計者名 = String.Empty
        _info物件検索.都道府県 = 0
        _info物件検索.市区郡 = String.Empty

        Label_RecentMessage.Visible = True

        ' The controls are already empty at this point, so the search runs with no filters.
        SearchXml(10)

    End Sub

End Class
