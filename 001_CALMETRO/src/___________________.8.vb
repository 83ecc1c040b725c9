''' <summary>第三面</summary>
Partial Public Class 申請書作成画面_中間検査申請書_第三面
    Inherits MasterControl

    ''' <summary>
    ''' Writes the row number into the named column as the row index plus 3, so row 0 shows 3 and
    ''' row 2 shows 5.
    ''' </summary>
    Private Sub GridCreateNoColumn(activeGrid As DataGridView, RowIndex As Integer, ColumnName As String)
        activeGrid.Rows(RowIndex).Cells(ColumnName).Value = RowIndex + 3
    End Sub

    ''' <summary>
    ''' No列以外にComboBoxを使用している列のセルに値を設定し、必要に応じてComboBoxにアイテムを追加
    ''' </summary>
    ''' <param name="cellValue">ComboBoxに設定する値</param>
    ''' <param name="cell">ComboBoxCell</param>
    Private Sub GridCustomComboBoxCellAdd(cellValue As String, ByRef cell As NormalDataGridView.CustumDataGridViewComboBoxCell)
        ' The value is added to the cell's item list before it is assigned, so the combo box cell
        ' always holds a value that is in its own list. A Nothing value skips the add and clears
        ' the cell. A value already in the list is not added again.
        If cellValue IsNot Nothing AndAlso cell.Items.Contains(cellValue) = False Then '追加
            '値があり、かつセルにまだ存在しない場合
            cell.Items.Add(cellValue)
        End If
        cell.Value = cellValue
    End Sub



    ''' <summary>
    ''' Runs when editing starts in the certificate number column of either earlier-inspection grid.
    ''' If the row's inspection-body column holds the name returned by GlobalConst.Get検査機関名(1), the
    ''' stored "第" + prefix + number + "号" text is cut back to the bare number, so the user edits
    ''' only the number. DataGridView_CellEndEdit puts the wrapping back.
    ''' </summary>
    Private Sub DataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles DataGridView_今回申請以前の中間検査.CellBeginEdit, DataGridView_他の今回申請以前の中間検査.CellBeginEdit
        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)

            ' Other columns fall through the Select Case untouched, so only the two certificate
            ' number columns are rewritten.
            Select Case dgv.Columns(e.ColumnIndex).Name
                Case 申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name, 他の今回申請以前の中間検査_合格証番号.Name
                    Dim 検査機関colName As String = String.Empty
                    ' Each grid names its inspection-body column differently, so the column to
                    ' test is chosen from the sender grid's name.
                    Select Case dgv.Name
                        Case DataGridView_今回申請以前の中間検査.Name
                            検査機関colName = 申請する工事の概要_今回申請以前の中間検査_検査機関.Name
                        Case DataGridView_他の今回申請以前の中間検査.Name
                            検査機関colName = 他の今回申請以前の中間検査_検査機関.Name
                    End Select
                    ' An empty inspection-body cell, or any other body name, leaves the number as
                    ' typed.
                    If dgv.Rows(e.RowIndex).Cells(検査機関colName).Value IsNot Nothing AndAlso dgv.Rows(e.RowIndex).Cells(検査機関colName).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing AndAlso String.IsNullOrEmpty(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) = False Then
                            Dim Value As String = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString
                            Dim 機関 As New Entity.検査機関
                            ' The text is unwrapped only when it starts with "第" + 確認済証接頭語 and
                            ' ends with "号". With a prefix P, "第P123号" passes the test and "P123"
                            ' does not.
                            If Value.IndexOf("第" & 機関.確認済証接頭語) = 0 AndAlso Value.LastIndexOf("号") = Value.Length - 1 Then
                                ' Skips the one-character "第" plus the prefix length. With prefix
                                ' P, "第P123号" becomes "123号", and the next line drops the final
                                ' "号" to give "123".
                                Value = Value.Substring(機関.確認済証接頭語.Length + 1)
                                Value = Value.Substring(0, Value.Length - 1)
                            End If
                            機関 = Nothing
                            ' Writing the value back fires CellValueChanged. That handler only
                            ' rewrites this column when the inspection-body column itself changes.
                            dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Value
                        End If
                    End If
            End Select

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of DataGridView_CellBeginEdit. When editing ends on a certificate number whose row
    ''' names the body from GlobalConst.Get検査機関名(1), the bare number is wrapped as "第" + prefix +
    ''' number + "号".
    ''' </summary>
    Private Sub DataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_今回申請以前の中間検査.CellEndEdit, DataGridView_他の今回申請以前の中間検査.CellEndEdit
        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)

            Select Case dgv.Columns(e.ColumnIndex).Name
                Case 申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name, 他の今回申請以前の中間検査_合格証番号.Name
                    Dim 検査機関colName As String = String.Empty
                    Select Case dgv.Name
                        Case DataGridView_今回申請以前の中間検査.Name
                            検査機関colName = 申請する工事の概要_今回申請以前の中間検査_検査機関.Name
                        Case DataGridView_他の今回申請以前の中間検査.Name
                            検査機関colName = 他の今回申請以前の中間検査_検査機関.Name
                    End Select

                    ' Rows for any other body keep the number exactly as typed.
                    If dgv.Rows(e.RowIndex).Cells(検査機関colName).Value IsNot Nothing AndAlso dgv.Rows(e.RowIndex).Cells(検査機関colName).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        Dim 機関 As New Entity.検査機関
                        ' An empty or Nothing number is left alone, so a cleared cell does not
                        ' become "第" + prefix + "号".
                        If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing AndAlso String.IsNullOrEmpty(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) = False Then
                            ' With prefix P and an edited value of "123", the cell becomes
                            ' "第P123号".
                            dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "第" & 機関.確認済証接頭語 & dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString & "号"
                        End If
                        機関 = Nothing
                    End If
            End Select

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' 申請する工事の概要_今回申請以前の中間検査の検査機関が当機関だった時　合格証番号_第◯◯◯号の自動設定と合格証交付者の自動設定
    ''' </summary>
    Private Sub DataGridView_今回申請以前の中間検査_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_他の今回申請以前の中間検査.CellValueChanged, DataGridView_今回申請以前の中間検査.CellValueChanged
        Try
            ' Index -1 means a header row or column changed. No cell row can be read for it, so it
            ' is ignored.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If
            Dim targetRow As DataGridViewRow = DirectCast(sender, DataGridView).Rows(e.RowIndex)

            Dim 検査機関colName As String
            Dim 合格証番号colName As String
            Dim 合格証交付者colName As String
            Dim 回数colName As String
            Dim 交付年月日colName As String
            ' The two grids use different column names for the same five fields. The set used
            ' below is chosen by comparing the sender with the first grid by reference.
            If DirectCast(sender, DataGridView) Is DataGridView_今回申請以前の中間検査 Then
                検査機関colName = 申請する工事の概要_今回申請以前の中間検査_検査機関.Name
                合格証番号colName = 申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name
                合格証交付者colName = 申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Name
                回数colName = 申請する工事の概要_今回申請以前の中間検査_回数.Name
                交付年月日colName = 申請する工事の概要_今回申請以前の中間検査_交付年月日.Name
            Else
                検査機関colName = 他の今回申請以前の中間検査_検査機関.Name
                合格証番号colName = 他の今回申請以前の中間検査_合格証番号.Name
                合格証交付者colName = 他の今回申請以前の中間検査_合格証交付者.Name
                回数colName = 他の今回申請以前の中間検査_回数.Name
                交付年月日colName = 他の今回申請以前の中間検査_交付年月日.Name
            End If
            Select Case DirectCast(sender, DataGridView).Columns(e.ColumnIndex).Name

                ' Runs when the inspection-body value changes. Switching to the body from
                ' GlobalConst.Get検査機関名(1) fills in the issuer and wraps the number. Switching to
                ' anything else, or clearing it, unwraps the number and clears the issuer.
                Case 検査機関colName
                    If DirectCast(sender, DataGridView).Item(e.ColumnIndex, e.RowIndex).Value IsNot Nothing AndAlso DirectCast(sender, DataGridView).Item(e.ColumnIndex, e.RowIndex).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        Dim 機関 As New Entity.検査機関
                        Dim 発行者氏名 As String
                        Dim 交付年月日 As Date
                        ' The issuer comes from 機関.Get発行者名 for the row's issue date. If the date
                        ' cell is empty or does not parse, it falls back to the configured
                        ' Representative.
                        If targetRow.Cells(交付年月日colName).Value IsNot Nothing AndAlso CommonTools.DateTryParse(targetRow.Cells(交付年月日colName).Value.ToString, 交付年月日) Then
                            発行者氏名 = 機関.Get発行者名(交付年月日)
                        Else
                            発行者氏名 = AppSettings.UserConfig.Representative
                        End If
                        ' Organization and issuer name are joined with a half-width space here.
                        ' The confirmation-certificate text box uses a full-width space.
                        targetRow.Cells(合格証交付者colName).Value = AppSettings.UserConfig.Organization & " " & 発行者氏名

                        If targetRow.Cells(合格証番号colName).Value IsNot Nothing AndAlso targetRow.Cells(合格証番号colName).Value.ToString <> String.Empty Then
                            Dim 合格通知書番号 As String = targetRow.Cells(合格証番号colName).Value.ToString
                            ' With prefix P and a stored number "123", the cell becomes "第P123号".
                            ' An empty number is set to String.Empty instead, so Nothing is
                            ' normalised to an empty string.
                            targetRow.Cells(合格証番号colName).Value = String.Format("第" & 機関.確認済証接頭語 & "{0:A}号", 合格通知書番号)
                        Else
                            targetRow.Cells(合格証番号colName).Value = String.Empty
                        End If
                        機関 = Nothing
                    Else
                        ' Leaving the body removes the "第" + prefix + "号" wrapping, using the same
                        ' test and cuts as DataGridView_CellBeginEdit. With prefix P, "第P123号"
                        ' goes back to "123". Text without that exact shape is kept as is.
                        If targetRow.Cells(合格証番号colName).Value IsNot Nothing AndAlso targetRow.Cells(合格証番号colName).Value.ToString <> String.Empty Then
                            Dim 合格通知書番号 As String = targetRow.Cells(合格証番号colName).Value.ToString
                            Dim 機関 As New Entity.検査機関
                            If 合格通知書番号.IndexOf("第" & 機関.確認済証接頭語) = 0 AndAlso 合格通知書番号.LastIndexOf("号") = 合格通知書番号.Length - 1 Then
                                合格通知書番号 = 合格通知書番号.Substring(機関.確認済証接頭語.Length + 1)
                                合格通知書番号 = 合格通知書番号.Substring(0, 合格通知書番号.Length - 1)
                            End If
                            機関 = Nothing
                            targetRow.Cells(合格証番号colName).Value = 合格通知書番号
                        Else
                            targetRow.Cells(合格証番号colName).Value = String.Empty
                        End If
                        ' The issuer is cleared only when it holds text, so an already empty cell
                        ' is not written again.
                        If targetRow.Cells(合格証交付者colName).Value IsNot Nothing AndAlso targetRow.Cells(合格証交付者colName).Value.ToString <> String.Empty Then
                            targetRow.Cells(合格証交付者colName).Value = String.Empty
                        End If
                    End If
                ' NameOf yields the field name, so this case matches only while the column's Name
                ' equals its field name. Only this grid's date column can match here.
                Case NameOf(申請する工事の概要_今回申請以前の中間検査_交付年月日)
                    ' After Set和暦 runs on the date cell, the issuer is recomputed from the new
                    ' date, but only for rows whose body is the one from GlobalConst.Get検査機関名(1).
                    DataGridView_今回申請以前の中間検査.Set和暦(sender, e, NameOf(申請する工事の概要_今回申請以前の中間検査_交付年月日))
                    If targetRow.Cells(検査機関colName).Value IsNot Nothing AndAlso targetRow.Cells(検査機関colName).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        Dim 機関 As New Entity.検査機関
                        Dim 交付年月日 As Date
                        ' An unparseable or empty date leaves the existing issuer text unchanged.
                        ' This differs from the body case, which falls back to Representative.
                        If targetRow.Cells(e.ColumnIndex).Value IsNot Nothing AndAlso CommonTools.DateTryParse(targetRow.Cells(e.ColumnIndex).Value.ToString, 交付年月日) Then
                            targetRow.Cells(合格証交付者colName).Value = AppSettings.UserConfig.Organization & " " & 機関.Get発行者名(交付年月日)
                        End If
                        機関 = Nothing
                    End If
                ' Same handling as the case above, for the date column of the other
                ' earlier-inspection grid.
                Case NameOf(他の今回申請以前の中間検査_交付年月日)
                    DataGridView_他の今回申請以前の中間検査.Set和暦(sender, e, NameOf(他の今回申請以前の中間検査_交付年月日))
                    If targetRow.Cells(検査機関colName).Value IsNot Nothing AndAlso targetRow.Cells(検査機関colName).Value.ToString = GlobalConst.Get検査機関名(1) Then
                        Dim 機関 As New Entity.検査機関
                        Dim 交付年月日 As Date
                        If targetRow.Cells(e.ColumnIndex).Value IsNot Nothing AndAlso CommonTools.DateTryParse(targetRow.Cells(e.ColumnIndex).Value.ToString, 交付年月日) Then
                            targetRow.Cells(合格証交付者colName).Value = AppSettings.UserConfig.Organization & " " & 機関.Get発行者名(交付年月日)
                        End If
                        機関 = Nothing
                    End If
                ' All remaining columns are handled here, but only a masked text box column named
                ' as the count column is reformatted.
                Case Else
                    If targetRow.Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(NormalDataGridView.DataGridViewMaskedTextBoxCell) Then
                        If DirectCast(sender, DataGridView).Columns(e.ColumnIndex).Name = 回数colName Then
                            ' Formatting happens only while the grid has a current cell. Values
                            ' set while no cell is current, for example after Validated clears it,
                            ' are left as they are.
                            If DirectCast(sender, DataGridView).CurrentCell IsNot Nothing Then
                                If targetRow.Cells(e.ColumnIndex).Value IsNot Nothing Then
                                    ' ReplaceMask with Const回数mask gives Str. An empty result
                                    ' clears the cell. Otherwise the number is rewritten as "第n回",
                                    ' so "003" becomes Convert.ToInt32 3 and then "第3回". Text that
                                    ' Convert.ToInt32 cannot parse throws and is reported through
                                    ' OnError.
                                    Dim Str As String = CommonTools.ReplaceMask(targetRow.Cells(e.ColumnIndex).Value.ToString, Const回数mask)
                                    ' Mono は同じ値を書いても CellValueChanged を起こすので、値が変わるときだけ書く
                                    If String.IsNullOrEmpty(Str) Then
                                        If targetRow.Cells(e.ColumnIndex).Value.ToString <> String.Empty Then DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                                    Else
                                        If targetRow.Cells(e.ColumnIndex).Value.ToString <> "第" & Convert.ToInt32(Str).ToString & "回" Then DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "第" & Convert.ToInt32(Str).ToString & "回"
                                    End If
                                End If
                            End If
                        End If
                    End If
            End Select
            targetRow = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the two later-inspection grids. Only the count column and one date column per grid
    ''' are processed; these grids have no inspection-body or issuer logic.
    ''' </summary>
    Private Sub DataGridView_今回申請以降の中間検査_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_今回申請以降の中間検査.CellValueChanged, DataGridView_他の今回申請以降の中間検査.CellValueChanged
        Try
            ' Header cells (index -1) are skipped, as in the earlier-inspection handler.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If
            Dim targetRow As DataGridViewRow = DirectCast(sender, DataGridView).Rows(e.RowIndex)
            Dim 回数colName As String
            If DirectCast(sender, DataGridView) Is DataGridView_今回申請以降の中間検査 Then
                回数colName = 申請する工事の概要_今回申請以降の中間検査_回数.Name
            Else
                回数colName = 他の今回申請以降の中間検査_回数.Name
            End If
            ' Each date case matches only its own grid's column name, taken with NameOf, and calls
            ' Set和暦 on that grid.
            Select Case DirectCast(sender, DataGridView).Columns(e.ColumnIndex).Name
                Case NameOf(申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日)
                    DataGridView_今回申請以降の中間検査.Set和暦(sender, e, NameOf(申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日))
                Case NameOf(他の今回申請以降の中間検査_特定工程工事終了予定年月日)
                    DataGridView_他の今回申請以降の中間検査.Set和暦(sender, e, NameOf(他の今回申請以降の中間検査_特定工程工事終了予定年月日))
                ' Count formatting works the same way as in the earlier-inspection handler: it
                ' needs a current cell, writes "第n回" or an empty string, and writes only when the
                ' text would change.
                Case Else
                    If targetRow.Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(NormalDataGridView.DataGridViewMaskedTextBoxCell) Then
                        If DirectCast(sender, DataGridView).Columns(e.ColumnIndex).Name = 回数colName Then
                            If DirectCast(sender, DataGridView).CurrentCell IsNot Nothing Then
                                If targetRow.Cells(e.ColumnIndex).Value IsNot Nothing Then
                                    Dim Str As String = CommonTools.ReplaceMask(targetRow.Cells(e.ColumnIndex).Value.ToString, Const回数mask)
                                    ' Mono は同じ値を書いても CellValueChanged を起こすので、値が変わるときだけ書く
                                    If String.IsNullOrEmpty(Str) Then
                                        If targetRow.Cells(e.ColumnIndex).Value.ToString <> String.Empty Then DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                                    Else
                                        If targetRow.Cells(e.ColumnIndex).Value.ToString <> "第" & Convert.ToInt32(Str).ToString & "回" Then DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "第" & Convert.ToInt32(Str).ToString & "回"
                                    End If
                                End If
                            End If
                        End If
                    End If
            End Select
            targetRow = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Only the own-body radio button is wired here. Because unchecking it in its group also raises
    ''' CheckedChanged, the other branches run whenever the selection moves to another option.
    ''' </summary>
    Private Sub RadioButton_検査機関_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_検査機関_確認済証を当機関から受けた.CheckedChanged
        Try
            Dim 検査機関 As New Entity.検査機関

            ' The "第" and "号" labels frame the confirmation number only for the own body. The "第"
            ' label text also carries 確認済証接頭語, after a full-width space.
            If RadioButton_検査機関_確認済証を当機関から受けた.Checked Then
                Label_確認済証番号_第.Visible = True
                Label_確認済証番号_号.Visible = True
                Label_確認済証番号_第.Text = "第　" & 検査機関.確認済証接頭語
                ' The issuer is based on the confirmation certificate issue date currently in the
                ' calendar control. The calendar handler below keeps it up to date when that date
                ' changes later.
                TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(JPCalendarControl_確認済証交付年月日.GetValue)

            ElseIf RadioButton_検査機関_確認済証を他機関から受けた.Checked Then
                ' For any other option, the frame labels are hidden and the issuer text is
                ' cleared, so text from the own body does not stay behind.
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
    ''' <summary>
    ''' Recomputes the confirmation certificate issuer from the new date, only while the own-body
    ''' radio button is checked. Otherwise the text box is left alone.
    ''' </summary>
    Private Sub JPCalendarControl_確認済証交付年月日_CalendarTextChange() Handles JPCalendarControl_確認済証交付年月日.CalendarTextChange
        Try
            If RadioButton_検査機関_確認済証を当機関から受けた.Checked Then
                Dim 検査機関 As New Entity.検査機関
                TextBox_確認済証交付者.Text = AppSettings.UserConfig.Organization & "　" & 検査機関.Get発行者名(JPCalendarControl_確認済証交付年月日.GetValue)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all four grids. Committing a dirty current cell when focus leaves pushes the typed
    ''' value into the cell, so CellValueChanged formatting runs before other controls read the
    ''' grid.
    ''' </summary>
    Private Sub DataGridView_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_今回申請以前の中間検査.Leave, DataGridView_今回申請以降の中間検査.Leave, DataGridView_他の今回申請以前の中間検査.Leave, DataGridView_他の今回申請以降の中間検査.Leave
        Try
            Select Case DirectCast(sender, DataGridView).Name
                Case DataGridView_今回申請以前の中間検査.Name
                    If DataGridView_今回申請以前の中間検査.IsCurrentCellDirty Then
                        DataGridView_今回申請以前の中間検査.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    ' Clearing the selection leaves no highlighted cells in a grid that no longer
                    ' has focus.
                    DataGridView_今回申請以前の中間検査.ClearSelection()
                Case DataGridView_今回申請以降の中間検査.Name
                    If DataGridView_今回申請以降の中間検査.IsCurrentCellDirty Then
                        DataGridView_今回申請以降の中間検査.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    DataGridView_今回申請以降の中間検査.ClearSelection()
                Case DataGridView_他の今回申請以前の中間検査.Name
                    If DataGridView_他の今回申請以前の中間検査.IsCurrentCellDirty Then
                        DataGridView_他の今回申請以前の中間検査.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    DataGridView_他の今回申請以前の中間検査.ClearSelection()
                Case DataGridView_他の今回申請以降の中間検査.Name
                    If DataGridView_他の今回申請以降の中間検査.IsCurrentCellDirty Then
                        DataGridView_他の今回申請以降の中間検査.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    End If
                    DataGridView_他の今回申請以降の中間検査.ClearSelection()
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this handler serves the two own grids only. Setting CurrentCell to Nothing
    ''' after validation leaves no cell current, so the count formatting above skips later
    ''' programmatic writes until the user enters a cell again.
    ''' </summary>
    Private Sub DataGridView_今回申請以前の中間検査_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_今回申請以前の中間検査.Validated, DataGridView_今回申請以降の中間検査.Validated
        Select Case DirectCast(sender, DataGridView).Name
            Case DataGridView_今回申請以前の中間検査.Name
                DataGridView_今回申請以前の中間検査.CurrentCell = Nothing
            Case DataGridView_今回申請以降の中間検査.Name
                DataGridView_今回申請以降の中間検査.CurrentCell = Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Copies the lot-number address into the residence address. The prefecture is copied by
    ''' SelectedIndex, which relies on both combo boxes listing the same prefectures in the same
    ''' order.
    ''' </summary>
    Private Sub Button_地名地番の内容を住居表示にコピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_地名地番の内容を住居表示にコピー.Click
        Try
            ComboBox_住居表示_都道府県.SelectedIndex = ComboBox_地名地番_都道府県.SelectedIndex
            TextBox_住居表示_市区郡.Text = TextBox_地名地番_市区郡.Text
            TextBox_住居表示_区町村.Text = TextBox_地名地番_区町村.Text
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enables both earlier-inspection grids and restores the normal background. Rows can be added
    ''' again to the grid for other inspections.
    ''' </summary>
    Private Sub RadioButton_今回申請以前の中間検査チェック_有_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_今回申請以前の中間検査チェック_有.CheckedChanged
        Try
            If RadioButton_今回申請以前の中間検査チェック_有.Checked Then
                DataGridView_今回申請以前の中間検査.Enabled = True
                DataGridView_今回申請以前の中間検査.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor

                DataGridView_他の今回申請以前の中間検査.Enabled = True
                DataGridView_他の今回申請以前の中間検査.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor

                DataGridView_他の今回申請以前の中間検査.AllowUserToAddRows = True
                ' PerformLayout is called after AllowUserToAddRows is turned on, so the new-row
                ' entry exists before the row count is read.
                DataGridView_他の今回申請以前の中間検査.PerformLayout()
                ' A count of 1 means only the new-row entry is present, for example after the 無
                ' handler cleared the grid. 他の今回申請以前の中間検査_AddedRow is then called for row 0.
                If DataGridView_他の今回申請以前の中間検査.Rows.Count = 1 Then
                    他の今回申請以前の中間検査_AddedRow(0)
                End If

                Button_前回の中間検査申請書から反映.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Switching to 無 asks for confirmation when either earlier-inspection grid still holds data,
    ''' then disables both grids and clears their contents.
    ''' </summary>
    Private Sub RadioButton_今回申請以前の中間検査チェック_無_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_今回申請以前の中間検査チェック_無.CheckedChanged
        Try
            If RadioButton_今回申請以前の中間検査チェック_無.Checked Then
                Dim OrExistsData As Boolean = False
                For Each R As DataGridViewRow In DataGridView_今回申請以前の中間検査.Rows
                    ' A row counts as empty when columns 0, 1, 2, 4, 5 and 6 are all Nothing or
                    ' empty. Column 3 is not checked, and the ?. operator treats Nothing as empty.
                    If String.IsNullOrEmpty(R.Cells.Item(0).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(1).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(2).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(4).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(5).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(6).Value?.ToString) Then Continue For
                    OrExistsData = True
                    Exit For
                Next
                For Each R As DataGridViewRow In DataGridView_他の今回申請以前の中間検査.Rows
                    ' In the other grid, columns 1, 2, 3, 5, 6 and 7 are checked, and columns 0
                    ' and 4 are ignored. The first non-empty row ends the scan.
                    If String.IsNullOrEmpty(R.Cells.Item(1).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(2).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(3).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(5).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(6).Value?.ToString) AndAlso String.IsNullOrEmpty(R.Cells.Item(7).Value?.ToString) Then Continue For
                    OrExistsData = True
                    Exit For
                Next
                If OrExistsData Then
                    ' If the user declines, checking 有 again raises that button's handler, which
                    ' re-enables the grids. The 無 button then fires again as unchecked and does
                    ' nothing.
                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                        RadioButton_今回申請以前の中間検査チェック_有.Checked = True
                        Exit Sub
                    End If
                End If

                DataGridView_今回申請以前の中間検査.Enabled = False
                DataGridView_今回申請以前の中間検査.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
                ' This grid keeps its rows. Only the same six columns that were checked above are
                ' set to Nothing, so column 3 keeps its value.
                For Each R As DataGridViewRow In DataGridView_今回申請以前の中間検査.Rows
                    R.Cells.Item(0).Value = Nothing
                    R.Cells.Item(1).Value = Nothing
                    R.Cells.Item(2).Value = Nothing
                    R.Cells.Item(4).Value = Nothing
                    R.Cells.Item(5).Value = Nothing
                    R.Cells.Item(6).Value = Nothing
                Next

                DataGridView_他の今回申請以前の中間検査.Enabled = False
                DataGridView_他の今回申請以前の中間検査.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
                ' Adding rows is turned off before Rows.Clear, so the cleared grid is left with no
                ' new-row entry. The 有 handler later relies on this when it checks for a single
                ' row.
                DataGridView_他の今回申請以前の中間検査.AllowUserToAddRows = False
                DataGridView_他の今回申請以前の中間検査.Rows.Clear()
                ' The backing list is cut down to its first two entries. For example, 5 entries
                ' become RemoveRange(2, 3), leaving 2, and lists of 2 or fewer are left untouched.
                If _中間検査申請書.第三面.今回申請以前の中間検査.Count > 2 Then
                    _中間検査申請書.第三面.今回申請以前の中間検査.RemoveRange(2, _中間検査申請書.第三面.今回申請以前の中間検査.Count - 2)
                End If

                ' The button that copies from the previous intermediate-inspection application
                ' stays disabled while 無 is selected.
                Button_前回の中間検査申請書から反映.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the earlier-inspection 有 handler, applied to the later-inspection grids. It
    ''' re-enables both grids, allows new rows in the other grid, seeds row 0 when only the new-row
    ''' entry exists, and enables the two selection buttons.
    ''' </summary>
    Private Sub RadioButton_今回申請以降の中間検査チェック_有_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_今回申請以降の中間検査チェック_有.CheckedChanged
        Try
            If RadioButton_今回申請以降の中間検査チェック_有.Checked Then
                DataGridView_今回申請以降の中間検査.Enabled = True
                DataGridView_今回申請以降の中間検査.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor

                DataGridView_他の今回申請以降の中間検査.Enabled = True
                DataGridView_他の今回申請以降の中間検査.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor

                DataGridView_他の今回申請以降の中間検査.AllowUserToAddRows = True
                DataGridView_他の今回申請以降の中間検査.PerformLayout()
                ' As in the earlier-inspection handler, a count of 1 right after PerformLayout
                ' means only the new-row entry is present.
                If DataGridView_他の今回申請以降の中間検査.Rows.Count = 1 Then
                    他の今回申請以降の中間検査_AddedRow(0)
                End If

                Button_確認申請書から選択.Enabled = True
                Button_前回の中間検査申請書から選択.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

End Class
