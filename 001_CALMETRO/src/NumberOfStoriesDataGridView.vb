''' <summary>
''' 階数階層用のDataGridView
''' </summary>
''' <remarks></remarks>
Public Class NumberOfStoriesDataGridView
    Inherits NormalDataGridView

#Region "定数定義"
    ''' <summary>
    ''' Kind codes stored in the kind column. StoriesChange numbers P and F rows from the highest
    ''' number down to 1, and B and M rows upward from 1. A merged P or F row takes its values from
    ''' the next unmerged row below it. A merged B or M row takes them from the next unmerged row
    ''' above it (see GetParentsStoriesName).
    ''' </summary>
    Private Const PENTHOUSE As String = "P"
    Private Const FLOORS As String = "F"
    Private Const BASEMENT As String = "B"
    Private Const MIDDLE As String = "M"

    ''' <summary>
    ''' Number cells are rewritten as two-decimal text, so 3 becomes "3.00". The external total
    ''' controls use N2, which adds group separators: 1234.5 shows as 1,234.50 under a culture whose
    ''' separator is a comma. Both formats and all parsing follow the current culture.
    ''' </summary>
    Private Const CELL_FORMAT As String = "0.00"
    Private Const CELL_TOTAL_FORMAT As String = "N2"
    ''' <summary>
    ''' Fixed text written into the label column of every row that StoriesChange builds.
    ''' </summary>
    Private Const FLOORF As String = "階"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' When True, SetGridStatus merges rows that already hold numbers without asking. When False,
    ''' it asks at most once per pass.
    ''' </summary>
    Private _responseFlg As Boolean = False '全体の回答方法が選択されているか
    Private _StoriesColumn As DataGridViewColumn '種別

    Private _StoriesNoColumn As DataGridViewColumn '番号
    Private _StoriesNameColumn As DataGridViewColumn '名称
    Private _StoriesNameLabelColumn As DataGridViewColumn '層ラベル(固定値)
    Private _IntegrationColumn As DataGridViewColumn '統合する
    Private _ModeColumn As DataGridViewColumn '状態(モード)
    Private _OutlineColumn As DataGridViewColumn '階プロパティ
    Private _SortColumn As DataGridViewColumn 'ソート用
    ''' <summary>
    ''' Re-entry guard for SetGridStatus; while it is True, calls return at once. SetGridStatus
    ''' writes cells, which raises OnCellValueChanged, which calls SetGridStatus again, and this
    ''' flag stops that recursion.
    ''' </summary>
    Private _ReGridStatusProgram As Boolean '再グリッドの状態再計算用のプログラムセット
    Private _Number1Column As DataGridViewColumn '1次
    Private _Number2Column As DataGridViewColumn '2次
    Private _TotalColumn As DataGridViewColumn '合計
    ''' <summary>
    ''' Optional controls that show the column totals. NumberCellSum writes to each one that has
    ''' been registered and skips those left as Nothing.
    ''' </summary>
    Private _Number1OutTextBox As TextBox
    Private _Number1OutLabel As Label
    Private _Number2OutTextBox As TextBox
    Private _Number2OutLabel As Label
    Private _TotalOutTextBox As TextBox
    Private _TotalOutLabel As Label
#End Region
#Region "プロパティ"

    ''' <summary>
    ''' SetGridStatus copies this into a local at the start of each pass, so a change made during a
    ''' pass only takes effect on the next one.
    ''' </summary>
    Public Property ResponseFlg() As Boolean
        Get
            Return _responseFlg
        End Get
        Set(ByVal value As Boolean)
            _responseFlg = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this True from outside makes SetGridStatus do nothing until it is set back to False.
    ''' SetGridStatus itself sets it and resets it around its own pass.
    ''' </summary>
    Public Property ReGridStatusProgram() As Boolean
        Get
            Return _ReGridStatusProgram
        End Get
        Set(ByVal value As Boolean)
            _ReGridStatusProgram = value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' MouseInfo is a structure held in a field, so it needs no New, and Clear puts it in the
        ' idle state with no drag. It stays a field so that the mouse handlers can change its
        ' members in place rather than on a copy.
        _MouseInfo.Clear()
        _ReGridStatusProgram = False
    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' セルの値が変更された時
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnCellValueChanged(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Runs after every cell value change, whether the user typed it or code wrote it. It first
        ' recolours the row from its mode. Then, for edits to either number column, it normalises
        ' both number cells of the row, recomputes the row total and calls SetGridStatus to redo
        ' merges and grand totals.
        Try
            MyBase.OnCellValueChanged(e)

            ' Header cells report -1 and have no row data to process.
            If (e.RowIndex = -1 OrElse e.ColumnIndex = -1) Then
                Return
            End If

            '状態(モード)に応じてセルの色を変更する
            If Not _ModeColumn Is Nothing Then
                ' The mode cell of the changed row chooses the style, and CellStyleInfo also
                ' resets _DefaultForeColor as a side effect. Every column named in the loop below
                ' must already be registered, or the lookup throws and the exception goes to
                ' ErrorCatch.
                Dim stylecallBack As DataGridViewCellStyle = Me.CellStyleInfo(CommonTools.ValInt(Me(_ModeColumn.Index, e.RowIndex).Value))
                Dim stylecell As DataGridViewCellStyle = Me.CellStyleInfo(CommonTools.ValInt(Me(_ModeColumn.Index, e.RowIndex).Value), False)
                With Me
                    ' One shared style object is given to each remaining cell of the row, so kind,
                    ' number, name, label, total and button cells keep their own look.
                    For ColumnCount As Integer = 0 To .Columns.Count - 1
                        '種別・番号・名称・ラベル・合計・ボタンの各カラムは除く
                        If (.Columns(ColumnCount).Index <> Me._StoriesColumn.Index AndAlso
                            .Columns(ColumnCount).Index <> Me._StoriesNoColumn.Index AndAlso
                            .Columns(ColumnCount).Index <> Me._StoriesNameColumn.Index AndAlso
                            .Columns(ColumnCount).Index <> Me._StoriesNameLabelColumn.Index AndAlso
                            .Columns(ColumnCount).Index <> Me._TotalColumn.Index AndAlso
                            Not Me(ColumnCount, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell)) Then
                            Me(ColumnCount, e.RowIndex).Style = stylecallBack
                        Else
                            ''合計欄・ボタンセルはスキップ
                        End If
                    Next
                End With
            End If

            '1次2次数値にフォーマット設定をし合計呼び出し
            If Not _Number1Column Is Nothing AndAlso Not _Number2Column Is Nothing AndAlso Not _TotalColumn Is Nothing Then
                ' Both number cells are checked even when only one changed, because the row total
                ' needs both of them.
                If e.ColumnIndex = _Number1Column.Index OrElse e.ColumnIndex = _Number2Column.Index Then

                    Dim input_value1 As Decimal = 0
                    Dim input_value2 As Decimal = 0

                    ' A value that is Nothing or does not parse as Decimal is replaced by an empty
                    ' string. TryParse leaves input_value1 at 0 in that case, and that 0 is what
                    ' the total below adds.
                    If Me(_Number1Column.Index, e.RowIndex).Value Is Nothing OrElse Not Decimal.TryParse(Me(_Number1Column.Index, e.RowIndex).Value.ToString(), input_value1) Then
                        Me(_Number1Column.Index, e.RowIndex).Value = String.Empty
                    Else
                        ' The cell is written only when its text differs from the formatted value.
                        ' That write raises this handler again. On the second pass "3.00" parses
                        ' and formats to the same text, so no further write happens.
                        If Not input_value1.ToString(CELL_FORMAT).Equals(Me(_Number1Column.Index, e.RowIndex).Value) Then Me(_Number1Column.Index, e.RowIndex).Value = input_value1.ToString(CELL_FORMAT)
                    End If
                    If Me(_Number2Column.Index, e.RowIndex).Value Is Nothing OrElse Not Decimal.TryParse(Me(_Number2Column.Index, e.RowIndex).Value.ToString(), input_value2) Then
                        Me(_Number2Column.Index, e.RowIndex).Value = String.Empty
                    Else
                        If Not input_value2.ToString(CELL_FORMAT).Equals(Me(_Number2Column.Index, e.RowIndex).Value) Then Me(_Number2Column.Index, e.RowIndex).Value = input_value2.ToString(CELL_FORMAT)
                    End If
                    ' Both cells were given a non-Nothing value just above, so ToString does not
                    ' throw here.
                    If String.IsNullOrEmpty(Me(_Number1Column.Index, e.RowIndex).Value.ToString()) AndAlso
                        String.IsNullOrEmpty(Me(_Number2Column.Index, e.RowIndex).Value.ToString()) Then
                        Me(_TotalColumn.Index, e.RowIndex).Value = String.Empty
                    Else
                        ' The total is stored as a Decimal, not as formatted text. A blank cell
                        ' adds 0, so 1.50 with a blank second cell gives 1.50; the total is
                        ' cleared only when both cells are blank.
                        Me(_TotalColumn.Index, e.RowIndex).Value = (input_value1 + input_value2)
                    End If
                    ' Called on every number edit. When the edit was itself written by
                    ' SetGridStatus, the re-entry guard makes this call return at once.
                    Me.SetGridStatus()
                End If
            End If
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Raises GridButtonClick only for the property button column and only on rows whose merge cell
    ''' is not checked. OnCellFormatting hides that button's text on merged rows, and a click there
    ''' does nothing.
    ''' </summary>
    Protected Overrides Sub OnCellClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellClick(e)

            If (e.RowIndex = -1 OrElse e.ColumnIndex = -1) Then
                Return
            End If

            If (Me.Item(e.ColumnIndex, e.RowIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell)) AndAlso
                (Me.Columns.Item(e.ColumnIndex) Is Me._OutlineColumn) AndAlso
                Not CommonTools.ValBoolean(Me.Rows(e.RowIndex).Cells(Me._IntegrationColumn.Name).Value) Then
                RaiseEvent GridButtonClick(e.RowIndex)
            End If

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' ドラッグアンドドロップ処理用メンバー変数
    ''' </summary>
    ''' <remarks></remarks>
    Private _MouseInfo As MouseInfo
    ''' <summary>
    ''' Fore colour saved from a button cell on a merged row, which OnCellFormatting reapplies to
    ''' button cells on unmerged rows. CellStyleInfo sets it back to Color.Empty each time it builds
    ''' a style.
    ''' </summary>
    Private _DefaultForeColor As Color

    ''' <summary>
    ''' Starts a drag that sets the merge check box across several rows. A left press on a check box
    ''' cell, in a row IntegrationRowCheck allows, flips that cell at once and records the new value
    ''' and the row's kind. OnCellMouseEnter or OnMouseUp later finishes the drag through
    ''' DragAndDrop.
    ''' </summary>
    Protected Overrides Sub OnCellMouseDown(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        Try
            MyBase.OnCellMouseDown(e)
            ' Every press starts from the idle state, so an unfinished drag never carries into the
            ' next press.
            _MouseInfo.Clear()

            If (e.RowIndex = -1 OrElse e.ColumnIndex = -1) Then
                Return
            End If

            If e.Button = MouseButtons.Left Then
                ' The test is on the cell type, so a press on any check box column starts the
                ' drag. DragAndDrop, however, always writes to the merge column.
                If Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(DataGridViewCheckBoxCell) AndAlso
                    Me.IntegrationRowCheck(e.RowIndex) Then
                    _MouseInfo.Operation = True
                    ' The value to spread is the opposite of the pressed cell's state: pressing an
                    ' unchecked box spreads True.
                    _MouseInfo.CheckState = Not CommonTools.ValBoolean(Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                    _MouseInfo.Stories = Me.Rows(e.RowIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim

                    Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = _MouseInfo.CheckState
                    Me.Cursor = Cursors.Hand
                ElseIf Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(DataGridViewTextBoxCell) AndAlso
                    Me.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly Then
                    ' A press on a read-only text cell starts a drag that allows no drop effect.
                    ' DoDragDrop does not return until the mouse button is released.
                    Me.DoDragDrop(String.Empty, DragDropEffects.None)
                End If
            End If
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Outside a drag, moving the pointer keeps only the current cell selected. During a drag, the
    ''' drag ends at once through DragAndDrop when the pointer enters any of these: a header, a cell
    ''' that is not a check box, a row of another kind, or a row that may not be merged. A drag
    ''' therefore never spreads across kinds.
    ''' </summary>
    Protected Overrides Sub OnCellMouseEnter(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            MyBase.OnCellMouseEnter(e)

            If Not _MouseInfo.Operation Then
                Me.ClearSelection() ' 全ての選択を解除する
                If Not Me.CurrentCell Is Nothing Then
                    Me.CurrentCell.Selected = True '現在のセルを選択する
                End If
                Return
            End If

            '誤った位置でドロップした場合
            If (e.RowIndex = -1 OrElse e.ColumnIndex = -1) Then
                DragAndDrop()
            ElseIf Not Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(DataGridViewCheckBoxCell) Then
                DragAndDrop()
            ElseIf Me.Rows(e.RowIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim <> _MouseInfo.Stories Then
                DragAndDrop()
            ElseIf Not Me.IntegrationRowCheck(e.RowIndex) Then
                DragAndDrop()
            End If

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Releasing the left button during a drag applies the recorded state through DragAndDrop.
    ''' Outside a drag, the selection is reset to the current cell, as in OnCellMouseEnter.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            MyBase.OnMouseUp(e)

            If Not _MouseInfo.Operation Then
                Me.ClearSelection() ' 全ての選択を解除する
                If Not Me.CurrentCell Is Nothing Then
                    Me.CurrentCell.Selected = True '現在のセルを選択する
                End If
                Return
            End If

            If e.Button = MouseButtons.Left Then
                DragAndDrop()
            End If
            ' Repaints so that recoloured rows and changed borders appear at once.
            Me.Refresh()

        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    Protected Overrides Sub OnCellFormatting(ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            MyBase.OnCellFormatting(e)
            ' Skips indices past the last row.
            If e.RowIndex >= Rows.Count Then
                Return
            End If
            ' The property button of a merged row is hidden by drawing its text in the
            ' background colour; OnCellClick ignores it on such rows. The colour saved here is
            ' restored on non-merged rows; until one is saved (Empty) they keep the inherited colour
            ' (Mono draws text in Color.Empty invisible).
            If (Me.Rows(e.RowIndex).Cells(e.ColumnIndex).OwningColumn.CellType Is GetType(DataGridViewButtonCell)) Then
                ' _DefaultForeColor may have been reset to Empty by CellStyleInfo since it was
                ' saved. In that case unmerged button cells keep the colour already in
                ' e.CellStyle.
                If CommonTools.ValBoolean(Me.Rows(e.RowIndex).Cells(_IntegrationColumn.Name).Value) Then
                    _DefaultForeColor = e.CellStyle.ForeColor
                    e.CellStyle.ForeColor = e.CellStyle.BackColor
                    e.CellStyle.SelectionForeColor = e.CellStyle.BackColor
                ElseIf Not _DefaultForeColor.IsEmpty Then
                    e.CellStyle.ForeColor = _DefaultForeColor
                    e.CellStyle.SelectionForeColor = _DefaultForeColor
                End If
            End If
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Draws each merge group as one block. The top border of every painted cell, headers included,
    ''' is removed. From column index 2 on, a P or F row loses its bottom border when it is merged,
    ''' since it joins the row below. A B or M row loses it when the next row is merged, since that
    ''' row joins it. Elsewhere the grid's normal bottom border is restored.
    ''' </summary>
    Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
        Try
            MyBase.OnCellPainting(e)

            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None

            If e.RowIndex < 0 OrElse e.ColumnIndex < 2 Then
                Return
            End If
            ' Rows of any kind other than the four codes keep the borders from the base call,
            ' apart from the removed top border.
            Select Case Me.Rows(e.RowIndex).Cells(_StoriesColumn.Name).Value.ToString().Trim '種類で変化
                Case PENTHOUSE, FLOORS
                    If CommonTools.ValBoolean(Me.Rows(e.RowIndex).Cells(_IntegrationColumn.Name).Value) Then
                        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    Else
                        e.AdvancedBorderStyle.Bottom = AdvancedCellBorderStyle.Bottom
                    End If
                Case BASEMENT, MIDDLE
                    ' The last row has no next row, so its bottom border is left unchanged.
                    If e.RowIndex < Me.Rows.Count - 1 Then
                        If CommonTools.ValBoolean(Me.Rows(e.RowIndex + 1).Cells(_IntegrationColumn.Name).Value) Then
                            e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                        Else
                            e.AdvancedBorderStyle.Bottom = AdvancedCellBorderStyle.Bottom
                        End If
                    End If

                Case Else
                    Return
            End Select
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by OnCellClick with the index of the clicked row.
    ''' </summary>
    Public Event GridButtonClick(ByVal RowIndex As Integer)
#End Region

#Region "列・行設定"
    ''' <summary>
    ''' 種類列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub StoriesColumn(ByVal ValueColumn As DataGridViewColumn)
        ' The column setters only store the reference. Most methods use these columns by Name or
        ' Index without checking for Nothing, so all of them are expected to be registered before
        ' rows are built or edited.
        _StoriesColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 番号列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub StoriesNoColumn(ByVal ValueColumn As DataGridViewColumn)
        _StoriesNoColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 名称列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub StoriesNameColumn(ByVal ValueColumn As DataGridViewColumn)
        _StoriesNameColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 名称のラベル列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub StoriesNameLabelColumn(ByVal ValueColumn As DataGridViewColumn)
        _StoriesNameLabelColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 統合する列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub IntegrationColumn(ByVal ValueColumn As DataGridViewColumn)
        _IntegrationColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 状態(モード)列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub ModeColumn(ByVal ValueColumn As DataGridViewColumn)
        _ModeColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 階プロパティ列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub OutlineColumn(ByVal ValueColumn As DataGridViewColumn)
        _OutlineColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' ソート用の非表示列を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub SortColumn(ByVal ValueColumn As DataGridViewColumn)
        _SortColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 1次を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub Number1Column(ByVal ValueColumn As DataGridViewColumn)
        _Number1Column = ValueColumn
    End Sub

    ''' <summary>
    ''' 2次を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub Number2Column(ByVal ValueColumn As DataGridViewColumn)
        _Number2Column = ValueColumn
    End Sub

    ''' <summary>
    ''' 合計を設定
    ''' </summary>
    ''' <param name="ValueColumn"></param>
    ''' <remarks></remarks>
    Public Sub TotalColumn(ByVal ValueColumn As DataGridViewColumn)
        _TotalColumn = ValueColumn
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張テキストコントロール
    ''' </summary>
    ''' <param name="textControl"></param>
    ''' <remarks></remarks>
    Public Sub Number1TextBox(ByVal textControl As TextBox)
        ' Controls registered here receive the grand totals from NumberCellSum; each one is
        ' optional.
        _Number1OutTextBox = textControl
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張テキストコントロール
    ''' </summary>
    ''' <param name="textControl"></param>
    ''' <remarks></remarks>
    Public Sub Number2TextBox(ByVal textControl As TextBox)
        _Number2OutTextBox = textControl
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張テキストコントロール
    ''' </summary>
    ''' <param name="textControl"></param>
    ''' <remarks></remarks>
    Public Sub TotalTextBox(ByVal textControl As TextBox)
        _TotalOutTextBox = textControl
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張ラベルコントロール
    ''' </summary>
    ''' <param name="labelControl"></param>
    ''' <remarks></remarks>
    Public Sub Number1Label(ByVal labelControl As Label)
        _Number1OutLabel = labelControl
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張ラベルコントロール
    ''' </summary>
    ''' <param name="labelControl"></param>
    ''' <remarks></remarks>
    Public Sub Number2Label(ByVal labelControl As Label)
        _Number2OutLabel = labelControl
    End Sub

    ''' <summary>
    ''' 集計強制表示用の独自拡張ラベルコントロール
    ''' </summary>
    ''' <param name="labelControl"></param>
    ''' <remarks></remarks>
    Public Sub TotalLabel(ByVal labelControl As Label)
        _TotalOutLabel = labelControl
    End Sub

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 階の種類別に階数を更新する
    ''' </summary>
    ''' <param name="penthouseNumber"></param>
    ''' <param name="floorsNumber"></param>
    ''' <param name="basementNumber"></param>
    ''' <param name="middleNumber"></param>
    ''' <remarks></remarks>
    Public Sub StoriesChange(ByVal penthouseNumber As Integer, ByVal floorsNumber As Integer, ByVal basementNumber As Integer, ByVal middleNumber As Integer)
        ' Rebuilds the whole grid from four requested counts, in the order P, F, B, M. Each kind
        ' keeps max(requested, existing) rows; rows past the requested count stay with mode 1
        ' instead of being removed. Names and merges of old rows are not carried over, and number
        ' cells are not written.
        Dim penthouseRowCount As Integer = 0
        Dim floorsRowCount As Integer = 0
        Dim basementRowCount As Integer = 0
        Dim middleRowCount As Integer = 0
        Dim storiesCount As Integer = 0
        Dim rowCount As Integer

        If (Me._StoriesColumn Is Nothing) Then
            Return
        End If

        ' Counts the existing rows per kind. A row whose kind is not one of the four codes is not
        ' counted and is gone after the rebuild. Every row must hold a kind value.
        For Each row As DataGridViewRow In Me.Rows
            Select Case row.Cells(Me._StoriesColumn.Name).Value.ToString().Trim
                Case PENTHOUSE
                    penthouseRowCount += 1
                Case FLOORS
                    floorsRowCount += 1
                Case BASEMENT
                    basementRowCount += 1
                Case MIDDLE
                    middleRowCount += 1
            End Select
        Next

        Me.Rows.Clear()
        rowCount = 0

        ' Example: 5 existing F rows with 3 requested gives 5 rows, and the two highest-numbered
        ' of them get mode 1.
        If penthouseNumber < penthouseRowCount Then
            '常に層数の後ろから消していく
            storiesCount = penthouseRowCount
        Else
            storiesCount = penthouseNumber
        End If
        ' P and F rows are added top to bottom with falling numbers, so the first row of the block
        ' carries the highest number and the last carries 1.
        For rowIndex As Integer = storiesCount - 1 To 0 Step -1
            Me.Rows.Add()
            Me.Rows(rowCount).Cells(Me._StoriesColumn.Name).Value = PENTHOUSE
            Me.Rows(rowCount).Cells(Me._StoriesNoColumn.Name).Value = rowIndex + 1
            Me.Rows(rowCount).Cells(Me._IntegrationColumn.Name).Value = False
            Me.Rows(rowCount).Cells(Me._StoriesNameColumn.Name).Value = String.Empty
            Me.Rows(rowCount).Cells(Me._StoriesNameLabelColumn.Name).Value = FLOORF
            ' The property button shows the button column's own text.
            Me.Rows(rowCount).Cells(Me._OutlineColumn.Name).Value = CType(Me._OutlineColumn, DataGridViewButtonColumn).Text

            ' rowIndex is the number minus 1, so rows numbered up to the requested count get mode
            ' 0 and those above it get mode 1. Mode is written last in the row, so the recolouring
            ' that OnCellValueChanged does on each write ends with the row's final mode.
            If penthouseNumber > rowIndex Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"
            End If

            rowCount += 1
        Next

        If floorsNumber < floorsRowCount Then
            '常に層数の後ろから消していく
            storiesCount = floorsRowCount
        Else
            storiesCount = floorsNumber
        End If
        For rowIndex As Integer = storiesCount - 1 To 0 Step -1
            Me.Rows.Add()
            Me.Rows(rowCount).Cells(Me._StoriesColumn.Name).Value = FLOORS
            Me.Rows(rowCount).Cells(Me._StoriesNoColumn.Name).Value = rowIndex + 1
            Me.Rows(rowCount).Cells(Me._IntegrationColumn.Name).Value = False
            Me.Rows(rowCount).Cells(Me._StoriesNameColumn.Name).Value = String.Empty
            Me.Rows(rowCount).Cells(Me._StoriesNameLabelColumn.Name).Value = FLOORF
            Me.Rows(rowCount).Cells(Me._OutlineColumn.Name).Value = CType(Me._OutlineColumn, DataGridViewButtonColumn).Text

            If floorsNumber > rowIndex Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"
            End If
            rowCount += 1
        Next

        If basementNumber < basementRowCount Then
            '常に層数の後ろから消していく
            storiesCount = basementRowCount
        Else
            storiesCount = basementNumber
        End If
        ' B and M rows are added with rising numbers from 1. For basementNumber 2 with 3 existing
        ' rows, the numbers are 1, 2, 3 with modes 0, 0, 1, so excess rows sit at the bottom of
        ' the block.
        For rowIndex As Integer = 0 To storiesCount - 1 Step 1
            Me.Rows.Add()
            Me.Rows(rowCount).Cells(Me._StoriesColumn.Name).Value = BASEMENT
            Me.Rows(rowCount).Cells(Me._StoriesNoColumn.Name).Value = rowIndex + 1
            Me.Rows(rowCount).Cells(Me._IntegrationColumn.Name).Value = False
            Me.Rows(rowCount).Cells(Me._StoriesNameColumn.Name).Value = String.Empty
            Me.Rows(rowCount).Cells(Me._StoriesNameLabelColumn.Name).Value = FLOORF
            Me.Rows(rowCount).Cells(Me._OutlineColumn.Name).Value = CType(Me._OutlineColumn, DataGridViewButtonColumn).Text

            If basementNumber > rowIndex Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"
            End If
            rowCount += 1
        Next

        If middleNumber < middleRowCount Then
            '常に層数の後ろから消していく
            storiesCount = middleRowCount
        Else
            storiesCount = middleNumber
        End If
        For rowIndex As Integer = 0 To storiesCount - 1 Step 1
            Me.Rows.Add()
            Me.Rows(rowCount).Cells(Me._StoriesColumn.Name).Value = MIDDLE
            Me.Rows(rowCount).Cells(Me._StoriesNoColumn.Name).Value = rowIndex + 1
            Me.Rows(rowCount).Cells(Me._IntegrationColumn.Name).Value = False
            Me.Rows(rowCount).Cells(Me._StoriesNameColumn.Name).Value = String.Empty
            Me.Rows(rowCount).Cells(Me._StoriesNameLabelColumn.Name).Value = FLOORF
            Me.Rows(rowCount).Cells(Me._OutlineColumn.Name).Value = CType(Me._OutlineColumn, DataGridViewButtonColumn).Text

            If middleNumber > rowIndex Then
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "0"
            Else
                Me.Rows(rowCount).Cells(_ModeColumn.Name).Value = "1"
            End If
            rowCount += 1
        Next

        'ソートナンバーの再設定
        For rowIndex As Integer = 0 To Me.Rows.Count - 1 Step 1
            ' The hidden sort column gets each row's index, so an ascending sort keeps the built
            ' order. RowsUp and RowsDown later change these values to move rows.
            Me.Rows(rowIndex).Cells(Me._SortColumn.Name).Value = rowIndex
        Next
        'グリッドのソートを実施
        Me.Sort(Me._SortColumn, System.ComponentModel.ListSortDirection.Ascending)
        Me.Refresh()
    End Sub
#End Region

#Region "統合する行操作用"

    ''' <summary>
    ''' 統合する行操作時の設定フィールド
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure MouseInfo
        ''' <summary>
        ''' ドラッグ中か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Operation() As Boolean
        ''' <summary>
        ''' ドラッグ開始時のセルのチェック状態
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CheckState() As Boolean
        ''' <summary>
        ''' ドラッグ開始時のセルの統合する設定した階数名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Stories() As String
        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Clear()
            ' Idle state: no drag, nothing to spread and no kind recorded.
            Me.Operation = False
            Me.CheckState = False
            Me.Stories = String.Empty
        End Sub
    End Structure

    ''' <summary>
    ''' コピー時のコピー様単位で保持する情報を引き渡す構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure CopyRowsInfo
        ''' <summary>
        ''' Result of GetParentsStoriesName: the text for the name column and the two numbers to
        ''' copy, where Nothing means a blank cell.
        ''' </summary>
        Public Property Name() As String
        Public Property Number1() As Decimal?
        Public Property Number2() As Decimal?
        Public Sub Clear()
            Me.Name = String.Empty
            ' Clear sets the numbers to zero, not Nothing. If GetParentsStoriesName finds no
            ' source row, SetGridStatus therefore writes 0.00 into both number cells.
            Me.Number1 = Decimal.Zero
            Me.Number2 = Decimal.Zero
        End Sub
    End Structure

    ''' <summary>
    ''' セルスタイル生成
    ''' </summary>
    ''' <param name="modeFlg"></param>
    ''' <param name="selectionBackFlg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CellStyleInfo(ByVal modeFlg As Integer, Optional ByVal selectionBackFlg As Boolean = True) As DataGridViewCellStyle
        ' Builds a new style from a mode value. The ones digit is 0 for a normal row and 1 for a
        ' row beyond the requested count, and SetGridStatus adds 10 while a row is merged. Passing
        ' False for selectionBackFlg leaves the selection back colour unset.
        Dim seleStyle As DataGridViewCellStyle = New DataGridViewCellStyle()

        Select Case modeFlg
            Case 0
                seleStyle.BackColor = GlobalConst.DefaultCellBackColor
                If (selectionBackFlg) Then
                    seleStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
            Case 1
                seleStyle.BackColor = GlobalConst.DeleteCellBackColor
                If (selectionBackFlg) Then
                    seleStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
            ' Any mode of 10 or more, whether merged normal (10) or merged excess (11), gets the
            ' same colour. Modes 2 to 9 and negatives match no case and get no back colour.
            Case Is >= 10 '0以上で1以上の可能性があるので
                seleStyle.BackColor = GlobalConst.UpdateCellBackColor
                If (selectionBackFlg) Then
                    seleStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                End If
        End Select
        ' ForeColor is never set on this new style, so it is Color.Empty. That value becomes the
        ' selection fore colour and is also written to _DefaultForeColor, which OnCellFormatting
        ' reads.
        seleStyle.SelectionForeColor = seleStyle.ForeColor
        _DefaultForeColor = seleStyle.ForeColor
        Return seleStyle
    End Function

    ''' <summary>
    ''' Finds the row whose values a given row should show. P and F rows look downward, and B and M
    ''' rows look upward, for the nearest row whose merge cell is unchecked, starting with the row
    ''' itself. When the found row is another row, Name becomes its kind and number plus と同じ, such
    ''' as "F2と同じ". The numbers come from the found row, with Nothing for blank or unparsable cells.
    ''' An unmerged row finds itself, so its name stays empty and it keeps its own numbers.
    ''' </summary>
    Private Function GetParentsStoriesName(ByVal rowIndex As Integer) As CopyRowsInfo
        Dim returnOne As New CopyRowsInfo
        Dim stories As String = String.Empty
        Dim value1 As Decimal = 0
        Dim value2 As Decimal = 0

        returnOne.Clear()

        stories = Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim()
        Select Case stories
            ' The scan checks only the merge cell, not the kind, so it stops at the first unmerged
            ' row whatever its kind.
            Case PENTHOUSE, FLOORS
                For countIndex As Integer = rowIndex To Me.Rows.Count - 1 Step 1
                    If Not CommonTools.ValBoolean(Me.Rows(countIndex).Cells(_IntegrationColumn.Name).Value) Then
                        If rowIndex <> countIndex Then
                            returnOne.Name = Me.Rows(countIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim() _
                                    & Me.Rows(countIndex).Cells(Me._StoriesNoColumn.Name).Value.ToString().Trim() & "と同じ"
                        End If
                        If Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value Is Nothing OrElse
                            Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value.ToString(), value1) Then
                            returnOne.Number1 = Nothing
                        Else
                            returnOne.Number1 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value)
                        End If
                        If Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value Is Nothing OrElse
                            Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value.ToString(), value2) Then
                            returnOne.Number2 = Nothing
                        Else
                            returnOne.Number2 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value)
                        End If
                        Exit For
                    End If
                Next
            Case BASEMENT, MIDDLE
                For countIndex As Integer = rowIndex To 0 Step -1
                    If Not CommonTools.ValBoolean(Me.Rows(countIndex).Cells(_IntegrationColumn.Name).Value) Then
                        If rowIndex <> countIndex Then
                            returnOne.Name = Me.Rows(countIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim() _
                                    & Me.Rows(countIndex).Cells(Me._StoriesNoColumn.Name).Value.ToString().Trim() & "と同じ"
                        End If

                        If Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value Is Nothing OrElse
                            Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value.ToString(), value1) Then
                            returnOne.Number1 = Nothing
                        Else
                            returnOne.Number1 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value)
                        End If
                        If Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value Is Nothing OrElse
                            Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value.ToString(), value2) Then
                            returnOne.Number2 = Nothing
                        Else
                            returnOne.Number2 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value)
                        End If
                        Exit For
                    End If

                    ' While passing merged rows, the numbers are taken from each row in turn, and
                    ' the source row found later overwrites them. If the scan reaches row 0
                    ' without finding an unmerged row, row 0's values remain.
                    If Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value Is Nothing OrElse
                        Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value.ToString(), value1) Then
                        returnOne.Number1 = Nothing
                    Else
                        returnOne.Number1 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number1Column.Name).Value)
                    End If
                    If Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value Is Nothing OrElse
                        Not Decimal.TryParse(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value.ToString(), value2) Then
                        returnOne.Number2 = Nothing
                    Else
                        returnOne.Number2 = CommonTools.ValDecimal(Me.Rows(countIndex).Cells(Me._Number2Column.Name).Value)
                    End If
                Next

            ' Other kinds return the cleared values.
            Case Else

        End Select

        Return returnOne
    End Function

    ''' <summary>
    ''' 行削除や並び替えなどの行移動後に行の状態を再計算させを行い、係数を更新
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetGridStatus()
        ' Recomputes every row's merge state, mode, name and numbers, then the grand totals. It
        ' runs after edits, drags, deletions and moves. Its own cell writes raise
        ' OnCellValueChanged, which calls back here, so _ReGridStatusProgram stays set for the
        ' whole pass.
        Dim mode As Integer = Nothing
        Dim btn_IntegrationRowBtnOperation As Boolean = True '全てのグリッド見直しに対してフラグ操作する
        Dim resFlg As Boolean = Me.ResponseFlg
        Dim copyRowsInfoWork As New CopyRowsInfo

        If Not _ReGridStatusProgram Then
            _ReGridStatusProgram = True
            ' Rows are processed bottom to top. For P and F rows, whose source lies below, the
            ' source has therefore already been rewritten when a merged row copies from it.
            For rowIndex As Integer = Me.Rows.Count - 1 To 0 Step -1
                ' The name is cleared first. GetParentsStoriesName fills it again below, but only
                ' for merged rows.
                Me.Rows(rowIndex).Cells(Me._StoriesNameColumn.Name).Value = String.Empty
                copyRowsInfoWork.Clear()
                mode = CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value)  '行・列の状態値を保持する

                If CommonTools.ValBoolean(Me.Rows(rowIndex).Cells(Me._IntegrationColumn.Name).Value) Then    '統合する
                    ' A checked row with a mode under 10 has just been merged. If it still holds
                    ' its own numbers, merging overwrites them with the source row's values, so
                    ' the user is asked unless ResponseFlg is set. The answer, kept in
                    ' btn_IntegrationRowBtnOperation, is applied to every later such row in this
                    ' pass without asking again.
                    If mode < 10 Then
                        If (Not (Me.Rows(rowIndex).Cells(Me._Number1Column.Name).Value Is Nothing) AndAlso
                            Me.Rows(rowIndex).Cells(Me._Number1Column.Name).Value.ToString <> String.Empty) OrElse
                           (Not (Me.Rows(rowIndex).Cells(Me._Number2Column.Name).Value Is Nothing) AndAlso
                            Me.Rows(rowIndex).Cells(Me._Number2Column.Name).Value.ToString <> String.Empty) Then
                            If resFlg = False Then
                                If (MessageBox.Show(String.Format("{0}を上書きしてもよろしいですか？", "統合先情報"), "階の統合",
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then
                                    btn_IntegrationRowBtnOperation = True
                                Else
                                    btn_IntegrationRowBtnOperation = False
                                End If
                                '操作たとると次に統合されなおすことはないので２度目以降は聞かない用にする
                                resFlg = True
                            End If

                            ' A No answer unchecks the merge cell, so the row stays unmerged.
                            Me.Rows(rowIndex).Cells(Me._IntegrationColumn.Name).Value = btn_IntegrationRowBtnOperation
                        End If
                        If CommonTools.ValBoolean(Me.Rows(rowIndex).Cells(Me._IntegrationColumn.Name).Value) Then
                            ' Example: a newly merged excess row goes from mode 1 to 11. The added
                            ' 10 marks it as merged for CellStyleInfo and UpperAndLowerLimit.
                            mode = mode + 10
                        End If
                    End If

                    If CommonTools.ValBoolean(Me.Rows(rowIndex).Cells(Me._IntegrationColumn.Name).Value) Then
                        ' Merged rows show copied values, so their number cells are locked against
                        ' editing.
                        Me.Rows(rowIndex).Cells(Me._Number1Column.Name).ReadOnly = True
                        Me.Rows(rowIndex).Cells(Me._Number2Column.Name).ReadOnly = True
                    End If
                Else
                    ' For an unmerged row, any added 10 is removed (11 back to 1), an explicit
                    ' False is written into the merge cell and the number cells are unlocked.
                    If mode >= 10 Then '0か1が統合行でを+10されていたら増やした分減らすその他の状態０か１の保証
                        mode = mode - 10
                    End If
                    Me.Rows(rowIndex).Cells(Me._IntegrationColumn.Name).Value = False
                    Me.Rows(rowIndex).Cells(Me._Number1Column.Name).ReadOnly = False
                    Me.Rows(rowIndex).Cells(Me._Number2Column.Name).ReadOnly = False
                End If
                ' The name and number writes below raise OnCellValueChanged, which reformats the
                ' cells and updates this row's total. Its call back into SetGridStatus returns at
                ' once because of the guard.
                copyRowsInfoWork = GetParentsStoriesName(rowIndex)
                ' Writing the mode also recolours the row through OnCellValueChanged.
                Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value = mode  '再設定
                Me.Rows(rowIndex).Cells(Me._StoriesNameColumn.Name).Value = copyRowsInfoWork.Name
                If copyRowsInfoWork.Number1 Is Nothing Then
                    Me.Rows(rowIndex).Cells(Me._Number1Column.Name).Value = String.Empty
                Else
                    Me.Rows(rowIndex).Cells(Me._Number1Column.Name).Value = copyRowsInfoWork.Number1.Value.ToString(CELL_FORMAT)
                End If
                If copyRowsInfoWork.Number2 Is Nothing Then
                    Me.Rows(rowIndex).Cells(Me._Number2Column.Name).Value = String.Empty
                Else
                    Me.Rows(rowIndex).Cells(Me._Number2Column.Name).Value = copyRowsInfoWork.Number2.Value.ToString(CELL_FORMAT)
                End If
            Next

            ' Grand totals are taken only after every row holds its final values.
            Me.NumberCellSum()

            _ReGridStatusProgram = False
        End If

    End Sub

    ''' <summary>
    ''' Adds up every non-blank cell of the two number columns over all rows, then writes each sum
    ''' and their combined sum to whichever output controls are registered. Merged rows hold copies
    ''' of their source row's values and are added too. A 1.50 row with one row merged into it
    ''' therefore adds 3.00.
    ''' </summary>
    Private Sub NumberCellSum()
        Dim total_value1 As Decimal = 0
        Dim total_value2 As Decimal = 0
        Dim numberCount1 As Integer = 0
        Dim numberCount2 As Integer = 0

        For rowIndex As Integer = 0 To Me.Rows.Count - 1 Step 1
            Dim cellWork1 As DataGridViewCell = Me.Rows(rowIndex).Cells(Me._Number1Column.Name)
            Dim cellWork2 As DataGridViewCell = Me.Rows(rowIndex).Cells(Me._Number2Column.Name)
            If Not (Me._Number1Column Is Nothing) Then
                ' Blank means Nothing or empty text. Blank cells are not counted, so a column with
                ' no entries shows blank rather than 0.00.
                If Not String.IsNullOrEmpty(cellWork1.Value?.ToString()) Then
                    total_value1 = total_value1 + CommonTools.ValDecimal(cellWork1.Value)
                    numberCount1 = numberCount1 + 1
                End If
            End If
            If Not (Me._Number2Column Is Nothing) Then
                If Not String.IsNullOrEmpty(cellWork2.Value?.ToString()) Then
                    total_value2 = total_value2 + CommonTools.ValDecimal(cellWork2.Value)
                    numberCount2 = numberCount2 + 1
                End If
            End If
        Next

        '1次
        If Not _Number1OutTextBox Is Nothing Then
            ' The count of entries, not a zero sum, decides blankness, so entries of 0.00 still
            ' display 0.00.
            If numberCount1 = 0 Then
                _Number1OutTextBox.Text = String.Empty
            Else
                _Number1OutTextBox.Text = total_value1.ToString(CELL_TOTAL_FORMAT)
            End If
        End If
        If Not _Number1OutLabel Is Nothing Then
            If numberCount1 = 0 Then
                _Number1OutLabel.Text = String.Empty
            Else
                _Number1OutLabel.Text = total_value1.ToString(CELL_TOTAL_FORMAT)
            End If
        End If
        '二次計算
        If Not _Number2OutTextBox Is Nothing Then
            If numberCount2 = 0 Then
                _Number2OutTextBox.Text = String.Empty
            Else
                _Number2OutTextBox.Text = total_value2.ToString(CELL_TOTAL_FORMAT)
            End If
        End If
        If Not _Number2OutLabel Is Nothing Then
            If numberCount2 = 0 Then
                _Number2OutLabel.Text = String.Empty
            Else
                _Number2OutLabel.Text = total_value2.ToString(CELL_TOTAL_FORMAT)
            End If
        End If
        '合計計算
        If Not _TotalOutTextBox Is Nothing Then
            ' The combined output is blank only when neither column has an entry.
            If numberCount1 = 0 AndAlso numberCount2 = 0 Then
                _TotalOutTextBox.Text = String.Empty
            Else
                _TotalOutTextBox.Text = (total_value1 + total_value2).ToString(CELL_TOTAL_FORMAT)
            End If
        End If
        If Not _TotalOutLabel Is Nothing Then
            If numberCount1 = 0 AndAlso numberCount2 = 0 Then
                _TotalOutLabel.Text = String.Empty
            Else
                _TotalOutLabel.Text = (total_value1 + total_value2).ToString(CELL_TOTAL_FORMAT)
            End If
        End If

    End Sub

    ''' <summary>
    ''' 統合する列のドラッグアンドドロップ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DragAndDrop()
        ' Ends a drag. It writes the recorded check state into the merge cell of every row whose
        ' merge cell is selected and which IntegrationRowCheck allows, then recomputes the grid.
        ' Whether or not a drag was active, the selection returns to the current cell and the
        ' cursor to the default.
        If _MouseInfo.Operation Then
            For Each targetRow As DataGridViewRow In Me.Rows
                ' Target rows come from the grid selection, not from the path of the pointer. The
                ' per-row check leaves number-1 rows and excess rows unchanged.
                If targetRow.Cells(_IntegrationColumn.Name).Selected AndAlso Me.IntegrationRowCheck(targetRow.Index) Then
                    targetRow.Cells(_IntegrationColumn.Name).Value = _MouseInfo.CheckState
                End If
            Next

            ' The drag state is cleared before SetGridStatus, so mouse events handled while its
            ' confirmation dialog is open see no active drag.
            _MouseInfo.Clear()

            '統合行の再が大事
            Me.SetGridStatus()
        End If
        Me.ClearSelection() ' 全ての選択を解除する
        If Not Me.CurrentCell Is Nothing Then
            Me.CurrentCell.Selected = True '現在のセルを選択する
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Function IntegrationRowCheck(ByVal rowIndex As Integer) As Boolean
        Dim returnBoolean As Boolean = False

        ' A row may be merged only if its number is not 1 and its mode's ones digit is not 1. As
        ' StoriesChange and DeleteRows number rows, number 1 is the last P or F row and the first
        ' B or M row of its block. That is the end toward which merged rows join, so it has no
        ' same-kind row to join. Example: number 3 with mode 10 gives True; number 3 with mode 11
        ' gives False.
        If CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._StoriesNoColumn.Name).Value) <> 1 AndAlso
            CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value) Mod 10 <> 1 Then
            returnBoolean = True
        End If

        Return returnBoolean
    End Function

