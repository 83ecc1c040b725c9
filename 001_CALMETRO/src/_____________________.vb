' Edits the independent-part section of a building confirmation application, which is kept in the
' entity's 第六面 list, together with the per-wing part counts kept in 第四面. The constructor fills two
' grids from the entity: one row per wing with its count, and one row per independent part. It
' also hands the entity to a detail input form on a second tab. Grid edits flow back into the
' entity through DataGridViewToEntity, which the button handlers and the grid tab's Leave event
' call before they rebuild the grids, so typed values survive the rebuild. Adding, deleting and
' moving parts change 第六面 and then refresh the parts grid, and for add and delete the input form
' as well; preview first copies the input form's values into 第六面.
Imports System.Windows.Forms
Imports CALMETRO.Entity
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports CALMETRO.GlobalConst
Imports CALMETRO.CommonTools
Imports System.Text

Public Class 申請書作成画面_確認申請書_建築物_第六面
    Inherits MasterControl

    ''' <summary>
    ''' The application entity that both grids and the input form are filled from and written back
    ''' to.
    ''' </summary>
    Private _申請書_確認申請書_建築物 As 申請書_確認申請書_建築物
    ''' <summary>
    ''' Row index picked by clicking a 概要 cell; the next switch to the detail tab opens that row and
    ''' then clears it, so a plain tab switch resets the form without an index.
    ''' </summary>
    Private _CurrentIndex As Integer?
    '印刷処理
    Public Event_Preview As Action(Of Func(Of String, SectionDocument), 申請書出力種別)

    Public Property 申請書_確認申請書_建築物() As 申請書_確認申請書_建築物
        Get
            Return _申請書_確認申請書_建築物
        End Get
        Set(ByVal value As 申請書_確認申請書_建築物)
            _申請書_確認申請書_建築物 = value
        End Set
    End Property

    '確認申請書（建築物）
    Public Sub New(ByVal entity As 申請書_確認申請書_建築物)
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.申請書_確認申請書_建築物 = entity
        ' Both grids are filled before the input form receives the entity and its 第六面 list, so all
        ' three start from the same data.
        EntityToDataGridView_独立部分の数()
        EntityToDataGridView_独立部分入力()
        入力フォーム_建築物独立部分概要.申請書_確認申請書_建築物 = Me.申請書_確認申請書_建築物
        入力フォーム_建築物独立部分概要.SetValues(Me.申請書_確認申請書_建築物.確認申請書_建築物.第六面)
    End Sub

    Private Sub 申請書作成画面_確認申請書_建築物_第六面_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' While 第六面 is empty, the parts grid and the copy, delete and move buttons are hidden;
            ' only the count grid is usable until adding creates parts.
            If _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Count = 0 Then
                SetControlVisible(False)
            Else
                SetControlVisible(True)
            End If
            Me.ActiveControl = DataGridView_独立部分の数
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The count grid and the add button are not touched here, so they stay usable whether or not
    ''' parts exist.
    ''' </summary>
    Private Sub SetControlVisible(ByVal visible As Boolean)
        Button_コピー.Visible = visible
        Button_削除.Visible = visible
        Button_上移動.Visible = visible
        Button_下移動.Visible = visible
        DataGridView_独立部分入力.Visible = visible
    End Sub

    ''' <summary>
    ''' Rebuilds the count grid from 第四面, one row per wing ordered by wing number; the 状態 cell holds
    ''' "1" when 削除フラグ is True and "0" when it is False or Nothing, which CellFormatting turns into
    ''' the deletion colour.
    ''' </summary>
    Private Sub EntityToDataGridView_独立部分の数()
        DataGridView_独立部分の数.Rows.Clear()
        For Each t_棟 As 確認申請書_建築物_建築物別概要 In _申請書_確認申請書_建築物.確認申請書_建築物.第四面.OrderBy(Function(p) p.番号)
            Dim index As Integer = DataGridView_独立部分の数.Rows.Add()
            With DataGridView_独立部分の数.Rows(index)
                .Cells(Column_独立部分の数_棟番号.Name).Value = t_棟.番号
                .Cells(Column_独立部分の数_棟名.Name).Value = t_棟.棟名
                .Cells(Column_独立部分の数_独立部分の数.Name).Value = t_棟.独立部分の数
                .Cells(Column_独立部分の数_状態.Name).Value = If(If(t_棟.削除フラグ, False), "1", "0")
            End With
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the parts grid from 第六面, skipping parts that lack a wing or part number and
    ''' ordering by wing, then by part number.
    ''' </summary>
    Private Sub EntityToDataGridView_独立部分入力()
        DataGridView_独立部分入力.Rows.Clear()
        For Each t_概要 As 確認申請書_建築物_建築物独立部分概要 In _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.番号.HasValue).OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.番号)
            Dim p_番号 As Integer = t_概要.番号.Value
            Dim p_棟番号 As Integer = t_概要.棟番号.Value
            Dim index As Integer = DataGridView_独立部分入力.Rows.Add()
            With DataGridView_独立部分入力.Rows(index)
                .Cells(Column_独立部分入力_番号.Name).Value = p_番号
                .Cells(Column_独立部分入力_棟番号.Name).Value = p_棟番号

                'データ表示のため
                If _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号).Count > 1 Then
                    .Cells(Column_独立部分入力_表示番号.Name).Value = String.Format("{0}-{1}", p_棟番号, p_番号)
                Else
                    .Cells(Column_独立部分入力_表示番号.Name).Value = p_棟番号.ToString
                End If
                .Cells(Column_独立部分入力_棟名.Name).Value = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = p_棟番号).棟名
                'データ表示のため

                .Cells(Column_独立部分入力_独立部分の名称.Name).Value = t_概要.独立部分の名称
                .Cells(Column_独立部分入力_状態.Name).Value = If(If(t_概要.削除フラグ, False), "1", "0")
            End With
        Next
    End Sub

    ''' <summary>
    ''' Writes grid edits back into the entity, matching rows to entities by their number cells
    ''' rather than by row position, so it still works after a re-sort. Count cells go to the 第四面
    ''' wing with the same number, and an empty cell stores Nothing. Name cells go to the 第六面 part
    ''' with the same wing and part number, and an empty cell stores String.Empty. Rows with no
    ''' matching entity are skipped.
    ''' </summary>
    Private Sub DataGridViewToEntity()
        For Each dgvr As DataGridViewRow In DataGridView_独立部分の数.Rows
            Dim p_棟番号 As Integer = ValInt(dgvr.Cells(Column_独立部分の数_棟番号.Name).Value)
            Dim t_棟別概要 As 確認申請書_建築物_建築物別概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = p_棟番号)
            If Not t_棟別概要 Is Nothing Then
                If dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value IsNot Nothing Then
                    t_棟別概要.独立部分の数 = ValInt(dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value)
                Else
                    t_棟別概要.独立部分の数 = Nothing
                End If
            End If
        Next

        For Each dgvr As DataGridViewRow In DataGridView_独立部分入力.Rows
            Dim p_番号 As Integer = ValInt(dgvr.Cells(Column_独立部分入力_番号.Name).Value)
            Dim p_棟番号 As Integer = ValInt(dgvr.Cells(Column_独立部分入力_棟番号.Name).Value)
            Dim t_概要 As 確認申請書_建築物_建築物独立部分概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value = p_番号)
            If Not t_概要 Is Nothing Then
                If dgvr.Cells(Column_独立部分入力_独立部分の名称.Name).Value IsNot Nothing Then
                    t_概要.独立部分の名称 = dgvr.Cells(Column_独立部分入力_独立部分の名称.Name).Value.ToString
                Else
                    t_概要.独立部分の名称 = String.Empty
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Leaving the grid tab saves grid edits, so the detail tab sees them.
    ''' </summary>
    Private Sub TabPage_独立部分入力_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_独立部分入力.Leave
        Try
            DataGridViewToEntity()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the detail tab replaces 第六面 with the list the input form returns, so its edits reach
    ''' the grids and the preview.
    ''' </summary>
    Private Sub TabPage_建築物独立部分概要_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_建築物独立部分概要.Leave
        Try
            _申請書_確認申請書_建築物.確認申請書_建築物.第六面 = 入力フォーム_建築物独立部分概要.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabControl_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl.Selecting
        ' The detail tab cannot be opened while there are no parts to edit.
        If e.TabPage Is TabPage_建築物独立部分概要 Then
            If _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Count = 0 Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Try
            ' On arrival at the detail tab the input form is reset to the row chosen through the
            ' 概要 cell, if one was recorded. The index is then cleared so that it is used only
            ' once.
            If TabControl.SelectedTab.Name = TabPage_建築物独立部分概要.Name Then
                If _CurrentIndex.HasValue Then
                    入力フォーム_建築物独立部分概要.ResetControls(_CurrentIndex.Value)
                    _CurrentIndex = Nothing
                Else
                    入力フォーム_建築物独立部分概要.ResetControls()
                End If
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_追加.Click
        Try
            ' Grid edits are saved first, then every count is validated before any part is
            ' created.
            DataGridViewToEntity()

            '独立部分が100以上になってはいけない。
            Dim wk_count As Integer = 0
            For Each dgvr As DataGridViewRow In DataGridView_独立部分の数.Rows
                If dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value IsNot Nothing Then
                    Dim n As Integer
                    ' A count that is not an integer, or that lies outside 0 to 99, stops the
                    ' whole add and focuses the offending cell; empty cells are skipped and add
                    ' nothing to the sum.
                    If Not Integer.TryParse(dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value.ToString, n) OrElse n < 0 OrElse n > 99 Then
                        MessageBox.Show("独立部分の数は0以上99以下の数値を入力してください。", "第六面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        DataGridView_独立部分の数.Focus()
                        DataGridView_独立部分の数.CurrentCell = dgvr.Cells(Column_独立部分の数_独立部分の数.Name)
                        Exit Sub
                    End If
                    wk_count += n
                End If
            Next

            ' The sum over all wings must stay below 100; e.g. counts of 60 and 50 give 110 and
            ' are rejected, with focus on the first row.
            If wk_count >= 100 Then
                MessageBox.Show("独立部分の数の合計は99以下で設定してください。", "第六面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                DataGridView_独立部分の数.Focus()
                DataGridView_独立部分の数.CurrentCell = DataGridView_独立部分の数.Rows(0).Cells(Column_独立部分の数_独立部分の数.Name)
                Exit Sub
            End If
            'チェックここまで

            Dim b As New StringBuilder
            For Each dgvr As DataGridViewRow In DataGridView_独立部分の数.Rows
                Dim p_棟番号 As Integer = ValInt(dgvr.Cells(Column_独立部分の数_棟番号.Name).Value)
                Dim p_独立部分の数 As Integer = 0
                If dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value IsNot Nothing Then
                    p_独立部分の数 = ValInt(dgvr.Cells(Column_独立部分の数_独立部分の数.Name).Value)
                End If
                ' The validated count is stored on the wing in 第四面, with an empty cell becoming 0.
                _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = p_棟番号).独立部分の数 = p_独立部分の数

                Dim new_count As Integer = p_独立部分の数
                ' old_count counts every part already stored for this wing, deletion-flagged ones
                ' included.
                Dim old_count As Integer = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号 = p_棟番号).Count

                ' When the count grows or stays the same, numbers 1 to new_count are ensured:
                ' missing parts are created and existing ones have their deletion flag cleared.
                ' E.g. wing 2 holding parts 1 to 3 with a new count of 5 gets parts 4 and 5, and
                ' the message reports 2 added.
                If new_count >= old_count Then
                    Dim c_cnt = 0
                    For i As Integer = 1 To new_count

                        Dim t_概要 As 確認申請書_建築物_建築物独立部分概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号 = p_棟番号 AndAlso p.番号 = i)
                        If t_概要 Is Nothing Then
                            t_概要 = New 確認申請書_建築物_建築物独立部分概要
                            t_概要.番号 = i
                            t_概要.棟番号 = p_棟番号
                            _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Add(t_概要)
                            c_cnt += 1
                        Else
                            t_概要.削除フラグ = False
                        End If
                    Next

                    If c_cnt > 0 Then
                        b.AppendLine(String.Format("棟{0}の独立部分を{1}つ追加しました。", p_棟番号, c_cnt))
                    Else
                        ' No part was created here: a positive count means all of them already
                        ' existed, while a count of 0 with no old parts means nothing exists yet.
                        If new_count > 0 Then
                            b.AppendLine(String.Format("棟{0}の独立部分は作成済です。", p_棟番号))
                        Else
                            b.AppendLine(String.Format("棟{0}の独立部分は未作成です。", p_棟番号))
                        End If
                    End If
                Else
                    ' Shrinking the count does not remove parts; numbers up to new_count are
                    ' unflagged and the rest are flagged for deletion. E.g. wing 1 with parts 1 to
                    ' 3 and a new count of 1 keeps part 1, flags parts 2 and 3, and reports 2.
                    Dim c_cnt = 0
                    For i As Integer = 1 To old_count
                        Dim t_概要 As 確認申請書_建築物_建築物独立部分概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号 = p_棟番号 AndAlso p.番号 = i)
                        If i <= new_count Then
                            t_概要.削除フラグ = False
                        Else
                            t_概要.削除フラグ = True
                            c_cnt += 1
                        End If
                    Next
                    b.AppendLine(String.Format("棟{0}の独立部分を{1}つ削除対象としました。", p_棟番号, c_cnt))
                End If
            Next

            ' The list is re-sorted by wing, then part number, so its order matches the grid. The
            ' controls are then shown and the grid and input form refilled before the summary
            ' message appears.
            If _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Count > 0 Then
                _申請書_確認申請書_建築物.確認申請書_建築物.第六面 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.OrderBy(Function(p) p.棟番号.Value).ThenBy(Function(p) p.番号).ToList
                SetControlVisible(True)
                EntityToDataGridView_独立部分入力()
                入力フォーム_建築物独立部分概要.Initialize(_申請書_確認申請書_建築物.確認申請書_建築物.第六面)

                MessageBox.Show(b.ToString, "第六面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' 第六面 is still empty after processing, e.g. because every count was empty or zero,
                ' so the user is sent back to the first count cell.
                MessageBox.Show("独立部分の数が入力されていません。", "第六面作成", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                DataGridView_独立部分の数.Focus()
                DataGridView_独立部分の数.CurrentCell = DataGridView_独立部分の数.Rows(0).Cells(Column_独立部分の数_独立部分の数.Name)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Header cells, button columns and read-only cells keep their own style. Other cells get the
    ''' selection colour, and they take the deletion colour when the row's 状態 cell is "1".
    ''' </summary>
    Private Sub DataGridView_独立部分の数_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_独立部分の数.CellFormatting
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            Dim dc As DataGridViewCell = Me.DataGridView_独立部分の数(e.ColumnIndex, e.RowIndex)
            If dc.OwningColumn.CellType Is GetType(DataGridViewButtonCell) OrElse dc.ReadOnly Then
                Exit Sub
            End If
            e.CellStyle.SelectionBackColor = SelectionCellBackColor
            If Me.DataGridView_独立部分の数.Rows(e.RowIndex).Cells(Me.Column_独立部分の数_状態.Name).Value IsNot Nothing AndAlso Me.DataGridView_独立部分の数.Rows(e.RowIndex).Cells(Me.Column_独立部分の数_状態.Name).Value.ToString = "1" Then
                e.CellStyle.BackColor = DeleteCellBackColor
            Else
                e.CellStyle.BackColor = DefaultCellBackColor
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same colouring rule as the count grid, applied through the parts grid's 状態 column.
    ''' </summary>
    Private Sub DataGridView_独立部分入力_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView_独立部分入力.CellFormatting
        Try
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
            Dim dc As DataGridViewCell = Me.DataGridView_独立部分入力(e.ColumnIndex, e.RowIndex)
            If dc.OwningColumn.CellType Is GetType(DataGridViewButtonCell) OrElse dc.ReadOnly Then
                Exit Sub
            End If
            e.CellStyle.SelectionBackColor = SelectionCellBackColor
            If Me.DataGridView_独立部分入力.Rows(e.RowIndex).Cells(Me.Column_独立部分入力_状態.Name).Value IsNot Nothing AndAlso Me.DataGridView_独立部分入力.Rows(e.RowIndex).Cells(Me.Column_独立部分入力_状態.Name).Value.ToString = "1" Then
                e.CellStyle.BackColor = DeleteCellBackColor
            Else
                e.CellStyle.BackColor = DefaultCellBackColor
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the 概要 cell records the row and switches to the detail tab, whose
    ''' SelectedIndexChanged handler opens the form at that row.
    ''' </summary>
    Private Sub DataGridView_独立部分入力_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_独立部分入力.CellClick
        Try
            If e.RowIndex < 0 Then Exit Sub
            If e.ColumnIndex = Me.DataGridView_独立部分入力.Columns(Me.Column_独立部分入力_概要.Name).Index Then
                _CurrentIndex = e.RowIndex
                TabControl.SelectTab(TabPage_建築物独立部分概要.Name)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_コピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_コピー.Click
        Try
            ' Grid edits are saved before the copy dialog works on the entity. Only an OK result
            ' rebuilds both grids from the entity and selects the first part row; the dialog is
            ' disposed whatever result it returns.
            DataGridViewToEntity()
            Dim f As New 独立部分情報をコピーダイアログ(Me.申請書_確認申請書_建築物)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                EntityToDataGridView_独立部分の数()
                EntityToDataGridView_独立部分入力()
                DataGridView_独立部分入力.Focus()
                DataGridView_独立部分入力.CurrentCell = DataGridView_独立部分入力.Rows(0).Cells(Column_独立部分入力_表示番号.Name)
            End If
            f.Dispose()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current part after confirmation, with No as the default button, then closes the
    ''' gap in its wing's numbering.
    ''' </summary>
    Private Sub Button_削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_削除.Click
        Try
            Dim p_棟番号 As Integer
            Dim p_番号 As Integer
            Dim dgvr As DataGridViewRow = DataGridView_独立部分入力.CurrentRow
            If dgvr Is Nothing Then Exit Sub
            DataGridView_独立部分入力.CurrentCell = dgvr.Cells(Column_独立部分入力_独立部分の名称.Name)
            Dim r_idx As Integer = dgvr.Index
            If MessageBox.Show(String.Format("{0}を削除します。よろしいですか？", "選択した独立部分"), "独立部分の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            ' Grid edits are saved only after the user confirms, and before the part is removed
            ' and the grids are rebuilt.
            DataGridViewToEntity()

            p_番号 = ValInt(dgvr.Cells(Column_独立部分入力_番号.Name).Value)
            p_棟番号 = ValInt(dgvr.Cells(Column_独立部分入力_棟番号.Name).Value)
            _申請書_確認申請書_建築物.確認申請書_建築物.第六面.RemoveAll(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value = p_番号)
            ' Later parts of the same wing move down one number; e.g. deleting part 2 out of parts
            ' 1 to 4 turns 3 and 4 into 2 and 3.
            For Each t_建築物別概要 As 確認申請書_建築物_建築物独立部分概要 In _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value > p_番号)
                t_建築物別概要.番号 = t_建築物別概要.番号.Value - 1
            Next
            ' The wing's stored count drops by one when the removed section was within it.
            Dim t_棟 As 確認申請書_建築物_建築物別概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = p_棟番号)
            ' E.g. deleting part 2 from a wing with a stored count of 4 leaves 3, while deleting a
            ' flagged part numbered above the count, such as part 5, leaves the count unchanged.
            If t_棟 IsNot Nothing AndAlso p_番号 <= ValInt(t_棟.独立部分の数) Then
                t_棟.独立部分の数 = ValInt(t_棟.独立部分の数) - 1
            End If
            EntityToDataGridView_独立部分の数()
            EntityToDataGridView_独立部分入力()
            If _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Count = 0 Then
                SetControlVisible(False)
            Else
                ' The selection stays at the same row position, or moves to the row above when the
                ' last row was deleted.
                If DataGridView_独立部分入力.Rows.Count > r_idx Then
                    DataGridView_独立部分入力.CurrentCell = DataGridView_独立部分入力.Rows(r_idx).Cells(Column_独立部分入力_独立部分の名称.Name)
                Else
                    DataGridView_独立部分入力.CurrentCell = DataGridView_独立部分入力.Rows(r_idx - 1).Cells(Column_独立部分入力_独立部分の名称.Name)
                End If
            End If
            入力フォーム_建築物独立部分概要.Initialize(_申請書_確認申請書_建築物.確認申請書_建築物.第六面)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_上移動_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_上移動.Click
        Try
            移動(-1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_下移動_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_下移動.Click
        Try
            移動(1)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the current part with its neighbour in the same wing, 移動数 being -1 for up and 1 for
    ''' down. E.g. moving part 2 of wing 1 up gives it number 1 and gives the old part 1 number 2.
    ''' When the wing has no part with the target number, such as the first part moving up, nothing
    ''' changes.
    ''' </summary>
    Private Sub 移動(ByVal 移動数 As Integer)
        Dim p_棟番号 As Integer
        Dim p_移動Src番号 As Integer
        Dim dgvr As DataGridViewRow = DataGridView_独立部分入力.CurrentRow
        If dgvr Is Nothing Then Exit Sub
        DataGridView_独立部分入力.CurrentCell = dgvr.Cells(Column_独立部分入力_独立部分の名称.Name)
        Dim r_idx As Integer = dgvr.Index
        ' Grid edits are saved before the grid is rebuilt from the entity.
        DataGridViewToEntity()
        p_移動Src番号 = ValInt(dgvr.Cells(Column_独立部分入力_番号.Name).Value)
        p_棟番号 = ValInt(dgvr.Cells(Column_独立部分入力_棟番号.Name).Value)
        Dim t_移動Src概要 As 確認申請書_建築物_建築物独立部分概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value = p_移動Src番号)
        Dim t_移動Dest概要 As 確認申請書_建築物_建築物独立部分概要 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Find(Function(p) p.棟番号.HasValue AndAlso p.棟番号.Value = p_棟番号 AndAlso p.番号.HasValue AndAlso p.番号.Value = (p_移動Src番号 + 移動数))
        If t_移動Src概要 IsNot Nothing AndAlso t_移動Dest概要 IsNot Nothing Then
            t_移動Src概要.番号 = p_移動Src番号 + 移動数
            t_移動Dest概要.番号 = p_移動Src番号
            ' Re-sorting keeps the list order equal to the grid order, so the selection can follow
            ' the moved row to r_idx + 移動数.
            _申請書_確認申請書_建築物.確認申請書_建築物.第六面 = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.OrderBy(Function(p) p.棟番号.Value).ThenBy(Function(p) p.番号).ToList
            EntityToDataGridView_独立部分入力()
            DataGridView_独立部分入力.CurrentCell = DataGridView_独立部分入力.Rows(r_idx + 移動数).Cells(Column_独立部分入力_独立部分の名称.Name)
        End If
    End Sub

    ''' <summary>　プレビューボタン押下処理　</summary>
    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click
        Try
            ' The input form's values are copied into 第六面 before the preview is requested, so
            ' unsaved detail-tab edits appear in it. The handler then receives GetReport and the
            ' output kind, and nothing happens when no handler is set.
            _申請書_確認申請書_建築物.確認申請書_建築物.第六面 = 入力フォーム_建築物独立部分概要.GetValues()
            If Event_Preview IsNot Nothing Then Event_Preview.Invoke(AddressOf GetReport, 申請書出力種別.確認申請書)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>　帳票取得関数　</summary>
    Private Function GetReport(filePath As String) As SectionDocument
        ' Builds the preview for the part currently selected in the input form. From the XML file
        ' at filePath, the sub-report reads only the 建築物独立部分別概要 element under 第六面 whose 番号 and 棟番号
        ' equal that part's. Its constructor gets solo_flag, which is True when the part's wing
        ' has more than one part in 第六面. The rendered pages are copied into a new SectionDocument.
        Dim report As SectionDocument = New SectionDocument()

        '現在選択中の棟
        Dim t_建築物別概要 As 確認申請書_建築物_建築物独立部分概要 = 入力フォーム_建築物独立部分概要.GetCurrentEntity()

        Dim solo_flag As Boolean = _申請書_確認申請書_建築物.確認申請書_建築物.第六面.Where(Function(p) p.棟番号.Value = t_建築物別概要.棟番号.Value).Count > 1

        Dim subReport As New Reports.確認申請書_建築物_第6面(solo_flag)
        subReport.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, String.Format("//確認申請書_建築物/第六面/建築物独立部分別概要[番号='{0}' and 棟番号='{1}']", t_建築物別概要.番号, t_建築物別概要.棟番号))
        subReport.Run()
        report.Pages.AddRange(subReport.Document.Pages)
        Return report
    End Function

End Class
