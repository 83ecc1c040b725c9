''' <summary>
''' Grid-based input control that moves a list of permit and certification entries between a
''' DataGridView and Entity.許可_認定等 objects. Setting 出力数 fixes how many rows the grid holds and
''' shapes the grid for that count. It also wires either a value-change handler (2 or 3) or a
''' formatting handler (4) for the 日付 column. SetValues fills rows from entities and GetValuesList
''' reads them back; both first pad the grid to 出力数 rows, and RowsAdded numbers each new row. Set
''' 出力数 before either call, since while it is 0 their loops run to -1 and copy nothing.
''' </summary>
Public Class 入力フォーム_許可_認定等




#Region "プロパティ"

    ''' <summary>
    ''' Starts at 0 until the property is set, so the grid keeps its designer layout and no handler
    ''' is attached.
    ''' </summary>
    Private _出力数 As Integer


    ''' <summary>
    ''' 出力数1:表示2:データグリッドビューの設定を変更します。
    ''' </summary>
    Public Property 出力数 As Integer
        Get
            Return Me._出力数
        End Get
        Set(ByVal value As Integer)
            Me._出力数 = value
            ' Only 2, 3 and 4 reshape the grid; any other value is only stored, but it still
            ' bounds the row loops in GetValuesList and SetValues.
            Select Case Me._出力数
                Case 2
                    Me.DataGridView_許可_認定等.Height = 64
                    Me.DataGridView_許可_認定等.RowTemplate.Height = 21
                    Me.DataGridView_許可_認定等.DefaultCellStyle.WrapMode = DataGridViewTriState.False
                    Me.DataGridView_許可_認定等.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    ' Attached here rather than with Handles, so only the single-line layouts of 2
                    ' and 3 pass date edits on to Set和暦.
                    AddHandler Me.DataGridView_許可_認定等.CellValueChanged, AddressOf Me.DataGridView_許可_認定等_CellValueChanged
                Case 3
                    Me.DataGridView_許可_認定等.Height = 85
                    Me.DataGridView_許可_認定等.RowTemplate.Height = 21
                    Me.DataGridView_許可_認定等.DefaultCellStyle.WrapMode = DataGridViewTriState.False
                    Me.DataGridView_許可_認定等.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    AddHandler Me.DataGridView_許可_認定等.CellValueChanged, AddressOf Me.DataGridView_許可_認定等_CellValueChanged
                ' Four rows get two-line cells (row height 34, wrap on) so CellFormatting can put
                ' a second line under each date. 和暦 is hidden here because that second line is
                ' shown in the date cell itself.
                Case 4
                    Me.DataGridView_許可_認定等.Height = 158
                    Me.DataGridView_許可_認定等.RowTemplate.Height = 34
                    Me.DataGridView_許可_認定等.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    Me.DataGridView_許可_認定等.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft
                    Me.DataGridView_許可_認定等.Columns(Me.法令.Name).Width = 155
                    Me.DataGridView_許可_認定等.Columns(Me.その条項.Name).Width = 100
                    Me.DataGridView_許可_認定等.Columns(Me.許可番号.Name).Width = 100
                    Me.DataGridView_許可_認定等.Columns(Me.日付.Name).Width = 125
                    Me.DataGridView_許可_認定等.Columns(Me.備考内容.Name).Width = 217
                    Me.DataGridView_許可_認定等.Columns(Me.和暦.Name).Visible = False
                    AddHandler Me.DataGridView_許可_認定等.CellFormatting, AddressOf Me.DataGridView_許可_認定等_CellFormatting
            End Select
        End Set
    End Property









#End Region


#Region "イベント"

    ''' <summary>
    ''' A public delegate field rather than a declared Event; the owner assigns it, and while it is
    ''' Nothing the button does nothing.
    ''' </summary>
    Public Event_他の許可_認定等入力 As System.Action

#End Region

    Private Sub 入力フォーム_許可_認定等_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Starts with no active cell, and selection keeps the normal text colour, so only the
            ' back colour marks a selected cell.
            Me.DataGridView_許可_認定等.CurrentCell = Nothing
            Me.DataGridView_許可_認定等.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
            Me.DataGridView_許可_認定等.DefaultCellStyle.SelectionForeColor = Me.DataGridView_許可_認定等.DefaultCellStyle.ForeColor

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


#Region " GetValues,SetValues"
    ''' <summary>
    ''' Pads both the list and the grid to 出力数 so index i exists in each, then overwrites entries in
    ''' place and returns the same list. For example, one entity and 出力数 3 adds two new entities,
    ''' and rows 0 to 2 are read; entries past 出力数 are left as they were.
    ''' </summary>
    Public Overrides Function GetValuesList(ByVal entityList As List(Of Entity.許可_認定等)) As List(Of Entity.許可_認定等)

        While entityList.Count < Me.出力数
            entityList.Add(New Entity.許可_認定等)
        End While

        While Me.DataGridView_許可_認定等.Rows.Count < Me.出力数
            Me.DataGridView_許可_認定等.Rows.Add()
        End While

        For i As Integer = 0 To Me.出力数 - 1
            Dim row As DataGridViewRow = Me.DataGridView_許可_認定等.Rows(i)

            entityList(i).番号 = CommonTools.ValInt(row.Cells(Me.番号.Name).Value)
            ' A null or empty cell becomes String.Empty, so text fields never come back as
            ' Nothing.
            If Not row.Cells(Me.法令.Name).Value Is Nothing AndAlso Not row.Cells(Me.法令.Name).Value.ToString() = String.Empty Then
                entityList(i).法令 = row.Cells(Me.法令.Name).Value.ToString
            Else
                entityList(i).法令 = String.Empty
            End If
            If Not row.Cells(Me.その条項.Name).Value Is Nothing AndAlso Not row.Cells(Me.その条項.Name).Value.ToString() = String.Empty Then
                entityList(i).その条項 = row.Cells(Me.その条項.Name).Value.ToString
            Else
                entityList(i).その条項 = String.Empty
            End If
            If Not row.Cells(Me.許可番号.Name).Value Is Nothing AndAlso Not row.Cells(Me.許可番号.Name).Value.ToString() = String.Empty Then
                entityList(i).許可番号 = row.Cells(Me.許可番号.Name).Value.ToString
            Else
                entityList(i).許可番号 = String.Empty
            End If
            '日付・年号(和暦)同期
            If Not row.Cells(Me.日付.Name).Value Is Nothing AndAlso Not CommonTools.ReplaceCalendar(row.Cells(Me.日付.Name).Value.ToString()) = String.Empty Then
                entityList(i).日付 = CommonTools.ValDate(CommonTools.ReplaceCalendar(row.Cells(Me.日付.Name).Value.ToString())).Date
            Else
                entityList(i).日付 = Nothing
            End If
            If Not row.Cells(Me.備考内容.Name).Value Is Nothing AndAlso Not row.Cells(Me.備考内容.Name).Value.ToString() = String.Empty Then
                entityList(i).備考内容 = row.Cells(Me.備考内容.Name).Value.ToString
            Else
                entityList(i).備考内容 = String.Empty
            End If
        Next

        Return entityList
    End Function

    ''' <summary>
    ''' Copies at most the smaller of entity.Count and 出力数 rows. Nothing fields and missing dates
    ''' leave the cell's existing value, so with 2 entities and 出力数 3, row 2 keeps whatever it held.
    ''' </summary>
    Public Overrides Sub SetValues(ByVal entity As List(Of Entity.許可_認定等))

        While Me.DataGridView_許可_認定等.Rows.Count < Me.出力数
            Me.DataGridView_許可_認定等.Rows.Add()
        End While

        For i As Integer = 0 To Me.出力数 - 1

            If entity.Count <= i Then
                Exit For
            End If

            Dim e As Entity.許可_認定等 = entity(i)
            If Not e.法令 Is Nothing Then
                Me.DataGridView_許可_認定等.Rows(i).Cells(Me.法令.Name).Value = e.法令
            End If
            If Not e.その条項 Is Nothing Then
                Me.DataGridView_許可_認定等.Rows(i).Cells(Me.その条項.Name).Value = e.その条項
            End If
            If Not e.許可番号 Is Nothing Then
                Me.DataGridView_許可_認定等.Rows(i).Cells(Me.許可番号.Name).Value = e.許可番号
            End If
            If e.日付.HasValue Then
                ' Written as yyyy年MM月dd日 text; this is the text GetValuesList reads back and
                ' CellFormatting tries to parse.
                Me.DataGridView_許可_認定等.Rows(i).Cells(Me.日付.Name).Value = e.日付.Value.ToString("yyyy年MM月dd日")
            End If
            If Not e.備考内容 Is Nothing Then
                Me.DataGridView_許可_認定等.Rows(i).Cells(Me.備考内容.Name).Value = e.備考内容
            End If
        Next

    End Sub
