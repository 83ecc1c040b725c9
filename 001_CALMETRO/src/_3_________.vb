Imports CALMETRO.Util
Imports CoreUtil = CALMETRO.Util.Util
Imports [Interface]
Imports CALMETRO.CustomControl

Partial Public Class 申請書作成画面_中間検査申請書_第三面
    Inherits MasterControl

    ''' <summary>
    ''' Copies every field of entity onto this page's controls, top to bottom. The order matters:
    ''' the three master checkboxes and their group combos are set first, because every grid loop
    ''' further down reads their Checked state and Text to pick and load its 特定工程 item list. Besides
    ''' entity, the method also reads the 有/無 flags from the _中間検査申請書 field and pads that field's
    ''' two lists in place, so calling it changes that object as well as the screen.
    ''' </summary>
    Private Sub SetValues(ByVal entity As Entity.中間検査申請書_第三面)
        With entity
            ' adr carries two addresses, 地名地番 and 住居表示, and each has the same five parts. Setting
            ' adr to Nothing afterwards only drops this local reference; the entity keeps its
            ' data.
            Dim adr As Entity.中間検査申請書_第三面_建築場所_設置場所又は築造場所 = .建築場所_設置場所又は築造場所
            '地名地番
            Me.TextBox_地名地番_郵便番号.Text = adr.地名地番.郵便番号
            Me.ComboBox_地名地番_都道府県.Text = adr.地名地番.都道府県
            Me.TextBox_地名地番_市区郡.Text = adr.地名地番.市区郡
            Me.TextBox_地名地番_区町村.Text = adr.地名地番.区町村
            Me.TextBox_地名地番_番地.Text = adr.地名地番.番地
            '住居表示
            Me.TextBox_住居表示_郵便番号.Text = adr.住居表示.郵便番号
            Me.ComboBox_住居表示_都道府県.Text = adr.住居表示.都道府県
            Me.TextBox_住居表示_市区郡.Text = adr.住居表示.市区郡
            Me.TextBox_住居表示_区町村.Text = adr.住居表示.区町村
            Me.TextBox_住居表示_番地.Text = adr.住居表示.番地
            adr = Nothing

            ' chk groups the building category, seven nullable construction-type flags and the
            ' certification number for the inspection exception.
            Dim chk As Entity.中間検査申請書_第三面_工事種別 = .工事種別
            Me.ComboBox_工事種別_建築物の区分.Text = chk.建築物の区分

            ' A nullable flag that is Nothing shows as unchecked.
            Me.CheckBox_新築.Checked = If(chk.工事種別.新築, False)   '新築
            Me.CheckBox_増築.Checked = If(chk.工事種別.増築, False)   '増築
            Me.CheckBox_改築.Checked = If(chk.工事種別.改築, False)   '改築
            Me.CheckBox_移転.Checked = If(chk.工事種別.移転, False)   '移転
            Me.CheckBox_大規模の修繕.Checked = If(chk.工事種別.大規模の修繕, False)   '大規模の修繕
            Me.CheckBox_大規模の模様替.Checked = If(chk.工事種別.大規模の模様替, False)   '大規模の模様替
            Me.CheckBox_建築設備の設置.Checked = If(chk.工事種別.建築設備の設置, False)   '建築設備の設置
            Me.TextBox_工事種別_認証番号.Text = chk.検査の特例に係る認証番号
            chk = Nothing

            ' If 検査機関 matches neither value, neither radio button is set, and whatever state they
            ' already had stays.
            If .検査機関 = GlobalConst.検査機関.他機関 Then
                Me.RadioButton_検査機関_確認済証を他機関から受けた.Checked = True
            ElseIf .検査機関 = GlobalConst.検査機関.当機関 Then
                Me.RadioButton_検査機関_確認済証を当機関から受けた.Checked = True
            End If
            Me.TextBox_確認済証番号.Text = .確認済証番号
            Me.JPCalendarControl_確認済証交付年月日.SetValue(.確認済証交付年月日)
            Me.TextBox_確認済証交付者.Text = .確認済証交付者
            Me.JPCalendarControl_工事着手年月日.SetValue(.工事着手年月日)
            Me.JPCalendarControl_工事完了予定年月日.SetValue(.工事完了予定年月日)

            ' spe holds the 特定工程 block. Its master flag and group name decide below how this
            ' block's checkbox and group combo look.
            Dim spe As Entity.中間検査申請書_第三面_特定工程 = .特定工程
            Me.ComboBox_特定工程.Text = spe.特定工程
            Me.JPCalendarControl_特定工程工事終了年月日.SetValue(spe.特定工程工事終了年月日)
            Me.TextBox_検査対象床面積.DecimalValue = spe.検査対象床面積

            ' When the master cannot be used, the checkbox is disabled and unticked. Every grid
            ' below then takes the CellComboBoxItemsAdd path, because they all test this
            ' checkbox's Checked state.
            If IsUsefulMaster() Then
                ' The checkbox is enabled before its tri-state value is applied. Its Checked state
                ' and the group combo Text set here are read later only for the 特定工程 field's own
                ' display, since each grid uses one of the two checkboxes further down.
                Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Enabled = True
                ' For a nullable Boolean, "Not x = True AndAlso x.HasValue" is true only when the
                ' flag is an explicit False. An unset flag (Nothing) falls to the Else branch, so
                ' the checkbox is ticked and the master group combo is shown. For example, Nothing
                ' gives ticked, True gives ticked, and False gives unticked with the combo hidden
                ' and emptied.
                If Not spe.特定工程マスタの内容を表示 = True AndAlso spe.特定工程マスタの内容を表示.HasValue Then
                    Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked = False
                    ' Whenever the group combo is hidden, its text is also emptied, so a group
                    ' name from an earlier load never stays behind an unticked box.
                    Me.ComboBox_特定工程_特定工程マスタグループ.Visible = False
                    Me.ComboBox_特定工程_特定工程マスタグループ.Text = String.Empty
                Else
                    Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked = True
                    Me.ComboBox_特定工程_特定工程マスタグループ.Visible = True
                    Me.ComboBox_特定工程_特定工程マスタグループ.Text = spe.特定工程マスタグループ
                End If
            Else
                Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Enabled = False
                Me.CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked = False
                Me.ComboBox_特定工程_特定工程マスタグループ.Visible = False
                Me.ComboBox_特定工程_特定工程マスタグループ.Text = String.Empty
            End If
            spe = Nothing

            '今回申請以前の中間検査(左欄)
            If _中間検査申請書.第三面.今回申請以前の中間検査チェック = "1" Then
                ' Only the exact string "1" ticks 有 and only "0" ticks 無. Any other value, Nothing
                ' included, leaves both radios as they were. This flag is read from the _中間検査申請書
                ' field rather than from entity.
                Me.RadioButton_今回申請以前の中間検査チェック_有.Checked = True
            ElseIf _中間検査申請書.第三面.今回申請以前の中間検査チェック = "0" Then
                Me.RadioButton_今回申請以前の中間検査チェック_無.Checked = True
            End If

            ' Same tri-state rule as 特定工程 above, but the flag is read from the top level of
            ' entity.
            If IsUsefulMaster() Then
                ' This checkbox and its group combo control the item lists of both 以前 grids, the
                ' fixed two-row grid and the 他の grid. Changing the rule here changes both.
                Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Enabled = True
                If Not .今回申請以前の中間検査_特定工程マスタの内容を表示 = True AndAlso .今回申請以前の中間検査_特定工程マスタの内容を表示.HasValue Then
                    Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked = False
                    Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Visible = False
                    Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text = String.Empty
                Else
                    Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked = True
                    Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Visible = True
                    ' The group name shown here is passed to SpecificProcessItemsAdd for every 以前
                    ' grid row while the box is ticked.
                    Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text = .今回申請以前の中間検査_特定工程マスタグループ
                End If
            Else
                Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Enabled = False
                Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked = False
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Visible = False
                Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text = String.Empty
            End If

            '今回申請以降の中間検査(右欄)
            If _中間検査申請書.第三面.今回申請以降の中間検査チェック = "1" Then
                ' Same "1"/"0" rule as the 以前 radios. Here too the flag comes from the _中間検査申請書
                ' field.
                Me.RadioButton_今回申請以降の中間検査チェック_有.Checked = True
            ElseIf _中間検査申請書.第三面.今回申請以降の中間検査チェック = "0" Then
                Me.RadioButton_今回申請以降の中間検査チェック_無.Checked = True
            End If

            ' Same tri-state handling as the two blocks above, for the 以降 side. The flag and the
            ' group name come from the top level of entity, and the result drives both 以降 grids.
            If IsUsefulMaster() Then
                Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Enabled = True
                If Not .今回申請以降の中間検査_特定工程マスタの内容を表示 = True AndAlso .今回申請以降の中間検査_特定工程マスタの内容を表示.HasValue Then
                    Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked = False
                    Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Visible = False
                    Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text = String.Empty
                Else
                    Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked = True
                    Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Visible = True
                    Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text = .今回申請以降の中間検査_特定工程マスタグループ
                End If
            Else
                Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Enabled = False
                Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked = False
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Visible = False
                Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text = String.Empty
            End If
            '新規作成にて左欄から表示がない場合を考慮
            For i As Integer = 1 To 2
                ' On pass i a list is topped up only when it holds fewer than i items, so after
                ' both passes each list holds at least two. For example, an empty list gains two
                ' blank items, a one-item list gains one, and a list of five is untouched.
                ' beforeItem and afterItem serve only for the Add.
                Dim beforeItem As Entity.中間検査申請書_第三面_今回申請以前の中間検査
                Dim afterItem As Entity.中間検査申請書_第三面_今回申請以降の中間検査
                If (_中間検査申請書.第三面.今回申請以前の中間検査.Count < i) Then
                    beforeItem = New Entity.中間検査申請書_第三面_今回申請以前の中間検査
                    _中間検査申請書.第三面.今回申請以前の中間検査.Add(beforeItem)
                End If
                If (_中間検査申請書.第三面.今回申請以降の中間検査.Count < i) Then
                    afterItem = New Entity.中間検査申請書_第三面_今回申請以降の中間検査
                    _中間検査申請書.第三面.今回申請以降の中間検査.Add(afterItem)
                End If
            Next

            ' Both upper grids always show exactly two rows, whatever the data holds.
            Me.DataGridView_今回申請以前の中間検査.Rows.Clear()
            Me.DataGridView_今回申請以降の中間検査.Rows.Clear()
            ' Setting RowCount right after Clear builds fresh blank rows, so Rows(0) and Rows(1)
            ' exist for the loop below whatever the lists hold. The loop itself reads entity's
            ' lists at indexes 0 and 1, so those lists must hold at least two items.
            Me.DataGridView_今回申請以前の中間検査.RowCount = 2
            Me.DataGridView_今回申請以降の中間検査.RowCount = 2

            '上の表
            For i As Integer = 0 To 1  '今回申請以前の中間検査
                ' Items 0 and 1 always go to the fixed upper grids. Items from index 2 onward go
                ' to the 他の grids instead.
                Dim data As Entity.中間検査申請書_第三面_今回申請以前の中間検査 = .今回申請以前の中間検査(i)

                '特定工程マスタを表示する場合
                If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
                    ' Which loader runs depends on the checkbox Checked state fixed earlier in
                    ' this method. Ticked loads the master items for the chosen group with
                    ' SpecificType.中間検査; unticked loads the fixed "特定工程" list.
                    Me.DataGridView_今回申請以前の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.中間検査,
                                                                       Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_今回申請以前の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                ' Runs after the cell's item list is loaded and before the cell Value is set to
                ' the same 特定工程 further down.
                Me.GridCustomComboBoxCellAdd(data.特定工程, DirectCast(Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))

                ' When 検査機関 is Nothing, the 検査機関 cell stays blank.
                If Not data.検査機関 Is Nothing Then
                    ' 検査機関 is stored as the enum's numeric string from ToString("D"), not its
                    ' name. A value matching neither member leaves the cell empty.
                    If data.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関)
                    ElseIf data.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value = GlobalConst.Get検査機関名(GlobalConst.検査機関.他機関)
                    End If
                End If
                If data.回数.HasValue Then
                    ' A count of 3 shows as "第3回". When 回数 is Nothing, the cell is left blank.
                    Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_回数.Name).Value = "第" & data.回数 & "回"
                End If
                Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name).Value = data.特定工程

                '中間検査合格証番号・・・自機関名を使用する
                '参考フォーマット「第2210-中検-0001号」
                If Not data.中間検査合格証番号 Is Nothing AndAlso Not String.IsNullOrEmpty(data.中間検査合格証番号) Then
                    ' For this body (当機関), the number is wrapped as 第 + prefix + number + 号, with
                    ' the prefix taken from 確認済証接頭語 of a newly constructed 検査機関 entity. For
                    ' example, number 0001 with prefix X gives 第X0001号. For 他機関, or for any other
                    ' value including Nothing, the raw number is shown as it is.
                    If data.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Dim ninsyoC As New Entity.検査機関()
                        Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value = "第" & ninsyoC.確認済証接頭語 & data.中間検査合格証番号 & "号"
                        ninsyoC = Nothing
                    ElseIf data.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value = data.中間検査合格証番号
                    Else
                        Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value = data.中間検査合格証番号
                    End If
                End If
                If data.交付年月日.HasValue Then
                    ' Month and day are zero-padded by the yyyy年MM月dd日 pattern.
                    Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_交付年月日.Name).Value = data.交付年月日.Value.ToString("yyyy年MM月dd日")
                End If
                ' The issuer is written even when it is Nothing, so the cell always reflects the
                ' item.
                Me.DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Name).Value = data.中間検査合格証交付者
                data = Nothing

                ' The 以降 side has no 検査機関, pass-number or issue-date columns. Only 回数, 特定工程 and
                ' the scheduled end date are filled.
                Dim data_next As Entity.中間検査申請書_第三面_今回申請以降の中間検査 = .今回申請以降の中間検査(i)

                '特定工程マスタを表示する場合
                If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
                    ' Uses the 以降 checkbox and group combo, not the 以前 ones, so the two sides can
                    ' show different item lists.
                    Me.DataGridView_今回申請以降の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell),
                                                                       NormalDataGridView.SpecificType.中間検査,
                                                                       Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_今回申請以降の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                Me.GridCustomComboBoxCellAdd(data_next.特定工程, DirectCast(Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))

                ' For the nullable 回数, this test matches HasValue.
                If Not data_next.回数 Is Nothing Then
                    Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_回数.Name).Value = "第" & data_next.回数 & "回"
                End If
                ' The Value is set after the item list is loaded, the same order used for the 以前
                ' row.
                Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name).Value = data_next.特定工程
                ' Fills the 特定工程工事完了予定年月日 column from the 終了予定 field.
                If data_next.特定工程工事終了予定年月日.HasValue Then
                    Me.DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.Name).Value = data_next.特定工程工事終了予定年月日.Value.ToString("yyyy年MM月dd日")
                End If
                data_next = Nothing
            Next

            '確認以降の軽微な変更の概要
            Dim changeB As Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要 = .確認以降の軽微な変更の概要
            ' Only two text fields are shown. Any other member of changeB is not read here.
            Me.TextBox_変更された設計図書の種類.Text = changeB.変更された設計図書の種類
            Me.TextBox_変更の概要.Text = changeB.変更の概要
            changeB = Nothing

            Me.TextBox_備考.Text = .備考

            '他の今回申請以前の中間検査
            Me.DataGridView_他の今回申請以前の中間検査.Rows.Clear()
            ' Each item at index i maps to grid row i - 2. When a list has two items or fewer,
            ' this loop adds no rows.
            For i As Integer = 2 To .今回申請以前の中間検査.Count - 1
                ' One blank row is appended per item before its cells are fetched at i - 2. For
                ' example, a list of five items fills rows 0, 1 and 2 with items 2, 3 and 4.
                Me.DataGridView_他の今回申請以前の中間検査.Rows.Add()

                '特定工程マスタを表示する場合
                If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
                    Me.DataGridView_他の今回申請以前の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.中間検査,
                                                                       Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_他の今回申請以前の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                Dim data As Entity.中間検査申請書_第三面_今回申請以前の中間検査 = .今回申請以前の中間検査(i)
                Me.GridCustomComboBoxCellAdd(data.特定工程, DirectCast(Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                ' The No cell is filled by GridCreateNoColumn from the row index i - 2.
                Me.GridCreateNoColumn(DataGridView_他の今回申請以前の中間検査, i - 2, 他の今回申請以前の中間検査_No.Name)
                ' Same 検査機関 mapping and pass-number wrapping as the upper grid, but written to
                ' this grid's own columns, 合格証番号 and 合格証交付者.
                If Not data.検査機関 Is Nothing Then
                    If data.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_検査機関.Name).Value = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関)
                    ElseIf data.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_検査機関.Name).Value = GlobalConst.Get検査機関名(GlobalConst.検査機関.他機関)
                    End If
                End If
                If data.回数.HasValue Then
                    Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_回数.Name).Value = "第" & data.回数 & "回"
                End If
                Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_特定工程.Name).Value = data.特定工程
                If Not data.中間検査合格証番号 Is Nothing AndAlso Not String.IsNullOrEmpty(data.中間検査合格証番号) Then
                    If data.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                        Dim ninsyoC As New Entity.検査機関()
                        Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_合格証番号.Name).Value = "第" & ninsyoC.確認済証接頭語 & data.中間検査合格証番号 & "号"
                        ninsyoC = Nothing
                    ElseIf data.検査機関 = GlobalConst.検査機関.他機関.ToString("D") Then
                        Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_合格証番号.Name).Value = data.中間検査合格証番号
                    Else
                        Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_合格証番号.Name).Value = data.中間検査合格証番号
                    End If
                End If
                If data.交付年月日.HasValue Then
                    Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_交付年月日.Name).Value = data.交付年月日.Value.ToString("yyyy年MM月dd日")
                End If
                Me.DataGridView_他の今回申請以前の中間検査.Rows(i - 2).Cells(他の今回申請以前の中間検査_合格証交付者.Name).Value = data.中間検査合格証交付者
                data = Nothing
            Next
            ' 99 is the cap on the whole list, which means 2 fixed rows plus 97 rows in this grid.
            ' At the cap, the user cannot add another row.
            If .今回申請以前の中間検査.Count = 99 Then
                ' Only a count of exactly 99 turns adding off, and nothing in this method turns it
                ' back on.
                Me.DataGridView_他の今回申請以前の中間検査.AllowUserToAddRows = False
            Else
                ' While AllowUserToAddRows is on, Rows.Count includes the blank new row, and
                ' Rows.Add inserts above it. The row at Rows.Count - 1 is therefore that new row.
                ' Its combo items are loaded so it offers the same 特定工程 list as the data rows.
                If Me.DataGridView_他の今回申請以前の中間検査.Rows.Count > 0 Then
                    '特定工程マスタを表示する場合
                    If Me.CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked Then
                        ' With no data rows and adding still allowed, Rows.Count is 1 and index 0
                        ' is the new row. The guard skips this step when the grid has no rows at
                        ' all.
                        Me.DataGridView_他の今回申請以前の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_他の今回申請以前の中間検査.Rows(Me.DataGridView_他の今回申請以前の中間検査.Rows.Count - 1).Cells(他の今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.中間検査,
                                                                           Me.ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text)
                    Else
                        Me.DataGridView_他の今回申請以前の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_他の今回申請以前の中間検査.Rows(Me.DataGridView_他の今回申請以前の中間検査.Rows.Count - 1).Cells(他の今回申請以前の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                    End If
                End If
            End If

            ' Mirrors the 他の 以前 grid, but each row carries only No, 回数, 特定工程 and the scheduled end
            ' date.
            Me.DataGridView_他の今回申請以降の中間検査.Rows.Clear()
            For i As Integer = 2 To .今回申請以降の中間検査.Count - 1
                Me.DataGridView_他の今回申請以降の中間検査.Rows.Add()

                '特定工程マスタを表示する場合
                If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
                    ' The row index is i - 2, the same mapping as the 以前 overflow grid.
                    Me.DataGridView_他の今回申請以降の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.中間検査,
                                                                       Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
                Else
                    Me.DataGridView_他の今回申請以降の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                End If
                Dim data As Entity.中間検査申請書_第三面_今回申請以降の中間検査 = .今回申請以降の中間検査(i)
                Me.GridCustomComboBoxCellAdd(data.特定工程, DirectCast(Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                Me.GridCreateNoColumn(DataGridView_他の今回申請以降の中間検査, i - 2, 他の今回申請以降の中間検査_No.Name)
                If Not data.回数 Is Nothing Then
                    Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_回数.Name).Value = "第" & data.回数 & "回"
                End If
                Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_特定工程.Name).Value = data.特定工程
                ' In this grid the column is named 特定工程工事終了予定年月日, while the upper 以降 grid writes
                ' the same value to a column named 完了予定.
                If data.特定工程工事終了予定年月日.HasValue Then
                    Me.DataGridView_他の今回申請以降の中間検査.Rows(i - 2).Cells(他の今回申請以降の中間検査_特定工程工事終了予定年月日.Name).Value = data.特定工程工事終了予定年月日.Value.ToString("yyyy年MM月dd日")
                End If
                data = Nothing
            Next
            ' Same 99-item cap and new-row handling as the earlier list.
            If .今回申請以降の中間検査.Count = 99 Then
                Me.DataGridView_他の今回申請以降の中間検査.AllowUserToAddRows = False
            Else
                ' The new-row item loading follows the same rule as in the 以前 grid, using the 以降
                ' checkbox and group combo.
                If Me.DataGridView_他の今回申請以降の中間検査.Rows.Count > 0 Then
                    '特定工程マスタを表示する場合
                    If Me.CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked Then
                        Me.DataGridView_他の今回申請以降の中間検査.SpecificProcessItemsAdd(DirectCast(Me.DataGridView_他の今回申請以降の中間検査.Rows(Me.DataGridView_他の今回申請以降の中間検査.Rows.Count - 1).Cells(他の今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.中間検査,
                                                                           Me.ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text)
                    Else
                        Me.DataGridView_他の今回申請以降の中間検査.CellComboBoxItemsAdd("特定工程", DirectCast(Me.DataGridView_他の今回申請以降の中間検査.Rows(Me.DataGridView_他の今回申請以降の中間検査.Rows.Count - 1).Cells(他の今回申請以降の中間検査_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
                    End If
                End If
            End If

            '確認以降の軽微な変更の概要
            Me.入力フォーム_他の確認以降の軽微な変更.SetValues(.その他の確認以降の軽微な変更の概要)

            'ロックする項目を選択した時にカラーを青に統一(上の今回申請以前)
            For Each column As DataGridViewColumn In DataGridView_他の今回申請以前の中間検査.Columns
                ' Every column except No and 登録 takes the shared selection colours from
                ' GlobalConst, and those two keep their own style. The colours are set on the
                ' column DefaultCellStyle, so rows the user adds later inherit them too.
                If column.Name <> 他の今回申請以前の中間検査_No.Name _
                    AndAlso column.Name <> 他の今回申請以前の中間検査_登録.Name Then
                    With column.DefaultCellStyle
                        .SelectionBackColor = GlobalConst.SelectionCellBackColor
                        .SelectionForeColor = GlobalConst.SelectionCellForeColor
                    End With
                End If
            Next
            'ロックする項目を選択した時にカラーを青に統一(下の今回申請以降)
            For Each column As DataGridViewColumn In DataGridView_他の今回申請以降の中間検査.Columns
                ' Same selection-colour rule for the 以降 overflow grid, again skipping its No and
                ' 登録 columns.
                If column.Name <> 他の今回申請以降の中間検査_No.Name _
                    AndAlso column.Name <> 他の今回申請以降の中間検査_登録.Name Then
                    With column.DefaultCellStyle
                        .SelectionBackColor = GlobalConst.SelectionCellBackColor
                        .SelectionForeColor = GlobalConst.SelectionCellForeColor
                    End With
                End If
            Next
        End With
    End Sub

End Class
