''' <summary>
''' マスタ設定用データグリッド
''' </summary>
''' <remarks>
''' Edits one マスタデータ_*.xml file: root マスタ情報, one XmlTableName element per record, one child
''' element per column (the DataPropertyName of the grid's columns). DataRead reads the file into a
''' DataSet (DataSource) and DataWrite saves it back. A list is never empty: when it
''' has no record, one blank record is kept. Rows edited since the last read carry 1 in the ModeColumn.
''' </remarks>
Public Class CustomMasterDataGridView
    Inherits NormalDataGridView

    '主キーの列名
    Private ReadOnly _primaryKeys As New List(Of String)
    '状態フラグ列（1: 編集あり）
    Private _modeColumn As DataGridViewColumn
    '選択（編集ダイアログ）ボタン列
    Private _selectionColumn As DataGridViewColumn
    '削除ボタン列
    Private _deleteColumn As DataGridViewColumn
    '読込後に行を削除したか
    Private _rowDeleted As Boolean
    '表示中のマスタデータ
    Private _dataSet As DataSet
    'Mono で新規行に入ったときに加えたレコード（入力がなければ保存しない）
    Private ReadOnly _addedRows As New List(Of DataRow)

    ''' <summary>
    ''' マスタデータのファイルパス
    ''' </summary>
    Public Property XmlFilePath As String

    ''' <summary>
    ''' レコードの要素名（DataSet のテーブル名）
    ''' </summary>
    Public Property XmlTableName As String

    ''' <summary>
    ''' 表示中のマスタデータ（DataSet）。グリッドには XmlTableName のテーブルを直接結び付ける
    ''' （DataSet と DataMember の組み合わせは Mono では正しく表示されない）。
    ''' </summary>
    Public Shadows Property DataSource As Object
        Get
            ' The getter returns the whole DataSet, while MyBase.DataSource holds only its
            ' XmlTableName table, so DataWrite casts this value back to DataSet.
            Return _dataSet
        End Get
        Set(value As Object)
            ' The table is looked up by XmlTableName when the value is assigned, so XmlTableName
            ' must be set before DataRead, and changing it later does not rebind the grid.
            _dataSet = CType(value, DataSet)
            MyBase.DataSource = If(_dataSet Is Nothing, Nothing, _dataSet.Tables(Me.XmlTableName))
        End Set
    End Property

    ''' <summary>
    ''' 主キーの設定をすべて解除する
    ''' </summary>
    Public Sub DeletePrimaryKey()
        _primaryKeys.Clear()
    End Sub

    ''' <summary>
    ''' 主キーに列を加える（保存時に必須）。DataTable に一意制約は置かない（空の新規行が空のレコードと重なり例外になる）。
    ''' </summary>
    ''' <param name="column">列名（XML の要素名）</param>
    Public Sub AddPrimaryKey(ByVal column As String)
        ' Keys are checked in the order they were added, and a key that matches no column's
        ' DataPropertyName is skipped by IndispensableCheck.
        _primaryKeys.Add(column)
    End Sub

    ''' <summary>
    ''' 状態フラグ列を設定する
    ''' </summary>
    Public Sub ModeColumn(ByVal column As DataGridViewColumn)
        ' OnCellValueChanged and IsEditedRow use this column's Index. Without it no row counts as
        ' edited, so InputCheck reports only deletions and IndispensableCheck finds nothing.
        _modeColumn = column
    End Sub

    ''' <summary>
    ''' 選択（編集ダイアログ）ボタン列を設定する。クリックは画面側で処理する。
    ''' </summary>
    Public Sub SelectionColumn(ByVal column As DataGridViewColumn)
        _selectionColumn = column
    End Sub

    ''' <summary>
    ''' 削除ボタン列を設定する。クリックした行を一覧から除く（保存は DataWrite）。
    ''' </summary>
    Public Sub DeleteColumn(ByVal column As DataGridViewColumn)
        ' If this is not set, OnCellContentClick returns before removing anything.
        _deleteColumn = column
    End Sub

    ''' <summary>
    ''' マスタデータを読み込んで表示する
    ''' </summary>
    Public Sub DataRead()
        ' The DataSet name becomes the root element that WriteXml writes back.
        Dim ds As New DataSet("マスタ情報")
        ds.ReadXml(Me.XmlFilePath)
        ' A file with no record gives the reader no element to infer this table from, so the table
        ' is built from the grid's bound columns, all as String; button columns without a
        ' DataPropertyName are skipped.
        If Not ds.Tables.Contains(Me.XmlTableName) Then
            Dim newTable As DataTable = ds.Tables.Add(Me.XmlTableName)
            For Each col As DataGridViewColumn In Me.Columns
                If Not String.IsNullOrEmpty(col.DataPropertyName) Then newTable.Columns.Add(col.DataPropertyName, GetType(String))
            Next
        End If
        Dim table As DataTable = ds.Tables(Me.XmlTableName)
        For Each column As DataColumn In table.Columns
            ' Every new record, whether the blank record, an AddNew row or a Mono-added row,
            ' starts from BlankValue: for example, a checkbox column gets its FalseValue and a
            ' text column gets "".
            column.DefaultValue = BlankValue(column.ColumnName)
        Next
        If table.Rows.Count = 0 Then table.Rows.Add(table.NewRow())
        ' All rows, the blank record included, become Unchanged, so only later edits, adds and
        ' removals differ from the file.
        ds.AcceptChanges()
        _rowDeleted = False
        _addedRows.Clear()
        Me.DataSource = ds
    End Sub

    ''' <summary>
    ''' 表示中のデータをマスタデータに書き込む（値のない項目は空の要素で書く）
    ''' </summary>
    Public Sub DataWrite()
        ' EndEdit pushes the cell into the row view, and EndCurrentEdit commits it to the
        ' DataTable. The second step is skipped on the new-row placeholder so that .NET's pending
        ' AddNew row is not committed as a record.
        Me.EndEdit()
        If Me.CurrentRow IsNot Nothing AndAlso Not Me.CurrentRow.IsNewRow Then Me.BindingContext(MyBase.DataSource).EndCurrentEdit()
        Dim ds As DataSet = CType(Me.DataSource, DataSet)
        ' This picks the Mono-added records that are still Added and whose every column is null or
        ' blank. A record with 名称 "" and its checkboxes at FalseValue is dropped, while one with
        ' 名称 "A" is kept. ToList is needed because rows are removed while the list is walked.
        For Each added As DataRow In _addedRows.Where(Function(r) r.RowState = DataRowState.Added AndAlso r.Table.Columns.Cast(Of DataColumn)().All(Function(c) r.IsNull(c) OrElse Equals(r(c), BlankValue(c.ColumnName)))).ToList()
            Me.CurrentCell = Nothing      ' 現在の行のまま除くと Mono は新規行に移り、またレコードを加える
            added.Table.Rows.Remove(added)
        Next
        ' WriteXml leaves out the element of a null column, so nulls are replaced with blank
        ' values to write every column as an element.
        For Each row As DataRow In ds.Tables(Me.XmlTableName).Rows
            For Each column As DataColumn In row.Table.Columns
                If row.IsNull(column) Then row(column) = BlankValue(column.ColumnName)
            Next
        Next
        ds.AcceptChanges()
        ' The file is overwritten with every record in the table.
        ds.WriteXml(Me.XmlFilePath)
    End Sub

    ''' <summary>
    ''' 編集された行の主キーに未入力がないか確認する
    ''' </summary>
    ''' <param name="title">未入力の項目名（見出し）を返す</param>
    ''' <returns>True: 未入力あり</returns>
    Public Function IndispensableCheck(ByRef title As String) As Boolean
        ' This walks the grid, not the table, so only rows flagged as edited are checked. The
        ' first empty key sets title to that column's HeaderText; when nothing is empty, title is
        ' left as it was.
        For Each row As DataGridViewRow In Me.Rows
            If row.IsNewRow OrElse Not IsEditedRow(row) Then Continue For
            For Each key As String In _primaryKeys
                Dim col As DataGridViewColumn = Me.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.DataPropertyName = key)
                ' A null cell converts to "", so an unset key counts as empty.
                If col IsNot Nothing AndAlso String.IsNullOrEmpty(Convert.ToString(row.Cells(col.Index).Value)) Then
                    title = col.HeaderText
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' 保存していない変更（編集・削除）があるか
    ''' </summary>
    Public Function InputCheck() As Boolean
        ' A deletion counts even when the row removed was the blank record.
        Return _rowDeleted OrElse Me.Rows.Cast(Of DataGridViewRow)().Any(Function(row) Not row.IsNewRow AndAlso IsEditedRow(row))
    End Function

    ''' <summary>
    ''' 値が変更された行の状態フラグを 1 にする
    ''' </summary>
    Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
        MyBase.OnCellValueChanged(e)
        ' Setting the mode cell raises this event again, and the column check stops that from
        ' recursing. RowIndex -1 is the header.
        If _modeColumn IsNot Nothing AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex <> _modeColumn.Index Then
            Me(_modeColumn.Index, e.RowIndex).Value = 1
        End If
    End Sub

    ''' <summary>
    ''' 削除ボタンのクリックで行を除く。レコードがなくなったら空のレコードを1件置く。
    ''' </summary>
    Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
        Try
            MyBase.OnCellContentClick(e)
            If _deleteColumn Is Nothing OrElse e.ColumnIndex <> _deleteColumn.Index OrElse e.RowIndex < 0 OrElse Me.Rows(e.RowIndex).IsNewRow Then Return
            Dim view As DataRowView = CType(Me.Rows(e.RowIndex).DataBoundItem, DataRowView)
            Dim table As DataTable = view.Row.Table
            ' A view still being added (IsNew) is cancelled. A committed row is removed outright
            ' rather than marked Deleted, so Rows.Count on the next lines counts only the rows
            ' still kept.
            If view.IsNew Then view.Delete() Else table.Rows.Remove(view.Row)
            _rowDeleted = True
            ' This keeps the list from ever being empty. The new record is Added and carries the
            ' column defaults.
            If table.Rows.Count = 0 Then table.Rows.Add(table.NewRow())
        Catch ex As Exception
            ErrorCatch.ErrorCall(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新規行に入ったとき。Mono のグリッドは追加中の行（AddNew）の扱いが崩れる（AddNew を二度呼ぶ、直前の行の入力を取り消す、
    ''' 確定で行を二重に表示する）ので、Mono では空のレコードをすぐテーブルに加え、その行を現在の行にして UserAddedRow を通知する。
    ''' 何も入力されなかったそのレコードは、.NET の追加中の行と同じく保存しない（DataWrite）。
    ''' </summary>
    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        Dim table As DataTable = TryCast(MyBase.DataSource, DataTable)
        ' On .NET, or when the grid is not bound to a DataTable, the base handling is used.
        If table Is Nothing OrElse Type.GetType("Mono.Runtime") Is Nothing Then
            MyBase.OnUserAddedRow(e)
            Return
        End If
        Dim column As Integer = Me.CurrentCell.ColumnIndex
        ' The new-row placeholder is taken away while the record is added, then restored after it,
        ' so NewRowIndex - 1 is the added record. For example, with 3 records and the placeholder
        ' at 3, the record goes to 3, the placeholder moves to 4, and the caret returns to row 3
        ' in the same column.
        Me.AllowUserToAddRows = False
        table.Rows.Add(table.NewRow())
        ' The record is tracked so that DataWrite can drop it if nothing is typed into it.
        _addedRows.Add(table.Rows(table.Rows.Count - 1))
        Me.AllowUserToAddRows = True
        Me.CurrentCell = Me(column, Me.NewRowIndex - 1)
        ' Mono の OnUserAddedRow は AddNew も行うので、UserAddedRow のハンドラーだけを呼ぶ
        Dim handler = TryCast(Events(GetType(DataGridView).GetField("UserAddedRowEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)), DataGridViewRowEventHandler)
        ' The event carries the record now current, not e.Row, which was the placeholder.
        If handler IsNot Nothing Then handler(Me, New DataGridViewRowEventArgs(Me.CurrentRow))
    End Sub

    ''' <summary>
    ''' Mono のチェックボックスセルは TrueValue/FalseValue を見ない（"1" を空欄と表示し、チェックを "True" と書く）ので、Mono では読み替えるセルにする
    ''' </summary>
    Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
        Dim check = TryCast(e.Column, DataGridViewCheckBoxColumn)
        ' The template copies the column's TrueValue and FalseValue as they are when the column is
        ' added.
        If check IsNot Nothing AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then check.CellTemplate = New MonoCheckBoxCell With {.TrueValue = check.TrueValue, .FalseValue = check.FalseValue}
        MyBase.OnColumnAdded(e)
    End Sub

    Private Class MonoCheckBoxCell
        Inherits DataGridViewCheckBoxCell

        ' Mono のセルは値が Boolean のときだけチェックを表示する
        Protected Overrides Function GetValue(rowIndex As Integer) As Object
            Dim value As Object = MyBase.GetValue(rowIndex)
            ' With TrueValue "1", a stored "1" shows as checked, any other value shows unchecked,
            ' and a Boolean passes through unchanged.
            Return If(Me.TrueValue Is Nothing OrElse TypeOf value Is Boolean, value, Equals(value, Me.TrueValue))
        End Function

        ' 確定したチェックを TrueValue/FalseValue で書く
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As ComponentModel.TypeConverter, valueTypeConverter As ComponentModel.TypeConverter) As Object
            If Me.TrueValue Is Nothing OrElse Not TypeOf formattedValue Is Boolean Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            ' A checked box is written as TrueValue (for example "1"), not as "True".
            Return If(CBool(formattedValue), Me.TrueValue, Me.FalseValue)
        End Function
    End Class

    Private Function IsEditedRow(ByVal row As DataGridViewRow) As Boolean
        ' Without a mode column, no row counts as edited.
        Return _modeColumn IsNot Nothing AndAlso CommonTools.ValInt(row.Cells(_modeColumn.Index).Value) = 1
    End Function

    ''' <summary>
    ''' 空のレコードに入れる値（チェックボックス列は FalseValue、他は空文字）
    ''' </summary>
    Private Function BlankValue(ByVal columnName As String) As Object
        ' The first checkbox column bound to the name decides the value. Any other name, or a
        ' checkbox column without a FalseValue, gives "".
        Dim check As DataGridViewCheckBoxColumn = Me.Columns.OfType(Of DataGridViewCheckBoxColumn)().FirstOrDefault(Function(c) c.DataPropertyName = columnName)
        If check IsNot Nothing AndAlso check.FalseValue IsNot Nothing Then Return check.FalseValue
        Return String.Empty
    End Function
End Class