#End Region


    Private Sub Button_他の許可_認定等入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_他の許可_認定等入力.Click
        Try
            If Not Me.Event_他の許可_認定等入力 Is Nothing Then
                Me.Event_他の許可_認定等入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_許可_認定等_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView_許可_認定等.RowsAdded
        Try
            ' Rows are added one at a time in this code, so each gets a 1-based number: index 0
            ' shows 1.
            Me.DataGridView_許可_認定等.Rows(e.RowIndex).Cells(Me.番号.Name).Value = e.RowIndex + 1
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


#Region "日付・和暦の同期"

    Private Sub DataGridView_許可_認定等_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_許可_認定等.Leave
        Try
            ' Commits a typed but uncommitted edit when focus leaves, so the value reaches the
            ' cell, and CellValueChanged, before the grid is read.
            If Me.DataGridView_許可_認定等.IsCurrentCellDirty Then
                Me.DataGridView_許可_認定等.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If

            Me.DataGridView_許可_認定等.ClearSelection()

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub DataGridView_許可_認定等_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView_許可_認定等.Validated
        ' Leaves no active cell once the grid has validated, matching the state set on Load.
        Me.DataGridView_許可_認定等.CurrentCell = Nothing
    End Sub

    Private Sub DataGridView_許可_認定等_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            ' Header cells report -1 and are skipped.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            Else
                ' Columns are matched by the Name string, so renaming the 日付 column stops the
                ' sync.
                Select Case (CType(sender, DataGridView).Columns()(e.ColumnIndex).Name)
                    Case "日付"
                        Me.DataGridView_許可_認定等.Set和暦(sender, e, "日付")
                    Case Else
                End Select
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_許可_認定等_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            Else
                Select Case (CType(sender, DataGridView).Columns()(e.ColumnIndex).Name)
                    Case "日付"
                        Dim cell As DataGridViewCell = CType(sender, DataGridView)(e.ColumnIndex, e.RowIndex)
                        Dim dt As Date
                        ' Only text that Date.TryParse accepts gets the second line; anything else
                        ' shows as typed. The change is display-only: the cell value stays
                        ' single-line, so GetValuesList never sees the added line.
                        If Not cell.Value Is Nothing AndAlso Date.TryParse(cell.Value.ToString, dt) Then
                            e.Value = cell.Value.ToString & Environment.NewLine & CommonTools.DateJapaneseFormat(dt)
                            e.FormattingApplied = True
                        End If
                    Case Else
                End Select
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

End Class

''' <summary>
''' Non-generic class that closes EntityMasterControl over Entity.許可_認定等 and adds no members of its
''' own.
''' </summary>
Public Class 入力フォーム_許可_認定等_Base
    Inherits CALMETRO.EntityMasterControl(Of Entity.許可_認定等)

End Class
