' Edits a window of 特定工程工事終了予定年月日 entities as grid rows, covering 1-based list positions 出力開始
' through 出力限界. SetValues copies that slice into new rows, writing 回数 as "第N回", and writes the
' date both as text and through CommonTools.DateJapaneseFormat into the next column. GetValuesList
' cuts the list at 出力開始 and appends every non-empty row, so entries before the window survive.
' Cell and row events normalize 回数, number 番号 and stop adding rows once the window is full. Combo
' items come from DelegateSetItemList, keyed by the 区分 name, so 区分 and the delegate must be set
' before Load or rows get no items.
Imports CALMETRO.Entity

Public Class 入力フォーム_他の特定工程
    Inherits 入力フォーム_他の特定工程_Base

    ' クラスフィールド規約
    '   1. スコープ宣言時、Const と ReadOnly を除き、フィールド名と一致する名前のプロパティをもつこと
    '

    Private _CurrentMask_回数 As String

    ''' <summary>
    ''' 1-based list position of the first entity shown; grid row 0 holds list index 出力開始 - 1.
    ''' </summary>
    Private _出力開始 As Integer
    ''' <summary>
    ''' 1-based last position shown; 出力限界 - 出力開始 + 1 rows fit, e.g. 11 to 20 allows 10 rows.
    ''' </summary>
    Private _出力限界 As Integer

    ''' <summary>
    ''' Its name from GlobalConst.Get区分名 prefixes the key handed to DelegateSetItemList.
    ''' </summary>
    Private _区分 As GlobalConst.区分
    ''' <summary>
    ''' Passed to the master registration dialog opened from the 登録 button.
    ''' </summary>
    Private _特定工程マスタグループ As String

    Public Property 出力開始 As Integer
        Get
            Return _出力開始
        End Get
        Set(value As Integer)
            _出力開始 = value
        End Set
    End Property

    Public Property 出力限界 As Integer
        Get
            Return _出力限界
        End Get
        Set(value As Integer)
            _出力限界 = value
        End Set
    End Property

    Public Property 区分 As GlobalConst.区分
        Get
            Return _区分
        End Get
        Set(value As GlobalConst.区分)
            _区分 = value
        End Set
    End Property

    Public Property 特定工程マスタグループ As String
        Get
            Return _特定工程マスタグループ
        End Get
        Set(value As String)
            _特定工程マスタグループ = value
        End Set
    End Property

    ''' <summary>
    ''' The 回数 column only exists after InitializeComponent, so its Mask is read here once;
    ''' GetValuesList and CellValueChanged pass it to ReplaceMask to strip mask characters before
    ''' parsing.
    ''' </summary>
    Public Sub New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _CurrentMask_回数 = CType(DataGridView_他の特定工程.Columns(回数.Name), NormalDataGridView.CustomMaskedTextBoxColumn).Mask

    End Sub

    ''' <summary>
    ''' Fills combo items for rows present at load time; rows added later get theirs in UserAddedRow
    ''' or DataGridViewEnabledChange.
    ''' </summary>
    Private Sub 入力フォーム_他の特定工程_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            For Each dgvr As DataGridViewRow In DataGridView_他の特定工程.Rows
                Dim cell1 As NormalDataGridView.CustumDataGridViewComboBoxCell = dgvr.Cells(特定工程.Name)
                If DelegateSetItemList IsNot Nothing Then
                    DelegateSetItemList(GlobalConst.Get区分名(_区分) & "_特定工程工事", cell1)
                End If
            Next
            ' マスタ登録後対応
            ColumnSelectionColorChange()

            With DataGridView_他の特定工程

                ' マスク
                CType(.Columns(回数.Name), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode = ImeMode.Disable
                ' 回数 takes digits so its IME is off, while 特定工程 allows up to 130 characters of
                ' Japanese entry.
                CType(.Columns(特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).MaxLength = 130
                CType(.Columns(特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode = ImeMode.Hiragana

            End With
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces everything from position 出力開始 onward with the grid's rows, in grid order, and
    ''' returns the same list instance it was given.
    ''' </summary>
    Public Overrides Function GetValuesList(entityList As List(Of Entity.特定工程工事終了予定年月日)) As List(Of Entity.特定工程工事終了予定年月日)

        ' With 出力開始 = 11 and 15 entries, RemoveRange(10, 5) keeps the first 10; with 10 or fewer
        ' entries nothing is removed.
        If entityList.Count >= 出力開始 Then
            entityList.RemoveRange(出力開始 - 1, entityList.Count - 出力開始 + 1)
        End If

        For Each dgvr As DataGridViewRow In DataGridView_他の特定工程.Rows

            Dim entity As New 特定工程工事終了予定年月日()

            ' A 番号 that ValInt reads as 0 leaves entity.番号 at its default.
            If CommonTools.ValInt(dgvr.Cells(番号.Name).Value) <> 0 Then
                entity.番号 = CommonTools.ValInt(dgvr.Cells(番号.Name).Value)
            End If

            ' Mask characters are stripped before ValInt; if nothing remains, 回数 becomes Nothing
            ' rather than 0.
            If dgvr.Cells(回数.Name).Value IsNot Nothing AndAlso CommonTools.ReplaceMask(dgvr.Cells(回数.Name).Value.ToString, _CurrentMask_回数) <> String.Empty Then
                entity.回数 = CommonTools.ValInt(CommonTools.ReplaceMask(dgvr.Cells(回数.Name).Value.ToString, _CurrentMask_回数))
            Else
                entity.回数 = Nothing
            End If

            If dgvr.Cells(工事終了予定日.Name).Value IsNot Nothing _
                AndAlso CommonTools.ReplaceCalendar(dgvr.Cells(工事終了予定日.Name).Value.ToString) <> String.Empty Then
                ' .Date drops any time part of the parsed value.
                entity.予定年月日 = CommonTools.ValDate(CommonTools.ReplaceCalendar(dgvr.Cells(工事終了予定日.Name).Value.ToString)).Date
            Else
                entity.予定年月日 = Nothing
            End If

            If dgvr.Cells(特定工程.Name).Value IsNot Nothing AndAlso dgvr.Cells(特定工程.Name).Value.ToString <> String.Empty Then
                entity.特定工程 = dgvr.Cells(特定工程.Name).Value.ToString
            Else
                entity.特定工程 = String.Empty
            End If

            ' Entities reporting IsEmpty are not appended, so blank rows take no list position.
            If entity.IsEmpty = False Then
                entityList.Add(entity)
            End If

        Next

        Return entityList
    End Function

    ''' <summary>
    ''' Adds one row per entity from position 出力開始 to the smaller of 出力限界 and the list size; with
    ''' 出力開始 = 1, 出力限界 = 10 and 15 entities, rows numbered 1 to 10 are added, and a list shorter
    ''' than 出力開始 adds none. Rows are appended to those already in the grid.
    ''' </summary>
    Public Overrides Sub SetValues(entity As List(Of Entity.特定工程工事終了予定年月日))
        For rowIndex As Integer = 出力開始 To Math.Min(出力限界, entity.Count) ' 新規行は作られる.
            Dim dgvr As New DataGridViewRow()
            ' 行に新しいセルを作成する.
            dgvr.CreateCells(DataGridView_他の特定工程)

            ' rowIndex is 1-based, hence the - 1.
            Dim 特定工程工事 As 特定工程工事終了予定年月日 = entity(rowIndex - 1)

            ' モデルから:予定_年月日に対応するデータグリッドのクロスセルに値を割り当てる.
            dgvr.Cells(DataGridView_他の特定工程.Columns.Item(番号.Name).Index).Value = rowIndex
            ' Kept as display text, which GetValuesList turns back into a number through the mask.
            If 特定工程工事.回数.HasValue Then
                dgvr.Cells(DataGridView_他の特定工程.Columns.Item(回数.Name).Index).Value = "第" & _
                                                                                       特定工程工事.回数.Value.ToString & _
                                                                                       "回"
            End If
            If 特定工程工事.予定年月日.HasValue Then
                ' 予定_年月日を和暦にして代入する.
                dgvr.Cells(DataGridView_他の特定工程.Columns.Item(工事終了予定日.Name).Index).Value = _
                    特定工程工事.予定年月日.Value.Date.ToString("yyyy年MM月dd日")

                ' Index + 1 targets the column right after 工事終了予定日, so that column order must be
                ' kept.
                dgvr.Cells(DataGridView_他の特定工程.Columns.Item(工事終了予定日.Name).Index + 1).Value = _
                    CommonTools.DateJapaneseFormat(特定工程工事.予定年月日.Value)

            End If

            ' The stored text is added to the cell's items when missing, so the assigned value is
            ' always one of them.
            With CType(dgvr.Cells.Item(DataGridView_他の特定工程.Columns.Item(特定工程.Name).Index), NormalDataGridView.CustumDataGridViewComboBoxCell)
                If 特定工程工事.特定工程 <> String.Empty Then
                    ' マスタにない場合も考慮
                    If Not .Items.Contains(特定工程工事.特定工程) Then
                        .Items.Add(特定工程工事.特定工程)
                    End If
                    dgvr.Cells(DataGridView_他の特定工程.Columns.Item(特定工程.Name).Index).Value = 特定工程工事.特定工程
                Else
                    dgvr.Cells(DataGridView_他の特定工程.Columns.Item(特定工程.Name).Index).Value = String.Empty
                End If
            End With
            ' 行をデータグリッドに追加する.
            DataGridView_他の特定工程.Rows.Add(dgvr)

        Next
        ' 99行の時、それ以上に追加できないようにする
        If entity.Count = 99 Then
            ' Checks the whole list size, not the rows shown, so a 99-entry list turns off adding
            ' even for a smaller window.
            DataGridView_他の特定工程.AllowUserToAddRows = False
        End If

    End Sub

    Private Sub DataGridView_他の特定工程_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の特定工程.CellValueChanged
        Try
            ' Header cells report -1 and are ignored.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Exit Sub
            End If

            ' Runs before the CurrentCell check, so dates assigned while no cell is current still
            ' go through Set和暦.
            If DataGridView_他の特定工程.Columns(e.ColumnIndex).Name = 工事終了予定日.Name Then
                DataGridView_他の特定工程.Set和暦(sender, e, 工事終了予定日.Name)
            End If

            ' Past this point only changes made while the grid has a current cell are normalized.
            If DataGridView_他の特定工程.CurrentCell Is Nothing = True Then
                Exit Sub
            End If

            Dim dgvc As DataGridViewCell = DataGridView_他の特定工程(e.ColumnIndex, e.RowIndex)

            Select Case DataGridView_他の特定工程.Columns(e.ColumnIndex).Name
                Case 回数.Name
                    ' If the stripped text were "05", Convert.ToInt32 gives 5 and the cell becomes
                    ' "第5回".
                    Dim mask_string = CommonTools.ReplaceMask(dgvc.Value.ToString, _CurrentMask_回数)
                    If String.IsNullOrEmpty(mask_string) Then
                        dgvc.Value = String.Empty
                    Else
                        ' Compared first because assigning Value raises CellValueChanged again;
                        ' once the text already matches, the handler stops reassigning.
                        If Not ("第" & Convert.ToInt32(mask_string).ToString & "回").Equals(dgvc.Value) Then dgvc.Value = "第" & Convert.ToInt32(mask_string).ToString & "回"
                    End If

                Case 工事終了予定日.Name
                    ' dgvc目地細目 holds the same row's 回数 cell.
                    Dim dgvc目地細目 As DataGridViewCell = DataGridView_他の特定工程.Rows(e.RowIndex).Cells(DataGridView_他の特定工程.Columns(回数.Name).Index)

                    If Not String.IsNullOrEmpty(dgvc.Value?.ToString) Then
                        '回数が空白ならば連番を入力する
                        If String.IsNullOrEmpty(dgvc目地細目.Value?.ToString) Then
                            ' Defaults 回数 to the list position, e.g. grid row 2 with 出力開始 = 11
                            ' gets 13; this assignment re-enters the handler in the 回数 branch.
                            dgvc目地細目.Value = e.RowIndex + 出力開始
                        Else
                            '回数が入力済みならば、そのままの値を使用する
                        End If

                    Else
                        'リセット
                        dgvc目地細目.Value = String.Empty

                    End If
            End Select

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub DataGridView_他の特定工程_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView_他の特定工程.UserAddedRow
        Try
            ' With adding on, the last row is the fresh new row, so nRow is its index and nRow - 1
            ' the row just committed.
            Dim nRow As Integer = DataGridView_他の特定工程.Rows.Count - 1

            With DataGridView_他の特定工程
                ' With 出力開始 = 1, typing into the first row gives Rows.Count = 2, so row 0 gets 番号
                ' 1. Mono は新規行を表示するとき (上に行が無くても) UserAddedRow を起こすので、上の行があるときだけ番号を振る
                If nRow > 0 Then .Rows(nRow - 1).Cells(番号.Name).Value = nRow + 出力開始 - 1

                ' The fresh new row needs its own combo items, since Load only filled rows present
                ' then.
                Dim cell1 As NormalDataGridView.CustumDataGridViewComboBoxCell = .Rows(nRow).Cells(特定工程.Name)

                If DelegateSetItemList IsNot Nothing Then
                    DelegateSetItemList(GlobalConst.Get区分名(_区分) & "_特定工程工事", cell1)
                End If

            End With

            ' With 出力開始 = 11 and 出力限界 = 20 there is room for 10 rows; when Rows.Count, new row
            ' included, reaches 11, adding is turned off, which also removes the new row.
            If Me.DataGridView_他の特定工程.Rows.Count > 出力限界 - (出力開始 - 1) Then
                '出力領域一杯になったので追加できないようにする
                DataGridView_他の特定工程.AllowUserToAddRows = False
            End If

            ' マスタ登録後対応
            ColumnSelectionColorChange()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Commits an unfinished edit when focus leaves so the typed text reaches the cell's Value,
    ''' which GetValuesList reads.
    ''' </summary>
    Private Sub DataGridView_他の特定工程_Leave(sender As Object, e As EventArgs) Handles DataGridView_他の特定工程.Leave
        Try
            With Me.DataGridView_他の特定工程

                If .IsCurrentCellDirty = True Then
                    .CommitEdit(DataGridViewDataErrorContexts.Commit)
                End If

                .ClearSelection()
            End With
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Enabling restores adding and fills the new row's combo; disabling drops every row, so a
    ''' later GetValuesList only truncates at 出力開始 and adds nothing.
    ''' </summary>
    Public Sub DataGridViewEnabledChange(enable As Boolean)

        With DataGridView_他の特定工程
            If enable = True Then
                .Enabled = True
                .DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor
                .AllowUserToAddRows = True

                ' Must come after AllowUserToAddRows = True, which creates the new row that
                ' NewRowIndex points to.
                Dim cell1 As NormalDataGridView.CustumDataGridViewComboBoxCell = .Rows(.NewRowIndex).Cells(特定工程.Name)
                If DelegateSetItemList IsNot Nothing Then
                    DelegateSetItemList(GlobalConst.Get区分名(_区分) & "_特定工程工事", cell1)
                End If

                ' マスタ登録後対応
                ColumnSelectionColorChange()
            Else
                .Enabled = False
                .DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
                .AllowUserToAddRows = False

                .Rows.Clear()

            End If
        End With
    End Sub

    ''' <summary>
    ''' 番号 and button columns keep their default selection colors; every other column gets the
    ''' shared selection colors.
    ''' </summary>
    Private Sub ColumnSelectionColorChange()
        For Each dgvc As DataGridViewColumn In DataGridView_他の特定工程.Columns
            With dgvc
                If .Name <> 番号.Name AndAlso
                Not TypeOf dgvc Is DataGridViewButtonColumn Then
                    .DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                    .DefaultCellStyle.SelectionForeColor = GlobalConst.SelectionCellForeColor
                End If
            End With
        Next
    End Sub

    Private Sub DataGridView_他の特定工程_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_他の特定工程.CellContentClick
        Try
            Dim dgv As DataGridView = CType(sender, DataGridView)

            ' Accepts the 登録 button on a data row; the last row counts only when adding is off,
            ' because otherwise it is the uncommitted new row.
            If e.ColumnIndex = 登録.Index AndAlso e.RowIndex >= 0 AndAlso _
                ((dgv.Rows.Count - 1 > e.RowIndex) OrElse _
                dgv.AllowUserToAddRows = False) Then

                Dim v4 = dgv.Rows(e.RowIndex).Cells(特定工程.Name).Value

                ' A null cell value reaches the dialog as an empty string.
                Using MDL = New マスタ登録ダイアログ_特定工程(If(v4 IsNot Nothing, v4.ToString, String.Empty), _
                                                    _特定工程マスタグループ, _
                                                    マスタ登録ダイアログ_特定工程.RequestTypes.確認申請)

                    With MDL

                        .ShowDialog()

                        If .DialogResult = Windows.Forms.DialogResult.OK Then

                            ' Raised only after the dialog returns OK, so the owner can react to
                            ' the changed master.
                            Event_特定工程マスタ更新.Invoke()

                        End If
                    End With

                End Using
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>マスタ更新イベント</summary>
    Public Event_特定工程マスタ更新 As Action

    ''' <summary>
    ''' Re-applies combo items to every row, the new row included; nothing happens while
    ''' DelegateSetItemList is unset.
    ''' </summary>
    Public Sub ReBindingComboBoxItem()
        For Each dgvr As DataGridViewRow In DataGridView_他の特定工程.Rows
            If DelegateSetItemList IsNot Nothing Then
                DelegateSetItemList(GlobalConst.Get区分名(_区分) & "_特定工程工事", dgvr.Cells(特定工程.Name))
            End If
        Next

    End Sub

    ''' <summary>コンボアイテムセットメソッドを関連付ける</summary>
    Public DelegateSetItemList As Action(Of String, NormalDataGridView.CustumDataGridViewComboBoxCell)

End Class

''' <summary>
''' Closes EntityMasterControl over 特定工程工事終了予定年月日, giving the form the GetValuesList and SetValues
''' it overrides.
''' </summary>
Public Class 入力フォーム_他の特定工程_Base
    Inherits EntityMasterControl(Of Entity.特定工程工事終了予定年月日)
End Class