#End Region

#Region "ボタン操作"
    ''' <summary>
    ''' 指定された行の削除を行う
    ''' </summary>
    ''' <param name="selectionIndex"></param>
    ''' <remarks></remarks>
    Public Function DeleteRows(ByVal selectionIndex As Integer) As Boolean
        ' Deletes one row after confirmation and renumbers its kind. Returns False if the user
        ' declines, True otherwise. Before the removal it unmerges a neighbour that depended on
        ' the row, and it promotes one excess row of the kind when a normal row is deleted.
        Dim returnbool As Boolean = False
        Dim stories As String = String.Empty
        Dim numberCount As Integer = Nothing

        If (MessageBox.Show(String.Format("{0}を削除します。よろしいですか？", "選択階数"), "階の削除",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then

            stories = Me.Rows(selectionIndex).Cells(Me._StoriesColumn.Name).Value.ToString.Trim()

            '統合行ではない
            If IntegrationRowCheck(selectionIndex) = False Then '統合された行の操作はない
                ' This runs only when the deleted row may not itself be merged. For P and F, the
                ' same-kind row above, if merged, takes its values from below, so it is unmerged.
                ' For B and M, the same is done for the row below.
                Select Case stories
                    Case PENTHOUSE, FLOORS
                        '一番最初の行ではないときに上の行が同じ種類であれば
                        If selectionIndex <> 0 Then
                            If Not stories = Me.Rows(selectionIndex - 1).Cells(Me._StoriesColumn.Name).Value.ToString.Trim Then
                                Exit Select
                            End If
                            If Not CommonTools.ValBoolean(Me.Rows(selectionIndex - 1).Cells(_IntegrationColumn.Name).Value) Then
                                Exit Select
                            End If
                            Me.Rows(selectionIndex - 1).Cells(Me._IntegrationColumn.Name).Value = False
                        End If
                    Case BASEMENT, MIDDLE
                        '一番最後の行ではないときに下の行が同じ種類であれば
                        If selectionIndex <> Me.RowCount - 1 Then
                            If stories = Me.Rows(selectionIndex + 1).Cells(Me._StoriesColumn.Name).Value.ToString.Trim AndAlso
                                CommonTools.ValBoolean(Me.Rows(selectionIndex + 1).Cells(_IntegrationColumn.Name).Value) Then
                                Me.Rows(selectionIndex + 1).Cells(_IntegrationColumn.Name).Value = False
                            End If
                        End If
                End Select
            End If

            ' If the deleted row is normal (ones digit 0), the lowest-placed row of the same kind
            ' with ones digit 1 loses 1 from its mode (1 to 0, or 11 to 10). This keeps the count
            ' of normal rows of that kind unchanged.
            If (CommonTools.ValInt(Me.Rows(selectionIndex).Cells(Me._ModeColumn.Name).Value) Mod 10) = 0 Then
                For rowIndex As Integer = Me.Rows.Count - 1 To 0 Step -1
                    If stories = Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString.Trim Then
                        Dim mode_wk As Integer = CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value)
                        If (mode_wk Mod 10) = 1 Then
                            Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value = mode_wk - 1
                            Exit For
                        End If
                    End If
                Next
            End If

            Me.Rows.RemoveAt(selectionIndex)

            ' Renumbers the remaining rows of the kind from 1: P and F from the bottom up, B and M
            ' from the top down. Example: deleting F3 from F4, F3, F2, F1 leaves 3, 2, 1 from the
            ' top.
            numberCount = 1
            '行データ再設定
            Select Case stories
                Case PENTHOUSE, FLOORS
                    '後ろから
                    For rowIndex As Integer = Me.Rows.Count - 1 To 0 Step -1
                        '同じ種類であれば
                        If stories = Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString.Trim Then
                            Me.Rows(rowIndex).Cells(Me._StoriesNoColumn.Name).Value = numberCount
                            numberCount = numberCount + 1
                        End If
                    Next
                Case BASEMENT, MIDDLE
                    '前から
                    For rowIndex As Integer = 0 To Me.Rows.Count - 1 Step 1
                        '同じ種類であれば
                        If stories = Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString.Trim Then
                            Me.Rows(rowIndex).Cells(Me._StoriesNoColumn.Name).Value = numberCount
                            numberCount = numberCount + 1
                        End If
                    Next
            End Select

            'ソートナンバーの再設定
            For rowIndex As Integer = 0 To Me.Rows.Count - 1 Step 1
                ' Sort values are reset to the new row indices, so later moves start from a
                ' gapless sequence.
                Me.Rows(rowIndex).Cells(Me._SortColumn.Name).Value = rowIndex
            Next

            '統合行の見直し
            Me.SetGridStatus()

            Me.Refresh()
            returnbool = True
        Else
            returnbool = False
        End If

        Return returnbool
    End Function

    ''' <summary>
    ''' 指定された行の上矢印処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Function RowsUp(ByVal selectionIndex As Integer) As Boolean
        ' Moves the merge group of the selected row above the same-kind group directly over it. It
        ' does this by adjusting the numbers and sort values of both groups and then sorting. It
        ' returns False with no change at the top of the grid, when the row above is another kind,
        ' or when the excess checks below fail.
        Dim startIndex As Integer
        Dim endIndex As Integer
        Dim stories As String = String.Empty
        Dim up_start_wk As Integer = Nothing
        Dim up_end_wk As Integer = Nothing

        ' startIndex receives the bottom row and endIndex the top row of the selected row's group.
        Me.UpperAndLowerLimit(selectionIndex, startIndex, endIndex)

        If endIndex = 0 Then
            Return False
        End If

        '統合予定の行が上の行と同じか確認
        stories = Me.Rows(selectionIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim
        If Not stories = Me.Rows(endIndex - 1).Cells(Me._StoriesColumn.Name).Value.ToString().Trim Then
            Return False
        End If

        ' up_start_wk is the bottom and up_end_wk the top of the group above. A group of more than
        ' one row may not pass a group whose bottom row is excess. An excess group, judged by its
        ' bottom row, may only pass a single-row group.
        Me.UpperAndLowerLimit(endIndex - 1, up_start_wk, up_end_wk)

        '戻り先が統合された行で戻り先が非統合行の途中またいだ真ん中なら
        If startIndex <> endIndex AndAlso CommonTools.ValInt(Me.Rows(up_start_wk).Cells(Me._ModeColumn.Name).Value) Mod 10 = 1 Then
            Return False
        End If

        If CommonTools.ValInt(Me.Rows(startIndex).Cells(Me._ModeColumn.Name).Value) Mod 10 = 1 Then
            If up_start_wk <> up_end_wk Then '戻り先が非統合行の途中またいだ真ん中なら
                Return False
            End If
        End If

        ' Rows of the moving group go up by the size of the group above, up_start_wk - up_end_wk +
        ' 1. P and F numbers rise as rows move up, while B and M numbers fall. Example: with F3,
        ' F2, F1 in rows 0 to 2 and F2 moving, row 1 gets number 3 and sort value 0, and row 0
        ' gets number 2 and sort value 1.
        For rowIndex As Integer = endIndex To startIndex Step 1
            With Me.Rows(rowIndex)
                Dim targetCell As DataGridViewCell = .Cells(_StoriesNoColumn.Name)
                Select Case stories   '上に移動なので上の行にならい階段名%は逆行します
                    Case PENTHOUSE, FLOORS
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) + (up_start_wk + 1 - up_end_wk)
                    Case BASEMENT, MIDDLE
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) - (up_start_wk - (up_end_wk - 1))
                End Select

                targetCell = .Cells(_SortColumn.Name)
                targetCell.Value = CommonTools.ValInt(targetCell.Value) - (up_start_wk - (up_end_wk - 1))

                targetCell = .Cells(_ModeColumn.Name)
                ' The excess digit stays with the position. Each moving row is compared with the
                ' row at the same offset in the block above, and if only one of the two is excess,
                ' "0" and "1" are exchanged. The written values drop any added 10. SetGridStatus
                ' then treats such a merged row as newly merged, which can bring up its question,
                ' and adds 10 again.
                Dim upModeInt As Integer = CommonTools.ValInt(Me.Rows(rowIndex - (up_start_wk - (up_end_wk - 1))).Cells(Me._ModeColumn.Name).Value)
                If CommonTools.ValInt(targetCell.Value) Mod 10 = 1 Then
                    If Not upModeInt Mod 10 = 1 Then
                        targetCell.Value = "0"
                        Me.Rows(rowIndex - (up_start_wk - (up_end_wk - 1))).Cells(Me._ModeColumn.Name).Value = "1"
                    End If
                Else
                    If upModeInt Mod 10 = 1 Then
                        targetCell.Value = "1"
                        Me.Rows(rowIndex - (up_start_wk - (up_end_wk - 1))).Cells(Me._ModeColumn.Name).Value = "0"
                    End If
                End If
            End With
        Next
        ' Rows of the group above go down by the size of the moving group, startIndex - endIndex +
        ' 1, with the opposite number change.
        For rowIndex As Integer = up_end_wk To up_start_wk
            With Me.Rows(rowIndex)
                Dim targetCell As DataGridViewCell = .Cells(_StoriesNoColumn.Name)
                Select Case stories   '上に移動なので上の行にならい階段名%は逆行します
                    Case PENTHOUSE, FLOORS
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) - (startIndex - (endIndex - 1))
                    Case BASEMENT, MIDDLE
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) + (startIndex + 1 - endIndex)
                End Select

                targetCell = .Cells(_SortColumn.Name)
                targetCell.Value = CommonTools.ValInt(targetCell.Value) + (startIndex + 1 - endIndex)
            End With
        Next

        'グリッドのソートを実施
        Me.Sort(Me._SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        ' The sort by the adjusted values has just swapped the two blocks. SetGridStatus now
        ' redoes merges, names and copied numbers for the new order.
        Me.SetGridStatus()

        Me.Refresh()

        Return True
    End Function

    ''' <summary>
    ''' 指定された行の下矢印処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Public Function RowsDown(ByVal selectionIndex As Integer) As Boolean
        ' Mirror of RowsUp: moves the selected row's merge group below the same-kind group
        ' directly under it. It returns False at the bottom of the grid, when the next row is
        ' another kind, or when the same excess checks fail.
        Dim startIndex As Integer
        Dim endIndex As Integer
        Dim stories As String = String.Empty
        Dim down_end_wk As Integer = Nothing
        Dim down_start_wk As Integer = Nothing

        Me.UpperAndLowerLimit(selectionIndex, startIndex, endIndex)

        If startIndex = Me.RowCount - 1 Then
            Return False
        End If

        '統合予定の行が下の行と同じか確認
        stories = Me.Rows(selectionIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim
        If Not stories = Me.Rows(startIndex + 1).Cells(Me._StoriesColumn.Name).Value.ToString().Trim Then
            Return False
        End If

        ' The out parameters are passed in swapped order. down_end_wk therefore receives the
        ' bottom and down_start_wk the top of the group below, whose size is down_end_wk -
        ' down_start_wk + 1.
        Me.UpperAndLowerLimit(startIndex + 1, down_end_wk, down_start_wk)

        '戻り先が統合された行で戻り先が非統合行の途中またいだ真ん中なら
        If Not startIndex = endIndex AndAlso CommonTools.ValInt(Me.Rows(down_end_wk).Cells(Me._ModeColumn.Name).Value) Mod 10 = 1 Then
            Return False
        End If
        If CommonTools.ValInt(Me.Rows(startIndex).Cells(Me._ModeColumn.Name).Value) Mod 10 = 1 Then
            '戻り先が非統合行の途中またいだ真ん中なら
            If Not down_end_wk = down_start_wk Then
                Return False
            End If
        End If

        ' Moving rows go down by the size of the group below: P and F numbers fall, B and M
        ' numbers rise, and sort values rise. Example: with B1, B2, B3 in rows 0 to 2 and B1
        ' moving, row 0 gets number 2 and sort value 1, and row 1 gets number 1 and sort value 0.
        For rowIndex As Integer = endIndex To startIndex Step 1
            With Me.Rows(rowIndex)
                Dim targetCell As DataGridViewCell = .Cells(_StoriesNoColumn.Name)
                Select Case stories   '下に移動なので下の行にならって階段名%は逆行します
                    Case PENTHOUSE, FLOORS
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) - (down_end_wk - (down_start_wk - 1))
                    Case BASEMENT, MIDDLE
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) + (down_end_wk + 1 - down_start_wk)
                End Select

                targetCell = .Cells(_SortColumn.Name)
                targetCell.Value = CommonTools.ValInt(targetCell.Value) + (down_end_wk + 1 - down_start_wk)

                targetCell = .Cells(_ModeColumn.Name)
                ' As in RowsUp, the excess digit stays with the position. Each moving row is
                ' compared with the row at the same offset in the group below.
                Dim upModeInt As Integer = CommonTools.ValInt(Me.Rows(rowIndex + (down_end_wk + 1 - down_start_wk)).Cells(Me._ModeColumn.Name).Value)
                If CommonTools.ValInt(targetCell.Value) Mod 10 = 1 Then
                    If Not upModeInt Mod 10 = 1 Then
                        targetCell.Value = "0"
                        Me.Rows(rowIndex + (down_end_wk + 1 - down_start_wk)).Cells(Me._ModeColumn.Name).Value = "1"
                    End If
                Else
                    If upModeInt Mod 10 = 1 Then
                        targetCell.Value = "1"
                        Me.Rows(rowIndex + (down_end_wk + 1 - down_start_wk)).Cells(Me._ModeColumn.Name).Value = "0"
                    End If
                End If
            End With
        Next
        ' Rows of the group below move up by the size of the moving group.
        For rowIndex As Integer = down_start_wk To down_end_wk Step 1
            With Me.Rows(rowIndex)
                Dim targetCell As DataGridViewCell = .Cells(_StoriesNoColumn.Name)
                Select Case stories   '下に移動なので下の行にならって階段名%は逆行します
                    Case PENTHOUSE, FLOORS
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) + (startIndex + 1 - endIndex)
                    Case BASEMENT, MIDDLE
                        targetCell.Value = CommonTools.ValInt(targetCell.Value) - (startIndex - (endIndex - 1))
                End Select

                targetCell = .Cells(_SortColumn.Name)
                targetCell.Value = CommonTools.ValInt(targetCell.Value) - (startIndex - (endIndex - 1))
            End With
        Next

        'グリッドのソートを実施
        Me.Sort(Me._SortColumn, System.ComponentModel.ListSortDirection.Ascending)

        ' The sort has swapped the blocks, and SetGridStatus recomputes merges for the new order.
        Me.SetGridStatus()

        Me.Refresh()

        Return True
    End Function

    ''' <summary>
    ''' 統合するプロパティの上下限値を探す
    ''' </summary>
    ''' <param name="selectionIndex"></param>
    ''' <param name="startIndex"></param>
    ''' <param name="endIndex"></param>
    ''' <remarks></remarks>
    Private Sub UpperAndLowerLimit(ByVal selectionIndex As Integer, ByRef startIndex As Integer, ByRef endIndex As Integer)
        ' Finds the merge group around selectionIndex within its kind: startIndex becomes the
        ' group's bottom row and endIndex its top row. A row counts as merged when its mode is 10
        ' or more. The result therefore follows the modes set by the last SetGridStatus, not the
        ' check boxes.
        Dim stories As String = String.Empty

        startIndex = selectionIndex
        endIndex = selectionIndex

        stories = Me.Rows(selectionIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim

        ' Downward scan. P and F rows join downward, so the scan passes merged rows and stops at
        ' the first unmerged one, which becomes the bottom. For B and M the selected row may be
        ' the unmerged head, so the scan continues past it and stops just before the next unmerged
        ' row. A change of kind ends the group at the row before it.
        For rowIndex As Integer = selectionIndex To Me.Rows.Count - 1 Step 1
            If Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim = stories Then
                Select Case stories
                    ' Example: with F3 (mode 10), F2 (0), F1 (0) and F3 selected, the bottom is
                    ' row 1 and the top row 0.
                    Case PENTHOUSE, FLOORS
                        If CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value) < 10 Then
                            If selectionIndex = rowIndex Then
                                startIndex = selectionIndex
                                Exit For '指定された場所が0だった場合
                            Else
                                startIndex = rowIndex '統合行でない
                                Exit For
                            End If
                        Else

                            startIndex = rowIndex '統合行
                        End If
                    Case BASEMENT, MIDDLE
                        If CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value) < 10 Then
                            If selectionIndex = rowIndex Then
                                startIndex = selectionIndex
                            Else
                                startIndex = rowIndex - 1 '統合行でない
                                Exit For
                            End If
                        Else
                            startIndex = rowIndex '統合行
                        End If
                End Select
            Else
                ' Reaching another kind sets the bottom to the previous row. Reaching the end of
                ' the grid keeps the last value set.
                startIndex = rowIndex - 1
                Exit For
            End If
        Next

        ' Upward scan, mirrored. For P and F it passes the selected row, gathers merged rows above
        ' it and stops below the next unmerged one. For B and M it stops at the first unmerged
        ' row, the head. Example: with B1 (0), B2 (10), B3 (0) and B2 selected, the top is row 0
        ' and the bottom row 1.
        For rowIndex As Integer = selectionIndex To 0 Step -1
            If Me.Rows(rowIndex).Cells(Me._StoriesColumn.Name).Value.ToString().Trim = stories Then
                Select Case stories
                    Case PENTHOUSE, FLOORS
                        If CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value) < 10 Then
                            If selectionIndex = rowIndex Then
                                endIndex = selectionIndex
                            Else
                                endIndex = rowIndex + 1 '統合行でない
                                Exit For
                            End If
                        Else
                            endIndex = rowIndex 'ここで抜けてはいけない(統合行)
                        End If
                    Case BASEMENT, MIDDLE
                        If CommonTools.ValInt(Me.Rows(rowIndex).Cells(Me._ModeColumn.Name).Value) < 10 Then
                            If selectionIndex = rowIndex Then
                                endIndex = selectionIndex
                                Exit For
                            Else
                                endIndex = rowIndex '統合行でない
                                Exit For
                            End If
                        Else
                            endIndex = rowIndex '統合行
                        End If
                End Select
            Else
                endIndex = rowIndex + 1
                Exit For
            End If
        Next
    End Sub
#End Region
End Class
