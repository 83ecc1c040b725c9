''' <summary>
''' A form section that collects the scheduled completion dates of specific construction processes
''' in a grid whose rows hold a number, a count, a date and a process picked from a combo box.
''' SetValues loads entities into the grid and GetValuesList reads them back, and both first pad the
''' grid to 出力数 rows. Each row's process choices come either from the process master XML, filtered
''' and held in _cacheMaster, or from the selection list XML keyed by the 区分 name, depending on the
''' master checkbox and on whether any master entries exist. Changing the group or the checkbox, or
''' registering a master entry, rebuilds every row's list and asks OtherControl to rebind. The
''' OtherControl setter hands that control this form's SetListItems and RebindingComboBox so both
''' stay in step.
''' </summary>
Public Class 入力フォーム_特定工程終了予定年月日

#Region "プロパティ"

    ''' <summary>
    ''' Stores the 回数 column's mask as set at construction, before any value is written; ReplaceMask
    ''' uses it to remove the mask characters when a count is read back.
    ''' </summary>
    Private _CurrentMask_回数 As String  '回数列のマスク値
    Private _出力数 As Integer
    ''' <summary>出力数</summary>
    Public Property 出力数() As Integer
        Get
            Return _出力数
        End Get
        Set(value As Integer)
            _出力数 = value
            ' Sizes the grid to show the row count: 2 rows gives height 81 and 3 rows gives 103;
            ' any other value stores the count but leaves the height unchanged.
            Select Case _出力数
                Case 2
                    DataGridView_特定工程工事終了予定年月日.Height = 81
                Case 3
                    DataGridView_特定工程工事終了予定年月日.Height = 103
            End Select
        End Set
    End Property
    Private _区分 As GlobalConst.区分
    ''' <summary>区分</summary>
    Public Property 区分() As GlobalConst.区分
        Get
            Return _区分
        End Get
        Set(value As GlobalConst.区分)
            _区分 = value
        End Set
    End Property
    Private _otherControl As 入力フォーム_他の特定工程
    Public Property OtherControl As 入力フォーム_他の特定工程
        Get
            Return _otherControl
        End Get
        Set(value As 入力フォーム_他の特定工程)
            ' A Nothing value is ignored, so an existing link is never cleared; the two delegates
            ' let the other control fill its combo cells from this form's sources and trigger a
            ' full rebind after a master update.
            If value IsNot Nothing Then
                _otherControl = value
                _otherControl.DelegateSetItemList = AddressOf Me.SetListItems
                _otherControl.Event_特定工程マスタ更新 = AddressOf Me.RebindingComboBox
            End If
        End Set
    End Property

    ''' <summary>
    ''' Created and first filled by IsMasterDisable; CacheMaster then clears and refills the same
    ''' list whenever the group changes or the master is updated.
    ''' </summary>
    Private _cacheMaster As List(Of String)

#End Region

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必須です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._CurrentMask_回数 = CType(Me.DataGridView_特定工程工事終了予定年月日.Columns(回数.Name), NormalDataGridView.CustomMaskedTextBoxColumn).Mask '値セット前にマスク値を保持
        ' Fills the group combo with a blank entry plus the master groups; no selection is passed,
        ' so its text stays empty at construction.
        Call Me.Set特定工程マスタグループリスト(Me.ComboBox_特定工程マスタグループ)

    End Sub

    Private Sub 入力フォーム_特定工程終了予定年月日_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starts with no current cell, so nothing appears selected and the CurrentCell guard
            ' in CellValueChanged skips normalisation until the user edits.
            Me.DataGridView_特定工程工事終了予定年月日.CurrentCell = Nothing

            With Me.DataGridView_特定工程工事終了予定年月日
                CType(.Columns(Me.回数.Name), NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode = ImeMode.Disable
                CType(.Columns(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).MaxLength = 130
                CType(.Columns(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode = ImeMode.Hiragana
                With .DefaultCellStyle
                    .SelectionBackColor = GlobalConst.SelectionCellBackColor
                    .SelectionForeColor = .ForeColor
                End With
            End With

            '適合判定URL用のリンクラベルに関するカスタマイズ
            ProcessURLLinkLabel.TabStop = False
            ' The link stays visible only when 区分 is 建築物 and CAPSNET linking is off.
            If Me._区分 <> GlobalConst.区分.建築物 OrElse AppSettings.GetCapsNetEnabled = True Then
                '型式の場合、CAPSNET連携が有効な場合は非表示
                Me.ProcessURLLinkLabel.Visible = False
                Me.ProcessURLLabel.Visible = False
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_特定工程工事終了予定年月日_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_特定工程工事終了予定年月日.CellValueChanged
        Try
            ' Header row or column notifications carry index -1 and have no cell to process.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Return

            ' Runs before the CurrentCell check, so the Japanese-era conversion also applies to
            ' dates written while no cell is current, as in SetValues.
            If Me.DataGridView_特定工程工事終了予定年月日.Columns(e.ColumnIndex).Name = Me.工事終了予定日.Name Then
                Me.DataGridView_特定工程工事終了予定年月日.Set和暦(sender, e, Me.工事終了予定日.Name)
            End If

            ' Count formatting and count defaulting below only happen during interactive editing,
            ' when a cell is current.
            If Me.DataGridView_特定工程工事終了予定年月日.CurrentCell Is Nothing Then Return
            Dim currentCell As DataGridViewCell = Me.DataGridView_特定工程工事終了予定年月日(e.ColumnIndex, e.RowIndex)
            Select Case Me.DataGridView_特定工程工事終了予定年月日.Columns(e.ColumnIndex).Name
                Case Me.回数.Name
                    ' Example: a count that unmasks to "03" becomes "第3回". Assigning the cell
                    ' raises this handler again; the Equals check stops the second pass from
                    ' assigning again. Text that does not convert to an integer throws and goes to
                    ' OnError.
                    Dim tmp As String = CommonTools.ReplaceMask(currentCell.Value.ToString, Me._CurrentMask_回数)
                    If String.IsNullOrEmpty(tmp) Then
                        currentCell.Value = String.Empty
                    Else
                        If Not ("第" + Convert.ToInt32(tmp).ToString + "回").Equals(currentCell.Value) Then currentCell.Value = "第" + Convert.ToInt32(tmp).ToString + "回"
                    End If
                Case Me.工事終了予定日.Name
                    ' Entering a date in an empty-count row sets the count to the row's position,
                    ' e.g. the third row gets 3, which re-enters this handler and is reformatted
                    ' as "第3回"; clearing the date also clears the count.
                    Dim 回数Cell As DataGridViewCell = Me.DataGridView_特定工程工事終了予定年月日.Rows(e.RowIndex).Cells(Me.DataGridView_特定工程工事終了予定年月日.Columns(Me.回数.Name).Index)
                    If Not String.IsNullOrEmpty(currentCell.Value?.ToString) Then
                        If String.IsNullOrEmpty(回数Cell.Value?.ToString) Then
                            回数Cell.Value = e.RowIndex + 1
                        End If
                    Else
                        回数Cell.Value = String.Empty
                    End If
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub DataGridView_特定工程工事終了予定年月日_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_特定工程工事終了予定年月日.Leave
        Try
            ' Commits a pending edit so its CellValueChanged logic runs before focus leaves the
            ' grid.
            If Me.DataGridView_特定工程工事終了予定年月日.IsCurrentCellDirty Then
                Me.DataGridView_特定工程工事終了予定年月日.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
            Me.DataGridView_特定工程工事終了予定年月日.ClearSelection()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub DataGridView_特定工程工事終了予定年月日_Validated(sender As Object, e As EventArgs) Handles DataGridView_特定工程工事終了予定年月日.Validated
        Me.DataGridView_特定工程工事終了予定年月日.CurrentCell = Nothing
    End Sub

    Private Sub DataGridView_特定工程工事終了予定年月日_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView_特定工程工事終了予定年月日.RowsAdded
        Try
            ' Numbers the added row as its index plus one, so the first row shows 1.
            Me.DataGridView_特定工程工事終了予定年月日.Rows(e.RowIndex).Cells(Me.番号.Name).Value = e.RowIndex + 1
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_特定工程工事終了予定年月日_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_特定工程工事終了予定年月日.CellContentClick
        Try
            Dim view As DataGridView = CType(sender, DataGridView)
            ' Reacts only to the register-button column in a data row, not to header clicks.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = Me.登録.Index Then
                Dim itemValue As Object = view.Rows(e.RowIndex).Cells(Me.特定工程.Name).Value
                ' Opens the registration dialog with the row's process text (blank when the cell
                ' is empty) and the current group; an OK result rebinds all lists so the new
                ' master entry can be picked.
                Using frm As New マスタ登録ダイアログ_特定工程(If(itemValue Is Nothing, String.Empty, itemValue.ToString), Me.ComboBox_特定工程マスタグループ.Text, マスタ登録ダイアログ_特定工程.RequestTypes.確認申請)
                    With frm
                        .ShowDialog()
                        If .DialogResult = DialogResult.OK Then
                            Me.RebindingComboBox()
                        End If
                    End With
                End Using
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 適合判定URL用のリンクラベルがクリックされた時に指定されたウェブページを開く
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ProcessURLLinkLabel_Click(sender As Object, e As EventArgs) Handles ProcessURLLinkLabel.Click
        Try
            ' Opens the address stored under the ProcessCompareUrl app setting through the shell.
            System.Diagnostics.Process.Start(System.Configuration.ConfigurationManager.AppSettings("ProcessCompareUrl"))
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 特定工程有無区別ラジオボタン取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCheck() As String
        ' Returns "1" for 有, "0" for 無 and an empty string when neither button is checked.
        Dim retValue As String = String.Empty
        If Me.RadioButton_特定工程工事終了予定年月日チェック_有.Checked Then
            retValue = "1"
        ElseIf Me.RadioButton_特定工程工事終了予定年月日チェック_無.Checked Then
            retValue = "0"
        End If

        Return retValue
    End Function
    Public Function GetIsUseMaster() As Boolean
        Return Me.CheckBox_特定工程マスタの内容を表示.Checked
    End Function
    Public Function Get特定工程マスタグループ() As String
        Return Me.ComboBox_特定工程マスタグループ.Text
    End Function

    ''' <summary>
    ''' 値の取得
    ''' </summary>
    ''' <param name="entityList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function GetValuesList(entityList As List(Of Entity.特定工程工事終了予定年月日)) As List(Of Entity.特定工程工事終了予定年月日)
        With Me.DataGridView_特定工程工事終了予定年月日

            ' Pads both the entity list and the grid to 出力数 so the index loop below stays in
            ' range; the passed list is filled in place and returned, and entries past 出力数 are
            ' left as they are.
            For i = entityList.Count To Me.出力数 - 1
                entityList.Add(New Entity.特定工程工事終了予定年月日)
            Next
            For i = .Rows.Count To Me.出力数 - 1
                .Rows.Add()
            Next

            For i As Integer = 0 To Me.出力数 - 1
                With .Rows(i)
                    entityList(i).番号 = CommonTools.ValInt(.Cells(番号.Name).Value)
                    ' A count that is Nothing, or empty after mask removal, is stored as Nothing
                    ' rather than zero.
                    If Not .Cells(回数.Name).Value Is Nothing AndAlso
                        CommonTools.ReplaceMask(.Cells(回数.Name).Value.ToString, Me._CurrentMask_回数) <> String.Empty Then
                        entityList(i).回数 = CommonTools.ValInt(CommonTools.ReplaceMask(.Cells(回数.Name).Value.ToString, Me._CurrentMask_回数))
                    Else
                        entityList(i).回数 = Nothing
                    End If
                    If Not .Cells(工事終了予定日.Name).Value Is Nothing AndAlso
                        CommonTools.ReplaceCalendar(.Cells(工事終了予定日.Name).Value.ToString) <> String.Empty Then
                        ' Date text goes through ReplaceCalendar and ValDate, and .Date keeps only
                        ' the day part.
                        entityList(i).予定年月日 = CommonTools.ValDate(CommonTools.ReplaceCalendar(.Cells(工事終了予定日.Name).Value.ToString)).Date
                    Else
                        entityList(i).予定年月日 = Nothing
                    End If
                    If Not .Cells(特定工程.Name).Value Is Nothing AndAlso .Cells(特定工程.Name).Value.ToString <> String.Empty Then
                        entityList(i).特定工程 = .Cells(特定工程.Name).Value.ToString
                    Else
                        entityList(i).特定工程 = String.Empty
                    End If
                End With
            Next

            Return entityList
        End With
    End Function

    ''' <summary>
    ''' 値のセット
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Public Sub SetCheck(ByVal value As String)
        ' Any value other than "1" or "0" leaves both radio buttons as they are.
        If value = "1" Then
            Me.RadioButton_特定工程工事終了予定年月日チェック_有.Checked = True
        ElseIf value = "0" Then
            Me.RadioButton_特定工程工事終了予定年月日チェック_無.Checked = True
        End If
    End Sub
    Public Sub SetIsUseMaster(value As System.Nullable(Of Boolean))
        With Me.CheckBox_特定工程マスタの内容を表示
            ' With no master entries the checkbox is forced off and disabled whatever value is
            ' passed; otherwise Nothing counts as True, so the master view is on unless False is
            ' passed explicitly.
            If Me.IsMasterDisable Then
                .Enabled = False
                .Checked = False
            Else
                If Not value.HasValue OrElse value.Value = True Then
                    .Checked = True
                Else
                    .Checked = False
                End If
                .Enabled = True
            End If
        End With
    End Sub
    Public Sub Set特定工程マスタグループ(value As String)
        Me.ComboBox_特定工程マスタグループ.Text = value
    End Sub

    Public Overrides Sub SetValues(entity As List(Of Entity.特定工程工事終了予定年月日))
        With Me.DataGridView_特定工程工事終了予定年月日

            ' Every row, including any beyond 出力数, gets its list rebuilt before values are
            ' written; SetListItems re-adds a row's existing process so it is not lost.
            For i = .Rows.Count To Me.出力数 - 1
                .Rows.Add()
            Next

            For i As Integer = 0 To .Rows.Count - 1
                Dim cell As NormalDataGridView.CustumDataGridViewComboBoxCell = CType(.Rows(i).Cells(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell)
                Me.SetListItems(GlobalConst.Get区分名(Me._区分) & "_特定工程工事", cell)
            Next

            For i As Integer = 0 To Me.出力数 - 1
                ' When there are fewer entities than 出力数, the remaining rows keep their current
                ' values.
                If entity.Count <= i Then Exit For
                Dim value As Entity.特定工程工事終了予定年月日 = entity(i)
                If value.回数.HasValue Then
                    .Rows(i).Cells(Me.回数.Name).Value = "第" + value.回数.Value.ToString + "回"
                End If
                If value.予定年月日.HasValue Then
                    ' Writes the date as yyyy年MM月dd日; CellValueChanged then converts it through
                    ' Set和暦.
                    .Rows(i).Cells(Me.工事終了予定日.Name).Value = value.予定年月日.Value.ToString("yyyy年MM月dd日")
                End If
                Dim specificCell As NormalDataGridView.CustumDataGridViewComboBoxCell = CType(.Rows(i).Cells(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell)
                If value.特定工程 <> String.Empty Then
                    ' A stored process missing from the current list is appended so the saved
                    ' value still shows.
                    If Not specificCell.Items.Contains(value.特定工程) Then
                        specificCell.Items.Add(value.特定工程)
                    End If
                    .Rows(i).Cells(Me.特定工程.Name).Value = value.特定工程
                Else
                    .Rows(i).Cells(Me.特定工程.Name).Value = String.Empty
                End If
            Next
        End With
    End Sub

    Private Sub CheckBox_特定工程マスタの内容を表示_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_特定工程マスタの内容を表示.CheckedChanged
        Try
            ' Unchecking hides the group combo and blanks its text before the lists are rebuilt
            ' from the selection list.
            If Me.CheckBox_特定工程マスタの内容を表示.Checked Then
                Me.ComboBox_特定工程マスタグループ.Visible = True
            Else
                Me.ComboBox_特定工程マスタグループ.Visible = False
                Me.ComboBox_特定工程マスタグループ.Text = String.Empty
            End If

            For Each row As DataGridViewRow In Me.DataGridView_特定工程工事終了予定年月日.Rows
                Me.SetListItems(GlobalConst.Get区分名(Me._区分) & "_特定工程工事", CType(row.Cells(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
            Next

            If Me.OtherControl IsNot Nothing Then
                Me.OtherControl.ReBindingComboBoxItem()
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
    Private Sub ComboBox_特定工程マスタグループ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_特定工程マスタグループ.SelectedIndexChanged
        Try
            ' The cache must be refreshed for the new group before the rows rebuild their lists;
            ' the group is also passed to OtherControl before it rebinds, so both forms use the
            ' same filter.
            Call Me.CacheMaster()

            For Each row As DataGridViewRow In Me.DataGridView_特定工程工事終了予定年月日.Rows
                Me.SetListItems(GlobalConst.Get区分名(Me._区分) & "_特定工程工事", CType(row.Cells(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
            Next

            If Me.OtherControl IsNot Nothing Then
                Me.OtherControl.特定工程マスタグループ = Me.ComboBox_特定工程マスタグループ.Text
                Me.OtherControl.ReBindingComboBoxItem()
            End If

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub
    Private Sub CacheMaster()
        ' Keeps master elements with 確認申請 "1" and a non-empty 特定工程, narrowed to the selected group
        ' when one is chosen; a missing file leaves the cache empty, which makes IsMasterDisable
        ' return True.
        Me._cacheMaster.Clear()
        If IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程) Then
            Dim master = XElement.Load(AppSettings.GetFilePath_マスタデータ_特定工程).Elements().
                            Where(Function(element) element.<確認申請>.Value = "1" AndAlso Not String.IsNullOrEmpty(element.<特定工程>.Value))
            If Not String.IsNullOrEmpty(Me.ComboBox_特定工程マスタグループ.Text) Then
                master = master.Where(Function(element) element.<グループ>.Value = Me.ComboBox_特定工程マスタグループ.Text)
            End If
            For Each item In master
                Me._cacheMaster.Add(item.<特定工程>.Value)
            Next
        End If
    End Sub
    Private Function IsMasterDisable() As Boolean
        ' Lazily creates and fills the cache on first use, so callers need not load the master
        ' first.
        If Me._cacheMaster Is Nothing Then
            Me._cacheMaster = New List(Of String)
            Call Me.CacheMaster()
        End If
        ' True when no usable master entries exist for the current group filter.
        Return Not Me._cacheMaster.Any
    End Function
    Public Sub SetListItems(listName As String, cell As NormalDataGridView.CustumDataGridViewComboBoxCell)
        ' Captured before Clear so the cell's current value can be restored at the end.
        Dim cellValue As String = If(cell.Value Is Nothing, String.Empty, cell.Value.ToString)
        With cell.Items
            .Clear()
            ' The blank first entry lets the user clear the process.
            .Add(String.Empty)
            ' Falls back to the 選択リスト/listName/Item entries when there is no master data or the
            ' master view is off; if that file is missing only the blank entry remains and the
            ' current value is not re-added.
            If Me.IsMasterDisable OrElse Not Me.CheckBox_特定工程マスタの内容を表示.Checked Then
                If Not System.IO.File.Exists(AppSettings.GetFilePath_選択リスト) Then Exit Sub
                .AddRange(XDocument.Load(AppSettings.GetFilePath_選択リスト).
                    Descendants("選択リスト").Descendants(listName).Descendants("Item").Select(Function(x) x.Value).ToArray())
            Else
                ' Master mode lists the cached processes for the selected group.
                .AddRange(Me._cacheMaster.ToArray())
            End If

            ' A current value not found in the new list is appended, so rebuilding never drops
            ' what the row holds.
            If Not String.IsNullOrEmpty(cellValue) AndAlso Not .Contains(cellValue) Then
                .Add(cellValue)
            End If
        End With
    End Sub
    Private Sub RebindingComboBox()
        ' Rebuilds the group list while keeping the typed group, then reloads the cache so
        ' registrations made in the dialog appear.
        Me.Set特定工程マスタグループリスト(Me.ComboBox_特定工程マスタグループ, Me.ComboBox_特定工程マスタグループ.Text)
        Me.CacheMaster()
        ' The handler is detached so forcing the checkbox on does not run CheckedChanged, which
        ' would rebuild the rows and rebind OtherControl a second time; it is reattached
        ' afterwards.
        RemoveHandler Me.CheckBox_特定工程マスタの内容を表示.CheckedChanged, AddressOf Me.CheckBox_特定工程マスタの内容を表示_CheckedChanged
        With Me.CheckBox_特定工程マスタの内容を表示
            .Enabled = True
            .Checked = True
        End With
        Me.ComboBox_特定工程マスタグループ.Visible = True
        AddHandler Me.CheckBox_特定工程マスタの内容を表示.CheckedChanged, AddressOf Me.CheckBox_特定工程マスタの内容を表示_CheckedChanged

        For Each row As DataGridViewRow In Me.DataGridView_特定工程工事終了予定年月日.Rows
            Me.SetListItems(GlobalConst.Get区分名(Me._区分) & "_特定工程工事", CType(row.Cells(Me.特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
        Next
        If Me.OtherControl IsNot Nothing Then
            Me.OtherControl.ReBindingComboBoxItem()
        End If
    End Sub
    Private Sub Set特定工程マスタグループリスト(comboBox As ComboBox, Optional selectedValue As String = Nothing)
        comboBox.Items.Clear()
        comboBox.Items.Add(String.Empty)
        If Not System.IO.File.Exists(AppSettings.GetFilePath_マスタデータ_特定工程) Then Exit Sub
        ' Collects the distinct, non-empty groups of master entries with 確認申請 "1" and adds them in
        ' sorted order after the blank entry.
        For Each s In System.Xml.Linq.XDocument.Load(AppSettings.GetFilePath_マスタデータ_特定工程).<マスタ情報>.<特定工程マスタ>.
                            Where(Function(element) element.<確認申請>.Value = "1").
                            <グループ>.Where(Function(x) Not String.IsNullOrEmpty(x.Value)).Select(Function(x) x.Value).Distinct.OrderBy(Function(x) x)
            comboBox.Items.Add(s)
        Next
        ' Text is set only when a value is passed, so the constructor call leaves the selection
        ' empty.
        If selectedValue IsNot Nothing Then
            comboBox.Text = selectedValue
        End If
    End Sub
    ''' <summary>
    ''' 「他の特定工程」を入力ボタンイベント
    ''' </summary>
    Private Sub Button_他の特定工程を入力_Click(sender As Object, e As EventArgs) Handles Button_他の特定工程を入力.Click
        Try
            ' Does nothing when no handler has been assigned.
            If Me.Event_他の特定工程を入力 IsNot Nothing Then
                Me.Event_他の特定工程を入力.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Public Sub DataGridViewEnabledChange(ByVal enable As Boolean)
        If enable = True Then
            'Enable
            Me.DataGridView_特定工程工事終了予定年月日.Enabled = True
            ' Re-enabling only restores the colour; values cleared while disabled are not
            ' restored.
            Me.DataGridView_特定工程工事終了予定年月日.DefaultCellStyle.BackColor = GlobalConst.DefaultCellBackColor
        Else
            'Disable
            Me.DataGridView_特定工程工事終了予定年月日.Enabled = False
            ' Disabling marks the grid with the delete colour and clears the cells at positions 1
            ' to 4 of every row, leaving position 0 untouched.
            Me.DataGridView_特定工程工事終了予定年月日.DefaultCellStyle.BackColor = GlobalConst.DeleteCellBackColor
            For Each row As DataGridViewRow In Me.DataGridView_特定工程工事終了予定年月日.Rows
                row.Cells(1).Value = Nothing
                row.Cells(2).Value = Nothing
                row.Cells(3).Value = Nothing
                row.Cells(4).Value = Nothing
            Next
        End If
    End Sub
    ''' <summary>
    ''' Attached only to the 無 button, so the notification fires when 無 is checked or unchecked.
    ''' </summary>
    Private Sub RadioButton_特定工程工事終了予定年月日チェック_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_特定工程工事終了予定年月日チェック_無.CheckedChanged
        Try
            If Me.Event_特定工程有無チェック_CheckChanged IsNot Nothing Then
                Me.Event_特定工程有無チェック_CheckChanged.Invoke()
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub RadioButton_特定工程工事終了予定年月日チェック_有_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_特定工程工事終了予定年月日チェック_有.CheckedChanged
        Try
            If Me.RadioButton_特定工程工事終了予定年月日チェック_有.Checked Then
                ' Remembers that 有 was chosen; nothing in this form sets it back to False.
                Me._saveConstructionExist = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' In the If test of RecoveryConstuructionCheck, both Nothing and False take the else branch.
    ''' </summary>
    Private _saveConstructionExist As Boolean? = Nothing
    Public Sub RecoveryConstuructionCheck()
        ' Detached so the restore does not raise Event_特定工程有無チェック_CheckChanged; it is reattached
        ' after the buttons are set.
        RemoveHandler RadioButton_特定工程工事終了予定年月日チェック_無.CheckedChanged, AddressOf RadioButton_特定工程工事終了予定年月日チェック_CheckedChanged
        If Me._saveConstructionExist Then
            RadioButton_特定工程工事終了予定年月日チェック_有.Checked = True
        Else
            RadioButton_特定工程工事終了予定年月日チェック_無.Checked = False
        End If
        AddHandler RadioButton_特定工程工事終了予定年月日チェック_無.CheckedChanged, AddressOf RadioButton_特定工程工事終了予定年月日チェック_CheckedChanged
    End Sub

    ''' <summary>特定工程有無のチェック状態が変更した時に通知するイベント。</summary>
    Public Event_特定工程有無チェック_CheckChanged As Action
    '''<summary>設定されたマスタがない場合にも他の特定工程は入力できるよう変更する。</summary>
    Public Event_他の特定工程を入力 As Action

End Class
