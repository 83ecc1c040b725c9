' Fills the third page of a completion-inspection application form from its entity, and keeps the
' two inspection-history grids consistent while the user edits them. SetValues copies the address,
' work-type, certificate and remarks fields. It then splits the 検査経過 list: the first two entries
' go into the fixed two-row DataGridView_検査経過, and any later entries go into DataGridView_他の検査経過,
' numbered from 3. Both grids share the three edit handlers. They wrap or unwrap the interim
' certificate number as "第" + prefix + number + "号", re-derive the issuer, and normalize the count
' column whenever the row's 検査機関 cell equals GlobalConst.Get検査機関名(1).
Option Strict Off
Option Explicit On

Imports CALMETRO.Util.CommonTools


Partial Public Class 申請書作成画面_完了検査申請書_第三面
    Inherits MasterControl
    ''' <summary>
    ''' Copies the entity into the controls. It also pads _完了検査申請書.第三面.検査経過 to at least two entries.
    ''' Grid combo items are loaded before each cell value is set, so that a stored value can be
    ''' shown in its combo cell.
    ''' </summary>
    Private Sub SetValues(entity As CALMETRO.Entity.完了検査申請書_第三面)
        With entity
            '建築場所・設置場所又は築造場所
            With .建築場所_設置場所又は築造場所
                '建築物の所在地
                TextBox_地名地番_郵便番号.Text = .地名地番.郵便番号
                ' The prefecture combos are set through Text, so a stored value is written as the
                ' combo's text.
                ComboBox_地名地番_都道府県.Text = .地名地番.都道府県
                TextBox_地名地番_市区郡.Text = .地名地番.市区郡
                TextBox_地名地番_区町村.Text = .地名地番.区町村
                TextBox_地名地番_番地.Text = .地名地番.番地
                TextBox_住居表示_郵便番号.Text = .住居表示.郵便番号
                ComboBox_住居表示_都道府県.Text = .住居表示.都道府県
                TextBox_住居表示_市区郡.Text = .住居表示.市区郡
                TextBox_住居表示_区町村.Text = .住居表示.区町村
                TextBox_住居表示_番地.Text = .住居表示.番地
            End With

            '工事と種別
            With .工事種別
                ComboBox_工事種別_建築物の区分.Text = .建築物の区分
                ' Each work-type flag is nullable. A null flag leaves its box unchecked, and so
                ' does False.
                CheckBox_新築.Checked = If(.工事種別.新築, False)
                CheckBox_増築.Checked = If(.工事種別.増築, False)
                CheckBox_改築.Checked = If(.工事種別.改築, False)
                CheckBox_移転.Checked = If(.工事種別.移転, False)
                CheckBox_大規模の修繕.Checked = If(.工事種別.大規模の修繕, False)
                CheckBox_大規模の模様替.Checked = If(.工事種別.大規模の模様替, False)
                CheckBox_建築設備の設置.Checked = If(.工事種別.建築設備の設置, False)
                TextBox_工事種別_認証番号.Text = .検査の特例に係る認証番号
            End With

            '検査済証
            If .検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                RadioButton_検査機関_確認済証を他機関から受けた.Checked = True
            ElseIf .検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                RadioButton_検査機関_確認済証を当機関から受けた.Checked = True
            End If
            TextBox_確認済証番号.Text = .確認済証番号
            ' The date controls take the value through SetValue, not through a Text assignment.
            JPCalendarControl_確認済証交付年月日.SetValue(.確認済証交付年月日)
            TextBox_確認済証交付者.Text = .確認済証交付者
            JPCalendarControl_工事着手年月日.SetValue(.工事着手年月日)
            JPCalendarControl_工事完了年月日.SetValue(.工事完了年月日)
            ' The floor area goes through DecimalValue, so the textbox keeps the numeric value
            ' rather than a string.
            TextBox_検査対象床面積.DecimalValue = .検査対象床面積

            '検査の経過チェック
            If .検査経過チェック = "1" Then
                RadioButton_検査経過チェック_有.Checked = True
            ElseIf .検査経過チェック = "0" Then
                RadioButton_検査経過チェック_無.Checked = True
            End If

            ' The checkbox is only enabled when IsUsefulMaster returns True. When it is enabled, a
            ' null stored flag counts as checked, so the master group combo is shown and gets the
            ' saved group name.
            If IsUsefulMaster() Then
                CheckBox_検査経過_特定工程マスタの内容を表示.Enabled = True
                If .検査経過_特定工程マスタの内容を表示 = True OrElse .検査経過_特定工程マスタの内容を表示 Is Nothing Then
                    CheckBox_検査経過_特定工程マスタの内容を表示.Checked = True
                    ComboBox_検査経過_特定工程マスタグループ.Visible = True
                    ComboBox_検査経過_特定工程マスタグループ.Text = .検査経過_特定工程マスタグループ
                Else
                    ' An explicit False hides the group combo and empties its text. The grid loops
                    ' below then fall back to the plain "特定工程" item list.
                    CheckBox_検査経過_特定工程マスタの内容を表示.Checked = False
                    ComboBox_検査経過_特定工程マスタグループ.Visible = False
                    ComboBox_検査経過_特定工程マスタグループ.Text = String.Empty
                End If
            Else
                '使用可能なマスタなし
                CheckBox_検査経過_特定工程マスタの内容を表示.Enabled = False
                ' With no usable master, the checkbox is disabled and unchecked. This forces every
                ' grid row below onto the "特定工程" list.
                CheckBox_検査経過_特定工程マスタの内容を表示.Checked = False
                ComboBox_検査経過_特定工程マスタグループ.Visible = False
                ComboBox_検査経過_特定工程マスタグループ.Text = String.Empty
            End If

            '検査経過
            For i = 1 To 2
                ' Appends empty entries until the stored list has at least two items. For example,
                ' a list with one item gets one added and an empty list gets two, so the two fixed
                ' rows always have an entry to read.
                If _完了検査申請書.第三面.検査経過.Count < i Then
                    Dim tmp検査経過 = New CALMETRO.Entity.完了検査申請書_第三面_検査経過
                    _完了検査申請書.第三面.検査経過.Add(tmp検査経過)
                End If
            Next

            ' Clearing first keeps values from an earlier SetValues call out of the grid. Then
            ' RowCount fixes the grid at exactly two rows, which are entries 0 and 1.
            Me.DataGridView_検査経過.Rows.Clear()
            Me.DataGridView_検査経過.RowCount = 2
            For rIndex As Integer = 0 To 1
                ' The checkbox state chosen above decides each row's combo source. The rows get
                ' either the 完了検査 items of the selected master group or the generic "特定工程" list.
                If CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
                    '特定工程マスタから項目を抽出
                    Me.DataGridView_検査経過.SpecificProcessItemsAdd(CType(Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_特定工程.Name),
                        NormalDataGridView.CustumDataGridViewComboBoxCell),
                        NormalDataGridView.SpecificType.完了検査,
                        Me.ComboBox_検査経過_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_検査経過.CellComboBoxItemsAdd("特定工程", CType(Me.DataGridView_検査経過.
                                Rows(rIndex).Cells(申請する工事の概要_検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                Dim tmp_検査経過 As CALMETRO.Entity.完了検査申請書_第三面_検査経過
                ' Entry rIndex feeds grid row rIndex directly, since this grid holds list items 0
                ' and 1 only.
                tmp_検査経過 = .検査経過(rIndex)

                '特定工程(値がDBに登録されていたかもしれないので追加する)
                Me.GridCustomComboBoxCellAdd(tmp_検査経過.特定工程, CType(Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))

                '検査機関

                If tmp_検査経過.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                    '２行目検査機関名を設定
                    Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_検査機関.Name).Value = GlobalConst.Get検査機関名(1)

                ElseIf tmp_検査経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                    '２行目検査機関名を設定
                    Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_検査機関.Name).Value = GlobalConst.Get検査機関名(2)

                End If

                '回数
                If tmp_検査経過.回数.HasValue Then
                    ' For example, a 回数 of 2 displays "第2回". This is the same form that
                    ' CellValueChanged produces when the user types a count.
                    Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_回数.Name).Value = "第" & tmp_検査経過.回数 & "回"
                End If

                ' The stored value was added to the cell's items just before this, so the combo
                ' can display it even when it is not in the master list.
                Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_特定工程.Name).Value = tmp_検査経過.特定工程

                '中間検査合格証番号
                If (Not tmp_検査経過.中間検査合格証番号 Is Nothing) AndAlso Not String.IsNullOrEmpty(tmp_検査経過.中間検査合格証番号) Then
                    ' Only a 当機関 entry gets the "第" + prefix + "号" wrapping. A 他機関 entry, or any
                    ' other 検査機関 value, shows the number as stored.
                    If tmp_検査経過.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Dim kikan = New CALMETRO.Entity.検査機関
                        Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value = "第" & kikan.確認済証接頭語 & tmp_検査経過.中間検査合格証番号 & "号"
                        kikan = Nothing
                    ElseIf tmp_検査経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value = tmp_検査経過.中間検査合格証番号
                    Else
                        Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value = tmp_検査経過.中間検査合格証番号
                    End If

                End If

                '交付年月日
                If tmp_検査経過.交付年月日 IsNot Nothing Then
                    ' The nullable date is formatted as a four-digit year, a two-digit month and a
                    ' two-digit day with the Japanese unit characters. A null date leaves the cell
                    ' empty.
                    Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_交付年月日.Name).Value = tmp_検査経過.交付年月日.Value.ToString("yyyy年MM月dd日")
                End If

                ' The issuer is copied as stored. It is not recomputed here, because the
                ' CellValueChanged derivation only runs on user edits.
                Me.DataGridView_検査経過.Rows(rIndex).Cells(申請する工事の概要_検査経過_中間検査合格証交付者.Name).Value = tmp_検査経過.中間検査合格証交付者

                tmp_検査経過 = Nothing
            Next rIndex

            '確認以降の軽微な変更の概要
            With .確認以降の軽微な変更の概要
                ' These two fields come from the nested 確認以降の軽微な変更の概要 object, not from the page
                ' itself.
                TextBox_変更された設計図書の種類.Text = .変更された設計図書の種類
                TextBox_変更の概要.Text = .変更の概要
            End With

            '備考
            TextBox_備考.Text = .備考

            ' Cleared so that reloading never duplicates rows. Entries from index 2 onward fill
            ' this grid.
            Me.DataGridView_他の検査経過.Rows.Clear()
            'その他はあとまわし
            For rIndex As Integer = 2 To .検査経過.Count - 1
                ' Each row is added before its cells are addressed. Because the grid was just
                ' cleared, each new row is found at index rIndex - 2.
                Me.DataGridView_他の検査経過.Rows.Add()
                If CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
                    '特定工程マスタから項目を抽出
                    Me.DataGridView_他の検査経過.SpecificProcessItemsAdd(CType(Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_特定工程.Name),
                        NormalDataGridView.CustumDataGridViewComboBoxCell),
                        NormalDataGridView.SpecificType.完了検査,
                        Me.ComboBox_検査経過_特定工程マスタグループ.Text)
                Else
                    ' Same combo source choice as for the fixed grid, applied to the newly added
                    ' row.
                    Me.DataGridView_他の検査経過.CellComboBoxItemsAdd("特定工程", CType(Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                Dim tmp_検査経過 As CALMETRO.Entity.完了検査申請書_第三面_検査経過
                ' Reads the entity's entry for this grid row.
                tmp_検査経過 = .検査経過(rIndex)

                '特定工程(値がDBに登録されていたかもしれないので追加する)
                Me.GridCustomComboBoxCellAdd(tmp_検査経過.特定工程, CType(Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))

                'No
                Me.GridCreateNoColumn(Me.DataGridView_他の検査経過, rIndex - 2, Me.他の検査経過_No.Name)

                '検査機関


                If (Not tmp_検査経過.検査機関 Is Nothing) AndAlso Not String.IsNullOrEmpty(tmp_検査経過.検査機関) Then
                    If tmp_検査経過.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        '２行目検査機関名を設定
                        Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_検査機関.Name).Value = GlobalConst.Get検査機関名(1)

                    ElseIf tmp_検査経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        '２行目検査機関名を設定
                        Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_検査機関.Name).Value = GlobalConst.Get検査機関名(2)

                    End If

                End If

                '回数
                If tmp_検査経過.回数.HasValue Then
                    ' Same "第n回" display format as in the fixed grid.
                    Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_回数.Name).Value = "第" & tmp_検査経過.回数 & "回"
                End If



                ' Set after GridCustomComboBoxCellAdd, so the stored value is already among the
                ' cell's items.
                Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_特定工程.Name).Value = tmp_検査経過.特定工程


                '中間検査合格証番号
                If (Not tmp_検査経過.中間検査合格証番号 Is Nothing) AndAlso Not String.IsNullOrEmpty(tmp_検査経過.中間検査合格証番号) Then
                    ' Same wrapping rule as in the fixed grid: only 当機関 numbers get "第" + prefix +
                    ' "号".
                    If tmp_検査経過.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Dim kikan = New CALMETRO.Entity.検査機関
                        Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_中間検査合格証番号.Name).Value = "第" & kikan.確認済証接頭語 & tmp_検査経過.中間検査合格証番号 & "号"
                        kikan = Nothing
                    ElseIf tmp_検査経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_中間検査合格証番号.Name).Value = tmp_検査経過.中間検査合格証番号
                    Else
                        Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_中間検査合格証番号.Name).Value = tmp_検査経過.中間検査合格証番号
                    End If

                End If

                '交付年月日
                If tmp_検査経過.交付年月日 IsNot Nothing Then
                    ' Same date format as in the fixed grid.
                    Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_交付年月日.Name).Value = tmp_検査経過.交付年月日.Value.ToString("yyyy年MM月dd日")
                End If

                '中間検査合格証交付者
                Me.DataGridView_他の検査経過.Rows(rIndex - 2).Cells(他の検査経過_中間検査合格証交付者.Name).Value = tmp_検査経過.中間検査合格証交付者

                tmp_検査経過 = Nothing
            Next rIndex

            ' With 99 entries (2 fixed rows plus 97 here), the user can no longer add rows.
            ' Otherwise the last row also gets combo items. When user row adding is on, that last
            ' row is the blank new-row entry, so a row the user adds offers the same choices.
            If .検査経過.Count = 99 Then
                Me.DataGridView_他の検査経過.AllowUserToAddRows = False
            ElseIf Me.DataGridView_他の検査経過.Rows.Count > 0 Then
                If Me.CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
                    Me.DataGridView_他の検査経過.SpecificProcessItemsAdd(CType(Me.DataGridView_他の検査経過.Rows(Me.DataGridView_他の検査経過.Rows.Count - 1).Cells(他の検査経過_特定工程.Name),
                        NormalDataGridView.CustumDataGridViewComboBoxCell),
                        NormalDataGridView.SpecificType.完了検査,
                        Me.ComboBox_検査経過_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_他の検査経過.CellComboBoxItemsAdd("特定工程", CType(Me.DataGridView_他の検査経過.Rows(Me.DataGridView_他の検査経過.Rows.Count - 1).Cells(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
            End If

            ' The additional minor-change entries are handed to the nested input form's own
            ' SetValues.
            Me.入力フォーム_他の確認以降の軽微な変更.SetValues(.その他の確認以降の軽微な変更の概要)

        End With

        '選択背色設定(中間のみ)のためのループ
        For Each column As DataGridViewColumn In Me.DataGridView_他の検査経過.Columns
            ' The No and 登録 columns keep their own selection colors. Every other column gets the
            ' shared selection colors from GlobalConst.
            If column.Name <> 他の検査経過_No.Name AndAlso
               column.Name <> 他の検査経過_登録.Name Then
                With column.DefaultCellStyle
                    .SelectionBackColor = GlobalConst.SelectionCellBackColor
                    .SelectionForeColor = GlobalConst.SelectionCellForeColor
                End With
            End If
        Next column

    End Sub

    ''' <summary>
    ''' Writes the display number for a row of the extra grid. The offset is 3 because entries 1 and
    ''' 2 live in the fixed grid, so grid row 0 shows 3 and row 4 shows 7.
    ''' </summary>
    Private Sub GridCreateNoColumn(activeGrid As DataGridView, RowIndex As Integer, ColumnName As String)
        activeGrid.Rows(RowIndex).Cells(ColumnName).Value = RowIndex + 3
    End Sub
    ''' <summary>
    ''' Makes sure a stored value exists in the combo cell's items before it is assigned, so a value
    ''' missing from the current list can still be displayed. A Nothing value adds no item and still
    ''' clears the cell.
    ''' </summary>
    Private Sub GridCustomComboBoxCellAdd(cellValue As String, ByRef cell As NormalDataGridView.CustumDataGridViewComboBoxCell)
        If cellValue IsNot Nothing Then
            If Not cell.Items.Contains(cellValue) Then
                cell.Items.Add(cellValue)
            End If
        End If
        cell.Value = cellValue
    End Sub
    ''' <summary>
    ''' Before the interim certificate number is edited, this removes the "第" + prefix + "号"
    ''' wrapping so the user edits only the raw number. CellEndEdit puts the wrapping back.
    ''' </summary>
    Private Sub DataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView_検査経過.CellBeginEdit, DataGridView_他の検査経過.CellBeginEdit

        Try
            Dim clickedGrid As DataGridView
            clickedGrid = CType(sender, DataGridView)

            '中間検査合格証番号の場合は「第」と「号」を非表示とする
            If clickedGrid.Columns(e.ColumnIndex).Name = 申請する工事の概要_検査経過_中間検査合格証番号.Name OrElse
                clickedGrid.Columns(e.ColumnIndex).Name = 他の検査経過_中間検査合格証番号.Name Then
                Dim 検査機関名 As String
                検査機関名 = String.Empty

                ' Picks the 検査機関 column name that belongs to the grid being edited.
                Select Case clickedGrid.Name
                    Case DataGridView_検査経過.Name
                        検査機関名 = 申請する工事の概要_検査経過_検査機関.Name

                    Case DataGridView_他の検査経過.Name
                        検査機関名 = 他の検査経過_検査機関.Name

                End Select

                ' Unwraps only when the row's organization equals Get検査機関名(1) and the number cell
                ' is non-empty. Other rows hold the number unwrapped already.
                If clickedGrid.Rows(e.RowIndex).Cells(検査機関名).Value IsNot Nothing AndAlso
                    clickedGrid.Rows(e.RowIndex).Cells(検査機関名).Value.ToString = GlobalConst.Get検査機関名(1) AndAlso
                    clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing AndAlso
                    Not String.IsNullOrEmpty(clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) Then

                    Dim temp中間検査合格証番号 = clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()
                    Dim kikan = New CALMETRO.Entity.検査機関
                    ' The value must both start with "第" + prefix and end with "号". For example,
                    ' "第" + prefix + "123号" first drops 1 + prefix-length characters, leaving
                    ' "123号", and then drops the last character, leaving "123". A value missing
                    ' either marker is left as typed.
                    If temp中間検査合格証番号.IndexOf("第" & kikan.確認済証接頭語) = 0 AndAlso
                        temp中間検査合格証番号.LastIndexOf("号") = temp中間検査合格証番号.Length - 1 Then
                        temp中間検査合格証番号 = temp中間検査合格証番号.Substring(kikan.確認済証接頭語.Length + 1)
                        temp中間検査合格証番号 = temp中間検査合格証番号.Substring(0, temp中間検査合格証番号.Length - 1)
                    End If


                    kikan = Nothing

                    clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value =
                        temp中間検査合格証番号
                End If


            End If

        Catch ex As Exception
            ' Any failure while unwrapping goes to OnError and does not propagate into the grid's
            ' edit flow.
            OnError(ex, True)
        End Try

    End Sub
    ''' <summary>
    ''' After the number is edited, this wraps it again as "第" + prefix + number + "号", but only for
    ''' rows whose organization equals Get検査機関名(1).
    ''' </summary>
    Private Sub DataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_検査経過.CellEndEdit, DataGridView_他の検査経過.CellEndEdit

        Try
            Dim clickedGrid As DataGridView
            clickedGrid = CType(sender, DataGridView)

            If clickedGrid.Columns(e.ColumnIndex).Name = 申請する工事の概要_検査経過_中間検査合格証番号.Name OrElse clickedGrid.Columns(e.ColumnIndex).Name = 他の検査経過_中間検査合格証番号.Name Then
                '中間検査合格証番号の場合は「第」と「号」を表示する
                Dim kikanName As String
                kikanName = String.Empty

                ' Selects the organization column of the grid that raised the event, as
                ' CellBeginEdit does.
                Select Case clickedGrid.Name
                    Case DataGridView_検査経過.Name
                        kikanName = 申請する工事の概要_検査経過_検査機関.Name

                    Case DataGridView_他の検査経過.Name
                        kikanName = 他の検査経過_検査機関.Name

                End Select


                If clickedGrid.Rows(e.RowIndex).Cells(kikanName).Value IsNot Nothing AndAlso clickedGrid.Rows(e.RowIndex).Cells(kikanName).Value.ToString = GlobalConst.Get検査機関名(1) Then
                    Dim kikan = New CALMETRO.Entity.検査機関

                    ' An empty number is left empty rather than becoming a bare "第" + prefix +
                    ' "号".
                    If clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing AndAlso Not String.IsNullOrEmpty(clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) Then
                        clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value =
                            String.Concat("第", kikan.確認済証接頭語, clickedGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString, "号")
                    End If

                    kikan = Nothing
                End If


            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub



    ''' <summary>
    ''' Keeps the dependent cells of a row in step. A change to the organization sets or clears the
    ''' issuer and the number wrapping. A change to the issue date recomputes the issuer. A change
    ''' to the count column is normalized to "第n回".
    ''' </summary>
    Private Sub DataGridView_検査経過_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_検査経過.CellValueChanged, DataGridView_他の検査経過.CellValueChanged
        Try
            ' Header cells report index -1. Leaving the Try skips all handling for them.
            If e.RowIndex = -1 OrElse
                e.ColumnIndex = -1 Then
                Exit Try
            End If

            Dim gridRow As DataGridViewRow
            gridRow = CType(sender, DataGridView).Rows(e.RowIndex)


            Dim 検査機関名, 中間検査合格証番号, 中間検査合格証交付者, 回数, 交付年月日 As String
            ' Resolves the five column names for whichever grid raised the event, so the branches
            ' below work for both grids.
            If CType(sender, DataGridView) Is DataGridView_検査経過 Then
                検査機関名 = 申請する工事の概要_検査経過_検査機関.Name
                中間検査合格証番号 = 申請する工事の概要_検査経過_中間検査合格証番号.Name
                中間検査合格証交付者 = 申請する工事の概要_検査経過_中間検査合格証交付者.Name
                回数 = 申請する工事の概要_検査経過_回数.Name
                交付年月日 = 申請する工事の概要_検査経過_交付年月日.Name
            Else
                検査機関名 = 他の検査経過_検査機関.Name
                中間検査合格証番号 = 他の検査経過_中間検査合格証番号.Name
                中間検査合格証交付者 = 他の検査経過_中間検査合格証交付者.Name
                回数 = 他の検査経過_回数.Name
                交付年月日 = 他の検査経過_交付年月日.Name
            End If

            ' The organization cell changed. The choice of Get検査機関名(1) decides whether the row
            ' gets a derived issuer and a wrapped number.
            If CType(sender, DataGridView).Columns(e.ColumnIndex).Name = 検査機関名 Then

                If CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex).Value IsNot Nothing AndAlso
                  CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex).Value.ToString = GlobalConst.Get検査機関名(1) Then
                    '当機関が選択された場合

                    Dim kikan = New CALMETRO.Entity.検査機関

                    Dim publisher As String
                    Dim tempDate As Date
                    ' The issuer name comes from Get発行者名 for the row's issue date when the date
                    ' cell parses. Without a parseable date, UserConfig.Representative is used
                    ' instead.
                    If gridRow.Cells(交付年月日).Value IsNot Nothing AndAlso
                        CommonTools.DateTryParse(gridRow.Cells(交付年月日).Value.ToString, tempDate) Then
                        publisher = kikan.Get発行者名(tempDate)
                    Else
                        publisher = AppSettings.UserConfig.Representative
                    End If


                    ' The issuer cell is written as the organization, a single space, and the name
                    ' chosen above.
                    gridRow.Cells(中間検査合格証交付者).Value = String.Concat(AppSettings.UserConfig.Organization, " ", publisher)


                    ' A non-empty number is wrapped with "第" + prefix + "号". A null or empty one
                    ' is stored as an empty string.
                    If gridRow.Cells(中間検査合格証番号).Value IsNot Nothing AndAlso
                        Not gridRow.Cells(中間検査合格証番号).Value.ToString = String.Empty Then
                        Dim temp中間検査合格証番号 = gridRow.Cells(中間検査合格証番号).Value.ToString
                        gridRow.Cells(中間検査合格証番号).Value = String.Format("第" & kikan.確認済証接頭語 & "{0}号", temp中間検査合格証番号)
                    Else
                        gridRow.Cells(中間検査合格証番号).Value = String.Empty
                    End If

                    kikan = Nothing
                Else
                    'それ以外が選択された場合

                    If gridRow.Cells(中間検査合格証番号).Value IsNot Nothing AndAlso
                        Not gridRow.Cells(中間検査合格証番号).Value.ToString = String.Empty Then

                        ' For any other organization, an existing wrapping is stripped with the
                        ' same marker check as in CellBeginEdit.
                        Dim temp中間検査合格証番号 = gridRow.Cells(中間検査合格証番号).Value.ToString
                        Dim kikan = New CALMETRO.Entity.検査機関
                        If temp中間検査合格証番号.IndexOf("第" & kikan.確認済証接頭語) = 0 AndAlso
                            temp中間検査合格証番号.LastIndexOf("号") = temp中間検査合格証番号.Length - 1 Then
                            temp中間検査合格証番号 = temp中間検査合格証番号.Substring(kikan.確認済証接頭語.Length + 1)
                            temp中間検査合格証番号 = temp中間検査合格証番号.Substring(0, temp中間検査合格証番号.Length - 1)
                        End If
                        kikan = Nothing
                        gridRow.Cells(中間検査合格証番号).Value = temp中間検査合格証番号
                    Else
                        gridRow.Cells(中間検査合格証番号).Value = String.Empty
                    End If

                    ' A non-empty issuer is cleared, since the derived issuer only applies to
                    ' Get検査機関名(1) rows.
                    If gridRow.Cells(中間検査合格証交付者).Value IsNot Nothing AndAlso
                        Not gridRow.Cells(中間検査合格証交付者).Value.ToString = String.Empty Then

                        gridRow.Cells(中間検査合格証交付者).Value = String.Empty
                    End If
                End If

            ElseIf CType(sender, DataGridView).Columns(e.ColumnIndex).Name = "申請する工事の概要_検査経過_交付年月日" Then
                '交付年月日変更
                'gridRow.Cellsに値を戻さない場合があるため
                DataGridView_検査経過.Set和暦(sender, e, "申請する工事の概要_検査経過_交付年月日")

                ' After the date is reformatted, the issuer is recomputed only for Get検査機関名(1)
                ' rows. If the new date does not parse, the existing issuer is kept.
                If gridRow.Cells(検査機関名).Value IsNot Nothing AndAlso
                    gridRow.Cells(検査機関名).Value.ToString = GlobalConst.Get検査機関名(1) Then
                    Dim kikan = New CALMETRO.Entity.検査機関

                    Dim tempDate As Date
                    If gridRow.Cells(e.ColumnIndex).Value IsNot Nothing AndAlso CommonTools.DateTryParse(gridRow.Cells(e.ColumnIndex).Value.ToString, tempDate) Then
                        gridRow.Cells(中間検査合格証交付者).Value =
                            String.Concat(AppSettings.UserConfig.Organization, " ", kikan.Get発行者名(tempDate))

                    End If

                    kikan = Nothing
                End If

            ElseIf CType(sender, DataGridView).Columns(e.ColumnIndex).Name = "他の検査経過_交付年月日" Then
                '交付年月日変更
                'gridRow.Cellsに値を戻さない場合があるため
                DataGridView_他の検査経過.Set和暦(sender, e, "他の検査経過_交付年月日")

                ' Same issuer recomputation for the extra grid's date column.
                If gridRow.Cells(検査機関名).Value IsNot Nothing AndAlso
                    gridRow.Cells(検査機関名).Value.ToString = GlobalConst.Get検査機関名(1) Then
                    Dim kikan = New CALMETRO.Entity.検査機関

                    Dim tempDate As Date
                    If gridRow.Cells(e.ColumnIndex).Value IsNot Nothing AndAlso CommonTools.DateTryParse(gridRow.Cells(e.ColumnIndex).Value.ToString, tempDate) Then
                        gridRow.Cells(中間検査合格証交付者).Value =
                            String.Concat(AppSettings.UserConfig.Organization, " ", kikan.Get発行者名(tempDate))

                    End If

                    kikan = Nothing
                End If

            ElseIf CType(gridRow.Cells(e.ColumnIndex).OwningColumn.CellType, Type) Is GetType(NormalDataGridView.DataGridViewMaskedTextBoxCell) Then
                If CType(sender, DataGridView).Columns(e.ColumnIndex).Name = 回数 AndAlso
                    CType(sender, DataGridView).CurrentCell IsNot Nothing AndAlso
                    gridRow.Cells(e.ColumnIndex).Value IsNot Nothing Then

                    ' ReplaceMask strips the mask from the typed text. For example, if it yields
                    ' "03", Convert.ToInt32 gives 3 and the cell becomes "第3回". Non-numeric text
                    ' would make the conversion throw, and the Catch below hands that to OnError.
                    Dim temp回数 As String = CommonTools.ReplaceMask(gridRow.Cells(e.ColumnIndex).Value.ToString, Const回数mask)
                    ' Mono は同じ値を書いても CellValueChanged を起こすので、値が変わるときだけ書く
                    If String.IsNullOrEmpty(temp回数) Then
                        ' An input that reduces to nothing clears the cell.
                        If gridRow.Cells(e.ColumnIndex).Value.ToString <> String.Empty Then CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value = String.Empty
                    ElseIf gridRow.Cells(e.ColumnIndex).Value.ToString <> "第" & Convert.ToInt32(temp回数).ToString & "回" Then

                        CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Value =
                                "第" & Convert.ToInt32(temp回数).ToString & "回"
                    End If
                End If
            End If
            gridRow = Nothing
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

End Class
