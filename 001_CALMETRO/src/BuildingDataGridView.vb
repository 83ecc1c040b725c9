''' <summary>
''' 棟情報情報用DataGridView
''' </summary>
''' <remarks></remarks>
Public Class BuildingDataGridView
    Inherits NormalDataGridView

    ''' <summary>
    ''' Handler signature for GridButtonClick; the single argument is the grid row index of the
    ''' clicked button cell.
    ''' </summary>
    Public Delegate Sub GridButtonClickEventHandler(ByVal RowIndex As Integer)

    ''' <summary>
    ''' Raised only from OnCellClick, and only when the clicked cell is a button cell in the column
    ''' registered through OutlineColumn.
    ''' </summary>
    Public Event GridButtonClick As GridButtonClickEventHandler

    ''' <summary>
    ''' 棟番号カラム
    ''' </summary>
    ''' <remarks></remarks>
    Private _BuildingNoColumn As DataGridViewColumn


    ''' <summary>
    ''' 棟番号カラム登録
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingNoColumn(ValueColumn As DataGridViewColumn)
        ' The column registration methods must all run before StoriesChange, DeleteRows, RowsUp or
        ' RowsDown, because those methods read each stored column's Name with no Nothing check.
        _BuildingNoColumn = ValueColumn
    End Sub
    ''' <summary>
    ''' 棟名カラム
    ''' </summary>
    ''' <remarks></remarks>
    Private _BuildingNameColumn As DataGridViewColumn


    ''' <summary>
    ''' 棟名カラム登録
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub BuildingNameColumn(ValueColumn As DataGridViewColumn)
        _BuildingNameColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 変更モード管理カラム
    ''' </summary>
    ''' <remarks></remarks>
    Private _ModeColumn As DataGridViewColumn


    ''' <summary>
    ''' 変更モード管理カラム登録
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub ModeColumn(ValueColumn As DataGridViewColumn)
        _ModeColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 図面カラム
    ''' </summary>
    ''' <remarks></remarks>
    Private _OutlineColumn As DataGridViewColumn


    ''' <summary>
    ''' 図面名カラム登録
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub OutlineColumn(ValueColumn As DataGridViewColumn)
        _OutlineColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 並び順カラム
    ''' </summary>
    ''' <remarks></remarks>
    Private _SortColumn As DataGridViewColumn


    ''' <summary>
    ''' 並び順カラム登録
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub SortColumn(ValueColumn As DataGridViewColumn)
        _SortColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 行削除、プログラムによる変更などの無効再設定情報
    ''' </summary>
    ''' <remarks></remarks>
    Private _ReGridStatusProgram As Boolean = False


    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 表示セルのカスタマイズ
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellFormatting(e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            ' The base handler runs first, so NormalDataGridView formatting is applied before the
            ' selection colour below overrides it.
            MyBase.OnCellFormatting(e)

            ' Skips formatting requests for header cells or a row index past the current rows.
            If (e.RowIndex < 0) OrElse (e.ColumnIndex < 0) OrElse (e.RowIndex >= Me.Rows.Count) Then Exit Sub

            'ボタンセル以外、無効セル以外であればフォーカス時の色を設定
            If (Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType IsNot GetType(DataGridViewButtonCell)) Then
                If Not (Me.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly) Then
                    e.CellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
            End If

        Catch ex As Exception
            ' ErrorCall is called without AppExit, so an exception here shows the message and then
            ' exits the application.
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub


    ''' <summary>
    ''' セルをクリックしたとき
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellClick(e)

            ' Header clicks report -1 for the row or column, and Me(column, row) cannot index
            ' those.
            If (e.RowIndex = -1) OrElse (e.ColumnIndex = -1) Then Exit Sub

            'ボタンセルの場合の処理
            If (Me(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell)) Then
                '図面クリック時
                If (Me.Columns(e.ColumnIndex) Is _OutlineColumn) Then
                    ' The handler receives only the row index and must read that row's cells
                    ' itself.
                    RaiseEvent GridButtonClick(e.RowIndex)
                End If

            End If

        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

    ''' <summary>
    ''' セルの値が変更されたとき
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellValueChanged(e)
            If (e.RowIndex = -1) OrElse (e.ColumnIndex = -1) Then Exit Sub

            '変更モード管理カラム登録があり
            If (_ModeColumn IsNot Nothing) Then
                ' The row's mode value is turned into an integer and mapped to a style: 0 gives
                ' the default background, 1 gives the delete background, and any other value
                ' leaves the background unset.
                Dim cellStyle As DataGridViewCellStyle = CellStyleInfo(CommonTools.ValInt(Me(_ModeColumn.Index, e.RowIndex).Value))

                For i = 0 To Me.Columns.Count - 1
                    ' The loop visits every column, but only the building-name column is restyled.
                    ' _BuildingNameColumn must therefore be registered whenever _ModeColumn is.
                    If (i = _BuildingNameColumn.Index) AndAlso (Me(i, e.RowIndex).OwningColumn.CellType IsNot GetType(DataGridViewButtonCell)) Then
                        Me(i, e.RowIndex).Style = cellStyle
                    End If
                Next
            End If
        Catch ex As Exception
            Call ErrorCatch.ErrorCall(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Discards all rows and rebuilds one row per building, numbered 1 to N. N is the larger of the
    ''' two counts. For example, buildingNumber 3 with foundationsNumber 5 gives five rows: rows 1
    ''' to 3 get mode "0" and rows 4 and 5 get mode "1", the delete state. buildingNumber 5 with
    ''' foundationsNumber 3 gives five rows, all with mode "0".
    ''' </summary>
    Public Sub StoriesChange(buildingNumber As Integer, Optional foundationsNumber As Integer = 0)
        Dim _FoundationsNumber As Integer = 0
        Dim _MaxNumber As Integer = 0

        _FoundationsNumber = foundationsNumber


        ' Clearing means building names typed earlier are lost on every call.
        Me.Rows.Clear()

        Dim cnt As Integer = 0

        '棟数と基礎数の大きい方を取得
        If buildingNumber < _FoundationsNumber Then
            _MaxNumber = _FoundationsNumber
        Else
            _MaxNumber = buildingNumber
        End If

        ' Because the rows were just cleared, cnt always equals roopCnt here.
        For roopCnt = 0 To (_MaxNumber) - 1
            Me.Rows.Add()
            Me.Rows(cnt).Cells(_BuildingNoColumn.Name).Value = roopCnt + 1
            Me.Rows(cnt).Cells(_BuildingNameColumn.Name).Value = String.Empty
            ' The cast requires the registered outline column to be a DataGridViewButtonColumn;
            ' its Text becomes the caption of each button.
            Me.Rows(cnt).Cells(_OutlineColumn.Name).Value = CType(_OutlineColumn, DataGridViewButtonColumn).Text

            ' The mode is stored as the string "0" or "1". Readers convert it back with
            ' CommonTools.ValInt.
            If buildingNumber > roopCnt Then
                Me.Rows(cnt).Cells(_ModeColumn.Name).Value = "0"
            Else
                Me.Rows(cnt).Cells(_ModeColumn.Name).Value = "1"
            End If

            cnt += 1
        Next

        ' The sort key is set to each row's position, so the sort below leaves the built order
        ' unchanged. RowsUp and RowsDown depend on sort key and position matching.
        For i = 0 To Me.Rows.Count - 1
            Me.Rows(i).Cells(_SortColumn.Name).Value = i
        Next

        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)


        '並び順に沿った行ヘッダを表示するため再描写
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' 引数の状況でセルのスタイルを返す
    ''' </summary>
    ''' <param name="modeFlg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CellStyleInfo(modeFlg As Integer, Optional selectionBackFlg As Boolean = True) As DataGridViewCellStyle
        ' Only modes 0 and 1 set colours. selectionBackFlg defaults to True, so selected cells get
        ' the shared selection colour unless a caller passes False.
        Dim retCellStyle As New DataGridViewCellStyle

        Select Case (modeFlg)
            '建物情報
            Case 0
                retCellStyle.BackColor = GlobalConst.DefaultCellBackColor
                '選択時の色反転フラグがあり
                If selectionBackFlg Then
                    retCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If

                '削除状態
            Case 1
                retCellStyle.BackColor = GlobalConst.DeleteCellBackColor
                '選択時の色反転フラグがあり
                If selectionBackFlg Then
                    retCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
        End Select

        '選択時反転文字色は描写色
        retCellStyle.SelectionForeColor = retCellStyle.ForeColor

        ' SelectionForeColor is copied from a ForeColor this method never sets, so selected text
        ' keeps the same colour as unselected text.
        Return retCellStyle
    End Function

    ''' <summary>
    ''' 行を削除する
    ''' </summary>
    ''' <param name="selectionIndex">選択行index</param>
    ''' <remarks></remarks>
    Public Function DeleteRows(selectionIndex As Integer) As Boolean
        ' The default button is Button2, which is No, so pressing Enter declines. Declining
        ' returns False and changes nothing.
        If System.Windows.Forms.MessageBox.Show(String.Format("{0}を削除します。よろしいですか？", "選択棟"), "棟の削除", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            '削除処理

            Me.Rows.RemoveAt(selectionIndex)
            '並び順、棟を整理する
            For idx = 0 To (Me.Rows.Count) - 1
                ' After removal, building numbers and sort keys are rewritten to match positions.
                ' For example, deleting row index 1 of four rows leaves numbers 1, 2, 3 and sort
                ' keys 0, 1, 2.
                Me.Rows(idx).Cells(_BuildingNoColumn.Name).Value = idx + 1
                Me.Rows(idx).Cells(_SortColumn.Name).Value = idx
            Next

            '並び順に沿った行ヘッダを表示するため再描写
            Me.Refresh()

            ' True tells the caller that a row was actually removed.
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 行を上に移動
    ''' </summary>
    ''' <param name="selectionIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RowsUp(selectionIndex As Integer) As Boolean

        ' The first row has nothing above it to swap with.
        If selectionIndex = 0 Then
            Return False
        End If

        Dim uporderIndex As Integer = selectionIndex - 1

        '移動先が削除行の場合は入れ替えない
        Dim upModeFlg As Integer = CommonTools.ValInt(Me.Rows(uporderIndex).Cells(_ModeColumn.Name).Value)
        ' Mod 10 = 1 treats any mode whose last digit is 1 as deleted, such as the "1" written by
        ' StoriesChange. Deleted rows never take part in a swap.
        If (upModeFlg Mod 10 = 1) Then Return False
        '現在の行が削除行の場合は入れ替えない
        Dim orderMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex).Cells(_ModeColumn.Name).Value)
        If (orderMode Mod 10 = 1) Then Return False

        Dim orderRow As System.Windows.Forms.DataGridViewRow
        Dim upRow As System.Windows.Forms.DataGridViewRow

        orderRow = Me.Rows(selectionIndex)
        ' The swap works by exchanging sort keys and building numbers and then re-sorting. For
        ' selectionIndex 2, the selected row gets number 2 and key 1, and the row above gets
        ' number 3 and key 2. The sort then puts them in their new places.
        orderRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex
        orderRow.Cells(_SortColumn.Name).Value = selectionIndex - 1

        upRow = Me.Rows(selectionIndex - 1)
        upRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1
        upRow.Cells(_SortColumn.Name).Value = selectionIndex

        ' The sort moves the rows physically, so index selectionIndex now holds the row that used
        ' to be above.
        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        '並び順に沿った行ヘッダを表示するため再描写
        Me.Refresh()

        ' True lets the caller move its selection to the new position of the row.
        Return True
    End Function

    ''' <summary>
    ''' 行を下に移動
    ''' </summary>
    ''' <param name="selectionIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RowsDown(selectionIndex As Integer) As Boolean

        ' The last row has nothing below it to swap with.
        If selectionIndex = Me.RowCount - 1 Then
            Return False
        End If


        Dim downorderIndex As Integer = selectionIndex + 1

        '移動先が削除行の場合は入れ替えない
        Dim downModeFlg As Integer = CommonTools.ValInt(Me.Rows(downorderIndex).Cells(_ModeColumn.Name).Value)
        ' The same Mod 10 deleted-row test as RowsUp, applied to the row below and to the current
        ' row.
        If (downModeFlg Mod 10 = 1) Then Return False
        '現在の行が削除行の場合は入れ替えない
        Dim orderMode As Integer = CommonTools.ValInt(Me.Rows(selectionIndex).Cells(_ModeColumn.Name).Value)
        If (orderMode Mod 10 = 1) Then Return False

        Dim orderRow As System.Windows.Forms.DataGridViewRow
        Dim downRow As System.Windows.Forms.DataGridViewRow

        orderRow = Me.Rows(selectionIndex)
        ' For selectionIndex 1, the selected row gets number 3 and key 2, and the row below gets
        ' number 2 and key 1. Sorting ascending then swaps them.
        orderRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 2
        orderRow.Cells(_SortColumn.Name).Value = selectionIndex + 1

        downRow = Me.Rows(selectionIndex + 1)
        downRow.Cells(_BuildingNoColumn.Name).Value = selectionIndex + 1
        downRow.Cells(_SortColumn.Name).Value = selectionIndex

        ' As in RowsUp, the sort reorders the rows because the two keys were exchanged.
        Me.Sort(_SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        '並び順に沿った行ヘッダを表示するため再描写
        Me.Refresh()

        Return True
    End Function
End Class
