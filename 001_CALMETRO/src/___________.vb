''' <summary>
''' A modal picker that lists choices for one kind of use from the selection-list XML file and
''' returns the one the user clicks. The constructor stores the genre. Load uses it to lay out the
''' grid columns and to pick the XML section, then binds a table whose first row clears the value. A
''' click on the select button fills Selected, sets IsCancel to False and closes the dialog. Callers
''' should read IsCancel before Selected. For the two mixed and industrial genres, CellPainting
''' draws equal parent values as one merged cell.
''' </summary>
Public Class 用途区分選択ダイアログ

    ''' <summary>
    ''' Numbering starts at 1, so the later members are 2 to 5. Each member picks both the column
    ''' layout in Load and the XML section in GetUseGenreName.
    ''' </summary>
    Public Enum UseGenre
        建築物 = 1                       '建築物の「用途区分」（mst.xml）
        建築工事届_居住専用建築物        '第５の二号様式「主要用途(別紙２)」（mst.xml）
        建築工事届_居住産業併用建築物    '第５の二号様式「主要用途(別紙２)」（mst.xml）
        建築工事届_産業専用建築物        '第５の二号様式「主要用途(別紙２)」（mst.xml）
        仮使用認定申請書_仮使用の用途    '第32号の2様式（建築物等の仮使用）「仮使用の用途」（mst.xml）
    End Enum
    ''' <summary>
    ''' Set only in the constructor, then read by Load and CellPainting, so changing it after the
    ''' dialog is shown would not rebuild the list.
    ''' </summary>
    Private _useGenre As UseGenre '選択リスト種別

    ''' <summary>
    ''' Returns the name of the child element under the XML root that holds the choices. The
    ''' temporary-use genre reuses the building section and differs only in the columns that Load
    ''' shows.
    ''' </summary>
    Private Function GetUseGenreName(ByVal use As UseGenre) As String
        Select Case use
            Case UseGenre.建築物
                Return "建築物_用途区分_名称"
            Case UseGenre.建築工事届_居住専用建築物
                Return "建築工事届_主要用途_居住専用建築物"
            Case UseGenre.建築工事届_居住産業併用建築物
                Return "建築工事届_主要用途_居住産業併用建築物"
            Case UseGenre.建築工事届_産業専用建築物
                Return "建築工事届_主要用途_産業専用建築物"
            Case UseGenre.仮使用認定申請書_仮使用の用途
                Return "建築物_用途区分_名称"
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Stays at its default pair until a select button is clicked. The clearing row yields a pair
    ''' of two empty strings.
    ''' </summary>
    Private _selected As KeyValuePair(Of String, String)
    Public ReadOnly Property Selected() As KeyValuePair(Of String, String)
        Get
            Return _selected
        End Get
    End Property

    ''' <summary>
    ''' Starts as True, so closing with Escape or the window frame reports a cancel. Only a
    ''' select-button click sets it to False.
    ''' </summary>
    Private _isCancel As Boolean = True
    Public ReadOnly Property IsCancel() As Boolean
        Get
            Return _isCancel
        End Get
    End Property

    Public Sub New(ByVal useGenre As UseGenre)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _useGenre = useGenre
    End Sub

    Private Sub 用途区分選択ダイアログ_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try

            Select Case _useGenre
                Case UseGenre.建築物
                    Column_用途区分.HeaderText = "区分"
                    Column_用途区分.Width = 70
                    Column_用途概要.HeaderText = "概要"
                    Column_用途概要.Width = 460
                Case UseGenre.建築工事届_居住専用建築物
                    Column_用途区分.HeaderText = "記号"
                    Column_用途区分.Width = 60
                    Column_用途概要.HeaderText = "主要用途の区分"
                    Column_用途概要.Width = 470
                Case UseGenre.建築工事届_居住産業併用建築物, UseGenre.建築工事届_産業専用建築物
                    Column_用途区分.HeaderText = "記号"
                    Column_用途区分.Width = 60
                    Column_主要用途の区分_親.Visible = True
                    Column_用途概要.HeaderText = String.Empty
                    Column_用途概要.Width = 350
                Case UseGenre.仮使用認定申請書_仮使用の用途
                    Column_用途区分.Visible = False
                    Column_主要用途の区分_親.Visible = False
                    Column_用途概要.HeaderText = "概要"
                    Column_用途概要.Width = 510
            End Select

            '選択リストを読み込み
            Dim filePath As String = AppSettings.GetFilePath_選択リスト()
            ' If the list file is missing, the grid is left unbound and the dialog opens empty,
            ' with no error shown.
            If Not System.IO.File.Exists(filePath) Then
                Exit Try
            End If
            Dim doc As XElement = XElement.Load(filePath)
            Dim useGenreName As String = GetUseGenreName(_useGenre)

            ' Each table column is named after its grid column, so the DataPropertyName bindings
            ' below match them by name. Columns added by name are string-typed, so the Boolean
            ' flag is stored as the text "True".
            Dim dt As New DataTable
            With dt.Columns
                .Add(ColumnDeleteKey.Name)
                .Add(Column_用途区分.Name)
                .Add(Column_主要用途の区分_親.Name)
                .Add(Column_用途概要.Name)
            End With

            'ナル項目としての空行を追加
            Dim dr As DataRow = dt.NewRow()
            dr.SetField(Of Boolean)(ColumnDeleteKey.Name, True)
            dr.SetField(Of String)(Column_用途概要.Name, "(空欄に戻す)")
            dt.Rows.Add(dr)
            ' A missing section, or an element without an ID attribute, throws here and is caught
            ' below. ParentGenre is optional and becomes an empty string when absent.
            For Each h As XElement In doc.Element(useGenreName).Elements()
                Dim dr2 As DataRow = dt.NewRow()
                dr2.SetField(Of String)(Column_用途区分.Name, h.Attribute("ID").Value)
                dr2.SetField(Of String)(Column_主要用途の区分_親.Name, If(h.Attribute("ParentGenre") IsNot Nothing, h.Attribute("ParentGenre").Value, String.Empty))
                dr2.SetField(Of String)(Column_用途概要.Name, h.Value)
                dt.Rows.Add(dr2)
            Next

            ColumnDeleteKey.DataPropertyName = ColumnDeleteKey.Name
            Column_用途区分.DataPropertyName = Column_用途区分.Name
            Column_主要用途の区分_親.DataPropertyName = Column_主要用途の区分_親.Name
            Column_用途概要.DataPropertyName = Column_用途概要.Name

            DataGridView_用途区分.DataSource = dt

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_用途区分_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_用途区分.CellContentClick

        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)

            ' A row index of -1 is the header row. Clicks in any column other than the select
            ' button are ignored.
            If e.RowIndex >= 0 AndAlso dgv.Columns(e.ColumnIndex) Is ButtonColumn_選択 Then
                ' The flag is compared as text. Unset cells hold DBNull, which converts to an
                ' empty string, so every ordinary row takes the first branch.
                If dgv.Rows(e.RowIndex).Cells(ColumnDeleteKey.Name).Value.ToString <> True.ToString() Then
                    _selected = New KeyValuePair(Of String, String)(
                        dgv.Rows(e.RowIndex).Cells(Column_用途区分.Name).Value.ToString,
                        dgv.Rows(e.RowIndex).Cells(Column_用途概要.Name).Value.ToString)
                Else
                    _selected = New KeyValuePair(Of String, String)(String.Empty, String.Empty)
                End If
                _isCancel = False
                Me.Close()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_用途区分_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView_用途区分.CellPainting

        Try
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            Dim tmpH As Integer
            Dim rect As Rectangle
            Dim txtFlg As Boolean

            '主要用途をセルの連結表示に
            If _useGenre <> UseGenre.建築工事届_居住産業併用建築物 AndAlso _useGenre <> UseGenre.建築工事届_産業専用建築物 Then
                e.Paint(e.ClipBounds, e.PaintParts)
                Exit Try
            End If

            '行・列ヘッダーの場合は処理しない
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                e.Paint(e.ClipBounds, e.PaintParts)
                Exit Try
            End If

            '主要用途の区分_親列の場合のみ処理する
            If e.ColumnIndex = Column_主要用途の区分_親.Index Then
                'セルが結合されたように表示されるようにする
                '上のセルと値が同じ時は、セルを結合したようにする
                rect = e.CellBounds
                txtFlg = True
                ' Walks upward while the rows above hold the same value, and moves the rectangle's
                ' top up by each row's height. For example, if the two rows above match and each
                ' is 22 high, tmpH becomes 44 and rect.Y rises by 44.
                For r As Integer = e.RowIndex - 1 To 0 Step -1
                    If e.FormattedValue.ToString() <> dgv.Rows(r).Cells(e.ColumnIndex).Value.ToString() Then
                        Exit For
                    End If
                    tmpH += dgv.Rows(r).Height
                    rect.Y -= dgv.Rows(r).Height
                    ' If the merged block starts above the visible area, it is clipped at the
                    ' header's bottom edge and its text is not drawn.
                    If rect.Y < dgv.ColumnHeadersHeight Then
                        tmpH -= dgv.ColumnHeadersHeight - rect.Y
                        rect.Y = dgv.ColumnHeadersHeight
                        txtFlg = False
                    End If
                Next r
                '下のセルと値が同じ時は、セルを結合したようにする
                For r As Integer = e.RowIndex + 1 To dgv.Rows.Count - 1
                    If e.FormattedValue.ToString() <> dgv.Rows(r).Cells(e.ColumnIndex).Value.ToString() Then
                        Exit For
                    End If
                    tmpH += dgv.Rows(r).Height
                Next r
                ' Moves the block up and left by 1 so its border lies on the existing grid lines.
                rect.X -= 1
                rect.Y -= 1
                rect.Height += tmpH
                '描画する
                Using br As New SolidBrush(e.CellStyle.BackColor)
                    e.Graphics.FillRectangle(br, rect)
                End Using
                Using pn As New Pen(dgv.GridColor)
                    e.Graphics.DrawRectangle(pn, rect)
                End Using
                rect.Y += 3 '少し下げる
                If txtFlg Then
                    TextRenderer.DrawText(e.Graphics, e.FormattedValue.ToString(),
                              e.CellStyle.Font, rect, e.CellStyle.ForeColor,
                              e.CellStyle.BackColor, TextFormatFlags.WordBreak)
                End If
                ' Suppresses the default painting, which would otherwise draw this cell's own
                ' border and text over the merged block.
                e.Handled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub 整合性チェックエラーダイアログ_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
