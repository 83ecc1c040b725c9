' Holds the internal handlers of the master settings screen, which edits ten master tables, each
' shown in its own grid on its own tab. For four of the grids, clicks on the selection column and
' the start of a cell edit both open an edit dialog. The soffit and specific-process grids open
' their own dialogs from the selection column. Each of these paths writes the result back and then
' sets the row's state-flag and delete columns. GridViewSetting binds each grid to its XML file,
' table name, key and control columns, and that setup must run before the grids read or write
' data. InputCheck stores a pending-edit flag in InputInfo, which DataExport reads before it zips
' the ten master files.
Partial Public Class マスタ設定画面
    Inherits MasterControl

#Region "内部処理"

    '********************************************************************************
    '機能          : その他の区域_地域_地区又は街区(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : その他の区域_地域_地区又は街区(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub AreaDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AreaDataGridView.CellContentClick
        ' Every exception from the dialog or from cell access is passed to OnError with True
        ' instead of escaping the event handler.
        Try
            ' Only the selection column reacts, and the header row (-1) and the grid's last row
            ' are excluded. With 5 rows, indexes 0 to 3 pass and index 4 does not.
            If その他の区域_地域_地区又は街区_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso AreaDataGridView.Rows.Count - 1 > e.RowIndex Then
                ' The dialog is opened on the value cell of the same row, not on the clicked
                ' selection cell.
                Dim cell = AreaDataGridView.Rows(e.RowIndex).Cells(その他の区域_地域_地区又は街区.Name)

                ' Only an edit-dialog cell can show the dialog, so any other cell type in that
                ' column makes the click do nothing.
                If TypeOf cell Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                    Dim editcell = DirectCast(cell, NormalDataGridView.CustomDataGridViewEditDialogCell)
                    editcell.ShowEditDialog()

                    ' Rows the dialog left unchanged keep their state flag, so closing without a
                    ' change does not mark the row.
                    If editcell.ValueChanged Then
                        With AreaDataGridView.Rows(e.RowIndex)
                            ' Sets the state-flag column to 1 to mark the row as changed.
                            ' GridViewSetting registers this same column through ModeColumn.
                            .Cells(その他の区域_地域_地区又は街区_状態フラグ.Name).Value = 1
                            ' Copies the dialog result into the cell explicitly rather than
                            ' relying on the dialog to have stored it.
                            .Cells(その他の区域_地域_地区又は街区.Name).Value = editcell.ResultValue
                            ' After an edit, the delete column always ends up holding the text 削除.
                            If .Cells(その他の区域_地域_地区又は街区_削除.Name).Value IsNot "削除" Then
                                .Cells(その他の区域_地域_地区又は街区_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '********************************************************************************
    '機能          : 建築設備の種類(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : 建築設備の種類(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub BuildingFacilityDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BuildingFacilityDataGridView.CellContentClick
        ' Same flow as the area grid: exceptions go to OnError with True.
        Try
            ' Reacts only to the selection column on a data row, excluding the header and the
            ' grid's last row.
            If 建築設備の種類_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso BuildingFacilityDataGridView.Rows.Count - 1 > e.RowIndex Then
                Dim cell = BuildingFacilityDataGridView.Rows(e.RowIndex).Cells(建築設備の種類.Name)

                ' Any cell type other than the edit-dialog cell is ignored.
                If TypeOf cell Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                    Dim editcell = DirectCast(cell, NormalDataGridView.CustomDataGridViewEditDialogCell)
                    editcell.ShowEditDialog()

                    ' An unchanged result leaves the row untouched.
                    If editcell.ValueChanged Then
                        With BuildingFacilityDataGridView.Rows(e.RowIndex)
                            ' Marks the row as changed through the state-flag column registered in
                            ' GridViewSetting.
                            .Cells(建築設備の種類_状態フラグ.Name).Value = 1
                            .Cells(建築設備の種類.Name).Value = editcell.ResultValue
                            ' Ensures the delete column shows 削除 after an edit.
                            If .Cells(建築設備の種類_削除.Name).Value IsNot "削除" Then
                                .Cells(建築設備の種類_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '********************************************************************************
    '機能          : 屋根(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : 屋根(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub RoofDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RoofDataGridView.CellContentClick
        ' Exceptions are reported through OnError with True.
        Try
            ' Same row and column filter as the other grids: selection column only, header and
            ' last row excluded.
            If 屋根_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso RoofDataGridView.Rows.Count - 1 > e.RowIndex Then
                Dim cell = RoofDataGridView.Rows(e.RowIndex).Cells(屋根_屋根.Name)

                ' Only edit-dialog cells open the dialog.
                If TypeOf cell Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                    Dim editcell = DirectCast(cell, NormalDataGridView.CustomDataGridViewEditDialogCell)
                    editcell.ShowEditDialog()

                    ' Nothing is written unless the dialog reports a changed value.
                    If editcell.ValueChanged Then
                        With RoofDataGridView.Rows(e.RowIndex)
                            ' State flag 1 marks the row as edited for the grid's save logic.
                            .Cells(屋根_状態フラグ.Name).Value = 1
                            .Cells(屋根_屋根.Name).Value = editcell.ResultValue
                            ' Sets the delete column to 削除 after the value changes.
                            If .Cells(屋根_削除.Name).Value IsNot "削除" Then
                                .Cells(屋根_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '********************************************************************************
    '機能          : 外壁(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : 外壁(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub WallDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles WallDataGridView.CellContentClick
        ' Exceptions go to OnError with True.
        Try
            ' Reacts only to the selection column on a row before the last one.
            If 外壁_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso WallDataGridView.Rows.Count - 1 > e.RowIndex Then
                Dim cell = WallDataGridView.Rows(e.RowIndex).Cells(外壁_外壁.Name)

                ' Only the edit-dialog cell type opens the dialog.
                If TypeOf cell Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                    Dim editcell = DirectCast(cell, NormalDataGridView.CustomDataGridViewEditDialogCell)
                    editcell.ShowEditDialog()

                    ' An unchanged dialog result leaves the row untouched.
                    If editcell.ValueChanged Then
                        With WallDataGridView.Rows(e.RowIndex)
                            ' Marks the row as changed via the registered state-flag column.
                            .Cells(外壁_状態フラグ.Name).Value = 1

                            .Cells(外壁_外壁.Name).Value = editcell.ResultValue
                            If .Cells(外壁_削除.Name).Value IsNot "削除" Then
                                ' Sets the delete column to 削除 once the value is edited.
                                .Cells(外壁_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '********************************************************************************
    '機能          : 軒裏(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : 軒裏(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub SoffitDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SoffitDataGridView.CellContentClick
        ' Exceptions go to OnError with True.
        Try
            ' Selection column only, on a row between 0 and the second-to-last row.
            If 軒裏_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso SoffitDataGridView.Rows.Count - 1 > e.RowIndex Then
                Dim row = SoffitDataGridView.Rows(e.RowIndex)
                ' Unlike the four grids above, this grid builds its own edit dialog, passing the
                ' current text, the soffit master kind and the request type for this screen.
                Using dialog = New マスタ編集ダイアログ(row.Cells(軒裏_軒裏.Name).Value.ToString, GlobalConst.マスタ種別.軒裏, マスタ編集ダイアログ.RequestTypes.マスタ設定画面)

                    ' Only OK applies the result; any other result leaves the row as it was.
                    If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' An OK that returns the same text as the cell exits early, and Using
                        ' still disposes the dialog on the way out. For example, with 準耐火 in the
                        ' cell and 準耐火 returned, the state flag is not set.
                        If dialog.ReturnValue = row.Cells(軒裏_軒裏.Name).Value?.ToString Then Return
                        With row
                            ' State flag 1 records that this row must be written on save.
                            .Cells(軒裏_状態フラグ.Name).Value = 1
                            .Cells(軒裏_軒裏.Name).Value = dialog.ReturnValue
                            If .Cells(軒裏_削除.Name).Value IsNot "削除" Then
                                ' Sets the delete column to 削除 after a real change.
                                .Cells(軒裏_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End Using
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '********************************************************************************
    '機能          : 特定工程(マスタ)セルクリック
    '返り値        : なし
    '機能説明      : 特定工程(マスタ)セルクリック
    '備考          : 
    '********************************************************************************
    Private Sub SpecificProcessDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SpecificProcessDataGridView.CellContentClick
        ' Exceptions go to OnError with True.
        Try
            ' Selection column only, excluding the header and the last row.
            If 特定工程_選択.Index = e.ColumnIndex AndAlso e.RowIndex >= 0 AndAlso SpecificProcessDataGridView.Rows.Count - 1 > e.RowIndex Then
                Dim row = SpecificProcessDataGridView.Rows(e.RowIndex)
                ' The dialog receives both the current process text and the current group text,
                ' because it edits the two together.
                Using specificProcessDialog = New マスタ登録ダイアログ_特定工程(row.Cells(特定工程_特定工程.Name).Value.ToString, row.Cells(特定工程_グループ.Name).Value.ToString, マスタ登録ダイアログ_特定工程.RequestTypes.マスタ設定画面)

                    ' Unlike the soffit handler, there is no unchanged-value check here, so any OK
                    ' marks the row as changed.
                    If specificProcessDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        With row
                            ' Marks the row as changed.
                            .Cells(特定工程_状態フラグ.Name).Value = 1

                            ' Writes back the process text that the dialog returned.
                            .Cells(特定工程_特定工程.Name).Value = specificProcessDialog.ReturnValue

                            ' The group column holds combo cells, and their item list must be kept
                            ' in step with the values they show.
                            Dim cell = CType(.Cells(特定工程_グループ.Name), NormalDataGridView.CustumDataGridViewComboBoxCell)
                            ' A group typed in the dialog may not be in the cell's list yet, so it
                            ' is added before the value is set. That way the displayed value is
                            ' always one of the cell's items.
                            If Not cell.Items.Contains(specificProcessDialog.ReturnGroup) Then cell.Items.Add(specificProcessDialog.ReturnGroup)
                            .Cells(特定工程_グループ.Name).Value = specificProcessDialog.ReturnGroup

                            ' Sets the delete column to 削除 after the dialog is accepted.
                            If .Cells(特定工程_削除.Name).Value IsNot "削除" Then
                                .Cells(特定工程_削除.Name).Value = "削除"
                            End If
                        End With
                    End If
                End Using
            End If
        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit dialog as soon as editing starts on any edit-dialog cell in the grid,
    ''' whichever column it is in. The click handler above covers only the selection column.
    ''' </summary>
    Private Sub AreaDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles AreaDataGridView.CellBeginEdit
        Try
            ' The sender is the grid that raised the event, cast to the master grid type so
            ' NotifyCurrentCellDirty and AutoResizeRows can be called on it.
            Dim grid = DirectCast(sender, CustomMasterDataGridView)
            If TypeOf grid.Item(e.ColumnIndex, e.RowIndex) Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                Dim editcell = DirectCast(grid.Item(e.ColumnIndex, e.RowIndex), NormalDataGridView.CustomDataGridViewEditDialogCell)
                ' The dialog runs inside the begin-edit event, before any in-place editor has
                ' started.
                editcell.ShowEditDialog()
                If editcell.ValueChanged Then
                    With grid.Rows(e.RowIndex)
                        .Cells(その他の区域_地域_地区又は街区_状態フラグ.Name).Value = 1
                        ' Writes the dialog result to the area value column of the row, whichever
                        ' edit-dialog cell started the edit.
                        .Cells(その他の区域_地域_地区又は街区.Name).Value = editcell.ResultValue
                        If .Cells(その他の区域_地域_地区又は街区_削除.Name).Value IsNot "削除" Then
                            .Cells(その他の区域_地域_地区又は街区_削除.Name).Value = "削除"
                        End If
                        ' Marks the current cell as dirty, so the grid treats the row as edited
                        ' even though the value was set in code.
                        grid.NotifyCurrentCellDirty(True)
                    End With
                    ' Resizes every row to fit its content, since the dialog result may be longer
                    ' than the old text.
                    grid.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
                End If
            End If

        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit dialog whenever editing begins on an edit-dialog cell in the
    ''' building-facility grid.
    ''' </summary>
    Private Sub BuildingFacilityDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles BuildingFacilityDataGridView.CellBeginEdit
        Try
            Dim grid = DirectCast(sender, CustomMasterDataGridView)
            ' Tests the cell that raised the event, not a fixed column.
            If TypeOf grid.Item(e.ColumnIndex, e.RowIndex) Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                Dim editcell = DirectCast(grid.Item(e.ColumnIndex, e.RowIndex), NormalDataGridView.CustomDataGridViewEditDialogCell)
                editcell.ShowEditDialog()
                ' Nothing is written unless the dialog reports a change.
                If editcell.ValueChanged Then
                    With grid.Rows(e.RowIndex)
                        .Cells(建築設備の種類_状態フラグ.Name).Value = 1
                        ' The result always goes to the building-facility value column of the row.
                        .Cells(建築設備の種類.Name).Value = editcell.ResultValue
                        If .Cells(建築設備の種類_削除.Name).Value IsNot "削除" Then
                            .Cells(建築設備の種類_削除.Name).Value = "削除"
                        End If
                        ' Flags the current cell as dirty so the change counts as an edit.
                        grid.NotifyCurrentCellDirty(True)
                    End With
                    ' Fits row heights to the new text.
                    grid.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
                End If
            End If

        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit dialog when editing begins on an edit-dialog cell in the roof grid.
    ''' </summary>
    Private Sub RoofDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles RoofDataGridView.CellBeginEdit
        Try
            Dim grid = DirectCast(sender, CustomMasterDataGridView)
            ' Ignores every cell type except the edit-dialog cell.
            If TypeOf grid.Item(e.ColumnIndex, e.RowIndex) Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                Dim editcell = DirectCast(grid.Item(e.ColumnIndex, e.RowIndex), NormalDataGridView.CustomDataGridViewEditDialogCell)
                editcell.ShowEditDialog()
                ' Unchanged results leave the row as it was.
                If editcell.ValueChanged Then
                    With grid.Rows(e.RowIndex)
                        .Cells(屋根_状態フラグ.Name).Value = 1
                        ' The result always lands in the roof value column.
                        .Cells(屋根_屋根.Name).Value = editcell.ResultValue
                        If .Cells(屋根_削除.Name).Value IsNot "削除" Then
                            .Cells(屋根_削除.Name).Value = "削除"
                        End If
                        ' Marks the current cell as dirty after the value is set in code.
                        grid.NotifyCurrentCellDirty(True)
                    End With
                    ' Resizes all rows so the new value is fully visible.
                    grid.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
                End If
            End If

        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit dialog when editing begins on an edit-dialog cell in the wall grid.
    ''' </summary>
    Private Sub WallDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles WallDataGridView.CellBeginEdit
        Try
            Dim grid = DirectCast(sender, CustomMasterDataGridView)
            ' Only edit-dialog cells open the dialog.
            If TypeOf grid.Item(e.ColumnIndex, e.RowIndex) Is NormalDataGridView.CustomDataGridViewEditDialogCell Then
                Dim editcell = DirectCast(grid.Item(e.ColumnIndex, e.RowIndex), NormalDataGridView.CustomDataGridViewEditDialogCell)
                editcell.ShowEditDialog()
                ' Writes happen only when the dialog reports a changed value.
                If editcell.ValueChanged Then
                    With grid.Rows(e.RowIndex)
                        .Cells(外壁_状態フラグ.Name).Value = 1
                        ' The result always lands in the wall value column.
                        .Cells(外壁_外壁.Name).Value = editcell.ResultValue
                        If .Cells(外壁_削除.Name).Value IsNot "削除" Then
                            .Cells(外壁_削除.Name).Value = "削除"
                        End If
                        ' Marks the current cell as dirty so the grid records the edit.
                        grid.NotifyCurrentCellDirty(True)
                    End With
                    ' Fits row heights to the updated content.
                    grid.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
                End If
            End If

        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    'エクスポートボタンクリックイベント
    Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaExportButton.Click, BuildingFacilityExportButton.Click, RoofExportButton.Click, WallExportButton.Click, SoffitExportButton.Click, SpecificProcessExportButton.Click, BuildingOwnerExportButton.Click, BuildingAgentExportButton.Click, BuildingContractorExportButton.Click, BuildingSupervisorExportButton.Click
        ' All ten export buttons share this handler, and each export contains every master file,
        ' whichever tab is open.
        Try
            DataExport()
        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    'インポートボタンクリックイベント
    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaImportButton.Click, BuildingFacilityImportButton.Click, RoofImportButton.Click, WallImportButton.Click, SoffitImportButton.Click, SpecificProcessImportButton.Click, BuildingOwnerImportButton.Click, BuildingAgentImportButton.Click, BuildingContractorImportButton.Click, BuildingSupervisorImportButton.Click
        ' All ten import buttons open the same import dialog.
        Try
            ' The dialog receives this screen as its argument, and Using disposes the dialog once
            ' it closes.
            Using dialog = New マスタインポートダイアログ(Me)
                dialog.ShowDialog()
            End Using
        Catch ex As Exception
            ' Exceptions go to OnError with True.
            OnError(ex, True)
        End Try
    End Sub

    'データのエクスポート
    Private Sub DataExport()

        '編集中確認
        If Me.InputInfo Then
            ' InputInfo holds the result of the last InputCheck. When it is true, the user is
            ' asked to confirm, and answering No cancels the export.
            If MessageBox.Show("編集中の行があります。エクスポートを行いますか？", "マスタエクスポート",
                    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then Return
        End If

        'コモンダイアログ作成
        Dim exportDialog As New SaveFileDialog() With {.RestoreDirectory = True, .FileName = "建築確認申請書作成ツールマスタデータ.rctexp", .Filter = "申請書作成ツールマスタデータファイル(*.rctexp)|*.rctexp"}

        'ダイアログのボタンがOKか確認
        If exportDialog.ShowDialog() = DialogResult.OK Then
            ' Builds the archive with the application's zip encoding and DotNetZip's highest
            ' compression level.
            Dim zip = New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding) With {.CompressionLevel = Ionic.Zlib.CompressionLevel.Level9}
            ' Passing String.Empty as the archive directory stores each file at the root of the
            ' zip, without its folder path.
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_建築主_設置者_築造主, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_工事施工者, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_建築設備の設計に関し意見を聴いた者, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_その他の区域_地域_地区又は街区, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_建築設備の種類, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_屋根, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_外壁, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_軒裏, String.Empty)
            zip.AddFile(AppSettings.GetFilePath_マスタデータ_特定工程, String.Empty)
            ' The archive is written only after all ten files are added, so a missing file fails
            ' the whole export before Save.
            zip.Save(exportDialog.FileName)

            ' The success message appears only after Save returns without an exception.
            MessageBox.Show("エクスポートが完了しました。", "マスタエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    '入力規則設定
    Private Sub GridViewSetting()

        '建築主_設置者_築造主
        With BuildingOwnerDataGridView
            ' Fills the prefecture combo column from the shared 都道府県 list.
            .ComboBoxItemsAdd("都道府県", DirectCast(.Columns("建築主_住所_都道府県"), DataGridViewComboBoxColumn))
            ' Only the building-owner grid also gets 海外 as an extra prefecture choice, added after
            ' the shared list.
            DirectCast(.Columns("建築主_住所_都道府県"), DataGridViewComboBoxColumn).Items.Add("海外")
            ' The same order is repeated for every grid: combo lists first, then the XML file and
            ' table, then the key is cleared and set, then the state-flag, selection and delete
            ' columns are registered.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_建築主_設置者_築造主
            .XmlTableName = "建築主"
            .DeletePrimaryKey()
            ' Owner rows are keyed by 氏名.
            .AddPrimaryKey("氏名")
            .ModeColumn(.Columns("建築主_状態フラグ"))
            .SelectionColumn(.Columns("建築主_選択"))
            .DeleteColumn(.Columns("建築主_削除"))
        End With


        '代理者_設計者_工事監理者
        With BuildingAgentDataGridView
            ' The agent grid needs five combo lists: two qualification lists, two office lists and
            ' the prefecture list.
            .ComboBoxItemsAdd("資格_種別", DirectCast(.Columns("代理者_資格_種別"), DataGridViewComboBoxColumn))
            .ComboBoxItemsAdd("資格_建設業許可", DirectCast(.Columns("代理者_資格_建設業許可"), DataGridViewComboBoxColumn))
            .ComboBoxItemsAdd("建築士事務所名_種別", DirectCast(.Columns("代理者_建築士事務所名_種別"), DataGridViewComboBoxColumn))
            .ComboBoxItemsAdd("建築士事務所名_建設業許可", DirectCast(.Columns("代理者_建築士事務所名_建設業許可"), DataGridViewComboBoxColumn))
            .ComboBoxItemsAdd("都道府県", DirectCast(.Columns("代理者_所在地_都道府県"), DataGridViewComboBoxColumn))

            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者
            .XmlTableName = "代理者等"
            .DeletePrimaryKey()
            ' Agent rows are also keyed by 氏名.
            .AddPrimaryKey("氏名")
            .ModeColumn(.Columns("代理者_状態フラグ"))
            .SelectionColumn(.Columns("代理者_選択"))
            .DeleteColumn(.Columns("代理者_削除"))
        End With

        '工事施工者
        With BuildingContractorDataGridView
            ' The contractor's office-permit column reuses the qualification permit list 資格_建設業許可.
            .ComboBoxItemsAdd("資格_建設業許可", DirectCast(.Columns("施工者_営業所名_建設業許可"), DataGridViewComboBoxColumn))
            .ComboBoxItemsAdd("都道府県", DirectCast(.Columns("施工者_所在地_都道府県"), DataGridViewComboBoxColumn))

            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_工事施工者
            .XmlTableName = "工事施工者"
            .DeletePrimaryKey()
            ' Contractor rows are keyed by 氏名.
            .AddPrimaryKey("氏名")
            .ModeColumn(.Columns("施工者_状態フラグ"))
            .SelectionColumn(.Columns("施工者_選択"))
            .DeleteColumn(.Columns("施工者_削除"))
        End With

        '建築設備の設計に関し意見を聴いた者
        With BuildingSupervisorDataGridView
            ' Only the prefecture combo needs items for this grid.
            .ComboBoxItemsAdd("都道府県", DirectCast(.Columns("建築設備の設計に関し意見を聴いた者_所在地_都道府県"), DataGridViewComboBoxColumn))

            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_建築設備の設計に関し意見を聴いた者
            .XmlTableName = "建築設備の設計に関し意見を聴いた者"
            .DeletePrimaryKey()
            ' Rows are keyed by 氏名, as in the other person masters.
            .AddPrimaryKey("氏名")
            .ModeColumn(.Columns("建築設備の設計に関し意見を聴いた者_状態フラグ"))
            .SelectionColumn(.Columns("建築設備の設計に関し意見を聴いた者_選択"))
            .DeleteColumn(.Columns("建築設備の設計に関し意見を聴いた者_削除"))
        End With

        'その他の区域_地域_地区又は街区
        With AreaDataGridView
            ' The single-value masters from here on have no combo lists and are keyed by their
            ' only value column.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_その他の区域_地域_地区又は街区
            .XmlTableName = "その他の区域_地域_地区又は街区マスタ"
            .DeletePrimaryKey()
            ' The key is the area text itself, so each area value identifies one row.
            .AddPrimaryKey("その他の区域_地域_地区又は街区")
            .ModeColumn(.Columns("その他の区域_地域_地区又は街区_状態フラグ"))
            .SelectionColumn(.Columns("その他の区域_地域_地区又は街区_選択"))
            .DeleteColumn(.Columns("その他の区域_地域_地区又は街区_削除"))
        End With

        '建築設備の種類
        With BuildingFacilityDataGridView
            ' Binds the grid to the building-facility master file.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_建築設備の種類
            .XmlTableName = "建築設備の種類マスタ"
            .DeletePrimaryKey()
            ' Keyed by the facility-type text.
            .AddPrimaryKey("建築設備の種類")
            .ModeColumn(.Columns("建築設備の種類_状態フラグ"))
            .SelectionColumn(.Columns("建築設備の種類_選択"))
            .DeleteColumn(.Columns("建築設備の種類_削除"))
        End With

        '屋根
        With RoofDataGridView
            ' Binds the grid to the roof master file.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_屋根
            .XmlTableName = "屋根マスタ"
            .DeletePrimaryKey()
            ' Keyed by the roof text.
            .AddPrimaryKey("屋根")
            .ModeColumn(.Columns("屋根_状態フラグ"))
            .SelectionColumn(.Columns("屋根_選択"))
            .DeleteColumn(.Columns("屋根_削除"))
        End With

        '外壁
        With WallDataGridView
            ' Binds the grid to the wall master file.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_外壁
            .XmlTableName = "外壁マスタ"
            .DeletePrimaryKey()
            ' Keyed by the wall text.
            .AddPrimaryKey("外壁")
            .ModeColumn(.Columns("外壁_状態フラグ"))
            .SelectionColumn(.Columns("外壁_選択"))
            .DeleteColumn(.Columns("外壁_削除"))
        End With

        '軒裏
        With SoffitDataGridView
            ' Binds the grid to the soffit master file.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_軒裏
            .XmlTableName = "軒裏マスタ"
            .DeletePrimaryKey()
            ' Keyed by the soffit text.
            .AddPrimaryKey("軒裏")
            .ModeColumn(.Columns("軒裏_状態フラグ"))
            .SelectionColumn(.Columns("軒裏_選択"))
            .DeleteColumn(.Columns("軒裏_削除"))
        End With

        '特定工程
        With SpecificProcessDataGridView
            ' Binds the grid to the specific-process master file, which SetListItem特定工程マスタグループ
            ' also reads.
            .XmlFilePath = AppSettings.GetFilePath_マスタデータ_特定工程
            .XmlTableName = "特定工程マスタ"
            .DeletePrimaryKey()
            ' Keyed by the process text only, not by its group.
            .AddPrimaryKey("特定工程")
            .ModeColumn(.Columns("特定工程_状態フラグ"))
            .SelectionColumn(.Columns("特定工程_選択"))
            .DeleteColumn(.Columns("特定工程_削除"))
        End With
    End Sub

    ''' <summary>
    ''' Checks only the grid of the tab in _TabIndex and stores the result in InputInfo.
    ''' </summary>
    Public Overrides Sub InputCheck()
        ' Stays False for any tab index outside 0 to 9.
        Dim hasError As Boolean = False

        ' Maps tab indexes to grids in the same order that DataRead uses.
        Select Case _TabIndex
            Case 0
                hasError = BuildingOwnerDataGridView.InputCheck
            Case 1
                hasError = BuildingAgentDataGridView.InputCheck
            Case 2
                hasError = BuildingContractorDataGridView.InputCheck
            Case 3
                hasError = BuildingSupervisorDataGridView.InputCheck
            Case 4
                hasError = AreaDataGridView.InputCheck
            Case 5
                hasError = BuildingFacilityDataGridView.InputCheck
            Case 6
                hasError = RoofDataGridView.InputCheck
            Case 7
                hasError = WallDataGridView.InputCheck
            Case 8
                hasError = SoffitDataGridView.InputCheck
            Case 9
                hasError = SpecificProcessDataGridView.InputCheck
        End Select

        ' DataExport reads this flag to decide whether to ask before exporting.
        InputInfo = hasError
    End Sub

    '********************************************************************************
    '機能          : データリード処理
    '返り値        : なし
    '機能説明      : タブ毎のリードを呼ぶ
    '備考          : 
    '********************************************************************************
    Private Sub DataRead()
        ' Reloads only the grid of the selected tab, not all ten.
        Select Case BuildingMasterTab.SelectedIndex
            Case 0
                Me.BuildingOwnerDataGridView.DataRead()
            Case 1
                Me.BuildingAgentDataGridView.DataRead()
            Case 2
                Me.BuildingContractorDataGridView.DataRead()
            Case 3
                Me.BuildingSupervisorDataGridView.DataRead()
            Case 4
                Me.AreaDataGridView.DataRead()
            Case 5
                Me.BuildingFacilityDataGridView.DataRead()
            Case 6
                Me.RoofDataGridView.DataRead()
            Case 7
                Me.WallDataGridView.DataRead()
            Case 8
                Me.SoffitDataGridView.DataRead()
            Case 9
                Me.SpecificProcessDataGridView.DataRead()
                ' The specific-process tab also calls the parameterless SetListItem特定工程マスタグループ
                ' after its grid is read.
                SetListItem特定工程マスタグループ()
        End Select
    End Sub

    '********************************************************************************
    '機能          : データライト処理
    '返り値        : なし
    '機能説明      : 必須入力を確認してデータを書き込む
    '備考          : 
    '********************************************************************************
    Private Sub DataWrite(MasterDataGridView As CustomMasterDataGridView)
        ' Filled by IndispensableCheck with the title of the missing field. If it becomes 氏名, the
        ' message reads 氏名が入力されていません。
        Dim inputTitle = String.Empty
        Dim grid = MasterDataGridView
        ' A True result means a required field is empty, and then nothing is written.
        If grid.IndispensableCheck(inputTitle) Then
            System.Windows.Forms.MessageBox.Show(String.Format("{0}が入力されていません。", inputTitle),
                                                "マスタ設定",
                                                System.Windows.Forms.MessageBoxButtons.OK,
                                                System.Windows.Forms.MessageBoxIcon.Exclamation)
        Else
            'データ書き込み
            grid.DataWrite()
            '登録したデータが見えるように再度読み込み
            Me.DataRead()

            ' The confirmation appears only after the write and the re-read have both completed.
            System.Windows.Forms.MessageBox.Show("データを保存しました。",
                        "マスタ設定",
                        System.Windows.Forms.MessageBoxButtons.OK,
                        System.Windows.Forms.MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Gives a row the user has just added the same group choices that existing rows have.
    ''' </summary>
    Private Sub SpecificProcessDataGridView_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles SpecificProcessDataGridView.UserAddedRow
        Try
            ' Skips rows without a valid index.
            If e.Row.Index < 0 Then Return

            ' The cell is cast to the custom combo cell type because the list-building method
            ' needs its Items collection.
            SetListItem特定工程マスタグループ(CType(e.Row.Cells(特定工程_グループ.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the combo items from the saved XML file, not from the rows on screen, so groups
    ''' that are still unsaved do not appear.
    ''' </summary>
    Private Sub SetListItem特定工程マスタグループ(ByRef cell As NormalDataGridView.CustumDataGridViewComboBoxCell)
        ' Clearing first keeps repeated calls from piling up duplicate entries.
        cell.Items.Clear()
        ' The empty string comes first, as the blank choice.
        cell.Items.Add(String.Empty)
        ' Reads the file from disk on every call and takes the グループ elements under マスタ情報/特定工程マスタ.
        ' Empty groups are dropped, duplicates removed and the rest sorted, so the groups B, A, B
        ' and an empty one produce the items empty, A, B.
        For Each groupName In (From item In XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程).
                                            Elements(XName.Get("マスタ情報", String.Empty)).
                                            Elements(XName.Get("特定工程マスタ", String.Empty)).
                                            Elements(XName.Get("グループ",
                                                                               String.Empty))
                        Where Not String.IsNullOrEmpty(item.Value)
                        Select item.Value).Distinct.OrderBy(Function(value) value)
            ' Items are added in sorted order after the blank entry.
            cell.Items.Add(groupName)
        Next
        ' A cell without a value is treated as the empty string, which is already in the list.
        Dim groupValue = If(cell.Value Is Nothing, String.Empty, cell.Value.ToString)
        ' A value that no longer appears in the file is added back, so the cell's current value is
        ' always among its items.
        If Not cell.Items.Contains(groupValue) Then
            cell.Items.Add(groupValue)

        End If
    End Sub

#End Region



End Class
