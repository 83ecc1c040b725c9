' Grid of independent-part rows built from counts, with a state flag on each row that colours the
' independent-count cell and stops moves. The form first passes its columns in through the setter
' methods. StoriesChange then clears and rebuilds the rows, and DeleteRows, RowsUp and RowsDown
' edit them; each rewrites the number and sort-key cells so that sorting on the sort column
' reproduces the display order. Each cell-value write goes through OnCellValueChanged, which reads
' the row's state flag and applies a style from CellStyleInfo. A click on a button cell of the
' outline column raises GridButtonClick with the row index.
Option Explicit On

#Region "要素調書デリゲート・イベント"
''' <summary>
''' データグリッドビューから建築物移動・コピー用
''' </summary>
''' <remarks></remarks>
Public Class BuildingDataGridViewFor6thScreen
    Inherits NormalDataGridView

    ''' <summary>番号</summary>
    Private _BuildingNoColumn As DataGridViewColumn
    ''' <summary>建築物名</summary>
    Private _BuildingNameColumn As DataGridViewColumn
    ''' <summary>階数</summary>
    Private _IndependentNoColumn As DataGridViewColumn
    ''' <summary>階数</summary>
    Private _IndependentCountColumn As DataGridViewColumn
    ''' <summary>延面積計算書</summary>
    Private _IndependentNameColumn As DataGridViewColumn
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
            ' base chose for editable, non-button cells.
            MyBase.OnCellFormatting(e)

            '対象が行の範囲を超えていた場合は抜ける(行追加のタイミングで行数が減ります)
            If e.RowIndex >= Me.Rows.Count Then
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
            ' event, and the cell keeps the style already in e.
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
            ' The base click handling runs first in every case, including clicks that raise no
            ' event here.
            MyBase.OnCellClick(e)

            'エラー回避
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                ' An index of -1 means a header was clicked, and the grid cannot be indexed with
                ' it.
                Exit Sub
            End If

            'ボタンカラムをクリックするとイベント
            If Me(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell) AndAlso
                Me.Columns(e.ColumnIndex) Is _OutlineColumn Then
                ' The event fires only for button cells of the column passed to OutlineColumn. If
                ' that column was never set, the Is test is false and nothing is raised.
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

            '   状態フラグ、独立部分の階数で色を変更する

            '   状態フラグを採用
            If Not _ModeColumn Is Nothing Then
                '   背景色
                Dim styleCell As DataGridViewCellStyle = CellStyleInfo(CommonTools.ValInt(Me(_ModeColumn.Index, e.RowIndex).Value))
                ' Only the cell whose index matches the independent-count column is restyled, and
                ' every other column keeps its style. If _ModeColumn is set but
                ' _IndependentCountColumn is not, reading Index throws and the error goes to
                ' ErrorCatch.
                For i As Integer = 0 To Me.Columns.Count - 1
                    If i = _IndependentCountColumn.Index AndAlso Not Me(i, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell) Then
                        ' Setting Style replaces the cell's own style. A flag moving from 0 to 1
                        ' therefore changes the background from the default colour to the delete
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
    ''' Carries the clicked row's position at click time. RowsUp, RowsDown and DeleteRows can move
    ''' that row afterwards.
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
        ' The setters only keep references. StoriesChange reads Name from the number, name,
        ' independent-count, state and sort columns, so those must be set before it is called.
        _BuildingNoColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 棟名称
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingNameColumn(ByVal ValueColumn As DataGridViewColumn)
        _BuildingNameColumn = ValueColumn
    End Sub
    ''' <summary>
    ''' 独立部分の棟数
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub IndependentNoColumn(ByVal ValueColumn As DataGridViewColumn)
        _IndependentNoColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 独立部分の棟数
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub IndependentCountColumn(ByVal ValueColumn As DataGridViewColumn)
        _IndependentCountColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 延面積計算書（テキスト印字フラグ
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub IndependentNameColumn(ByVal ValueColumn As DataGridViewColumn)
        _IndependentNameColumn = ValueColumn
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

#Region "再グリッド設定"
    ''' <summary>
    ''' Clears and rebuilds the rows, creating as many as the larger of buildingNumber and
    ''' foundationsNumber, numbered from 1. Rows below buildingNumber get state "0" and the rest get
    ''' "1". Example: buildingNumber 2 and foundationsNumber 4 give four rows numbered 1 to 4 with
    ''' states 0,0,1,1. buildingNumber 3 with foundationsNumber 1 gives three rows, all 0. Zero or
    ''' negative counts leave no rows.
    ''' </summary>
    Public Sub StoriesChange(ByVal buildingNumber As Integer, Optional ByVal foundationsNumber As Integer = 0)

        '玄関数の保存
        Dim foundations As Integer = 0
        ' reGrid is the row count to create.
        Dim reGrid As Integer = 0

        '玄関、階数のデータの入れ替え
        foundations = foundationsNumber

        '１．初期化---------------------------------------------------------------------
        Me.Rows.Clear()

        '２．フォーム設定---------------------------------------------------------------------
        Dim rowCount As Integer = 0

        ' Using the larger count keeps every state-0 row even when foundationsNumber is smaller.
        If buildingNumber < foundations Then
            reGrid = foundations
        Else
            reGrid = buildingNumber
        End If

        '３．データロード---------------------------------------------------------------------
        For i As Integer = 0 To reGrid - 1

            ' Each row is added and then filled through rowCount. rowCount advances with i, so it
            ' indexes the row just added.
            Me.Rows.Add()

            '出力フラグ（変更）：行-１になる
            Me.Rows(rowCount).Cells(_BuildingNoColumn.Name).Value = i + 1       '棟数
            Me.Rows(rowCount).Cells(_BuildingNameColumn.Name).Value = String.Empty     '建物名称
            ' Unlike the other cells, the outline and the independent number and name cells are
            ' not written here, so they stay as the new row leaves them.
            Me.Rows(rowCount).Cells(_IndependentCountColumn.Name).Value = String.Empty '延面積計計算出力
            ' The state is written last so that the value-changed handler colours the
            ' independent-count cell with this row's final flag.
            If buildingNumber > i Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"                     '状態フラグ
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"                     '状態フラグ
            End If

            rowCount += 1
        Next

        'ソート用番号（データの最大値を取得する
        For i As Integer = 0 To Me.Rows.Count - 1
            ' Keys match the current positions, so sorting keeps the built order and leaves the
            ' grid sorted on the sort column, ready for later edits that only rewrite keys.
            Me.Rows(i).Cells(_SortColumn.Name).Value = i
        Next
        '表示ソート設定
        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        '５．グリッドの再描画
        Me.Refresh()

    End Sub
