' Provides a grid control for entering other permits and certifications (法令, その条項, 許可番号, 日付, 備考内容)
' that covers one slice of a shared entity list, running from row 出力開始 to row 出力限界. SetValues
' loads that slice into the grid with absolute row numbers. GetValuesList cuts the list back at
' 出力開始 and appends the grid's non-empty rows, so both calls must use the same 出力開始. 改行入力 switches
' between a wrapped two-line layout, where CellFormatting shows the Japanese-era date under the
' date, and a single-line layout, where CellValueChanged fills the era through Set和暦. Rows that
' the user adds are numbered, and adding is blocked once the slice is full.
Imports GrapeCity.ActiveReports.Document.Section

'=========================================================================================================================
'   中間・完了検査申請書_第三面_確認以降の軽微な変更の概要
'=========================================================================================================================
Public Class 入力フォーム_他の確認以降の軽微な変更_Base
    Inherits RequestInputIndexControl(Of Entity.中間完了検査申請書_第三面_確認以降の軽微な変更の概要)

End Class

'=========================================================================================================================
' 他の許可・認定等を入力するためのコントロールクラス
'=========================================================================================================================
Partial Public Class 入力フォーム_他の許可_認定等
    Inherits 入力フォーム_他の許可_認定等_Base


    ''' <summary>
    ''' 1-based position in the entity list of the first row this grid shows and writes back; it is
    ''' the offset for row numbering, for list truncation and for grid capacity.
    ''' </summary>
    Public Property 出力開始 As Integer          '帳票の指定行から印刷開始
    ''' <summary>
    ''' 1-based position of the last row this grid may hold, so the grid holds at most 出力限界 - 出力開始 +
    ''' 1 rows; for example, 11 to 20 gives 10 rows.
    ''' </summary>
    Public Property 出力限界 As Integer          '帳票の指定行で印刷終了

    Private _改行入力 As Boolean

    ''' <summary>
    ''' エンターキーを改行入力として使用するか
    ''' </summary>
    ''' <value>改行挿入でtrue、行終了でfalse</value>
    ''' <returns>true:改行/false:行終了</returns>
    Public Property 改行入力 As Boolean
        Get
            Return Me._改行入力
        End Get
        Set(ByVal value As Boolean)
            Me._改行入力 = value

            ' Two-line mode uses 34-pixel wrapped, top-aligned rows and hides the 和暦 column,
            ' because CellFormatting draws the era form under the date inside the 日付 cell itself.
            If Me._改行入力 Then
                Me.DataGridView_他の許可_認定等.RowTemplate.Height = 34
                Me.DataGridView_他の許可_認定等.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.DataGridView_他の許可_認定等.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft
                Me.DataGridView_他の許可_認定等.Columns(法令.Name).Width = 155
                Me.DataGridView_他の許可_認定等.Columns(その条項.Name).Width = 125
                Me.DataGridView_他の許可_認定等.Columns(許可番号.Name).Width = 125
                Me.DataGridView_他の許可_認定等.Columns(日付.Name).Width = 125
                Me.DataGridView_他の許可_認定等.Columns(備考内容.Name).Width = 215
                Me.DataGridView_他の許可_認定等.Columns(和暦.Name).Visible = False
                AddHandler DataGridView_他の許可_認定等.CellFormatting, AddressOf DataGridView_他の許可_認定等_CellFormatting

                ' RowTemplate only affects rows created later, so rows already in the grid are
                ' resized here to match.
                For Each row As DataGridViewRow In Me.DataGridView_他の許可_認定等.Rows
                    row.Height = Me.DataGridView_他の許可_認定等.RowTemplate.Height
                Next

            Else
                ' Single-line mode does not change column widths or the 和暦 column's visibility;
                ' the era form is kept in its own column by CellValueChanged.
                Me.DataGridView_他の許可_認定等.RowTemplate.Height = 21
                Me.DataGridView_他の許可_認定等.DefaultCellStyle.WrapMode = DataGridViewTriState.False
                Me.DataGridView_他の許可_認定等.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                AddHandler DataGridView_他の許可_認定等.CellValueChanged, AddressOf DataGridView_他の許可_認定等_CellValueChanged

                For Each row As DataGridViewRow In Me.DataGridView_他の許可_認定等.Rows
                    row.Height = Me.DataGridView_他の許可_認定等.RowTemplate.Height
                Next

            End If

        End Set
    End Property

    '=========================================================================================================================
    '   初期化
    '=========================================================================================================================
    Private Sub 入力フォーム_他の許可_認定等_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            '番号列以外の選択色を変更
            For Each Column As DataGridViewColumn In Me.DataGridView_他の許可_認定等.Columns
                ' The 番号 column keeps the grid's default selection colours, which sets it apart
                ' from the editable columns.
                If Column.Name <> Me.番号.Name Then
                    Column.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                    Column.DefaultCellStyle.SelectionForeColor = GlobalConst.SelectionCellForeColor
                End If
            Next
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    '=========================================================================================================================
    ' 入力内容をエンティティに格納
    '=========================================================================================================================
    Public Overrides Function GetValuesList(ByVal entityList As System.Collections.Generic.List(Of Entity.許可_認定等)) As System.Collections.Generic.List(Of Entity.許可_認定等)

        ' Drops every entry from 出力開始 onward, including any entry past 出力限界, before the grid's
        ' rows are appended. For example, with 15 entries and 出力開始 = 11, RemoveRange(10, 5) keeps
        ' entries 1 to 10. With fewer entries than 出力開始, nothing is removed.
        If entityList.Count() >= 出力開始 Then
            entityList.RemoveRange(出力開始 - 1, entityList.Count() - 出力開始 + 1)
        End If

        For Each r As DataGridViewRow In Me.DataGridView_他の許可_認定等.Rows
            Dim data As New Entity.許可_認定等

            ' A 番号 that evaluates to 0 leaves the entity's default value untouched.
            If (CommonTools.ValInt(r.Cells(Me.番号.Name).Value) <> 0) Then
                data.番号 = CommonTools.ValInt(r.Cells(Me.番号.Name).Value)
            End If

            ' Blank text cells are stored as String.Empty rather than Nothing, so the list never
            ' carries Nothing for these fields.
            If r.Cells(Me.法令.Name).Value IsNot Nothing AndAlso r.Cells(Me.法令.Name).Value.ToString() <> String.Empty Then
                data.法令 = r.Cells(Me.法令.Name).Value.ToString()
            Else
                data.法令 = String.Empty
            End If

            If r.Cells(Me.その条項.Name).Value IsNot Nothing AndAlso r.Cells(Me.その条項.Name).Value.ToString() <> String.Empty Then
                data.その条項 = r.Cells(Me.その条項.Name).Value.ToString()
            Else
                data.その条項 = String.Empty
            End If

            If r.Cells(Me.許可番号.Name).Value IsNot Nothing AndAlso r.Cells(Me.許可番号.Name).Value.ToString() <> String.Empty Then
                data.許可番号 = r.Cells(Me.許可番号.Name).Value.ToString()
            Else
                data.許可番号 = String.Empty
            End If

            ' The text is normalised by ReplaceCalendar before both the emptiness test and the
            ' parse. .Date drops any time part, and a blank cell stores Nothing.
            If r.Cells(Me.日付.Name).Value IsNot Nothing AndAlso CommonTools.ReplaceCalendar(r.Cells(Me.日付.Name).Value.ToString()) <> String.Empty Then
                data.日付 = CommonTools.ValDate(CommonTools.ReplaceCalendar(r.Cells(Me.日付.Name).Value.ToString())).Date
            Else
                data.日付 = Nothing
            End If

            If r.Cells(Me.備考内容.Name).Value IsNot Nothing AndAlso r.Cells(Me.備考内容.Name).Value.ToString() <> String.Empty Then
                data.備考内容 = r.Cells(Me.備考内容.Name).Value.ToString()
            Else
                data.備考内容 = String.Empty
            End If


            ' プロパティが全て未入力ならEntityを追加しない
            If Not data.IsEmpty() Then
                ' Rows left blank, including the grid's new-entry row while adding is allowed,
                ' reach the IsEmpty check, so they are not appended.
                entityList.Add(data)
            End If
        Next

        ' Returns the same list instance that was passed in, now modified in place.
        Return entityList
    End Function

    '=========================================================================================================================
    ' 制御情報のセット
    ' entity:表示用データ
    '=========================================================================================================================
    Public Overrides Sub SetValues(ByVal entity As System.Collections.Generic.List(Of Entity.許可_認定等))
        '列番号を取得
        Dim rowNo As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.番号.Name).Index
        ' Despite its name, this variable holds the index of the 法令 column; it is used below to
        ' place data.法令.
        Dim 番号 As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.法令.Name).Index
        Dim その条項 As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.その条項.Name).Index
        Dim 許可番号 As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.許可番号.Name).Index
        Dim 日付 As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.日付.Name).Index
        Dim 備考内容 As Integer = Me.DataGridView_他の許可_認定等.Columns(Me.備考内容.Name).Index

        ' i is the absolute 1-based position in the list, so the grid shows entries from 出力開始 up
        ' to 出力限界 or the end of the list. For example, with 出力開始 = 11, 出力限界 = 20 and 15 entries,
        ' it adds rows numbered 11 to 15. With fewer entries than 出力開始, no rows are added.
        For i As Integer = Me.出力開始 To Math.Min(Me.出力限界, entity.Count())
            Dim r As DataGridViewRow = Me.DataGridView_他の許可_認定等.Rows(Me.DataGridView_他の許可_認定等.Rows.Add())
            Dim data As Entity.許可_認定等 = entity(i - 1)
            'row番号のセット
            r.Cells(rowNo).Value = i

            If data.法令 IsNot Nothing Then
                r.Cells(番号).Value = data.法令
            End If

            If data.その条項 IsNot Nothing Then
                r.Cells(その条項).Value = data.その条項
            End If

            If data.許可番号 IsNot Nothing Then
                r.Cells(許可番号).Value = data.許可番号
            End If

            If data.日付.HasValue Then
                ' The date is stored as yyyy年MM月dd日 text, which GetValuesList parses back. The era
                ' form goes into the column directly after 日付, so this relies on the grid's column
                ' order.
                r.Cells(日付).Value = CDate(data.日付).ToString("yyyy年MM月dd日")
                r.Cells(日付 + 1).Value = CommonTools.DateJapaneseFormat(CDate(data.日付))
            End If

            If data.備考内容 IsNot Nothing Then
                r.Cells(備考内容).Value = data.備考内容
            End If
        Next

        '99行または出力限界まで表示されていたら追加不可にしておく
        If entity.Count() = 99 OrElse entity.Count() >= Me.出力限界 Then
            ' This only disables adding rows; nothing in this method turns adding back on.
            Me.DataGridView_他の許可_認定等.AllowUserToAddRows = False
        End If

    End Sub

    '=========================================================================================================================
    '   行番号表示
    '=========================================================================================================================
    Private Sub DataGridView_他の許可_認定等_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView_他の許可_認定等.UserAddedRow

        Try
            ' e.Row is the new blank row. The row the user just started is the one before it.
            ' For example, with 出力開始 = 11 and e.Row.Index = 3, row index 2 is numbered 13.
            ' Mono は新規行を表示するとき (上に行が無くても) UserAddedRow を起こすので、上の行があるときだけ番号を振る
            If e.Row.Index > 0 Then Me.DataGridView_他の許可_認定等.Rows(e.Row.Index - 1).Cells(Me.番号.Name).Value = e.Row.Index + Me.出力開始 - 1

            '選択された場所が99件の許可の場合
            If Me.DataGridView_他の許可_認定等.Rows.Count > (Me.出力限界 - (Me.出力開始 - 1)) Then
                Me.DataGridView_他の許可_認定等.AllowUserToAddRows = False
            End If


            '番号列以外の選択色を変更
            For Each Column As DataGridViewColumn In Me.DataGridView_他の許可_認定等.Columns
                ' Reapplies the non-number selection colours each time a row is added.
                If Column.Name <> "番号" Then
                    Column.DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                    Column.DefaultCellStyle.SelectionForeColor = GlobalConst.SelectionCellForeColor
                End If
            Next
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    '=========================================================================================================================
    '   選択を外した場合は選択を解除する
    '=========================================================================================================================
    Private Sub DataGridView_他の許可_認定等_Leave(sender As Object, e As EventArgs) Handles DataGridView_他の許可_認定等.Leave

        Try
            ' Commits a pending edit so the active cell's typed text is in its Value before focus
            ' moves away, where GetValuesList will read it.
            If Me.DataGridView_他の許可_認定等.IsCurrentCellDirty Then
                Me.DataGridView_他の許可_認定等.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
            Me.DataGridView_他の許可_認定等.ClearSelection()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    '=========================================================================================================================
    '   和暦表記の設定
    '=========================================================================================================================
    Private Sub DataGridView_他の許可_認定等_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)

        Try
            ' Header cells report index -1 and have no data to update.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If
            If CType(sender, DataGridView).Columns(e.ColumnIndex).Name = "日付" Then
                ' Only changes in the 日付 column update the era. This handler is attached only in
                ' single-line mode.
                Me.DataGridView_他の許可_認定等.Set和暦(sender, e, "日付")
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    '=========================================================================================================================
    '   日付フォーマット設定
    '=========================================================================================================================
    Private Sub DataGridView_他の許可_認定等_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)

        Try
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If
            If CType(sender, DataGridView).Columns(e.ColumnIndex).Name = "日付" Then
                Dim cell As DataGridViewCell = CType(sender, DataGridView).Item(e.ColumnIndex, e.RowIndex)
                Dim dateValue As DateTime
                ' If the cell text does not parse as a date, the cell is displayed with its raw
                ' value.
                If Not cell.Value Is Nothing AndAlso DateTime.TryParse(cell.Value.ToString(), dateValue) Then
                    ' Shows the stored date, a line break, then the era form; the wrapping and
                    ' 34-pixel rows set by 改行入力 leave room for both lines. FormattingApplied tells
                    ' the grid to use this value as it is.
                    e.Value = cell.Value.ToString() + Environment.NewLine + CommonTools.DateJapaneseFormat(dateValue)
                    e.FormattingApplied = True
                End If
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub
End Class

'=========================================================================================================================
' 他の許可・認定等マスター管理コントロール
'   EntityMasterControlを継承
'   主な機能はEntityMasterControlに記載
'=========================================================================================================================
Public Class 入力フォーム_他の許可_認定等_Base
    Inherits EntityMasterControl(Of Entity.許可_認定等)

End Class
