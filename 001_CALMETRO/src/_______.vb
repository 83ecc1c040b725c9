Partial Public Class マスタ設定画面
    Inherits MasterControl

#Region "イベント"

    ''' <summary>
    ''' 画面表示時に入力規則を設定し、選択中のタブのマスタを読み込む。
    ''' </summary>
    Private Sub MasterUserControl_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles Me.Load
        ' Any exception in this block goes to OnError and skips every remaining step, including
        ' DataRead and the _TabIndex setting.
        Try

            ' Numem入力の設定
            建築主_郵便番号.ImeMode = Windows.Forms.ImeMode.Disable
            代理者_郵便番号.ImeMode = Windows.Forms.ImeMode.Disable
            施工者_郵便番号.ImeMode = Windows.Forms.ImeMode.Disable
            建築設備の設計に関し意見を聴いた者_郵便番号.ImeMode = Windows.Forms.ImeMode.Disable
            特定工程_グループ.ImeMode = Windows.Forms.ImeMode.Hiragana

            ' The grid keeps its DefaultCellStyle by reference, so setting properties on the
            ' fetched style object changes the grid directly and nothing has to be assigned back.
            ' The same holds for each grid below.
            With BuildingOwnerDataGridView
                ' SelectionForeColor is copied from ForeColor once, at load time. If ForeColor is
                ' changed later, selected cells keep the old colour until this code runs again.
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                ' The selection is shown by background colour only. The selected text keeps the
                ' normal foreground colour, and the same style is repeated for every grid below.
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The agent grid gets the same selection style as the owner grid. It has no
            ' edit-dialog column to configure.
            With BuildingAgentDataGridView
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The contractor grid has only the selection style and no MasterType setup.
            With BuildingContractorDataGridView
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The supervisor grid has only the selection style and no MasterType setup.
            With BuildingSupervisorDataGridView
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            With AreaDataGridView
                ' DirectCast throws if this column is not a CustomDataGridViewEditDialogColumn.
                ' That aborts the rest of the load through the Catch block.
                DirectCast(.Columns(その他の区域_地域_地区又は街区.Name), NormalDataGridView.CustomDataGridViewEditDialogColumn).MasterType = GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                ' The style is applied after the column setup. If the cast above throws, this grid
                ' and every grid after it keep their designer selection colours, because the Catch
                ' block skips the rest of the load.
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The column is looked up by the Name of the designer column field rather than by a
            ' literal string. The lookup therefore follows the column if it is renamed in the
            ' designer.
            With BuildingFacilityDataGridView
                ' The edit-dialog column needs its master type set here, before DataRead fills the
                ' grid, so the dialog knows which master it edits.
                DirectCast(.Columns(建築設備の種類.Name), NormalDataGridView.CustomDataGridViewEditDialogColumn).MasterType = GlobalConst.マスタ種別.建築設備の種類
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The roof and wall grids follow the same two steps as the area and facility grids.
            ' First MasterType is set on the edit-dialog column, then the selection style is
            ' applied.
            With RoofDataGridView
                DirectCast(.Columns(屋根_屋根.Name), NormalDataGridView.CustomDataGridViewEditDialogColumn).MasterType = GlobalConst.マスタ種別.屋根
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            With WallDataGridView
                ' Of the grids here, only area, building facility, roof and wall have an
                ' edit-dialog column. Their casts run in that order, so an invalid column type on
                ' an earlier grid prevents the later ones from being configured.
                DirectCast(.Columns(外壁_外壁.Name), NormalDataGridView.CustomDataGridViewEditDialogColumn).MasterType = GlobalConst.マスタ種別.外壁
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' The soffit and specific-process grids have no edit-dialog column, so only the
            ' selection style is applied.
            With SoffitDataGridView
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            With SpecificProcessDataGridView
                Dim style As DataGridViewCellStyle = .DefaultCellStyle
                style.SelectionBackColor = GlobalConst.SelectionCellBackColor
                ' 選択時の文字色
                style.SelectionForeColor = style.ForeColor
            End With

            ' GridViewSetting runs after every grid has its style and MasterType set, and before
            ' DataRead. Whatever it configures is therefore already in place when data is first
            ' loaded.
            GridViewSetting()

            ' グリッド情報取得
            DataRead()

            ' 初期表示のタブインデックスをセット
            _TabIndex = BuildingMasterTab.SelectedIndex

        Catch ex As Exception
            ' Every handler in this class passes True as the second argument. What that flag
            ' changes is decided inside OnError.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting runs first and can cancel the change, so this reload only happens once the user
    ''' has agreed to lose edits or there were none.
    ''' </summary>
    Private Sub MasterTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingMasterTab.SelectedIndexChanged
        ' TabControl raises Selecting before SelectedIndexChanged, so _TabIndex already holds
        ' e.TabPageIndex of the newly shown page when DataRead runs here.
        Try
            ' グリッド情報取得
            DataRead()

        Catch ex As Exception
            ' If the reload fails, the tab change has already happened and is not undone. The new
            ' page stays selected.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' タブ選択前処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BuildingMasterTab_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles BuildingMasterTab.Selecting
        ' The pending-edit flag alone decides whether to ask. With no edits, the change goes
        ' through without a prompt and only the target index is recorded.
        Try
            ' The default button is Button2 (No), so pressing Enter keeps the edits and stays on
            ' the current tab.
            If InputInfo = True Then
                ' The message box caption is this control's Name. Answering No sets e.Cancel, so
                ' the selection does not change, SelectedIndexChanged is not raised, and neither
                ' _TabIndex nor the grid data is touched.
                If System.Windows.Forms.MessageBox.Show("変更された情報があります。保存せずに破棄しますか？", Me.Name.ToString, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                    ' 前のタブに戻す
                    e.Cancel = True
                Else
                    ' データ取得
                    _TabIndex = e.TabPageIndex
                End If
            Else
                ' データ取得
                _TabIndex = e.TabPageIndex
            End If
        Catch ex As Exception
            ' If the message box throws, e.Cancel is still False, so the tab still changes. In
            ' that case _TabIndex keeps its previous value.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each save handler below passes its own grid to the shared DataWrite. Only the
    ''' specific-process handler changes the bound data before writing.
    ''' </summary>
    Private Sub BuildingOwnerSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingOwnerSaveButton.Click
        Try
            ' If DataWrite throws, OnError handles it and the grid keeps its current, unsaved
            ' contents.
            DataWrite(BuildingOwnerDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The agent grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub BuildingAgentSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingAgentSaveButton.Click
        Try
            DataWrite(BuildingAgentDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The contractor grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub BuildingContractorSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingContractorSaveButton.Click
        Try
            DataWrite(BuildingContractorDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The supervisor grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub BuildingSupervisorSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingSupervisorSaveButton.Click
        Try
            DataWrite(BuildingSupervisorDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The area grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub AreaSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles AreaSaveButton.Click
        Try
            DataWrite(AreaDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The building facility grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub BuildingFacilitySaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BuildingFacilitySaveButton.Click
        Try
            DataWrite(BuildingFacilityDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The roof grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub RoofSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles RoofSaveButton.Click
        Try
            DataWrite(RoofDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The wall grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub WallSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles WallSaveButton.Click
        Try
            DataWrite(WallDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The soffit grid is written as it stands, with no pre-processing.
    ''' </summary>
    Private Sub SoffitSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles SoffitSaveButton.Click
        Try
            DataWrite(SoffitDataGridView)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Unlike the other save handlers, this one edits the bound table before writing. It drops a
    ''' trailing blank row so that the row is not saved.
    ''' </summary>
    Private Sub SpecificProcessSaveButton_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles SpecificProcessSaveButton.Click
        Try
            ' 最終行が空なら行を削除する（削除ボタンで追加された行）
            Dim ds As DataSet = CType(SpecificProcessDataGridView.DataSource, DataSet)
            ' The grid's data is taken from the first table of the DataSet. CType throws if
            ' DataSource is some other type, and that failure is handled by the Catch block below.
            Dim tbl As DataTable = ds.Tables(0)
            ' The last row is assumed to be the blank row added by the delete button. If the table
            ' has no rows, index -1 throws, so nothing is written and the error goes to OnError.
            Dim rowTmp As DataRow = tbl.Rows(tbl.Rows.Count - 1)
            ' Reading the row by column name throws if the table has no 特定工程 column, so the method
            ' depends on that column existing in table 0.
            Dim Specific As Object = rowTmp("特定工程")

            ' A null column comes back as DBNull.Value, not Nothing. DBNull.ToString gives an
            ' empty string, so IsNullOrEmpty catches both cases. Only the last row is checked;
            ' blank rows above it are passed to DataWrite as they are.
            If Specific Is Nothing OrElse String.IsNullOrEmpty(Specific.ToString) Then
                ' DataRowCollection.Remove takes the row out of the table completely instead of
                ' marking it Deleted. For example, rows A, B and a blank row become just A and B,
                ' with no pending deletion recorded.
                tbl.Rows.Remove(rowTmp)
                ' The same DataSet instance is assigned again so that the grid rebinds to the
                ' shortened table.
                SpecificProcessDataGridView.DataSource = ds
            End If

            ' This runs after the trailing blank row has been removed from the table bound to the
            ' grid, so that row is not part of what DataWrite sees.
            DataWrite(SpecificProcessDataGridView)
        Catch ex As Exception
            ' When an exception occurs before DataWrite, nothing is saved. A blank row that was
            ' already removed stays removed from the bound table.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 建築主マスタ選択時にダイアログを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BuildingOwnerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BuildingOwnerDataGridView.CellContentClick

        ' Trace of the row check: RowIndex -1 is the header row. With Rows.Count = 5, only indexes
        ' 0 to 3 pass, so the last grid row never opens the dialog.
        Try
            ' 該当行がある場合
            If BuildingOwnerDataGridView.Columns("建築主_選択").Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso BuildingOwnerDataGridView.Rows.Count - 1 > e.RowIndex Then
                ' ダイアログ用Entity生成
                Dim select_row As Entity.建築主_設置者_築造主 = New Entity.建築主_設置者_築造主
                ' rtn_row takes whatever the dialog's BuildingOwner property holds after it
                ' closes. The DialogResult returned by ShowDialog is not checked; only the
                ' property decides whether the row is updated.
                Dim rtn_row As Entity.建築主_設置者_築造主

                ' 選択行を取得
                With BuildingOwnerDataGridView.Rows(e.RowIndex)
                    ' Entityにグリッド情報を格納
                    select_row.会社名のフリガナ = .Cells("建築主_会社名フリガナ").Value.ToString
                    ' Every read uses Value.ToString. A DBNull cell becomes an empty string, but a
                    ' cell whose Value is Nothing throws, so OnError runs and the dialog never
                    ' opens.
                    select_row.会社名 = .Cells("建築主_会社名").Value.ToString
                    select_row.氏名のフリガナ = .Cells("建築主_氏名フリガナ").Value.ToString
                    select_row.氏名 = .Cells("建築主_氏名").Value.ToString
                    select_row.郵便番号 = .Cells("建築主_郵便番号").Value.ToString
                    select_row.住所_都道府県 = .Cells("建築主_住所_都道府県").Value.ToString
                    select_row.住所_市区郡 = .Cells("建築主_住所_市区郡").Value.ToString
                    select_row.住所_区町村 = .Cells("建築主_住所_区町村").Value.ToString
                    select_row.住所_番地 = .Cells("建築主_住所_番地").Value.ToString
                    select_row.電話番号 = .Cells("建築主_電話番号").Value.ToString

                End With

                ' ダイアログ生成
                Dim masterDialog As マスタ登録ダイアログ_建築主_設置者_築造主 = New マスタ登録ダイアログ_建築主_設置者_築造主(select_row, 0)

                ' ダイアログ表示(呼び出し元に返却値を渡す)
                masterDialog.ShowDialog()

                ' 返却値がない場合はnothingに
                rtn_row = masterDialog.BuildingOwner
                ' Nothing from the dialog leaves the row untouched: no cell is overwritten and the
                ' state flag is not set.
                If masterDialog.BuildingOwner IsNot Nothing Then
                    ' 選択行にダイアログ返却値を格納
                    With BuildingOwnerDataGridView.Rows(e.RowIndex)
                        ' 状態フラグをセット
                        .Cells("建築主_状態フラグ").Value = 1
                        ' Entityにグリッド情報を格納
                        .Cells("建築主_会社名フリガナ").Value = rtn_row.会社名のフリガナ
                        ' Values are written back to the same columns they were read from, so the
                        ' dialog round-trips all ten owner fields of the clicked row.
                        .Cells("建築主_会社名").Value = rtn_row.会社名
                        .Cells("建築主_氏名フリガナ").Value = rtn_row.氏名のフリガナ
                        .Cells("建築主_氏名").Value = rtn_row.氏名
                        .Cells("建築主_郵便番号").Value = rtn_row.郵便番号
                        .Cells("建築主_住所_都道府県").Value = rtn_row.住所_都道府県
                        .Cells("建築主_住所_市区郡").Value = rtn_row.住所_市区郡
                        .Cells("建築主_住所_区町村").Value = rtn_row.住所_区町村
                        .Cells("建築主_住所_番地").Value = rtn_row.住所_番地
                        .Cells("建築主_電話番号").Value = rtn_row.電話番号

                        ' 削除列に「削除」設定項目があれば何もしない
                        If .Cells("建築主_削除").Value IsNot "削除" Then
                            ' 削除チェックをセット
                            .Cells("建築主_削除").Value = "削除"
                        End If
                    End With
                End If
                ' オブジェクト開放
                select_row = Nothing
                ' Clearing these locals does not affect the grid. The cells already hold copies of
                ' the returned values.
                rtn_row = Nothing
                ' The dialog's result property is cleared before Dispose, so the returned entity
                ' is no longer referenced through the form.
                masterDialog.BuildingOwner = Nothing
                ' A form shown with ShowDialog is not disposed when it closes, which is why
                ' Dispose is called explicitly after its result has been read.
                masterDialog.Dispose()

            End If

        Catch ex As Exception
            ' Failures while reading cells, running the dialog or writing back all arrive here.
            ' Cells written before the failure keep their new values.
            OnError(ex, True)

        End Try

    End Sub


    ''' <summary>
    ''' 代理者マスタ選択時にダイアログを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BuildingAgentDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BuildingAgentDataGridView.CellContentClick

        ' The same row check applies: the header row and the last grid row are ignored, and only a
        ' click in the 代理者_選択 column opens the dialog.
        Try
            ' 該当行がある場合
            If BuildingAgentDataGridView.Columns("代理者_選択").Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso BuildingAgentDataGridView.Rows.Count - 1 > e.RowIndex Then
                ' ダイアログ用Entity生成
                Dim select_row As Entity.代理者_設計者_工事監理者 = New Entity.代理者_設計者_工事監理者
                ' As in the owner handler, rtn_row depends only on the dialog's BuildingAgent
                ' property, not on the DialogResult.
                Dim rtn_row As Entity.代理者_設計者_工事監理者

                ' 選択行を取得
                With BuildingAgentDataGridView.Rows(e.RowIndex)
                    ' Entityにグリッド情報を格納
                    select_row.資格_種別 = .Cells("代理者_資格_種別").Value.ToString
                    ' Each cell goes through Value.ToString, so DBNull becomes an empty string,
                    ' while a cell whose Value is Nothing throws before the dialog is created.
                    select_row.資格_建設業許可 = .Cells("代理者_資格_建設業許可").Value.ToString
                    select_row.資格_登録番号 = .Cells("代理者_資格_登録番号").Value.ToString
                    select_row.氏名 = .Cells("代理者_氏名").Value.ToString
                    select_row.建築士事務所名_種別 = .Cells("代理者_建築士事務所名_種別").Value.ToString
                    select_row.建築士事務所名_建設業許可 = .Cells("代理者_建築士事務所名_建設業許可").Value.ToString
                    select_row.建築士事務所名_登録番号 = .Cells("代理者_建築士事務所名_登録番号").Value.ToString
                    select_row.建築士事務所名_事務所名 = .Cells("代理者_建築士事務所名_事務所名").Value.ToString
                    select_row.郵便番号 = .Cells("代理者_郵便番号").Value.ToString
                    select_row.所在地_都道府県 = .Cells("代理者_所在地_都道府県").Value.ToString
                    select_row.所在地_市区郡 = .Cells("代理者_所在地_市区郡").Value.ToString
                    select_row.所在地_区町村 = .Cells("代理者_所在地_区町村").Value.ToString
                    select_row.所在地_番地 = .Cells("代理者_所在地_番地").Value.ToString
                    select_row.電話番号 = .Cells("代理者_電話番号").Value.ToString
                    ' The grid column is named 代理者_FAX番号, but it maps to the entity field ファックス番号.
                    ' The write-back below uses the same pairing.
                    select_row.ファックス番号 = .Cells("代理者_FAX番号").Value.ToString
                    select_row.作成又は確認した設計図書 = .Cells("代理者_作成又は確認した設計図書").Value.ToString
                    select_row.工事と照合する設計図書 = .Cells("代理者_工事と照合する設計図書").Value.ToString
                    select_row.構造設計資格番号 = .Cells("代理者_構造設計資格番号").Value.ToString
                    select_row.設備設計資格番号 = .Cells("代理者_設備設計資格番号").Value.ToString

                End With

                ' ダイアログ生成
                Dim masterDialog As マスタ登録ダイアログ_代理者_設計者_工事監理者 = New マスタ登録ダイアログ_代理者_設計者_工事監理者(select_row, 0)

                ' ダイアログ表示(呼び出し元に返却値を渡す)
                masterDialog.ShowDialog()

                ' 返却値がない場合はnothingに
                rtn_row = masterDialog.BuildingAgent
                ' When the dialog returns Nothing, the row and its state flag stay as they were.
                If masterDialog.BuildingAgent IsNot Nothing Then
                    ' 選択行にダイアログ返却値を格納
                    With BuildingAgentDataGridView.Rows(e.RowIndex)
                        ' 状態フラグをセット
                        .Cells("代理者_状態フラグ").Value = 1
                        ' Entityにグリッド情報を格納
                        .Cells("代理者_資格_種別").Value = rtn_row.資格_種別
                        ' Unlike the owner handler, this one writes only the state flag and the
                        ' data cells. No 削除 cell is changed.
                        .Cells("代理者_資格_建設業許可").Value = rtn_row.資格_建設業許可
                        .Cells("代理者_資格_登録番号").Value = rtn_row.資格_登録番号
                        .Cells("代理者_氏名").Value = rtn_row.氏名
                        .Cells("代理者_建築士事務所名_種別").Value = rtn_row.建築士事務所名_種別
                        .Cells("代理者_建築士事務所名_建設業許可").Value = rtn_row.建築士事務所名_建設業許可
                        .Cells("代理者_建築士事務所名_登録番号").Value = rtn_row.建築士事務所名_登録番号
                        .Cells("代理者_建築士事務所名_事務所名").Value = rtn_row.建築士事務所名_事務所名
                        .Cells("代理者_郵便番号").Value = rtn_row.郵便番号
                        .Cells("代理者_所在地_都道府県").Value = rtn_row.所在地_都道府県
                        .Cells("代理者_所在地_市区郡").Value = rtn_row.所在地_市区郡
                        .Cells("代理者_所在地_区町村").Value = rtn_row.所在地_区町村
                        .Cells("代理者_所在地_番地").Value = rtn_row.所在地_番地
                        .Cells("代理者_電話番号").Value = rtn_row.電話番号
                        ' The entity's ファックス番号 goes back into the 代理者_FAX番号 cell, matching how it
                        ' was read.
                        .Cells("代理者_FAX番号").Value = rtn_row.ファックス番号
                        .Cells("代理者_作成又は確認した設計図書").Value = rtn_row.作成又は確認した設計図書
                        .Cells("代理者_工事と照合する設計図書").Value = rtn_row.工事と照合する設計図書
                        .Cells("代理者_構造設計資格番号").Value = rtn_row.構造設計資格番号
                        .Cells("代理者_設備設計資格番号").Value = rtn_row.設備設計資格番号

                    End With
                End If
                ' オブジェクト開放
                select_row = Nothing
                rtn_row = Nothing
                ' The result property is cleared before Dispose, as in the owner handler.
                masterDialog.BuildingAgent = Nothing
                ' An explicit Dispose is needed because closing a modal form does not dispose it.
                masterDialog.Dispose()

            End If

        Catch ex As Exception
            ' Cells already written from the dialog result keep their values if a later write-back
            ' step throws.
            OnError(ex, True)

        End Try

    End Sub


    ''' <summary>
    ''' 工事施工者マスタ選択時にダイアログを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BuildingContractorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BuildingContractorDataGridView.CellContentClick

        ' The row check matches the other grids: a click in the 施工者_選択 column on any row except
        ' the header and the last grid row.
        Try
            ' 該当行がある場合
            If BuildingContractorDataGridView.Columns("施工者_選択").Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso BuildingContractorDataGridView.Rows.Count - 1 > e.RowIndex Then
                ' ダイアログ用Entity生成
                Dim select_row As Entity.工事施工者 = New Entity.工事施工者
                ' rtn_row is filled from the dialog's BuildingContractor property. The
                ' DialogResult itself is ignored.
                Dim rtn_row As Entity.工事施工者

                ' 選択行を取得
                With BuildingContractorDataGridView.Rows(e.RowIndex)
                    ' Entityにグリッド情報を格納
                    select_row.氏名 = .Cells("施工者_氏名").Value.ToString
                    ' A cell whose Value is Nothing makes ToString throw here, so the dialog is
                    ' never shown for that row.
                    select_row.営業所名_建設業許可 = .Cells("施工者_営業所名_建設業許可").Value.ToString
                    select_row.営業所名_登録番号 = .Cells("施工者_営業所名_登録番号").Value.ToString
                    select_row.営業所名_営業所名 = .Cells("施工者_営業所名_営業所名").Value.ToString
                    select_row.郵便番号 = .Cells("施工者_郵便番号").Value.ToString
                    select_row.所在地_都道府県 = .Cells("施工者_所在地_都道府県").Value.ToString
                    select_row.所在地_市区郡 = .Cells("施工者_所在地_市区郡").Value.ToString
                    select_row.所在地_区町村 = .Cells("施工者_所在地_区町村").Value.ToString
                    select_row.所在地_番地 = .Cells("施工者_所在地_番地").Value.ToString
                    select_row.電話番号 = .Cells("施工者_電話番号").Value.ToString

                End With

                ' ダイアログ生成
                Dim masterDialog As マスタ登録ダイアログ_工事施工者 = New マスタ登録ダイアログ_工事施工者(select_row, 0)

                ' ダイアログ表示(呼び出し元に返却値を渡す)
                masterDialog.ShowDialog()

                ' 返却値がない場合はnothingに
                rtn_row = masterDialog.BuildingContractor
                ' When the dialog returns Nothing, the row and its state flag stay as they were.
                If masterDialog.BuildingContractor IsNot Nothing Then
                    ' 選択行にダイアログ返却値を格納
                    With BuildingContractorDataGridView.Rows(e.RowIndex)
                        ' 状態フラグをセット
                        .Cells("施工者_状態フラグ").Value = 1
                        ' Entityにグリッド情報を格納
                        .Cells("施工者_氏名").Value = rtn_row.氏名
                        ' The contractor fields are written back to the columns they came from. As
                        ' in the agent handler, there is no 削除 cell update.
                        .Cells("施工者_営業所名_建設業許可").Value = rtn_row.営業所名_建設業許可
                        .Cells("施工者_営業所名_登録番号").Value = rtn_row.営業所名_登録番号
                        .Cells("施工者_営業所名_営業所名").Value = rtn_row.営業所名_営業所名
                        .Cells("施工者_郵便番号").Value = rtn_row.郵便番号
                        .Cells("施工者_所在地_都道府県").Value = rtn_row.所在地_都道府県
                        .Cells("施工者_所在地_市区郡").Value = rtn_row.所在地_市区郡
                        .Cells("施工者_所在地_区町村").Value = rtn_row.所在地_区町村
                        .Cells("施工者_所在地_番地").Value = rtn_row.所在地_番地
                        .Cells("施工者_電話番号").Value = rtn_row.電話番号

                    End With
                End If
                ' オブジェクト開放
                select_row = Nothing
                rtn_row = Nothing
                ' The returned entity is released from the dialog before it is disposed.
                masterDialog.BuildingContractor = Nothing
                ' The modal form is disposed explicitly because ShowDialog leaves disposal to the
                ' caller.
                masterDialog.Dispose()

            End If

        Catch ex As Exception
            ' Failures in reading, the dialog or the write-back end here, with any already updated
            ' cells left as they are.
            OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' 建築設備の設計に関し意見を聴いた者マスタ選択時にダイアログを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BuildingSupervisorDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BuildingSupervisorDataGridView.CellContentClick

        ' This grid uses the same rule: only clicks in the 選択 column on rows from 0 up to
        ' Rows.Count - 2 open the dialog.
        Try
            ' 該当行がある場合
            If BuildingSupervisorDataGridView.Columns("建築設備の設計に関し意見を聴いた者_選択").Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso BuildingSupervisorDataGridView.Rows.Count - 1 > e.RowIndex Then
                ' ダイアログ用Entity生成
                Dim select_row As Entity.建築設備の設計に関し意見を聴いた者 = New Entity.建築設備の設計に関し意見を聴いた者
                ' rtn_row is taken from the dialog's BuildingSupervisor property after the modal
                ' dialog returns.
                Dim rtn_row As Entity.建築設備の設計に関し意見を聴いた者

                ' 選択行を取得
                With BuildingSupervisorDataGridView.Rows(e.RowIndex)
                    ' Entityにグリッド情報を格納
                    select_row.氏名 = .Cells("建築設備の設計に関し意見を聴いた者_氏名").Value.ToString
                    ' As elsewhere, DBNull cells become empty strings, and a cell whose Value is
                    ' Nothing throws before the dialog opens.
                    select_row.勤務先 = .Cells("建築設備の設計に関し意見を聴いた者_勤務先").Value.ToString
                    select_row.郵便番号 = .Cells("建築設備の設計に関し意見を聴いた者_郵便番号").Value.ToString
                    select_row.所在地_都道府県 = .Cells("建築設備の設計に関し意見を聴いた者_所在地_都道府県").Value.ToString
                    select_row.所在地_市区郡 = .Cells("建築設備の設計に関し意見を聴いた者_所在地_市区郡").Value.ToString
                    select_row.所在地_区町村 = .Cells("建築設備の設計に関し意見を聴いた者_所在地_区町村").Value.ToString
                    select_row.所在地_番地 = .Cells("建築設備の設計に関し意見を聴いた者_所在地_番地").Value.ToString
                    select_row.電話番号 = .Cells("建築設備の設計に関し意見を聴いた者_電話番号").Value.ToString
                    select_row.登録番号 = .Cells("建築設備の設計に関し意見を聴いた者_登録番号").Value.ToString
                    ' The grid column is named 設計図書, but it maps to the entity field 意見を聴いた設計図書,
                    ' here and on the way back.
                    select_row.意見を聴いた設計図書 = .Cells("建築設備の設計に関し意見を聴いた者_設計図書").Value.ToString

                End With

                ' ダイアログ生成
                Dim masterDialog As マスタ登録ダイアログ_建築設備の設計に関し意見を聴いた者 = New マスタ登録ダイアログ_建築設備の設計に関し意見を聴いた者(select_row, 0)

                ' ダイアログ表示(呼び出し元に返却値を渡す)
                masterDialog.ShowDialog()

                ' 返却値がない場合はnothingに
                rtn_row = masterDialog.BuildingSupervisor
                ' When the dialog returns Nothing, the row and its state flag stay as they were.
                If masterDialog.BuildingSupervisor IsNot Nothing Then
                    ' 選択行にダイアログ返却値を格納
                    With BuildingSupervisorDataGridView.Rows(e.RowIndex)
                        ' 状態フラグをセット
                        .Cells("建築設備の設計に関し意見を聴いた者_状態フラグ").Value = 1
                        ' Entityにグリッド情報を格納
                        .Cells("建築設備の設計に関し意見を聴いた者_氏名").Value = rtn_row.氏名
                        ' The write-back covers the same columns as the read above, with no 削除
                        ' cell update.
                        .Cells("建築設備の設計に関し意見を聴いた者_勤務先").Value = rtn_row.勤務先
                        .Cells("建築設備の設計に関し意見を聴いた者_郵便番号").Value = rtn_row.郵便番号
                        .Cells("建築設備の設計に関し意見を聴いた者_所在地_都道府県").Value = rtn_row.所在地_都道府県
                        .Cells("建築設備の設計に関し意見を聴いた者_所在地_市区郡").Value = rtn_row.所在地_市区郡
                        .Cells("建築設備の設計に関し意見を聴いた者_所在地_区町村").Value = rtn_row.所在地_区町村
                        .Cells("建築設備の設計に関し意見を聴いた者_所在地_番地").Value = rtn_row.所在地_番地
                        .Cells("建築設備の設計に関し意見を聴いた者_電話番号").Value = rtn_row.電話番号
                        .Cells("建築設備の設計に関し意見を聴いた者_登録番号").Value = rtn_row.登録番号
                        .Cells("建築設備の設計に関し意見を聴いた者_設計図書").Value = rtn_row.意見を聴いた設計図書

                    End With
                End If
                ' オブジェクト開放
                select_row = Nothing
                rtn_row = Nothing
                ' The result property is cleared before Dispose, as in the other three dialog
                ' handlers.
                masterDialog.BuildingSupervisor = Nothing
                ' The dialog is disposed explicitly because a form shown with ShowDialog is not
                ' disposed on close.
                masterDialog.Dispose()

            End If

        Catch ex As Exception
            ' Any failure leaves cells that were already written with their new values. The state
            ' flag is set before the data cells, so it can already be 1 even if a later cell write
            ' fails.
            OnError(ex, True)

        End Try

    End Sub

#End Region

End Class
