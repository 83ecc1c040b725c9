' Drives the third page of a completion-inspection application form. It sets the certificate
' issuer fields from the selected issuing body and the issue date, copies the lot-number address
' into the residential-address fields, and enables or clears two inspection-history grids. It also
' refills the specific-process combo cells in both grids. ReBindProcessItems takes those items
' either from the XML master file, keeping entries marked 完了検査 = "1" and the chosen group, or from
' the default list. The registration dialog opens from a button column in either grid; on OK it
' turns on the master checkbox, reloads the group list and rebinds. Handler exceptions go to
' OnError.
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class 申請書作成画面_完了検査申請書_第三面
    Inherits MasterControl
    ''' <summary>
    ''' Full-width space used to join the representative names in the issuer help popup.
    ''' </summary>
    Private Const vbIdeographicSpace As String = "　" '全角スペース

    '確認済証を出した機関チェック
    Private Sub RadioButton_検査機関_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_検査機関_確認済証を当機関から受けた.CheckedChanged
        ' This handler is bound only to the 当機関 radio button, so it also runs when that button
        ' loses its check. Picking 他機関 lands in the ElseIf branch, and having neither button
        ' selected lands in Else.
        Try
            Dim 検査機関 As New Entity.検査機関

            If RadioButton_検査機関_確認済証を当機関から受けた.Checked Then
                Label_確認済証番号_第.Visible = True
                Label_確認済証番号_号.Visible = True
                ' The prefix label reads "第", a full-width space, then the issuing body's
                ' certificate prefix, so the number the user types follows it.
                Label_確認済証番号_第.Text = "第　" & 検査機関.確認済証接頭語
                ' The issuer text is the configured organization, a full-width space and the
                ' issuer name for the current issue date. The calendar handler below repeats this
                ' so the name follows date changes.
                TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(JPCalendarControl_確認済証交付年月日.GetValue())

            ElseIf RadioButton_検査機関_確認済証を他機関から受けた.Checked Then
                Label_確認済証番号_第.Visible = False
                Label_確認済証番号_号.Visible = False
                TextBox_確認済証交付者.Text = String.Empty

            Else
                Label_確認済証番号_第.Visible = False
                Label_確認済証番号_号.Visible = False
                TextBox_確認済証交付者.Text = String.Empty

            End If

            検査機関 = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    'カレンダーコントロールでの日付変更処理(交付者変更処理)
    Private Sub JPCalendarControl_確認済証交付年月日_CalendarTextChange() Handles JPCalendarControl_確認済証交付年月日.CalendarTextChange
        Try
            ' The issuer is recomputed only when this body issued the certificate. Otherwise the
            ' field keeps whatever the user typed, or stays blank after the radio handler cleared
            ' it.
            If RadioButton_検査機関_確認済証を当機関から受けた.Checked Then
                Dim 検査機関 As New Entity.検査機関
                TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(JPCalendarControl_確認済証交付年月日.GetValue())
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' One Leave handler serves both grids and dispatches on the grid name. It commits any pending
    ''' cell edit so the typed value is not left in edit mode when focus moves away, then drops the
    ''' selection highlight.
    ''' </summary>
    Private Sub DataGridView_Leave(sender As Object, e As EventArgs) Handles DataGridView_検査経過.Leave, DataGridView_他の検査経過.Leave
        Try
            Dim dgv As DataGridView = sender

            Select Case dgv.Name
                Case DataGridView_検査経過.Name
                    'DataGridView_検査経過はフォーカスが外れた時に、IsCurrentCellDirtyがTrueだったら
                    If DataGridView_検査経過.IsCurrentCellDirty Then
                        '変更を反映
                        DataGridView_検査経過.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    DataGridView_検査経過.ClearSelection()
                Case DataGridView_他の検査経過.Name
                    'DataGridView_他の検査経過はフォーカスが外れた時に、IsCurrentCellDirtyがTrueだったら
                    If DataGridView_他の検査経過.IsCurrentCellDirty Then
                        '変更を反映
                        DataGridView_他の検査経過.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    DataGridView_他の検査経過.ClearSelection()
            End Select

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing CurrentCell after validation removes the leftover focus frame. Only the main
    ''' history grid does this.
    ''' </summary>
    Private Sub DataGridView_検査経過_Validated(sender As Object, e As EventArgs) Handles DataGridView_検査経過.Validated
        '選択されている不要な枠を解除
        DataGridView_検査経過.CurrentCell = Nothing
    End Sub

    Private Sub Button_地名地番の内容を住居表示にコピー_Click(sender As Object, e As EventArgs) Handles Button_地名地番の内容を住居表示にコピー.Click
        Try
            ' Copies the prefecture by index, so both prefecture combos must list the same items
            ' in the same order.
            ComboBox_住居表示_都道府県.SelectedIndex = ComboBox_地名地番_都道府県.SelectedIndex
            TextBox_住居表示_市区郡.Text = TextBox_地名地番_市区郡.Text
            TextBox_住居表示_区町村.Text = TextBox_地名地番_区町村.Text
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_検査経過チェック_有_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_検査経過チェック_有.CheckedChanged
        Try
            ' Only the checked transition is handled; the 無 handler does the disabling and
            ' clearing.
            If RadioButton_検査経過チェック_有.Checked Then
                DataGridView_検査経過.Enabled = True
                DataGridView_検査経過.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor

                DataGridView_他の検査経過.Enabled = True
                DataGridView_他の検査経過.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor
                ' Re-enabling AllowUserToAddRows brings back the new-row placeholder that the 無
                ' handler removed.
                DataGridView_他の検査経過.AllowUserToAddRows = True
                Me.DataGridView_他の検査経過.PerformLayout()

                ' A count of 1 means only the placeholder row exists, for example right after the
                ' 無 handler cleared the rows, so the first row is initialised through
                ' 他の検査経過_AddedRow(0).
                If Me.DataGridView_他の検査経過.Rows.Count = 1 Then
                    Me.他の検査経過_AddedRow(0)
                End If

                Button_前回の中間検査申請書から反映.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_検査経過チェック_無_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_検査経過チェック_無.CheckedChanged
        Try
            If RadioButton_検査経過チェック_無.Checked Then

                ' hasValue decides whether to ask before clearing. The scan checks only the
                ' columns that are cleared later: column 3 of the main grid and columns 0 and 4 of
                ' the other grid are skipped.
                Dim hasValue As Boolean = False

                For Each row As DataGridViewRow In DataGridView_検査経過.Rows
                    If String.IsNullOrEmpty(row.Cells(0).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(1).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(2).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(4).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(5).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(6).Value?.ToString()) Then
                        Continue For
                    End If

                    '入力があったらここで抜ける
                    hasValue = True
                    Exit For
                Next

                For Each row As DataGridViewRow In DataGridView_他の検査経過.Rows
                    If String.IsNullOrEmpty(row.Cells(1).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(2).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(3).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(5).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(6).Value?.ToString()) AndAlso
                         String.IsNullOrEmpty(row.Cells(7).Value?.ToString()) Then
                        Continue For
                    End If

                    '入力があったらここで抜ける
                    hasValue = True
                    Exit For
                Next

                ' If nothing was entered, the grids are cleared without asking. On any answer but
                ' Yes, setting 有 back to checked runs the 有 handler again, which re-enables the
                ' grids, and the clear below is skipped.
                If hasValue Then
                    If System.Windows.Forms.MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                        '「はい」が選択されなかった時は、処理を抜ける
                        RadioButton_検査経過チェック_有.Checked = True
                        Exit Sub

                    End If

                End If

                ' The main grid keeps its rows; only the user-entered cells are emptied, so its
                ' row layout survives.
                DataGridView_検査経過.Enabled = False
                DataGridView_検査経過.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor

                For Each row As DataGridViewRow In DataGridView_検査経過.Rows
                    row.Cells(0).Value = Nothing
                    row.Cells(1).Value = Nothing
                    row.Cells(2).Value = Nothing
                    row.Cells(4).Value = Nothing
                    row.Cells(5).Value = Nothing
                    row.Cells(6).Value = Nothing
                Next

                '他の検査経過はレコード全部削除
                DataGridView_他の検査経過.Enabled = False
                DataGridView_他の検査経過.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
                DataGridView_他の検査経過.AllowUserToAddRows = False
                DataGridView_他の検査経過.Rows.Clear()

                ' Trims the model's 検査経過 list to its first two entries. For example, 5 entries
                ' become RemoveRange(2, 3), leaving 2; with 2 or fewer entries nothing changes.
                If ((_完了検査申請書.第三面.検査経過.Count > 2)) Then
                    _完了検査申請書.第三面.検査経過.RemoveRange(2, _完了検査申請書.第三面.検査経過.Count - 2)
                End If

                Button_前回の中間検査申請書から反映.Enabled = False

            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_検査経過_特定工程マスタの内容を表示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_検査経過_特定工程マスタの内容を表示.CheckedChanged
        Try
            ' When unchecked, the group text is blanked as well as hidden, so a stale group is not
            ' applied the next time the master list is shown.
            If CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
                Me.ComboBox_検査経過_特定工程マスタグループ.Visible = True
            Else
                Me.ComboBox_検査経過_特定工程マスタグループ.Visible = False
                Me.ComboBox_検査経過_特定工程マスタグループ.Text = String.Empty
            End If

            Me.ReBindProcessItems()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ComboBox_検査経過_特定工程マスタグループ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_検査経過_特定工程マスタグループ.SelectedIndexChanged
        Try
            Me.ReBindProcessItems()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the process combo in each row from the master data for the given group. The cell's
    ''' current value is captured before the clear and added back if the new list lacks it. This
    ''' keeps existing entries displayable, because a combo cell whose value is not among its items
    ''' raises a DataError.
    ''' </summary>
    Private Sub MasterProcessItemAdd(ByVal dgv As NormalDataGridView, ByVal columnName As String, ByVal group As String)

        For Each row As DataGridViewRow In dgv.Rows

            Dim cell As NormalDataGridView.CustumDataGridViewComboBoxCell = row.Cells(columnName)
            Dim selectedItem = cell.Value
            cell.Items.Clear()

            dgv.SpecificProcessItemsAdd(cell, NormalDataGridView.SpecificType.完了検査, group)

            If selectedItem IsNot Nothing AndAlso Not String.IsNullOrEmpty(selectedItem.ToString()) Then
                If Not cell.Items.Contains(selectedItem.ToString()) Then
                    cell.Items.Add(selectedItem.ToString())
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same refill as MasterProcessItemAdd, but the items come from the grid's default 特定工程 list
    ''' instead of the master file.
    ''' </summary>
    Private Sub DefaultProcessItemAdd(ByVal dgv As NormalDataGridView, ByVal columnName As String)

        For Each row As DataGridViewRow In dgv.Rows

            Dim cell As NormalDataGridView.CustumDataGridViewComboBoxCell = row.Cells(columnName)
            Dim selectedItem = cell.Value
            cell.Items.Clear()

            dgv.CellComboBoxItemsAdd("特定工程", cell)

            If selectedItem IsNot Nothing AndAlso Not String.IsNullOrEmpty(selectedItem.ToString()) Then
                If Not cell.Items.Contains(selectedItem.ToString()) Then
                    cell.Items.Add(selectedItem.ToString())
                End If
            End If
        Next
    End Sub

    Private Sub CallDialog(ByVal cellValue As String, ByVal group As String)
        ' Opens the registration dialog modally with the clicked cell's process text and the
        ' current group. Nothing on the form changes unless the dialog returns OK.
        Using dialog As New マスタ登録ダイアログ_特定工程(cellValue, group, マスタ登録ダイアログ_特定工程.RequestTypes.完了検査)

            With dialog
                .ShowDialog()

                If .DialogResult = System.Windows.Forms.DialogResult.OK Then
                    Dim cb As NormalCheckBox = Me.CheckBox_検査経過_特定工程マスタの内容を表示
                    ' Enabling and checking the master checkbox also fires its CheckedChanged
                    ' handler. After that, the group list is rebuilt with the current group text
                    ' kept and the grids are rebound, so newly registered entries appear.
                    cb.Enabled = True
                    cb.Checked = True
                    Call Set特定工程マスタグループリスト(Me.ComboBox_検査経過_特定工程マスタグループ, Me.ComboBox_検査経過_特定工程マスタグループ.Text)
                    Call ReBindProcessItems()
                End If
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Both grids are rebound together, so their process lists always come from the same source and
    ''' group.
    ''' </summary>
    Private Sub ReBindProcessItems()
        If Me.CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
            MasterProcessItemAdd(Me.DataGridView_検査経過, Me.申請する工事の概要_検査経過_特定工程.Name, Me.ComboBox_検査経過_特定工程マスタグループ.Text)
            MasterProcessItemAdd(Me.DataGridView_他の検査経過, Me.他の検査経過_特定工程.Name, Me.ComboBox_検査経過_特定工程マスタグループ.Text)
        Else
            DefaultProcessItemAdd(Me.DataGridView_検査経過, Me.申請する工事の概要_検査経過_特定工程.Name)
            DefaultProcessItemAdd(Me.DataGridView_他の検査経過, Me.他の検査経過_特定工程.Name)

        End If
    End Sub

    ''' <summary>
    ''' Returns False when the master file is missing. Otherwise it is True when any child of the
    ''' root has a 完了検査 element equal to "1".
    ''' </summary>
    Private Function IsUsefulMaster() As Boolean
        If Not System.IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程()) Then Return False

        With System.Xml.Linq.XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程()).Elements()
            Return .Any(Function(x) x.Element("完了検査").Value = "1")
        End With
    End Function


    Private Sub Set特定工程マスタグループリスト(ByVal comboBox As ComboBox, Optional ByVal selectedValue As String = Nothing)
        ' The leading empty item lets the user choose no group.
        comboBox.Items.Clear()
        comboBox.Items.Add(String.Empty)

        If System.IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程()) Then
            ' Takes the group of each 特定工程マスタ under マスタ情報 whose first 完了検査 child is "1". Empty
            ' groups are dropped, duplicates removed and the rest sorted. For example, groups "B",
            ' "A", "B", "" give the items "", "A", "B".
            Dim q = (From x In XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程()).Elements("マスタ情報").Elements("特定工程マスタ") Where x.Elements("完了検査").Value = "1").Elements("グループ")
            For Each value In (From y In q Where Not String.IsNullOrEmpty(y.Value) Select groupValue = y.Value).Distinct().OrderBy(Function(x) x)
                comboBox.Items.Add(value)
            Next
        End If

        ' Setting the text after rebuilding the items restores the caller's group. Passing Nothing
        ' leaves the combo as it is after the rebuild.
        If selectedValue IsNot Nothing Then
            comboBox.Text = selectedValue
        End If
    End Sub

    Private Sub DataGridView_検査経過_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_検査経過.CellContentClick
        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            ' Row -1 is the header, so only real rows in the registration button column open the
            ' dialog.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = 申請する工事の概要_検査経過_登録.Index Then
                Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(申請する工事の概要_検査経過_特定工程.Name).Value
                Call CallDialog(If(cellValue IsNot Nothing, cellValue.ToString(), String.Empty), Me.ComboBox_検査経過_特定工程マスタグループ.Text)

            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_他の検査経過_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の検査経過.CellContentClick
        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = 他の検査経過_登録.Index Then
                ' When adding rows is allowed, the last row is the new-row placeholder and has no
                ' entry to register. For example, with Rows.Count = 3, a click on row 2 is
                ' ignored.
                If (dgv.Rows.Count - 1) <= e.RowIndex AndAlso dgv.AllowUserToAddRows Then
                    '登録ダイアログ呼び出ししない
                    Exit Sub
                End If

                ' The dialog is seeded with this row's process value, or an empty string if the
                ' cell is empty, plus the group currently selected on the form.
                Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(他の検査経過_特定工程.Name).Value
                Call CallDialog(If(cellValue IsNot Nothing, cellValue.ToString(), String.Empty), Me.ComboBox_検査経過_特定工程マスタグループ.Text)

            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub LinkLabel_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_交付者について.LinkClicked
        ' Shows a popup explaining that the certificate issuer's representative name depends on
        ' the issue date and listing the name to use for each date range.
        Try
            メッセージポップアップダイアログ.GetInstance.ShowMessage("下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" + vbCrLf +
                "※2026年8月26日以前の場合、代表者名を「山田" + vbIdeographicSpace + "太郎」" + vbCrLf +
                "※2021年8月26日以前の場合、代表者名を「佐藤" + vbIdeographicSpace + "次郎」" + vbCrLf +
                "※2015年8月27日以前の場合、代表者名を「鈴木" + vbIdeographicSpace + "三郎」", Me)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
End Class
