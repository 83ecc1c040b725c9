' Grid of building rows for one screen, built from counts, with a state flag on each row that
' colours the name cell and blocks moves. The owning form first passes each column in through the
' setter methods. StoriesChange then clears and rebuilds the rows, and DeleteRows, RowsUp and
' RowsDown edit them; each rewrites the number and sort-key cells so that sorting on the sort
' column reproduces the display order. Every cell-value write runs OnCellValueChanged, which reads
' that row's state flag and restyles the name cell through CellStyleInfo. Clicking a button cell
' in the outline column raises GridButtonClick with the row index, for the form to handle.
Option Explicit On


#Region "要素調書デリゲート・イベント"
''' <summary>
''' データグリッドビューから建築物移動・コピー用
''' </summary>
''' <remarks></remarks>
Public Class BuildingDataGridViewFor6thScreen_独立部分の名称
    Inherits NormalDataGridView

    ''' <summary>番号</summary>
    Private _BuildingNoColumn As DataGridViewColumn
    ''' <summary>建築物名</summary>
    Private _BuildingNameColumn As DataGridViewColumn
    ''' <summary>棟数</summary>
    Private _BuildingCountColumn As DataGridViewColumn
    ''' <summary>状態フラグ</summary>
    Private _ModeColumn As DataGridViewColumn
    ''' <summary>概要データ</summary>
    Private _OutlineColumn As DataGridViewColumn
    ''' <summary>ソートコラム</summary>
    Private _SortColumn As DataGridViewColumn
    ''' <summary>プログラムでの状態再描画フラグ</summary>
    Private _ReGridStatusProgram As Boolean = False

#Region "キーイベント"
    ''' <summary>
    ''' セルをフォーマットする場合に発生する
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            ' The base formatting runs first, so the selection colour set below replaces any the
            ' base chose for editable cells.
            MyBase.OnCellFormatting(e)

            '対象が行の範囲を超えていた場合は抜ける(行追加のタイミングで行数が減ります)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.RowIndex >= Me.Rows.Count Then
                ' Header cells report index -1, which cannot be used to index Rows, so they are
                ' skipped as well.
                Exit Sub
            End If

            'ボタン列以外
            If Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType IsNot GetType(DataGridViewButtonCell) Then
                'ReadOnly(編集不可セルだけの設定
                If Me.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly = False Then
                    'クリック時の色設定
                    e.CellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
            End If

        Catch ex As Exception
            ' An exception is passed to ErrorCatch.ErrorCall instead of leaving the formatting
            ' event; the cell then keeps whatever style e already holds.
            ErrorCatch.ErrorCall(ex, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' セルをクリックすると発生する
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            ' The base click handling always runs before the button check, whether or not the
            ' event below is raised.
            MyBase.OnCellClick(e)

            'エラー回避
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                ' An index of -1 means a header was clicked, and indexing the grid with it would
                ' fail.
                Exit Sub
            End If

            'ボタンカラムをクリックするとイベント
            If Me(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell) AndAlso
                Me.Columns(e.ColumnIndex) Is _OutlineColumn Then
                ' Only button cells that belong to the column passed to OutlineColumn raise the
                ' event; a button in any other column does nothing here. If OutlineColumn was
                ' never set, the Is test is false and nothing is raised.
                RaiseEvent GridButtonClick(e.RowIndex)
                Exit Sub
            End If

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' セルの値が変更されると発生する
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellValueChanged(e)

            'エラー回避
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If

            '　   状態フラグで色を変更する

            '   状態フラグを採用
            If Not _ModeColumn Is Nothing Then
                '   背景色
                Dim styleCell As DataGridViewCellStyle = CellStyleInfo(CommonTools.ValInt(Me(_ModeColumn.Index, e.RowIndex).Value))
                ' The loop styles only the cell whose index matches the building-name column, so
                ' that one cell per row takes the state colour and every other column keeps its
                ' style. _BuildingNameColumn must be set whenever _ModeColumn is set, or reading
                ' its Index throws and the error goes to ErrorCatch.
                For i As Integer = 0 To Me.Columns.Count - 1
                    If i = _BuildingNameColumn.Index AndAlso Not Me(i, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell) Then
                        ' Assigning Style replaces the cell's own style. A flag change from 0 to 1
                        ' therefore swaps the background from the default colour to the delete
                        ' colour.
                        Me(i, e.RowIndex).Style = styleCell
                    End If
                Next
            End If

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "建築物用デリゲート・イベント(概要連動)"
    ''' <summary>
    ''' Raised by OnCellClick with the clicked row's current position in Rows. RowsUp, RowsDown and
    ''' DeleteRows can change that position later.
    ''' </summary>
    Public Event GridButtonClick(ByVal RowIndex As Integer)
#End Region

#Region "カラムを定義"
    ''' <summary>
    ''' 番号
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingNoColumn(ByVal ValueColumn As DataGridViewColumn)
        ' Each setter only stores the reference, and StoriesChange reads Name from all six
        ' columns. Every setter must therefore be called before StoriesChange runs.
        _BuildingNoColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 建物名称
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingNameColumn(ByVal ValueColumn As DataGridViewColumn)
        _BuildingNameColumn = ValueColumn
    End Sub
    ''' <summary>
    ''' 棟数
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingCountColumn(ByVal ValueColumn As DataGridViewColumn)
        _BuildingCountColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 状態フラグ
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub ModeColumn(ByVal ValueColumn As DataGridViewColumn)
        _ModeColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 概要データ
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub OutlineColumn(ByVal ValueColumn As DataGridViewColumn)
        _OutlineColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' ソート用
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub SortColumn(ByVal ValueColumn As DataGridViewColumn)
        _SortColumn = ValueColumn
    End Sub
#End Region
    ''' <summary>
    ''' Rebuilds the grid from scratch, with as many rows as the larger of buildingNumber and
    ''' foundationsNumber, numbered from 1. The first buildingNumber rows get state "0" and any
    ''' extra rows get "1". Example: buildingNumber 3 and foundationsNumber 5 give five rows
    ''' numbered 1 to 5 with states 0,0,0,1,1. buildingNumber 4 with the default 0 gives four rows,
    ''' all in state 0. A count of zero or less leaves the grid empty.
    ''' </summary>
    Public Sub StoriesChange(ByVal buildingNumber As Integer, Optional ByVal foundationsNumber As Integer = 0)

        '玄関数の保存
        Dim foundations As Integer = 0
        ' reGrid holds the number of rows to create.
        Dim reGrid As Integer = 0

        '玄関、階数のデータの入れ替え
        foundations = foundationsNumber

        '１．初期化---------------------------------------------------------------------
        Me.Rows.Clear()

        '２．フォーム設定---------------------------------------------------------------------
        Dim rowCount As Integer = 0

        ' Taking the larger count means no state-0 row is dropped when foundationsNumber is the
        ' smaller value.
        If buildingNumber < foundations Then
            reGrid = foundations
        Else
            reGrid = buildingNumber
        End If

        '３．データロード---------------------------------------------------------------------
        For i As Integer = 0 To reGrid - 1

            ' The row is added first and then written through its index. rowCount advances with i,
            ' so it points at the row just added.
            Me.Rows.Add()

            '出力フラグ（変更）：行-１になる
            Me.Rows(rowCount).Cells(_BuildingNoColumn.Name).Value = i + 1       '棟数
            Me.Rows(rowCount).Cells(_BuildingNameColumn.Name).Value = String.Empty     '建物名称
            Me.Rows(rowCount).Cells(_BuildingCountColumn.Name).Value = String.Empty    '延面積合計計算算出
            ' The outline cell shows the button column's Text, so _OutlineColumn must be a
            ' DataGridViewButtonColumn or DirectCast throws. This method has no handler, so that
            ' exception reaches the caller.
            Me.Rows(rowCount).Cells(_OutlineColumn.Name).Value = DirectCast(_OutlineColumn, DataGridViewButtonColumn).Text 'テキスト印字フラグ
            ' The state is the last value written in each row. The value-changed handler, which
            ' reads this row's state, therefore colours the name cell with the final flag.
            If buildingNumber > i Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"                     '状態フラグ
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"                     '状態フラグ
            End If

            rowCount += 1
        Next

        'ソート用番号（データの最大値を取得する
        For i As Integer = 0 To Me.Rows.Count - 1
            ' The sort keys equal the current positions, so the sort below keeps the order just
            ' built while leaving the grid sorted on this column. Later edits only need to rewrite
            ' keys and sort again.
            Me.Rows(i).Cells(_SortColumn.Name).Value = i
        Next
        '表示ソート設定
        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        '５．グリッドの再描画
        Me.Refresh()

    End Sub

