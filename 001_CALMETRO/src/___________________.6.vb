' Drives the third page of the interim inspection application form. On load it checks for a
' previous application and sets up four inspection grids. It copies earlier or later inspections
' in from a selection dialog, then writes grid contents back into _中間検査申請書.第三面 whenever a tab page
' is left. The buttons call GetValues before the dialog so edits on screen reach the entity first,
' and SetValues then redraws the page from it. The Leave handlers keep the first two entries of
' each inspection list and rebuild everything after them from the matching 他の grid, while the
' construction-kind check boxes keep 新築 apart from the other kinds.
Imports CALMETRO.NormalDataGridView

Partial Public Class 申請書作成画面_中間検査申請書_第三面
    Inherits MasterControl

    ''' <summary>
    ''' Runs once when the page loads: it probes for a previous application, then sets up the IME,
    ''' length and selection styles of the grid columns; any exception goes to OnError instead of
    ''' stopping the load.
    ''' </summary>
    Private Sub 申請書作成画面_中間検査申請書_第三面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The dialog is built only to read 前回の申請書ID, and it is disposed straight after that
            ' check, whether or not the buttons were hidden.
            Dim advancedSearch As New 中間検査選択ダイアログ(_申請書_基本情報, 1, 1)
            If advancedSearch.前回の申請書ID = String.Empty Then
                'アドバンストサーチに行く処理が重いため、ボタンを非表示にする処理で時間短縮
                Button_前回の中間検査申請書から反映.Visible = False
                Button_前回の中間検査申請書から選択.Visible = False
            End If
            advancedSearch.Dispose()

            ' Clearing CurrentCell leaves no cell focused or highlighted in any of the four grids
            ' when the page first shows.
            Me.DataGridView_今回申請以前の中間検査.CurrentCell = Nothing
            Me.DataGridView_今回申請以降の中間検査.CurrentCell = Nothing
            Me.DataGridView_他の今回申請以前の中間検査.CurrentCell = Nothing
            Me.DataGridView_他の今回申請以降の中間検査.CurrentCell = Nothing

            Me.ActiveControl = TextBox_地名地番_郵便番号

            ' The 回数 columns take numbers, so the IME is turned off in all four grids; each cast
            ' assumes the column really is a CustomMaskedTextBoxColumn, and a mismatch throws into
            ' OnError.
            With CType(Me.DataGridView_今回申請以前の中間検査.Columns(申請する工事の概要_今回申請以前の中間検査_回数.Name), 
            CustomMaskedTextBoxColumn)
                .ImeMode = System.Windows.Forms.ImeMode.Disable
            End With
            With CType(Me.DataGridView_他の今回申請以前の中間検査.Columns(他の今回申請以前の中間検査_回数.Name), 
            CustomMaskedTextBoxColumn)
                .ImeMode = System.Windows.Forms.ImeMode.Disable
            End With
            With CType(Me.DataGridView_今回申請以降の中間検査.Columns(申請する工事の概要_今回申請以降の中間検査_回数.Name), 
            CustomMaskedTextBoxColumn)
                .ImeMode = System.Windows.Forms.ImeMode.Disable
            End With
            With CType(Me.DataGridView_他の今回申請以降の中間検査.Columns(他の今回申請以降の中間検査_回数.Name), 
            CustomMaskedTextBoxColumn)
                .ImeMode = System.Windows.Forms.ImeMode.Disable
            End With

            ' 特定工程 cells in all four grids accept free text up to 130 characters with the Hiragana
            ' IME switched on.
            With CType(Me.DataGridView_今回申請以前の中間検査.Columns(申請する工事の概要_今回申請以前の中間検査_特定工程.Name),
                       NormalDataGridView.CustumDataGridViewComboBoxColumn)
                .MaxLength = 130
                .ImeMode = System.Windows.Forms.ImeMode.Hiragana
            End With
            With CType(Me.DataGridView_今回申請以降の中間検査.Columns(申請する工事の概要_今回申請以降の中間検査_特定工程.Name),
                       NormalDataGridView.CustumDataGridViewComboBoxColumn)
                .MaxLength = 130
                .ImeMode = System.Windows.Forms.ImeMode.Hiragana
            End With
            With CType(Me.DataGridView_他の今回申請以前の中間検査.Columns(他の今回申請以前の中間検査_特定工程.Name),
                       NormalDataGridView.CustumDataGridViewComboBoxColumn)
                .MaxLength = 130
                .ImeMode = System.Windows.Forms.ImeMode.Hiragana
            End With
            With CType(Me.DataGridView_他の今回申請以降の中間検査.Columns(他の今回申請以降の中間検査_特定工程.Name),
                       NormalDataGridView.CustumDataGridViewComboBoxColumn)
                .MaxLength = 130
                .ImeMode = System.Windows.Forms.ImeMode.Hiragana
            End With

            ' Only the two main grids get selection colours here; the 他の grids get theirs per
            ' column in their AddedRow helpers, each time a row is added.
            With Me.DataGridView_今回申請以前の中間検査.DefaultCellStyle
                .SelectionBackColor = GlobalConst.SelectionCellBackColor
                .SelectionForeColor = GlobalConst.SelectionCellForeColor
            End With
            With Me.DataGridView_今回申請以降の中間検査.DefaultCellStyle
                .SelectionBackColor = GlobalConst.SelectionCellBackColor
                .SelectionForeColor = GlobalConst.SelectionCellForeColor
            End With
            ' With CAPSNET on, every control for choosing the inspection body is hidden, and the
            ' Leave handler fills that value in by itself.
            If CALMETRO.AppSettings.GetCapsNetEnabled() Then
                'CAPSNET対応により、検査機関を非表示にする。
                Me.TableLayoutPanel_検査機関.Visible = False
                Me.申請する工事の概要_今回申請以前の中間検査_検査機関.Visible = False
                Me.他の今回申請以前の中間検査_検査機関.Visible = False
                Me.Label_今回申請以前の中間検査_注意L1.Visible = False
                Me.Label_今回申請以前の中間検査_注意L2.Visible = False
                Me.LinkLabel_交付者について.Visible = False
            End If
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_他の今回申請以前の中間検査_CellContextMenuStripChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の今回申請以前の中間検査.CellContextMenuStripChanged

    End Sub

    ''' <summary>
    ''' Handles a new row in the earlier-inspections 他の grid: it numbers the row above and fills the
    ''' combo items for the blank row.
    ''' </summary>
    Private Sub DataGridView_他の今回申請以前の中間検査_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView_他の今回申請以前の中間検査.UserAddedRow
        Try
            ' e.Row is the fresh blank row for new records, so the row the user just started is
            ' one above it. The combo items are loaded into the blank row so they are ready when
            ' it is used.
            ' Mono は新規行を表示するとき (上に行が無くても) UserAddedRow を起こすので、上の行があるときだけ番号を振る
            If e.Row.Index > 0 Then Me.GridCreateNoColumn(Me.DataGridView_他の今回申請以前の中間検査, e.Row.Index - 1, 他の今回申請以前の中間検査_No.Name)
            他の今回申請以前の中間検査_AddedRow(e.Row.Index)
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares one row of the earlier 他の grid: it fills the row's 特定工程 combo items, caps the
    ''' number of rows and reapplies the selection colours.
    ''' </summary>
    Private Sub 他の今回申請以前の中間検査_AddedRow(rowIndex As Integer)
        With Me.DataGridView_他の今回申請以前の中間検査
            ' セルは DirectCast で渡す (ByRef 引数にそのまま渡すと呼出し後に Cells(名前) へ書き戻され、Mono では同じセルが行に挿入されて列がずれる)
            ' With the master box checked, items come from the process master group chosen in the
            ' combo box; otherwise the plain 特定工程 list is used.
            If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
                Me.DataGridView_他の今回申請以前の中間検査.SpecificProcessItemsAdd(
                DirectCast(.Rows(rowIndex).Cells(他の今回申請以前の中間検査_特定工程.Name), CustumDataGridViewComboBoxCell),
                SpecificType.中間検査,
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
            Else
                Me.DataGridView_他の今回申請以前の中間検査.CellComboBoxItemsAdd("特定工程",
                DirectCast(.Rows(rowIndex).Cells(他の今回申請以前の中間検査_特定工程.Name), CustumDataGridViewComboBoxCell))
            End If

            ' Rows.Count includes the blank new-record row, so once it passes 97 the user can add
            ' no more rows; nothing here turns the flag back on.
            If .Rows.Count > 97 Then
                .AllowUserToAddRows = False
            End If
        End With

        ' Selection colours go on every column except No and 登録, and are reapplied on each added
        ' row.
        For Each col As DataGridViewColumn In Me.DataGridView_他の今回申請以前の中間検査.Columns
            If col.Name = 他の今回申請以前の中間検査_No.Name Then Continue For
            If col.Name = 他の今回申請以前の中間検査_登録.Name Then Continue For

            With col.DefaultCellStyle
                .SelectionBackColor = GlobalConst.SelectionCellBackColor
                .SelectionForeColor = GlobalConst.SelectionCellForeColor
            End With
        Next
    End Sub


    ''' <summary>
    ''' Same flow as the earlier-inspections handler, but for the later-inspections 他の grid and its
    ''' own No column.
    ''' </summary>
    Private Sub DataGridView_他の今回申請以降の中間検査_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView_他の今回申請以降の中間検査.UserAddedRow
        Try
            ' Mono は新規行を表示するとき (上に行が無くても) UserAddedRow を起こすので、上の行があるときだけ番号を振る
            If e.Row.Index > 0 Then Me.GridCreateNoColumn(Me.DataGridView_他の今回申請以降の中間検査, e.Row.Index - 1, 他の今回申請以降の中間検査_No.Name)
            他の今回申請以降の中間検査_AddedRow(e.Row.Index)
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of 他の今回申請以前の中間検査_AddedRow for the later grid, using its own master check box and
    ''' group combo box.
    ''' </summary>
    Private Sub 他の今回申請以降の中間検査_AddedRow(rowIndex As Integer)
        With Me.DataGridView_他の今回申請以降の中間検査
            ' セルは DirectCast で渡す (ByRef 引数にそのまま渡すと呼出し後に Cells(名前) へ書き戻され、Mono では同じセルが行に挿入されて列がずれる)
            If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
                Me.DataGridView_他の今回申請以降の中間検査.SpecificProcessItemsAdd(
                DirectCast(.Rows(rowIndex).Cells(他の今回申請以降の中間検査_特定工程.Name), CustumDataGridViewComboBoxCell),
                SpecificType.中間検査,
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
            Else
                Me.DataGridView_他の今回申請以降の中間検査.CellComboBoxItemsAdd("特定工程",
                DirectCast(.Rows(rowIndex).Cells(他の今回申請以降の中間検査_特定工程.Name), CustumDataGridViewComboBoxCell))
            End If

            If .Rows.Count > 97 Then
                .AllowUserToAddRows = False
            End If
        End With

        For Each col As DataGridViewColumn In Me.DataGridView_他の今回申請以降の中間検査.Columns
            If col.Name = 他の今回申請以降の中間検査_No.Name Then Continue For
            If col.Name = 他の今回申請以降の中間検査_登録.Name Then Continue For

            With col.DefaultCellStyle
                .SelectionBackColor = GlobalConst.SelectionCellBackColor
                .SelectionForeColor = GlobalConst.SelectionCellForeColor
            End With
        Next
    End Sub

    ''' <summary>
    ''' Copies the earlier inspections of a previous application: DirectReturn is called instead of
    ''' ShowDialog, and the returned list replaces 今回申請以前の中間検査 outright.
    ''' </summary>
    Private Sub Button_前回の中間検査申請書から反映_Click(sender As Object, e As EventArgs) Handles Button_前回の中間検査申請書から反映.Click
        Try
            ' GetValues first stores the on-screen edits in the entity, so the SetValues call
            ' below does not drop them.
            Me.GetValues()

            Using advancedSearch As New 中間検査選択ダイアログ(_申請書_基本情報, 1, 1)
            advancedSearch.今回の特定工程 = True
            advancedSearch.SetEntity()
            advancedSearch.DirectReturn()
            If advancedSearch.今回申請以前の中間検査 IsNot Nothing Then
                ' A returned list of 100 or more entries loses its first entry, so 100 entries
                ' become 99 and 101 become 100.
                If advancedSearch.今回申請以前の中間検査.Count >= 100 Then
                    advancedSearch.今回申請以前の中間検査.RemoveAt(0)
                End If
                _中間検査申請書.第三面.今回申請以前の中間検査 = advancedSearch.今回申請以前の中間検査
                Me.SetValues(_中間検査申請書.第三面)
                Me.DataGridView_今回申請以前の中間検査.ClearSelection()
                Me.DataGridView_今回申請以降の中間検査.ClearSelection()
                'あらかじめここでタブ切り替えをすると、DataGridView_他の今回申請以前の中間検査のColumn幅が0になるみたいで、
                'タブ切り替え後に設定を行う
                If advancedSearch.今回申請以前の中間検査.Count <= 2 Then
                    If advancedSearch.今回申請以前の中間検査(1).検査機関 <> String.Empty Then
                        Me.DataGridView_今回申請以前の中間検査.CurrentCell = Me.DataGridView_今回申請以前の中間検査(4, 1)
                    Else
                        Me.DataGridView_今回申請以前の中間検査.CurrentCell = Me.DataGridView_今回申請以前の中間検査(4, 0)
                    End If
                Else
                    Me.TabControl_中間検査申請書_第三面.SelectTab(Me.TabPage_他の今回申請以前の中間検査.Name)
                    Me.DataGridView_他の今回申請以前の中間検査.CurrentCell = Me.DataGridView_他の今回申請以前の中間検査(5, advancedSearch.今回申請以前の中間検査.Count - 3)
                End If
            End If
            ' The 有 radio button is set whenever this handler gets this far, even when the dialog
            ' returned no list.
            Me.RadioButton_今回申請以前の中間検査チェック_有.Checked = True
            End Using
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick later inspections from a previous application in the dialog, and replaces
    ''' 今回申請以降の中間検査 with that choice.
    ''' </summary>
    Private Sub Button_前回の中間検査申請書から選択_Click(sender As Object, e As EventArgs) Handles Button_前回の中間検査申請書から選択.Click
        Try
            Me.GetValues()

            Using advancedSearch As New 中間検査選択ダイアログ(_申請書_基本情報, 2, 2)

            '今回申請以降の中間検査チェックがTrueで引き継いだ場合や過去一度でも変更した場合は
            '変更後の申請書ID以降をプロパティにセットする
            If advancedSearch.今回申請以降の中間検査チェック = False Then
                'リセット処理を反映
                advancedSearch.ResetRequestDocumentID()
            End If

            ' ShowDialog blocks until the dialog closes; when its list comes back Nothing, both
            ' the entity and the screen are left unchanged.
            advancedSearch.ShowDialog()
            If advancedSearch.今回申請以降の中間検査 IsNot Nothing Then
                _中間検査申請書.第三面.今回申請以降の中間検査 = advancedSearch.今回申請以降の中間検査
                ' A non-empty result also sets 今回申請以降の中間検査チェック to "1" before SetValues redraws the
                ' page.
                If advancedSearch.今回申請以降の中間検査.Count > 0 Then
                    中間検査申請書.第三面.今回申請以降の中間検査チェック = "1"
                End If
                Me.SetValues(_中間検査申請書.第三面)
                Me.DataGridView_今回申請以前の中間検査.ClearSelection()
                Me.DataGridView_今回申請以降の中間検査.ClearSelection()
            End If
            End Using
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    '確認申請書からセット
    Private Sub Button_確認申請書から選択_Click(sender As Object, e As EventArgs) Handles Button_確認申請書から選択.Click
        Try
            Me.GetValues()

            ' Same flow as the previous-application button, but the dialog is opened with other
            ' arguments, and the reset depends on 特定工程工事終了予定年月日チェック instead.
            Using advancedSearch As New 中間検査選択ダイアログ(_申請書_基本情報, 0, 2)

            '特定工程工事終了予定年月日チェックがTrueの場合は
            '変更後の申請書ID以降をプロパティにセットする
            If advancedSearch.特定工程工事終了予定年月日チェック = False Then
                'リセット処理を反映
                advancedSearch.ResetRequestDocumentID()
            End If

            advancedSearch.ShowDialog()
            If advancedSearch.今回申請以降の中間検査 IsNot Nothing Then
                _中間検査申請書.第三面.今回申請以降の中間検査 = advancedSearch.今回申請以降の中間検査
                If advancedSearch.今回申請以降の中間検査.Count > 0 Then
                    中間検査申請書.第三面.今回申請以降の中間検査チェック = "1"
                End If
                Me.SetValues(_中間検査申請書.第三面)
                Me.DataGridView_今回申請以前の中間検査.ClearSelection()
                Me.DataGridView_今回申請以降の中間検査.ClearSelection()
            End If
            End Using
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The three buttons below only switch the tab control to the matching 他の page; the Leave
    ''' handlers of those pages store what was typed there.
    ''' </summary>
    Private Sub Button_今回申請以前の中間検査_Click(sender As Object, e As EventArgs) Handles Button_今回申請以前の中間検査.Click
        Try
            Me.TabControl_中間検査申請書_第三面.SelectTab(Me.TabPage_他の今回申請以前の中間検査.Name)
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_今回申請以降の中間検査_Click(sender As Object, e As EventArgs) Handles Button_今回申請以降の中間検査.Click
        Try
            Me.TabControl_中間検査申請書_第三面.SelectTab(Me.TabPage_他の今回申請以降の中間検査.Name)
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_他の確認以降の軽微な変更の概要_Click(sender As Object, e As EventArgs) Handles Button_他の確認以降の軽微な変更の概要.Click
        Try
            Me.TabControl_中間検査申請書_第三面.SelectTab(Me.TabPage_他の確認以降の軽微な変更の概要.Name)
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Checking 新築 disables all six other construction kinds, and unchecking it enables them again.
    ''' </summary>
    Private Sub CheckBox_新築_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_新築.CheckedChanged
        Try
            If Me.CheckBox_新築.Checked Then
                Me.CheckBox_増築.Enabled = False
                Me.CheckBox_改築.Enabled = False
                Me.CheckBox_移転.Enabled = False
                Me.CheckBox_大規模の修繕.Enabled = False
                Me.CheckBox_大規模の模様替.Enabled = False
                Me.CheckBox_建築設備の設置.Enabled = False
            Else
                Me.CheckBox_増築.Enabled = True
                Me.CheckBox_改築.Enabled = True
                Me.CheckBox_移転.Enabled = True
                Me.CheckBox_大規模の修繕.Enabled = True
                Me.CheckBox_大規模の模様替.Enabled = True
                Me.CheckBox_建築設備の設置.Enabled = True
            End If
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_増築_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_増築.CheckedChanged,
                                                                                      CheckBox_改築.CheckedChanged,
                                                                                      CheckBox_移転.CheckedChanged,
                                                                                      CheckBox_大規模の修繕.CheckedChanged,
                                                                                      CheckBox_大規模の模様替.CheckedChanged,
                                                                                      CheckBox_建築設備の設置.CheckedChanged
        Try
            ' 新築 stays disabled while any of the six other kinds is checked, so 新築 and the others
            ' can't be chosen together on screen.
            If Me.CheckBox_増築.Checked OrElse
                Me.CheckBox_改築.Checked OrElse
                Me.CheckBox_移転.Checked OrElse
                Me.CheckBox_大規模の修繕.Checked OrElse
                Me.CheckBox_大規模の模様替.Checked OrElse
                Me.CheckBox_建築設備の設置.Checked Then
                Me.CheckBox_新築.Enabled = False
            Else
                Me.CheckBox_新築.Enabled = True
            End If
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_申請する工事の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_申請する工事の概要.Leave
        Try
            ' Leaving the summary tab saves its fields into the entity through GetValues, so the
            ' dialog buttons and the other tabs see current values.
            Me.GetValues()
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の今回申請以前の中間検査_Leave(sender As Object, e As EventArgs) Handles TabPage_他の今回申請以前の中間検査.Leave
        Try
            '一旦、ボタン操作で追加された項目を除く
            _中間検査申請書.第三面.今回申請以前の中間検査.RemoveRange(2, _中間検査申請書.第三面.今回申請以前の中間検査.Count - 2)
            ' Every row, the blank new-record row included, is read into a new entity, and each
            ' empty cell maps to Nothing.
            For Each dgvr As DataGridViewRow In DataGridView_他の今回申請以前の中間検査.Rows

                Dim dataEntity As New Entity.中間検査申請書_第三面_今回申請以前の中間検査

                Dim No As DataGridViewTextBoxColumn = 他の今回申請以前の中間検査_No
                If dgvr.Cells(No.Name).Value IsNot Nothing AndAlso dgvr.Cells(No.Name).Value.ToString <> String.Empty Then
                    dataEntity.番号 = ValInt(dgvr.Cells(No.Name).Value.ToString)
                Else
                    dataEntity.番号 = Nothing
                End If
                No = Nothing

                Dim d_検査機関 As DataGridViewComboBoxColumn = 他の今回申請以前の中間検査_検査機関
                If dgvr.Cells(d_検査機関.Name).Value IsNot Nothing AndAlso dgvr.Cells(d_検査機関.Name).Value.ToString <> String.Empty Then
                    ' With CAPSNET on, any non-empty body becomes 他機関. Otherwise the shown name is
                    ' matched against Get検査機関名(1) and (2), and a name matching neither leaves 検査機関
                    ' unset.
                    If AppSettings.GetCapsNetEnabled Then 'キャップスネット
                        dataEntity.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                    ElseIf dgvr.Cells(d_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        dataEntity.検査機関 = GlobalConst.検査機関.当機関.ToString("D")
                    ElseIf dgvr.Cells(d_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(2) Then
                        dataEntity.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                    End If
                Else
                    dataEntity.検査機関 = Nothing
                End If
                d_検査機関 = Nothing

                Dim d_回数 As CustomMaskedTextBoxColumn = 他の今回申請以前の中間検査_回数
                Dim mask As String = Const回数mask
                ' The mask characters are removed before the emptiness test, so a cell holding
                ' only the mask counts as empty; whatever remains is parsed with ValInt.
                If dgvr.Cells(d_回数.Name).Value IsNot Nothing AndAlso ReplaceMask(dgvr.Cells(d_回数.Name).Value.ToString, mask) <> String.Empty Then
                    dataEntity.回数 = CommonTools.ValInt(CommonTools.ReplaceMask(dgvr.Cells(d_回数.Name).Value.ToString, mask))
                Else
                    dataEntity.回数 = Nothing
                End If
                d_回数 = Nothing

                Dim d_工程 As CustumDataGridViewComboBoxColumn = 他の今回申請以前の中間検査_特定工程
                If dgvr.Cells(d_工程.Name).Value IsNot Nothing AndAlso dgvr.Cells(d_工程.Name).Value.ToString <> String.Empty Then
                    dataEntity.特定工程 = dgvr.Cells(d_工程.Name).Value.ToString
                Else
                    dataEntity.特定工程 = Nothing
                End If
                d_工程 = Nothing

                Dim d_交付者 As CustomTextBoxColumnHiragana = 他の今回申請以前の中間検査_合格証交付者
                If dgvr.Cells(d_交付者.Name).Value IsNot Nothing AndAlso dgvr.Cells(d_交付者.Name).Value.ToString <> String.Empty Then
                    dataEntity.中間検査合格証交付者 = dgvr.Cells(d_交付者.Name).Value.ToString
                Else
                    dataEntity.中間検査合格証交付者 = Nothing
                End If
                d_交付者 = Nothing

                Dim d_番号 As CustomTextBoxColumnHiragana = 他の今回申請以前の中間検査_合格証番号
                If dgvr.Cells(d_番号.Name).Value IsNot Nothing AndAlso dgvr.Cells(d_番号.Name).Value.ToString <> String.Empty Then
                    ' The number is trimmed only for the body named by Get検査機関名(1). A value that
                    ' starts with 第 plus 確認済証接頭語 and ends in 号 keeps just the middle, so with a
                    ' prefix ABC, 第ABC123号 becomes 123. Any other value is stored as typed.
                    If dgvr.Cells(他の今回申請以前の中間検査_検査機関.Name).Value IsNot Nothing AndAlso dgvr.Cells(他の今回申請以前の中間検査_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        Dim strNo As String = dgvr.Cells(d_番号.Name).Value.ToString
                        Dim k As New CALMETRO.Entity.検査機関
                        If strNo.IndexOf("第" & k.確認済証接頭語) = 0 AndAlso strNo.LastIndexOf("号") = strNo.Length - 1 Then
                            strNo = strNo.Substring(k.確認済証接頭語.Length + 1)
                            strNo = strNo.Substring(0, strNo.Length - 1)
                        End If
                        k = Nothing
                        dataEntity.中間検査合格証番号 = strNo
                    Else
                        dataEntity.中間検査合格証番号 = dgvr.Cells(d_番号.Name).Value.ToString
                    End If
                Else
                    dataEntity.中間検査合格証番号 = Nothing
                End If
                d_番号 = Nothing

                Dim d_交付年月日 As CustumDataGridViewDatePickerColumn = 他の今回申請以前の中間検査_交付年月日
                If dgvr.Cells(d_交付年月日.Name).Value IsNot Nothing Then
                    Dim d As Date
                    ' A date that DateTryParse rejects is stored as Nothing, the same as an empty
                    ' cell.
                    If DateTryParse(dgvr.Cells(d_交付年月日.Name).Value.ToString, d) Then
                        dataEntity.交付年月日 = d
                    Else
                        dataEntity.交付年月日 = Nothing
                    End If
                Else
                    dataEntity.交付年月日 = Nothing
                End If
                d_交付年月日 = Nothing

                'Capsnet現場の注意点
                '「前回の申請書から選択」ボタンで中間検査欄（二回目以降の中間検査）にデータを持ってきた際に、
                '検査機関の内容でフィルタリングされて帳票に出力される、という機能がある
                'CAPSNET対応で検査機関を非表示にしても、このフィルタは使われるため、
                'リストに追加する条件の前に検査機関を必ず書いておくこと
                If AppSettings.GetCapsNetEnabled Then
                    dataEntity.検査機関 = Nothing
                End If

                '二行以上選択されていて追加対象が空行だったときに追加しないようにする
                If dataEntity.IsEmpty = False Then
                    If AppSettings.GetCapsNetEnabled Then 'キャップスネット
                        dataEntity.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                    End If
                    _中間検査申請書.第三面.今回申請以前の中間検査.Add(dataEntity)
                End If

            Next

        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the later-inspections list the same way: the first two entries are kept, and the 他の
    ''' grid's rows are appended after them.
    ''' </summary>
    Private Sub TabPage_他の今回申請以降の中間検査_Leave(sender As Object, e As EventArgs) Handles TabPage_他の今回申請以降の中間検査.Leave
        Try
            '一旦、ボタン操作で追加された項目を除く
            _中間検査申請書.第三面.今回申請以降の中間検査.RemoveRange(2, _中間検査申請書.第三面.今回申請以降の中間検査.Count - 2)
            For Each dgvr As DataGridViewRow In DataGridView_他の今回申請以降の中間検査.Rows

                Dim dataEntity As New Entity.中間検査申請書_第三面_今回申請以降の中間検査

                Dim No As DataGridViewTextBoxColumn = 他の今回申請以降の中間検査_No
                If dgvr.Cells(No.Name).Value IsNot Nothing AndAlso dgvr.Cells(No.Name).Value.ToString <> String.Empty Then
                    dataEntity.番号 = ValInt(dgvr.Cells(No.Name).Value.ToString)
                Else
                    dataEntity.番号 = Nothing
                End If
                No = Nothing

                Dim d_回数 As CustomMaskedTextBoxColumn = 他の今回申請以降の中間検査_回数
                Dim mask As String = Const回数mask
                If dgvr.Cells(d_回数.Name).Value IsNot Nothing AndAlso ReplaceMask(dgvr.Cells(d_回数.Name).Value.ToString, mask) <> String.Empty Then
                    dataEntity.回数 = ValInt(ReplaceMask(dgvr.Cells(d_回数.Name).Value.ToString, mask))
                Else
                    dataEntity.回数 = Nothing
                End If
                d_回数 = Nothing

                Dim d_工程 As CustumDataGridViewComboBoxColumn = 他の今回申請以降の中間検査_特定工程
                If dgvr.Cells(d_工程.Name).Value IsNot Nothing AndAlso dgvr.Cells(d_工程.Name).Value.ToString <> String.Empty Then
                    dataEntity.特定工程 = dgvr.Cells(d_工程.Name).Value.ToString
                Else
                    dataEntity.特定工程 = Nothing
                End If
                d_工程 = Nothing

                Dim d_工事終了予定年月日 As CustumDataGridViewDatePickerColumn = 他の今回申請以降の中間検査_特定工程工事終了予定年月日
                If dgvr.Cells(d_工事終了予定年月日.Name).Value IsNot Nothing Then
                    Dim d As Date
                    ' An unparsable end date is stored as Nothing, the same as an empty cell.
                    If DateTryParse(dgvr.Cells(d_工事終了予定年月日.Name).Value.ToString, d) Then
                        dataEntity.特定工程工事終了予定年月日 = d
                    Else
                        dataEntity.特定工程工事終了予定年月日 = Nothing
                    End If
                Else
                    dataEntity.特定工程工事終了予定年月日 = Nothing
                End If
                d_工事終了予定年月日 = Nothing

                dataEntity.IsEmpty()
                '回数&特定工程&特定工程工事終了予定年月日がすべて空の場合に絞り込むための条件
                If dataEntity.回数 Is Nothing AndAlso
                        dataEntity.特定工程 Is Nothing AndAlso
                        dataEntity.特定工程工事終了予定年月日 Is Nothing Then
                    Continue For
                End If
                _中間検査申請書.第三面.今回申請以降の中間検査.Add(dataEntity)

            Next

        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の確認以降の軽微な変更の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_他の確認以降の軽微な変更の概要.Leave
        Try
            ' The minor-changes page is a sub form, and its GetValues result replaces
            ' その他の確認以降の軽微な変更の概要 each time the page is left.
            _中間検査申請書.第三面.その他の確認以降の軽微な変更の概要 = Me.入力フォーム_他の確認以降の軽微な変更.GetValues()
        Catch ex As Exception
            Call OnError(ex, True)
        End Try
    End Sub

End Class
