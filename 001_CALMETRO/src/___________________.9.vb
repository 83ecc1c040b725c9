' Manages the third page of the interim inspection application: the specified-process dropdowns,
' their master groups, and the grids of inspections before and after this application. Choosing
' "none" for later inspections asks for confirmation when data is present, then clears and locks
' both later-inspection grids and trims the form model's list to its first two entries. Three
' checkbox and group-combobox pairs decide whether process dropdowns list master-file items
' filtered by group or the default list; each ReBind method reads that checkbox and combobox text
' when it runs. Register buttons and grid button cells open the master registration dialog. After
' OK, the checkboxes are forced on, the group lists are reloaded from the master XML, and all
' process lists are rebound, in that order.
Imports System.IO

Partial Public Class 申請書作成画面_中間検査申請書_第三面
    Inherits MasterControl

    Private Sub RadioButton_今回申請以降の中間検査チェック_無_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_今回申請以降の中間検査チェック_無.CheckedChanged
        Try
            ' CheckedChanged fires both when this radio becomes checked and when it becomes
            ' unchecked, so only the checked transition does any work.
            If Not Me.RadioButton_今回申請以降の中間検査チェック_無.Checked Then
                Exit Sub
            End If

            '中間検査申請書の内容確認
            '「基礎工事又は躯体工事の中間検査以外の中間検査の場合」の項目に値が１件でも存在する場合、情報をクリアしていいか確認する

            Dim isEnableData As Boolean = False
            ' A row counts as holding data if any of columns 0, 1 or 3 has non-empty text; column
            ' 2 is not inspected. For example, a row with only column 3 filled sets the flag and
            ' stops the scan.
            For Each row As DataGridViewRow In Me.DataGridView_今回申請以降の中間検査.Rows
                If String.IsNullOrEmpty(row.Cells(0).Value?.ToString) AndAlso
                   String.IsNullOrEmpty(row.Cells(1).Value?.ToString) AndAlso
                   String.IsNullOrEmpty(row.Cells(3).Value?.ToString) Then
                    Continue For
                End If
                isEnableData = True
                Exit For
            Next

            ' The other-inspections grid is scanned on columns 1, 2 and 4 instead, and it can also
            ' set the flag when the first grid is empty.
            For Each row As DataGridViewRow In Me.DataGridView_他の今回申請以降の中間検査.Rows
                If String.IsNullOrEmpty(row.Cells(1).Value?.ToString) AndAlso
                   String.IsNullOrEmpty(row.Cells(2).Value?.ToString) AndAlso
                   String.IsNullOrEmpty(row.Cells(4).Value?.ToString) Then
                    Continue For
                End If
                isEnableData = True
                Exit For
            Next

            If isEnableData Then
                ' Any answer but Yes reverts the choice by checking the "有" radio. That unchecks
                ' this radio and re-enters this handler, which then leaves at the guard above, so
                ' nothing is cleared.
                If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                    Me.RadioButton_今回申請以降の中間検査チェック_有.Checked = True
                    Exit Sub
                End If
            End If

            '今回申請以降の中間検査
            Me.DataGridView_今回申請以降の中間検査.Enabled = False
            ' The fixed grid keeps its rows; only the three data columns are emptied, and it is
            ' disabled and shown with the delete background colour.
            Me.DataGridView_今回申請以降の中間検査.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor

            For Each row As DataGridViewRow In Me.DataGridView_今回申請以降の中間検査.Rows
                row.Cells(0).Value = Nothing '建築物
                row.Cells(1).Value = Nothing '全体計画確認番号
                row.Cells(3).Value = Nothing '確認済証交付年月日
            Next

            '他の今回申請以降の中間検査
            Me.DataGridView_他の今回申請以降の中間検査.Enabled = False
            Me.DataGridView_他の今回申請以降の中間検査.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
            ' New-row entry is switched off before clearing, so the grid ends with no rows at all
            ' instead of keeping a blank entry row.
            Me.DataGridView_他の今回申請以降の中間検査.AllowUserToAddRows = False 'セル追加禁止を設定
            Me.DataGridView_他の今回申請以降の中間検査.Rows.Clear() '行をクリア


            ' Only the first two model entries survive. A list of 5 runs RemoveRange(2, 3), which
            ' leaves indices 0 and 1; a list of 2 or fewer is left unchanged.
            If Me._中間検査申請書.第三面.今回申請以降の中間検査.Count > 2 Then
                Me._中間検査申請書.第三面.今回申請以降の中間検査.RemoveRange(2, Me._中間検査申請書.第三面.今回申請以降の中間検査.Count - 2)
            End If
            ' Both import buttons stay disabled while "none" is selected.
            Button_確認申請書から選択.Enabled = False
            Button_前回の中間検査申請書から選択.Enabled = False
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    '特定工程_特定工程_特定工程マスタの内容を表示のチェックが変更されたとき
    Private Sub CheckBox_特定工程_特定工程_特定工程マスタの内容を表示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.CheckedChanged
        Try
            '特定工程マスタの内容を表示されている場合
            If Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked Then
                Me.ComboBox_特定工程_特定工程マスタグループ.Visible = True
            Else
                ' Clearing the group text while hidden means the following rebind and later
                ' dialogs see no group.
                Me.ComboBox_特定工程_特定工程マスタグループ.Visible = False
                Me.ComboBox_特定工程_特定工程マスタグループ.Text = String.Empty
            End If

            ' The dropdown is rebuilt on every toggle, so switching between the master list and
            ' the default list takes effect at once.
            Me.ReBindCurrentProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    Private Sub CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.CheckedChanged
        Try

            If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Visible = True
            Else
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Visible = False
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text = String.Empty
            End If

            ' The rebind updates both the main grid and the other grid for inspections before this
            ' application.
            Me.ReBindBeforeProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.CheckedChanged
        Try
            If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Visible = True
            Else
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Visible = False
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text = String.Empty
            End If

            Me.ReBindAfterProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' 特定工程の特定工程マスタグループ名が切り替わったら、特定工程項目を差し替えます。
    ''' </summary>
    Private Sub ComboBox_特定工程_特定工程マスタグループ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_特定工程_特定工程マスタグループ.SelectedIndexChanged
        Try
            ReBindCurrentProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' 申請する工事の概要（今回申請以前の中間検査）特定工程マスタグループ名が切り替わったら、特定工程項目を差し替えます。
    ''' </summary>
    Private Sub ComboBox_今回申請以前の中間検査_特定工程マスタグループ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_今回申請以前の中間検査_特定工程マスタグループ.SelectedIndexChanged
        Try
            ReBindBeforeProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' 申請する工事の概要（今回申請以降の中間検査）特定工程マスタグループ名が切り替わったら、特定工程項目を差し替えます。
    ''' </summary>
    Private Sub ComboBox_今回申請以降の中間検査_特定工程マスタグループ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_今回申請以降の中間検査_特定工程マスタグループ.SelectedIndexChanged
        Try
            ReBindAfterProcessItems()

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 「特定工程」コンボボックス下に配置している”その他”ボタンを押下したら、特定工程ダイアログを呼び出します。
    ''' </summary>
    Private Sub Button_登録_Click(sender As Object, e As EventArgs) Handles Button_登録.Click
        Try
            ' The current process text and group are handed to the dialog as its starting values;
            ' on OK the dialog path rebuilds every list.
            Me.CallDialog(Me.ComboBox_特定工程.Text, Me.ComboBox_特定工程_特定工程マスタグループ.Text)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' For each row, this replaces the process cell's items with the master items for the given
    ''' group. If the value the cell held is not among the new items, it is appended so the value
    ''' stays selectable. For example, if a value of "X" is missing from the group's items, "X" is
    ''' added at the end.
    ''' </summary>
    Private Sub MasterProcessItemAdd(dgv As NormalDataGridView, columnName As String, group As String)
        For Each row As DataGridViewRow In dgv.Rows
            Dim specificCell As NormalDataGridView.CustumDataGridViewComboBoxCell = DirectCast(row.Cells(columnName), NormalDataGridView.CustumDataGridViewComboBoxCell)
            Dim cellValue As Object = specificCell.Value
            specificCell.Items.Clear()
            ' The value was read before Items.Clear, so the clear cannot lose it.
            dgv.SpecificProcessItemsAdd(specificCell, NormalDataGridView.SpecificType.中間検査, group)
            '現在設定している項目をいれる
            If cellValue IsNot Nothing AndAlso
                Not String.IsNullOrEmpty(cellValue.ToString) AndAlso
                Not specificCell.Items.Contains(cellValue.ToString) Then
                specificCell.Items.Add(cellValue.ToString)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same flow as MasterProcessItemAdd, but it fills the cell from the default "特定工程" list with
    ''' no group filter.
    ''' </summary>
    Private Sub DefaultProcessItemAdd(dgv As NormalDataGridView, columnName As String)
        For Each row As DataGridViewRow In dgv.Rows
            Dim specificCell As NormalDataGridView.CustumDataGridViewComboBoxCell = DirectCast(row.Cells(columnName), NormalDataGridView.CustumDataGridViewComboBoxCell)
            Dim cellValue As Object = specificCell.Value
            specificCell.Items.Clear()
            dgv.CellComboBoxItemsAdd("特定工程", specificCell)
            '現在設定している項目をいれる
            If cellValue IsNot Nothing AndAlso
                Not String.IsNullOrEmpty(cellValue.ToString) AndAlso
                Not specificCell.Items.Contains(cellValue.ToString) Then
                specificCell.Items.Add(cellValue.ToString)
            End If
        Next
    End Sub


    ''' <summary>
    ''' 今回申請以前特定工程マスタグループ名に応じて、申請する工事の概要の今回申請以前、他の選択項目を差し替えます。
    ''' </summary>
    Private Sub ReBindBeforeProcessItems()

        ' The checkbox state chooses the source, and both grids for the before-side are always
        ' rebuilt together with the same group text.
        If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
            Me.MasterProcessItemAdd(Me.DataGridView_今回申請以前の中間検査, 申請する工事の概要_今回申請以前の中間検査_特定工程.Name, Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
            Me.MasterProcessItemAdd(Me.DataGridView_他の今回申請以前の中間検査, 他の今回申請以前の中間検査_特定工程.Name, Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)

        Else
            Me.DefaultProcessItemAdd(Me.DataGridView_今回申請以前の中間検査, 申請する工事の概要_今回申請以前の中間検査_特定工程.Name)
            Me.DefaultProcessItemAdd(Me.DataGridView_他の今回申請以前の中間検査, 他の今回申請以前の中間検査_特定工程.Name)

        End If

    End Sub

    ''' <summary>
    ''' 今回申請以降から申請する工事の概要の今回申請以降、他の選択項目を差し替えます。
    ''' </summary>
    Private Sub ReBindAfterProcessItems()

        ' The after-side uses the same pattern, reading its own checkbox and group combobox.
        If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
            Me.MasterProcessItemAdd(Me.DataGridView_今回申請以降の中間検査, 申請する工事の概要_今回申請以降の中間検査_特定工程.Name, Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
            Me.MasterProcessItemAdd(Me.DataGridView_他の今回申請以降の中間検査, 他の今回申請以降の中間検査_特定工程.Name, Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
        Else
            Me.DefaultProcessItemAdd(Me.DataGridView_今回申請以降の中間検査, 申請する工事の概要_今回申請以降の中間検査_特定工程.Name)
            Me.DefaultProcessItemAdd(Me.DataGridView_他の今回申請以降の中間検査, 他の今回申請以降の中間検査_特定工程.Name)
        End If

    End Sub

    ''' <summary>
    ''' The items are cleared first so the two sources never mix; the current group text selects the
    ''' master subset.
    ''' </summary>
    Private Sub ReBindCurrentProcessItems()
        Me.ComboBox_特定工程.Items.Clear()
        If Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked Then
            Me.ComboBox_特定工程.SetSpecificProcessItems("中間検査", Me.ComboBox_特定工程_特定工程マスタグループ.Text)
        Else
            Me.ComboBox_特定工程.SetListItems("特定工程")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the master file exists and at least one top-level child of its root
    ''' has a "中間検査" element whose value is "1".
    ''' </summary>
    Private Function IsUsefulMaster() As Boolean

        If Not File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程()) Then
            Return False
        Else
            Return XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程()).Elements.Any(Function(x) x.Element("中間検査").Value = "1")
        End If
    End Function

    ''' <summary>
    ''' 特定工程マスタ登録ダイアログを表示します。
    ''' </summary>
    ''' <param name="cellValue"></param>
    ''' <param name="group"></param>
    Private Sub CallDialog(cellValue As String, group As String)

        ' The Using block disposes the dialog after it closes, whatever the result.
        Using dialog As New マスタ登録ダイアログ_特定工程(cellValue, group, マスタ登録ダイアログ_特定工程.RequestTypes.中間検査)
            With dialog
                .ShowDialog()
                If .DialogResult = DialogResult.OK Then
                    Dim checkBoxes As NormalCheckBox() =
                       {Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示,
                        Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示,
                        Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示
                    }

                    ' When a box changes from unchecked to checked, its CheckedChanged handler
                    ' runs, which shows its group combo and rebinds it. Boxes that were already
                    ' checked raise no event, which is why the explicit rebinds below are needed.
                    For Each checkBox In checkBoxes
                        With checkBox
                            .Enabled = True
                            .Checked = True
                        End With
                    Next

                    ' Each group list is reloaded with its current text as the value to restore.
                    ' That text is evaluated as an argument before the list is cleared, so the
                    ' user's group survives the reload.
                    Me.Set特定工程マスタグループリスト(Me.ComboBox_特定工程_特定工程マスタグループ, Me.ComboBox_特定工程_特定工程マスタグループ.Text)
                    Me.Set特定工程マスタグループリスト(Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ, Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
                    Me.Set特定工程マスタグループリスト(Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ, Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)

                    '特定工程そのものの事前項目を再作成
                    Me.ReBindBeforeProcessItems()
                    ' Rebinding runs after the group lists are reset because every ReBind method
                    ' reads the group combobox text.
                    Me.ReBindCurrentProcessItems()
                    Me.ReBindAfterProcessItems()

                End If
            End With
        End Using

    End Sub


    ''' <summary>
    ''' 　特定工程マスタグループ名リストを設定する
    ''' </summary>
    ''' <param name="comboBox"></param>
    Private Sub Set特定工程マスタグループリスト(comboBox As ComboBox, Optional selectedValue As String = Nothing)

        ' The leading empty item lets the user pick no group.
        comboBox.Items.Clear()
        comboBox.Items.Add(String.Empty)

        If File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程()) Then
            Dim doc = XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程())

            ' Only 特定工程マスタ entries flagged "1" for 中間検査 are used. Empty グループ values are dropped,
            ' and duplicates are merged and sorted. For example, groups B, A, B and "" give the
            ' list "", A, B.
            For Each value In doc.Elements("マスタ情報").Elements("特定工程マスタ").
                                       Where(Function(x) x.Element("中間検査").Value = "1").
                                       Elements("グループ").
                                       Where(Function(x) Not String.IsNullOrEmpty(x.Value)).
                                       Select(Function(x) x.Value).Distinct.OrderBy(Function(x) x)

                comboBox.Items.Add(value)

            Next

        End If

        ' Passing Nothing leaves the text as it stands after the reload, while an explicit value,
        ' even an empty one, is written back.
        If selectedValue IsNot Nothing Then
            comboBox.Text = selectedValue
        End If

    End Sub

    Private Sub DataGridView_今回申請以前の中間検査_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_今回申請以前の中間検査.CellContentClick
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)
            ' A negative row index is the header, so only clicks on a data row's register button
            ' column open the dialog.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Me.申請する工事の概要_今回申請以前の中間検査_登録.Index Then
                Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(Me.申請する工事の概要_今回申請以前の中間検査_特定工程.Name).Value
                ' An empty cell is passed as an empty string so the dialog always receives a
                ' non-null value.
                Me.CallDialog(If(cellValue IsNot Nothing, cellValue.ToString, String.Empty), Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_今回申請以降の中間検査_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_今回申請以降の中間検査.CellContentClick
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Me.申請する工事の概要_今回申請以降の中間検査_登録.Index Then
                Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(Me.申請する工事の概要_今回申請以降の中間検査_特定工程.Name).Value
                Me.CallDialog(If(cellValue IsNot Nothing, cellValue.ToString, String.Empty), Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_他の今回申請以前の中間検査_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の今回申請以前の中間検査.CellContentClick
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Me.他の今回申請以前の中間検査_登録.Index Then
                ' While new-row entry is allowed, the last row is the blank entry row and is
                ' ignored. With 3 rows counted, Count - 1 = 2, so rows 0 and 1 open the dialog and
                ' row 2 does not. When entry is off, every row qualifies.
                If dgv.Rows.Count - 1 > e.RowIndex OrElse Not dgv.AllowUserToAddRows Then
                    Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(Me.他の今回申請以前の中間検査_特定工程.Name).Value
                    Me.CallDialog(If(cellValue IsNot Nothing, cellValue.ToString, String.Empty), Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
                End If
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_他の今回申請以降の中間検査_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の今回申請以降の中間検査.CellContentClick
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Me.他の今回申請以降の中間検査_登録.Index Then
                ' Same guard as the before-side grid, here applied to the after-side
                ' other-inspections grid.
                If dgv.Rows.Count - 1 > e.RowIndex OrElse Not dgv.AllowUserToAddRows Then
                    Dim cellValue As Object = dgv.Rows(e.RowIndex).Cells(Me.他の今回申請以降の中間検査_特定工程.Name).Value
                    Me.CallDialog(If(cellValue IsNot Nothing, cellValue.ToString, String.Empty), Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
                End If
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    Private Sub LinkLabel_交付者について_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_交付者について.LinkClicked
        Try
            ' The guidance text is fixed and is shown through the shared message dialog obtained
            ' from GetInstance, with this form passed as the owner.
            Dim msg As String = "下記の確認済証交付年月日で確認済証交付者が異なりますので代表者名の修正をお願いします。" & vbCrLf &
                                "※2026年8月26日以前の場合、代表者名を「山田　太郎」" & vbCrLf &
                                "※2021年8月26日以前の場合、代表者名を「鈴木　一郎」" & vbCrLf &
                                "※2015年8月27日以前の場合、代表者名を「佐藤　次郎」"

            メッセージポップアップダイアログ.GetInstance().ShowMessage(msg, Me)

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

End Class