#Region "メソッド"
    ''' <summary>
    ''' データ状態による背景色を設定
    ''' </summary>
    ''' <param name="modeFlg">状態フラグ</param>
    ''' <param name="selectionBackFlg">選択色を設定する場合はtrue</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CellStyleInfo(ByVal modeFlg As Integer, Optional ByVal selectionBackFlg As Boolean = True) As DataGridViewCellStyle
        ' Every call builds a new style object, so separate calls never hand out a shared style.
        Dim cellStyle As New DataGridViewCellStyle

        '   背景色
        Select Case modeFlg
            ' Only flags 0 and 1 get a background. Any other value returns a style with no
            ' BackColor, so the cell falls back to the colour it inherits.
            Case 0
                '通常
                cellStyle.BackColor = GlobalConst.DefaultCellBackColor
                If selectionBackFlg Then
                    cellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
            Case 1
                '削除
                cellStyle.BackColor = GlobalConst.DeleteCellBackColor
                If selectionBackFlg Then
                    cellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
        End Select
        ' The selection fore colour is matched to this style's ForeColor, which this method never
        ' sets.
        cellStyle.SelectionForeColor = cellStyle.ForeColor

        Return cellStyle
    End Function

    ''' <summary>
    ''' 行の削除
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteRows(selectionIndex As Integer) As Boolean

        '確認メッセージを表示する
        If MessageBox.Show(String.Format("{0}を削除します。よろしいですか？",
                                         "選択棟"),
                           "棟の削除",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            '選択したデータを削除する
            Me.Rows.RemoveAt(selectionIndex)


            ' After the removal, each remaining row is renumbered 1..n and given sort key 0..n-1
            ' in its current display order, so no gap remains. Example: with four rows, removing
            ' index 1 turns the last two numbers from 3,4 into 2,3. The dialog defaults to No.
            For i As Integer = 0 To Me.Rows.Count - 1
                Me.Rows(i).Cells(_BuildingNoColumn.Name).Value = i + 1
                'ソート用番号（データの最大値を取得する
                Me.Rows(i).Cells(_SortColumn.Name).Value = i
            Next

            ' No Sort call is needed, because the keys were assigned in display order.
            Me.Refresh()
            Return True
        End If
        ' False tells the caller the user declined and nothing changed.
        Return False
    End Function


    ''' <summary>
    ''' 行の挿入
    ''' </summary>
    ''' <param name="selectionIndex">選択されている行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RowsUp(selectionIndex As Integer) As Boolean

        '選択インデックス
        Dim selIndex As Integer = selectionIndex

        '先頭行なら何もしない
        If selectionIndex = 0 Then
            ' Swaps the selected row with the one above by exchanging their numbers and sort keys
            ' and then re-sorting. There is no row above index 0, so nothing is done there.
            Return False
        End If
        '前の行状態フラグ
        Dim befrowMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex - 1).Cells(_ModeColumn.Name).Value)
        ' Any flag whose last digit is 1 (1, 11, 21) is treated as deleted, so a row cannot move
        ' up past such a row.
        If befrowMode Mod 10 = 1 Then            '削除モードは何もしない
            Return False
        End If

        '同じ状態フラグか確認
        Dim targetMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex).Cells(_ModeColumn.Name).Value)

        '削除モードは何もしない
        If targetMode Mod 10 = 1 Then
            Return False
        End If

        '選択行
        Dim selectionRow As DataGridViewRow = Me.Rows(selIndex)
        ' Example: for selectionIndex 2, the selected row gets number 2 and key 1, and the row
        ' above gets number 3 and key 2. After sorting, the selected row sits at index 1 and each
        ' number still equals position + 1.
        selectionRow.Cells(_BuildingNoColumn.Name).Value = selIndex          '棟数
        selectionRow.Cells(_SortColumn.Name).Value = selIndex - 1            '並び順

        '前の行
        Dim upperRow As DataGridViewRow = Me.Rows(selIndex - 1)
        upperRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1      '棟数
        upperRow.Cells(_SortColumn.Name).Value = selIndex                    '並び順


        ' The sort applies the swapped keys. This relies on the keys matching positions
        ' beforehand, which is how StoriesChange and DeleteRows leave them.
        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        Me.Refresh()
        Return True

    End Function

    ''' <summary>
    ''' 行の挿入
    ''' </summary>
    ''' <param name="selectionIndex">選択されている行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RowsDown(selectionIndex As Integer) As Boolean

        '選択インデックス
        Dim selIndex As Integer = selectionIndex

        '最終行なら何もしない
        If selectionIndex = Me.RowCount - 1 Then
            ' Mirrors RowsUp for the row below, and the last row cannot move down.
            Return False
        End If

        '延長部分状態フラグ
        Dim downMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex + 1).Cells(_ModeColumn.Name).Value)

        '次行が削除状態なら何もしない
        If downMode Mod 10 = 1 Then
            ' A deleted row below blocks the move, just as a deleted row above blocks RowsUp.
            Return False
        End If

        '状態フラグを確認（削除されていたら処理終了)
        Dim targetMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex).Cells(_ModeColumn.Name).Value)
        If targetMode Mod 10 = 1 Then
            Return False
        End If

        '選択行
        Dim selectionRow As DataGridViewRow = Me.Rows(selIndex)
        ' Example: for selectionIndex 1, the selected row gets number 3 and key 2, and the row
        ' below gets number 2 and key 1. After sorting, the selected row is at index 2.
        selectionRow.Cells(_BuildingNoColumn.Name).Value = selIndex + 2        '棟数
        selectionRow.Cells(_SortColumn.Name).Value = selIndex + 1              '並び順

        '前の行
        Dim downerRow As DataGridViewRow = Me.Rows(selIndex + 1)
        downerRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1     '棟数２
        downerRow.Cells(_SortColumn.Name).Value = selIndex                     '並び順２


        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        Me.Refresh()
        ' True means the two rows have changed places.
        Return True

    End Function

#End Region


End Class
#End Region
