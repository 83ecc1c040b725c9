' Manages the floor-area grid and the construction-type checkboxes of a building summary input
' form. It works on the per-building entries (第四面) and per-floor entries (第五面) of the shared
' 申請書_確認申請書_建築物 object, matched by the form's 番号. Before opening another dialog, handlers write
' the form back via GetValues, replacing the 第四面 entry that has the same 番号, so the dialog sees
' the latest edits. Moving floors renumbers the floor-area rows and the matching 第五面 rows with the
' same offsets, which keeps the two aligned. The 新築 checkbox and the other construction-type
' checkboxes disable each other, and copying 第五面 areas into the grid runs only while 新築 is
' checked.
Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

#Region "コントロール"

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Swaps the block of floors of 階種別 with the block of the other floor types by renumbering, up
    ''' or down. Floors of 階種別 shift by targetCount and the rest shift the opposite way by
    ''' sourceCount, so the two blocks exchange number ranges. 階番号 is not read.
    ''' </summary>
    Private Sub 階移動(ByVal 階種別 As String, ByVal 階番号 As Integer, ByVal 上方向 As Boolean)
        Dim sourceCount As Integer           '選択している階の合計数
        Dim targetTopNumber As Integer   '入替えデータの一番上の番号
        Dim targetCount As Integer           '入替えデータの合計数

        Dim 床面積 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号.Value).床面積
        ' The highest number among floors of the chosen type is the reference point for both
        ' shifts.
        Dim sourceTopNumber = (From p In 床面積.階別 Where p.階種別 = 階種別).Max(Function(p) p.番号.Value)
        If 上方向 Then
            ' Moving up, the other types' lowest number marks where the chosen block must end up;
            ' moving down, their highest number does.
            targetTopNumber = (From p In 床面積.階別 Where Not (p.階種別 = 階種別)).Min(Function(p) p.番号.Value)
        Else
            targetTopNumber = (From p In 床面積.階別 Where Not (p.階種別 = 階種別)).Max(Function(p) p.番号.Value)
        End If
        ' Each block counts at least one floor before the adjustments below.
        sourceCount = 1
        targetCount = 1
        If 上方向 Then
            ' 階ー（上から入れ替える要素数）
            sourceCount = targetTopNumber - sourceTopNumber
            ' Upward example: sourceTopNumber 3 and targetTopNumber 5 give sourceCount 2. Each 統合
            ' floor below 3 adds one to targetCount, so with none, the chosen floors move +1 and
            ' the others −2, taking 3 to 4 and 5 to 3.
            For Each item In From p In 床面積.階別
                            Where p.番号.HasValue AndAlso p.番号.Value < sourceTopNumber AndAlso CBool(p.統合) Order By p.番号.Value
                If Not item.統合.HasValue OrElse Not item.統合.Value Then
                    Exit For
                End If
                targetCount += 1
            Next
        Else
            ' Downward example: sourceTopNumber 5 and targetTopNumber 3 give targetCount 2, and
            ' sourceCount is 1 plus each 統合 floor above 5. With none, the chosen floors move −2 (5
            ' to 3) and the others +1 (3 to 4).
            For Each item In From p In 床面積.階別
                            Where p.番号.HasValue AndAlso p.番号.Value > sourceTopNumber AndAlso CBool(p.統合) Order By p.番号.Value
                If Not item.統合.HasValue OrElse Not item.統合.Value Then
                    Exit For
                End If
                sourceCount += 1
            Next
            ' 階ー（上から入れ替える要素数）
            targetCount = sourceTopNumber - targetTopNumber
        End If

        ' Both lists are built with ToList before any 番号 changes, so each row is shifted exactly
        ' once.
        Dim sourceItems = (From p In 床面積.階別
                           Where p.階種別 = 階種別).ToList()
        Dim targetItems = (From p In 床面積.階別
                           Where Not (p.階種別 = 階種別)).ToList()

        For Each item In sourceItems
            If 上方向 Then
                item.番号 = item.番号.Value + targetCount
            Else
                item.番号 = item.番号.Value - targetCount
            End If
        Next
        For Each item In targetItems
            If 上方向 Then
                item.番号 = item.番号.Value - sourceCount
            Else
                item.番号 = item.番号.Value + sourceCount
            End If

        Next

        ' This building's 第五面 rows get the same shifts, keeping their 番号 in step with the
        ' floor-area rows above.
        Dim sources = (From p In 申請書_確認申請書_建築物.確認申請書_建築物.第五面
                       Where p.棟番号.HasValue AndAlso p.棟番号.Value = 番号.Value AndAlso p.階種別 = 階種別).ToList()
        Dim targets = (From p In 申請書_確認申請書_建築物.確認申請書_建築物.第五面
                       Where p.棟番号.HasValue AndAlso p.棟番号.Value = 番号.Value AndAlso Not (p.階種別 = 階種別)).ToList()

        For Each item In sources
            If 上方向 Then
                item.番号 = item.番号.Value + targetCount
            Else
                item.番号 = item.番号.Value - targetCount
            End If
        Next
        For Each item In targets
            If 上方向 Then
                item.番号 = item.番号.Value - sourceCount
            Else
                item.番号 = item.番号.Value + sourceCount
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves the form into 第四面 first by removing the entry with this 番号 and adding the fresh
    ''' GetValues result. It then opens the floor dialog for the clicked row's floor type and
    ''' number.
    ''' </summary>
    Private Sub GridButtonClick(ByVal rowIndex As Integer) Handles DataGridView_床面積.GridButtonClick
        Try
            Dim 建築物別概要 = GetValues()
            申請書_確認申請書_建築物.確認申請書_建築物.第四面.Remove(申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号.Value))
            申請書_確認申請書_建築物.確認申請書_建築物.第四面.Add(建築物別概要)

            Dim 階種別 = DataGridView_床面積.Rows(rowIndex).Cells("床面積_階種別").Value.ToString
            Dim 階番号 = CommonTools.ValInt(DataGridView_床面積.Rows(rowIndex).Cells("床面積_階番号").Value)

            ' The dialog is handed the shared application object and its 第五面 list, so its edits go
            ' straight into that data; it is disposed once closed.
            Dim 階概要入力ダイアログ As New 階概要入力ダイアログ
            階概要入力ダイアログ.入力フォーム_他の階概要.棟番号 = 番号
            階概要入力ダイアログ.入力フォーム_他の階概要.Current階種別 = 階種別
            階概要入力ダイアログ.入力フォーム_他の階概要.Current階番号 = 階番号
            階概要入力ダイアログ.入力フォーム_他の階概要.申請書_確認申請書_建築物 = 申請書_確認申請書_建築物
            階概要入力ダイアログ.入力フォーム_他の階概要.建築物の階別概要リスト = 申請書_確認申請書_建築物.確認申請書_建築物.第五面
            階概要入力ダイアログ.ShowDialog()
            階概要入力ダイアログ.Dispose()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_床面積_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_床面積.Leave
    End Sub

    ''' <summary>
    ''' Fills each grid row's 申請部分 cell with the summed areas of this building's 第五面 row that has
    ''' the same 階種別 and 番号.
    ''' </summary>
    Private Sub Button_床面積_第五面の内容を反映_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_床面積_第五面の内容を反映.Click
        Try
            '工事種別が新築の場合にのみ床面積の第五面反映を行う
            If CheckBox_工事種別_新築.Checked = False Then
                MessageBox.Show("工事種別が新築に設定されていない為、反映されません。", "第五面の内容を反映", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' If this building has no 第五面 rows, the grid is left as it is and no message is shown.
            Dim lstStorey = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = 番号.Value).ToList()
            If lstStorey.Count = 0 Then
                Exit Sub
            End If
            For Each dtRow As DataGridViewRow In DataGridView_床面積.Rows
                Dim intStorey = CommonTools.ValInt(dtRow.Cells("床面積_階番号").Value)
                Dim txtStoreyType = dtRow.Cells("床面積_階種別").Value.ToString
                ' A null 番号 compares as Nothing, which Where treats as no match.
                Dim usage = lstStorey.Where(Function(p) p.階種別 = txtStoreyType AndAlso p.番号 = intStorey).Select(Function(p) p.用途別床面積).FirstOrDefault()
                If Not usage Is Nothing Then
                    ' Missing areas count as zero: 床面積1 = 100, 床面積2 = Nothing and 床面積3 = 50 give
                    ' 150.
                    dtRow.Cells("床面積_申請部分").Value = (
                         If(usage.床面積1, 0) +
                         If(usage.床面積2, 0) +
                         If(usage.床面積3, 0) +
                         If(usage.床面積4, 0) +
                         If(usage.床面積5, 0) +
                         If(usage.床面積6, 0) +
                         If(usage.床面積7, 0) +
                         If(usage.床面積8, 0) +
                         If(usage.床面積9, 0) +
                         If(usage.床面積10, 0))
                Else
                    ' Rows with no matching floor are cleared rather than keeping an earlier sum.
                    dtRow.Cells("床面積_申請部分").Value = Nothing
                End If
            Next
            MessageBox.Show(String.Format("第五面の内容を反映しました。"), "第五面の内容を反映", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the form back into 第四面 and sorts it, then runs the copy dialog. After OK, it reloads
    ''' this building and refreshes the index buttons of the enclosing form.
    ''' </summary>
    Private Sub Button_棟コピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_棟コピー.Click
        Try
            Dim 現在の棟 As New Entity.確認申請書_建築物_建築物別概要
            現在の棟 = GetValues()

            Dim 元になる棟 = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(db) db.番号.Value = 番号).Select(Function(db) db).FirstOrDefault()
            ' The old entry was found before the Add, so Remove takes that exact object and the
            ' new one stays.
            _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Add(現在の棟)
            _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Remove(元になる棟)

            '見た目を整える
            _申請書_確認申請書_建築物.確認申請書_建築物.第四面 = (From p In _申請書_確認申請書_建築物.確認申請書_建築物.第四面 Order By CommonTools.ValInt(p.番号.Value)).ToList

            Dim Dlg As New 棟情報をコピーダイアログ(申請書_確認申請書_建築物)
            If Dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                DataGridView_床面積.Rows.Clear()
                SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号.Value))

                ' Walks up the parent chain to the enclosing 入力フォーム_他の棟概要, which owns the building
                ' index grid.
                Dim parentControl As Control = Me.Parent
                Do Until TypeOf parentControl Is CALMETRO.入力フォーム_他の棟概要
                    parentControl = parentControl.Parent
                Loop

                Dim 入力フォーム As 入力フォーム_他の棟概要 = DirectCast(parentControl, 入力フォーム_他の棟概要)
                ' An index button is bold when 第四面 has a non-empty entry for its number and
                ' regular otherwise; the current building's button is selected again.
                For Each ROW As DataGridViewRow In 入力フォーム.IndexDataGridView.Rows
                    Dim button = ROW.Cells(入力フォーム.IndexButtonColumn.Name)
                    If Not 申請書_確認申請書_建築物.確認申請書_建築物.第四面. _
                Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = CommonTools.ValInt(button.Value)).IsEmpty Then
                        button.Style.Font = New Drawing.Font(入力フォーム.IndexDataGridView.Font, FontStyle.Bold)
                    Else
                        button.Style.Font = New Drawing.Font(入力フォーム.IndexDataGridView.Font, FontStyle.Regular)
                    End If
                    If ROW.Index = 入力フォーム.CurrentIndex Then
                        button.Selected = True
                    End If
                Next
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Checking 新築 disables every other construction type, and unchecking it enables them again.
    ''' </summary>
    Private Sub CheckBox_工事種別_新築_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_工事種別_新築.CheckedChanged
        Try
            If CheckBox_工事種別_新築.Checked Then
                CheckBox_工事種別_増築.Enabled = False
                CheckBox_工事種別_改築.Enabled = False
                CheckBox_工事種別_移転.Enabled = False
                CheckBox_工事種別_用途変更.Enabled = False
                CheckBox_工事種別_大規模の修繕.Enabled = False
                CheckBox_工事種別_大規模の模様替.Enabled = False
            Else
                CheckBox_工事種別_増築.Enabled = True
                CheckBox_工事種別_改築.Enabled = True
                CheckBox_工事種別_移転.Enabled = True
                CheckBox_工事種別_用途変更.Enabled = True
                CheckBox_工事種別_大規模の修繕.Enabled = True
                CheckBox_工事種別_大規模の模様替.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by all six other types: 新築 stays disabled while any of them is checked, so it cannot
    ''' be combined with them.
    ''' </summary>
    Private Sub CheckBox_工事種別_増築_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_工事種別_増築.CheckedChanged, CheckBox_工事種別_改築.CheckedChanged, CheckBox_工事種別_移転.CheckedChanged, CheckBox_工事種別_用途変更.CheckedChanged, CheckBox_工事種別_大規模の修繕.CheckedChanged, CheckBox_工事種別_大規模の模様替.CheckedChanged
        Try
            If CheckBox_工事種別_増築.Checked OrElse CheckBox_工事種別_改築.Checked OrElse CheckBox_工事種別_移転.Checked _
            OrElse CheckBox_工事種別_用途変更.Checked OrElse CheckBox_工事種別_大規模の修繕.Checked OrElse CheckBox_工事種別_大規模の模様替.Checked Then
                CheckBox_工事種別_新築.Enabled = False
            Else
                CheckBox_工事種別_新築.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

End Class