#End Region

#Region "メソッド"
    ''' <summary>
    ''' データ状態による背景色を設定
    ''' </summary>
    ''' <param name="modeFlg">状態フラグ</param>
    ''' <param name="selectionBackFlg">選択色を設定する場合はtrue</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CellStyleInfo(ByVal modeFlg As Integer, Optional ByVal selectionBackFlg As Boolean = True) As DataGridViewCellStyle
        ' A new style is created on each call, so no style object is shared between calls.
        Dim cellStyle As New DataGridViewCellStyle

        '   背景色
        Select Case modeFlg
            ' Flags 0 and 1 get a background colour. Any other flag returns a style with no
            ' BackColor, so the cell keeps the colour it inherits.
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
        ' SelectionForeColor is copied from this style's ForeColor, which is left unset here.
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
                                         "選択した独立部分"),
                           "独立部分の削除",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            '選択したデータを削除する
            Me.Rows.RemoveAt(selectionIndex)


            ' Remaining rows are renumbered 1..n with sort keys 0..n-1 in display order, so no gap
            ' remains. Example: with five rows, removing index 0 renumbers 2,3,4,5 to 1,2,3,4. The
            ' dialog's default button is No, so pressing Enter keeps the row.
            For i As Integer = 0 To Me.Rows.Count - 1
                Me.Rows(i).Cells(_BuildingNoColumn.Name).Value = i + 1
                'ソート用番号（データの最大値を取得する
                Me.Rows(i).Cells(_SortColumn.Name).Value = i
            Next

            ' The keys already follow the display order, so no sort is needed here.
            Me.Refresh()
            Return True
        End If
        ' False means the user answered No and the grid is unchanged.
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
            ' Moves the selected row up one place by swapping its number and sort key with the row
            ' above, then sorting. The first row has nothing above it.
            Return False
        End If
        '前の行状態フラグ
        Dim befrowMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex - 1).Cells(_ModeColumn.Name).Value)
        ' A flag ending in 1 (1, 11, 21) marks a deleted row, and a row cannot be moved up past
        ' it.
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
        ' Example: for selectionIndex 3, the selected row gets number 3 and key 2, and the row
        ' above gets number 4 and key 3. After sorting, the selected row is at index 2.
        selectionRow.Cells(_BuildingNoColumn.Name).Value = selIndex          '棟数
        selectionRow.Cells(_SortColumn.Name).Value = selIndex - 1            '並び順

        '前の行
        Dim upperRow As DataGridViewRow = Me.Rows(selIndex - 1)
        upperRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1      '棟数
        upperRow.Cells(_SortColumn.Name).Value = selIndex                    '並び順


        ' The sort puts the swapped keys into effect. It works because the keys equalled positions
        ' before the swap.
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
            ' Mirrors RowsUp downwards, and the last row has no row below to swap with.
            Return False
        End If

        '延長部分状態フラグ
        Dim downMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex + 1).Cells(_ModeColumn.Name).Value)

        '次行が削除状態なら何もしない
        If downMode Mod 10 = 1 Then
            ' A deleted row below stops the move, matching the check on the row above in RowsUp.
            Return False
        End If

        '状態フラグを確認（削除されていたら処理終了)
        Dim targetMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex).Cells(_ModeColumn.Name).Value)
        If targetMode Mod 10 = 1 Then
            Return False
        End If

        '選択行
        Dim selectionRow As DataGridViewRow = Me.Rows(selIndex)
        ' Example: for selectionIndex 0, the selected row gets number 2 and key 1, and the row
        ' below gets number 1 and key 0. After sorting, the selected row is at index 1.
        selectionRow.Cells(_BuildingNoColumn.Name).Value = selIndex + 2        '棟数
        selectionRow.Cells(_SortColumn.Name).Value = selIndex + 1              '並び順

        '前の行
        Dim downerRow As DataGridViewRow = Me.Rows(selIndex + 1)
        downerRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1     '棟数２
        downerRow.Cells(_SortColumn.Name).Value = selIndex                     '並び順２


        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        Me.Refresh()
        ' True means the rows were swapped and re-sorted.
        Return True

    End Function

#End Region


End Class
#End Region
