' Drives the application-form input screen's side menu, its two navigation buttons and saving of
' the form to XML. Menu rows are added in order by AddMenuTitleLabel and AddMenuInputButton.
' Custom painting stretches each title row across the first two columns. A click on an input row
' passes its event code to the overridable GridMenuButton_Click, which can set _MoveCancel to keep
' the previous row highlighted. Saving asks for confirmation and prepares the 物件 and 区分 folders.
' It then fills a fresh template XML from the entity by reflection through SetEntityToXml and
' SetListEntityToXml, moves picture files into place, runs the index updates, locks the 物件 and
' rebuilds the clone.
Imports System.IO
Imports CALMETRO.GlobalConst
Imports System.Reflection

Partial Public Class RequestInputControl
    Inherits MasterControl
    Implements 物件更新IF


    ''' <summary>
    ''' Windows message that BeginUpdate sends with wParam 0 and EndUpdate sends with wParam 1, to
    ''' turn redrawing of InputPanel off and back on.
    ''' </summary>
    Public Const WM_SETREDRAW As Integer = 11

    '一覧に戻る

    ' 前回フォーカス行を取得するための変数


#Region "Menu"
    ''' <summary>対象区分が申請書に存在するか</summary>
    ''' <param name="currentBuild">書類一覧</param>
    ''' <param name="区分">対象区分</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    Private Function HasExectingGenre(currentBuild As IEnumerable(Of XElement), _
        区分 As GlobalConst.区分, _
        種別 As GlobalConst.申請書種別) As Boolean
        ' If the 区分 element is absent, the result is False.
        Return currentBuild.Elements(Get区分名(区分)).Elements(XName.Get("申請書")) _
            .Where(Function(currentXE) CommonTools.ValInt(currentXE.<申請書種別>.Value) = 種別).Any
    End Function

    Private Sub Button_メインメニューへ_Click(sender As System.Object, e As System.EventArgs) Handles Button_メインメニューへ.Click
        Try
            ' DirectCast needs the grandparent control to be a メインメニュー; any other type throws, and
            ' the Catch below passes the error to OnError.
            Dim mainMenu = DirectCast(Me.Parent.Parent, メインメニュー)

            ' The search state is fully reset here (画面選択 False, empty 物件ID, Clear) before the
            ' panel is switched. The 一覧に戻る handler differs by keeping the current 物件ID.
            Me._info物件検索.画面選択 = False
            Me._info物件検索.物件ID = String.Empty
            Me._info物件検索.Clear()
            'MainMenuへ戻る
            mainMenu.MasterPanelChange(0, True)
            '任意画面でオープンされているダイアログを閉じる
            CloseValidateDialog()
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>一覧に戻るボタンクリック時の動作</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_一覧に戻る_Click(sender As System.Object, e As System.EventArgs) Handles Button_一覧に戻る.Click
        Try
            '一覧に戻る
            Me._info物件検索.画面選択 = True
            ' The current form's 物件ID goes into _info物件検索 together with 画面選択 = True. This pairing
            ' is the only difference from the main-menu button's reset.
            Me._info物件検索.物件ID = Me.申請書.基本情報.物件ID

            CType(Me.Parent.Parent, メインメニュー).MasterPanelChange(0, True)
            '任意画面でオープンされているダイアログを閉じる
            CloseValidateDialog()
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' メニューのセルペイント時の動作
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベントデータを格納している[CellPaintingEventArgs]</param>
    Private Sub ControlMenuDataGridView_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles ControlMenuDataGridView.CellPainting
        Try
            ' Header cells (row or column index -1) get the grid's default painting.
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then
                Return
            End If
            If e.ColumnIndex = 0 Then
                ' A row whose タイトル holds a value is a title row. Its column 0 is drawn as one band
                ' widened by the 入力画面 cell's width. For example, a 100 px cell beside a 150 px
                ' 入力画面 cell gives a 250 px band, moved 2 px left and 1 px up to cover the grid
                ' lines.
                If Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("タイトル").Value Is Nothing = False Then
                    Dim width As Integer = Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("入力画面").Size.Width
                    ' Setting the column 0 style to the header color also feeds column 1 painting,
                    ' which fills its band with Cells(0).Style.BackColor.
                    Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells(0).Style.BackColor = GridHeaderBackColor
                    Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells(0).Style.SelectionBackColor = GridHeaderBackColor

                    Dim alphacellbounds As Rectangle = e.CellBounds
                    alphacellbounds.Width += width
                    alphacellbounds.X -= 2
                    alphacellbounds.Y -= 1

                    Using backBrush As New SolidBrush(e.CellStyle.BackColor)
                        e.Graphics.FillRectangle(backBrush, _
                                            alphacellbounds)
                    End Using

                    Using gridPen As New Pen(Me.ControlMenuDataGridView.GridColor)
                        e.Graphics.DrawRectangle(gridPen, _
                                            alphacellbounds)
                    End Using

                    TextRenderer.DrawText(e.Graphics, _
                                          e.FormattedValue.ToString, _
                                          e.CellStyle.Font, _
                                          alphacellbounds, _
                                          e.CellStyle.ForeColor, _
                                          GridHeaderBackColor, _
                                          TextFormatFlags.VerticalCenter)

                    ' Handled = True stops the grid from painting this cell again over the custom
                    ' band.
                    e.Handled = True
                Else
                    ' Input rows paint their column 0 normally, clipped to the current clip area.
                    e.Paint(e.ClipBounds, e.PaintParts)
                End If
            ElseIf e.ColumnIndex = 1 Then
                ' Column 1 of a title row redraws the same merged band from its own side. It is
                ' widened by the タイトル cell's width and shows the タイトル text, so the title does not
                ' appear split across the two cells.
                If Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("タイトル").Value Is Nothing = False Then
                    Dim width As Integer = Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("タイトル").Size.Width
                    Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells(0).Style.BackColor = GridHeaderBackColor
                    Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells(0).Style.SelectionBackColor = GridHeaderBackColor

                    Dim alphacellbounds As Rectangle = e.CellBounds
                    alphacellbounds.Width += width
                    alphacellbounds.X = -2
                    alphacellbounds.Y -= 1

                    Using backBrush As New SolidBrush(Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells(0).Style.BackColor)
                        e.Graphics.FillRectangle(backBrush, _
                                                 alphacellbounds)
                    End Using

                    Using gridPen As New Pen(Me.ControlMenuDataGridView.GridColor)
                        e.Graphics.DrawRectangle(gridPen, _
                                                 alphacellbounds)
                    End Using

                    TextRenderer.DrawText(e.Graphics, _
                                          Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("タイトル").Value.ToString, _
                                          e.CellStyle.Font, _
                                          alphacellbounds, _
                                          e.CellStyle.ForeColor, _
                                          GridHeaderBackColor, _
                                          TextFormatFlags.VerticalCenter)
                    e.Handled = True
                End If
            Else
                ' Columns after the second are marked handled on title rows without drawing
                ' anything, so only the merged band is visible there.
                If Me.ControlMenuDataGridView.Rows.Item(e.RowIndex).Cells("タイトル").Value Is Nothing = False Then
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub


    Private Sub ControlMenuDataGridView_RowPrePaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles ControlMenuDataGridView.RowPrePaint
        Try
            ' Removing the Focus part from every row keeps the grid from drawing a dotted focus
            ' rectangle over the custom menu colors.
            e.PaintParts = e.PaintParts And (Not DataGridViewPaintParts.Focus)
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    Private Sub ControlMenuDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ControlMenuDataGridView.CellClick
        Try
            Dim cIndex As Integer = e.ColumnIndex
            Dim rIndex As Integer = e.RowIndex

            ControlMenuCellClick(cIndex, rIndex)

        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' メニューのセルで左クリックしたときの動作 イベント処理から呼ばれる
    ''' </summary>
    ''' <param name="cIndex">選択された列インデックス</param>
    ''' <param name="rIndex">選択された行インデックス</param>
    Private Sub ControlMenuCellClick(cIndex As Integer, rIndex As Integer)
        Try
            ' Clicks on header cells (index -1) do nothing.
            If (rIndex = -1 OrElse cIndex = -1) Then
                Return
            End If
            If cIndex <> 0 Then
                ' Any click outside column 0 moves the current cell to the タイトル cell of the same
                ' row.
                Me.ControlMenuDataGridView.CurrentCell = Me.ControlMenuDataGridView.Rows(rIndex).Cells("タイトル")
            End If
            ' Only clicks in the 入力画面 column switch screens. Title rows have no イベントコード, so they
            ' reach the highlight step without calling GridMenuButton_Click.
            If Me.ControlMenuDataGridView.Columns("入力画面").Index = cIndex Then
                If Me.ControlMenuDataGridView.Rows(rIndex).Cells("イベントコード").Value IsNot Nothing Then
                    GridMenuButton_Click(CommonTools.ValInt(Me.ControlMenuDataGridView.Rows(rIndex).Cells("イベントコード").Value))
                    ' GridMenuButton_Click may set _MoveCancel to refuse the move. In that case
                    ' _eventCode keeps the previous code.
                    If _MoveCancel = False Then
                        _eventCode = CommonTools.ValInt(Me.ControlMenuDataGridView.Rows(rIndex).Cells("イベントコード").Value)
                    End If
                End If

                ' When the move is accepted, the clicked row is highlighted and remembered. When
                ' it is refused, the highlight goes back to _prevRowIndex and the flag is cleared
                ' so the next click starts fresh.
                If _MoveCancel = False Then
                    '選択行のみ、色を反転する。
                    MenuActiveControl(rIndex)
                    _prevRowIndex = rIndex
                Else
                    '選択行のみ、色を反転する。
                    MenuActiveControl(_prevRowIndex)
                    ' 次の移動のためにキャンセルフラグ解除
                    _MoveCancel = False
                End If
            End If
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' メニューのセルで右クリックしたときの動作
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納している[MouseEventArgs]</param>
    Private Sub ControlMenuDataGridView_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ControlMenuDataGridView.MouseUp
        Try
            ' On mouse release (any button) the current cell is snapped to the タイトル cell of its
            ' row, the same rule used on click. The checks guard against no current cell or a
            ' header cell.
            If Me.ControlMenuDataGridView.CurrentCell Is Nothing Then
                Return
            End If
            If (Me.ControlMenuDataGridView.CurrentCell.RowIndex = -1 OrElse _
                Me.ControlMenuDataGridView.CurrentCell.ColumnIndex = -1) Then
                Return
            End If
            If Me.ControlMenuDataGridView.CurrentCell.ColumnIndex <> 0 Then
                Dim c As DataGridViewCell = Me.ControlMenuDataGridView.Rows(Me.ControlMenuDataGridView.CurrentCell.RowIndex).Cells("タイトル")
                Me.ControlMenuDataGridView.CurrentCell = c
            End If
        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Controls by the individual。
    ''' When you press each control button, it is called from a menu panel。
    ''' </summary>
    ''' <param name="eventCode">Event notification code</param>
    Public Overridable Sub GridMenuButton_Click(eventCode As Integer)

    End Sub

    ''' <summary>
    ''' Grid menu, the selected row in the back color invert
    ''' </summary>
    ''' <param name="SelectionCellIndex">Row index of the selected cell</param>
    ''' <remarks>
    ''' Changes the color of the selected row to invert the back color of the grid menu
    ''' </remarks>
    Public Sub MenuActiveControl(SelectionCellIndex As Integer)
        ' A title row index leaves the colors unchanged. Otherwise every input row's second cell
        ' is recolored, so exactly one row shows MenuActiveBackColor and all other input rows show
        ' MenuUnActiveBackColor.
        If Me.ControlMenuDataGridView.Rows(SelectionCellIndex).Cells("タイトル").Value Is Nothing = False Then
            Return
        End If
        For i As Integer = 0 To Me.ControlMenuDataGridView.Rows.Count - 1 Step 1
            If Me.ControlMenuDataGridView.Rows(i).Cells("タイトル").Value Is Nothing Then
                If SelectionCellIndex = i Then
                    Me.ControlMenuDataGridView.Rows(i).Cells(1).Style.BackColor = MenuActiveBackColor
                    Me.ControlMenuDataGridView.Rows(i).Cells(1).Style.SelectionBackColor = MenuActiveBackColor
                Else
                    Me.ControlMenuDataGridView.Rows(i).Cells(1).Style.BackColor = MenuUnActiveBackColor
                    Me.ControlMenuDataGridView.Rows(i).Cells(1).Style.SelectionBackColor = MenuUnActiveBackColor
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Add a title line display
    ''' </summary>
    ''' <param name="TitleName">Title caption</param>
    Public Sub AddMenuTitleLabel(TitleName As String)
        ' _RowIndex must equal the index of the row that Rows.Add creates, so rows must be added
        ' only through this method and AddMenuInputButton.
        With Me.ControlMenuDataGridView
            .Rows.Add()
            .Rows(_RowIndex).Cells("タイトル").Value = TitleName
            ' The ソート key is the row index padded to two digits, for example 3 becomes "03" and 12
            ' stays "12". Text order therefore matches insertion order only for indexes up to 99.
            .Rows(_RowIndex).Cells("ソート").Value = _RowIndex.ToString.PadLeft(2, "0"c)
            .Rows(_RowIndex).ReadOnly = True
            _RowIndex += 1
        End With
    End Sub

    ''' <summary>
    ''' Add an input screen button
    ''' </summary>
    ''' <param name="InputName">Add button Caption</param>
    ''' <param name="EventCode">Event notification code</param>
    Public Sub AddMenuInputButton(InputName As String, EventCode As Integer)
        With Me.ControlMenuDataGridView
            .Rows.Add()
            .Rows(_RowIndex).Cells("入力画面").Value = InputName
            ' The event code is stored as text and parsed back with CommonTools.ValInt when the
            ' row is clicked.
            .Rows(_RowIndex).Cells("イベントコード").Value = EventCode.ToString
            .Rows(_RowIndex).Cells("ソート").Value = _RowIndex.ToString.PadLeft(2, "0"c)
            .Rows(_RowIndex).ReadOnly = True
            _RowIndex += 1
        End With
    End Sub

    ''' <summary>
    ''' Input Panel by an individual The change, you press each input screen buttonn。
    ''' </summary>
    ''' <param name="inputcontrol">Input to individual control</param>
    Public Sub InputPanelChange(ByVal inputcontrol As Control)
        Try
            ' Redraw is suspended while controls are swapped. The Finally block makes sure
            ' EndUpdate runs even if removal or adding throws.
            Me.BeginUpdate()
            For Each ctl As Control In Me.InputPanel.Controls
                Me.InputPanel.Controls.Remove(ctl)
                ' Each old input control is disposed as well as removed, so the panel owns the
                ' controls it receives.
                ctl.Dispose()
            Next
            ' The new control is added as the panel's child and docked to fill it.
            Me.InputPanel.Controls.Add(inputcontrol)
            Me.InputPanel.Controls(0).Dock = DockStyle.Fill
        Finally
            Me.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Stop the paint process。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub BeginUpdate()
        ' wParam 0 stops InputPanel from redrawing until EndUpdate is called.
        SendMessage(Me.InputPanel.Handle, WM_SETREDRAW, 0, 0)
    End Sub

    ''' <summary>
    ''' Restart the paint processing。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EndUpdate()
        ' wParam 1 turns redrawing back on. Refresh is then needed because nothing was painted
        ' while redrawing was off.
        SendMessage(Me.InputPanel.Handle, WM_SETREDRAW, 1, 0)
        Me.InputPanel.Refresh()
    End Sub


#End Region

#Region "保存"


    ''' <summary>保存するボタンクリック</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_保存_Click(sender As System.Object, e As System.EventArgs) Handles Button_保存.Click
        Try
            Dim messageCaption As String = "申請書データ保存"
            ' The prompt shows the 物件名, a line break, the 区分 name and the form type name, plus
            ' 新規作成 or 上書保存 depending on 新規フラグ. Any answer except Yes ends the save with nothing
            ' changed.
            If MessageBox.Show(String.Format("{0} のデータを{1}します。よろしいですか？", _
                {String.Concat({申請書.基本情報.物件名, _
                                System.Environment.NewLine, _
                                Get区分名(申請書.基本情報.区分.Value), _
                                " ", _
                                Get申請書種別名(申請書.基本情報.申請区分.Value, 申請書.基本情報.申請書種別.Value) _
                                }), _
                                If(申請書.基本情報.新規フラグ, "新規作成", "上書保存")} _
                ), messageCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                'メッセージ　いいえ
                'Saveキャンセル、処理終了
                Return
            End If

            Dim 物件パス As String
            Dim 区分パス As String
            Dim 保存先パス As String
            '保存先チェック
            '物件パス
            物件パス = Path.Combine(AppSettings.UserConfig.DataPath, 申請書.基本情報.物件ID)
            ' Files are laid out as DataPath\物件ID\区分名\申請書ID.xml, with missing folders created at
            ' each level. For example, 物件ID A1 under 区分 建築物 with 申請書ID B2 gives
            ' DataPath\A1\建築物\B2.xml.
            If Directory.Exists(物件パス) = False Then
                '物件フォルダーがない場合、フォルダー作成を行う。
                Directory.CreateDirectory(物件パス)
            End If

            '区分パス
            区分パス = Path.Combine(物件パス, Get区分名(申請書.基本情報.区分.Value))
            If Directory.Exists(区分パス) = False Then
                '区分フォルダーを作成していない場合、フォルダー作成を行う。
                Directory.CreateDirectory(区分パス)
            End If

            '保存先ファイル名：xml
            保存先パス = Path.Combine(区分パス, 申請書.基本情報.申請書ID) + ".xml"

            ' 上書き保存の場合、書き込みチェック
            If 申請書.基本情報.新規フラグ = False AndAlso CommonTools.CheckFileWriting(保存先パス) = False Then
                ' 書き込み失敗
                MessageBox.Show(String.Format("ファイルが使用されています、{0}できませんでした。", "保存"), _
                    messageCaption, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Exclamation)
                ' The in-use check runs only when overwriting an existing form. If it fails, the
                ' save stops before any dates or the version are changed.
                Return
            End If

            申請書.基本情報.バージョン = ApplicationVersion

            ' 作成日 is set only on the first save, while 更新日 is refreshed on every save.
            If 申請書.基本情報.新規フラグ Then
                ' 新規保存であれば作成日を現在日時
                申請書.基本情報.作成日 = System.DateTime.Now
            End If

            ' 更新日は保存時の現在日時
            申請書.基本情報.更新日 = System.DateTime.Now

            ' When the template is missing, SaveEntityToXml shows its own error and writes
            ' nothing. The template check below repeats the same test so the remaining steps are
            ' skipped too.
            Me.SaveEntityToXml(保存先パス, messageCaption, True, 申請書)
            ' 申請書定義ファイルがない場合は保存されていないため、処理終了
            If File.Exists(AppSettings.GetTemplateFilePath(_申請書.基本情報.申請書種別.Value, _申請書.基本情報.区分.Value)) = False Then
                ' Stopping here leaves 新規フラグ, the indexes, the lock and the clone untouched.
                Return
            End If


            ' Map pictures are handled only for 確認申請書 and 計画変更確認申請書 in these three 区分. _SaveEntity must be
            ' the same concrete type as 申請書, or the CType throws.
            If (申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 _
                OrElse 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) _
                AndAlso 申請書.基本情報.区分 = GlobalConst.区分.建築物 Then
                'ファイルの移動が発生した場合に一時ファイルＯＦＦ

                Dim 基本情報 = CType(申請書, Entity.申請書_確認申請書_建築物)
                ' The entity from the last save (_SaveEntity) supplies the previous picture file
                ' names, which are passed to PictFileDel alongside the current ones.
                Dim SaveBase = CType(_SaveEntity, Entity.申請書_確認申請書_建築物)
                '付近見取図
                PictFileDel(基本情報.建築計画概要書.見取図_配置図.付近見取図.ファイル名, _
                            SaveBase.建築計画概要書.見取図_配置図.付近見取図.ファイル名)
                '配置図
                PictFileDel(基本情報.建築計画概要書.見取図_配置図.配置図.ファイル名, _
                            SaveBase.建築計画概要書.見取図_配置図.配置図.ファイル名)

            ElseIf (申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 _
                    OrElse 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) _
                    AndAlso 申請書.基本情報.区分 = GlobalConst.区分.工作物 Then
                'ファイルの移動が発生した場合に一時ファイルＯＦＦ

                Dim 基本情報 = CType(申請書, Entity.申請書_確認申請書_工作物)
                Dim SaveBase = CType(_SaveEntity, Entity.申請書_確認申請書_工作物)
                '付近見取図
                PictFileDel(基本情報.築造計画概要書.見取図_配置図.付近見取図.ファイル名, _
                            SaveBase.築造計画概要書.見取図_配置図.付近見取図.ファイル名)
                '配置図
                PictFileDel(基本情報.築造計画概要書.見取図_配置図.配置図.ファイル名, _
                            SaveBase.築造計画概要書.見取図_配置図.配置図.ファイル名)

            ElseIf (申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 _
                    OrElse 申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) _
                    AndAlso 申請書.基本情報.区分 = GlobalConst.区分.工作物２ Then
                'ファイルの移動が発生した場合に一時ファイルＯＦＦ

                Dim 基本情報 = CType(申請書, Entity.申請書_確認申請書_工作物2)
                Dim SaveBase = CType(_SaveEntity, Entity.申請書_確認申請書_工作物2)
                '付近見取図
                PictFileDel(基本情報.築造計画概要書.見取図_配置図.付近見取図.ファイル名, _
                            SaveBase.築造計画概要書.見取図_配置図.付近見取図.ファイル名)
                '配置図
                PictFileDel(基本情報.築造計画概要書.見取図_配置図.配置図.ファイル名, _
                            SaveBase.築造計画概要書.見取図_配置図.配置図.ファイル名)
            End If

            '新規から保存した場合、新規のフラグを下げる
            If 申請書.基本情報.新規フラグ Then
                ' After the first save of a new form, the return-to-list button becomes usable.
                Button_一覧に戻る.Enabled = True
            End If
            '新規フラグを消す。

            申請書.基本情報.新規フラグ = False

            ' The index updates run after 新規フラグ has been cleared, so they see the form as already
            ' saved.
            Update物件インデックス()
            Update申請書インデックス()
            Update検査予定インデックス()

            Dim fControler As New IndexFileController()
            ' The 物件 is locked through IndexFileController only after the file and indexes are
            ' written.
            fControler.Lock物件(_申請書.物件ID)

            MessageBox.Show("申請書データを保存しました。", messageCaption, _
                 MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' 保存後クローンイメージを再作成
            CreateClone()

        Catch ex As Exception
            '例外発生時の処理
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' エンティティオブジェクトの内容でXMLファイルを更新する
    ''' </summary>
    ''' <param name="filePath">保存先ファイルパス</param>
    ''' <param name="messageCaption">メッセージ表示時のキャプション</param>
    ''' <param name="isSave">保存するか</param>
    ''' <param name="entity">更新の元データ</param>
    ''' <remarks></remarks>
    Public Sub SaveEntityToXml(filePath As String, messageCaption As String, isSave As Boolean, entity As Object)
        'テンプレートXMLロード
        Dim xmlTemplatePath As String = AppSettings.GetTemplateFilePath(_申請書.基本情報.申請書種別.Value, _申請書.基本情報.区分.Value)

        ' テンプレートファイルの存在チェック
        If File.Exists(xmlTemplatePath) = False Then
            ' ファイルがみつからない
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), _
                messageCaption, _
                System.Windows.Forms.MessageBoxButtons.OK, _
                System.Windows.Forms.MessageBoxIcon.Error)
            ' Returning here leaves filePath untouched, and the caller gets no return value to
            ' show the failure.
            Return
        End If

        ' The template is loaded fresh on every save. Its element tree gives the shape of the
        ' output, and entity values overwrite its text.
        Dim xmlDoc As XDocument = XDocument.Load(xmlTemplatePath)

        'Xmlに書き込む、大元の処理
        Me.SetEntityToXml(xmlDoc.Element("申請書"), entity, isSave)

        ' 複製後隠し属性を削除
        CommonTools.RemoveHiddenAttribute(filePath)

        'ファイルセーブ
        xmlDoc.Save(filePath)
    End Sub

    ''' <summary>Xmlに書き込む、大元の処理</summary>
    ''' <param name="rootElement">xmlの開始要素</param>
    ''' <param name="entity">入力されているエンティティ</param>
    ''' <remarks></remarks>
    Private Sub SetEntityToXml(rootElement As XElement, entity As Object, isSave As Boolean)
        ' Only the type's short name is used, looked up in CALMETRO.Entity. If it does not
        ' resolve, nothing is written and the template's text and attributes stay in this subtree.
        Dim entTyp As Type = Type.GetType("CALMETRO.Entity." & TypeName(entity))
        If entTyp Is Nothing = False Then
            ' bIsTempFile is set when a picture is moved out of its temporary file. A later
            ' 一時ファイルフラグ sibling in the same loop reads it, so it relies on ファイル名 coming before
            ' that element in the template.
            Dim bIsTempFile As Boolean
            For Each element In rootElement.Elements()
                ' Each child element is matched to an entity property of the same local name.
                ' Elements with no matching property keep their template text but still lose their
                ' attributes below.
                Dim entProp As PropertyInfo = entTyp.GetProperty(element.Name.LocalName())
                If entProp Is Nothing = False Then
                    Dim propVal As Object = entProp.GetValue(entity, Nothing)
                    ' A property whose value is Nothing matches none of the type tests below, so
                    ' its element keeps the template text.
                    If TypeOf propVal Is String Then
                        '文字列の場合
                        element.Value = propVal.ToString
                        If isSave Then
                            ' Picture handling runs only when saving, and only for the ファイル名
                            ' element directly under a 付近見取図 or 配置図 element.
                            If rootElement.Name.LocalName = "付近見取図" OrElse rootElement.Name.LocalName = "配置図" Then
                                If element.Name.LocalName = "ファイル名" Then
                                    'プロパティー取得
                                    Dim newSavePath As String = AppSettings.GetDataFilePath(_申請書.基本情報).Replace(".xml", String.Format("_{0}{1}", rootElement.Name.LocalName, Path.GetExtension(element.Value)))
                                    Dim pastFileName As String = String.Empty

                                    '前の画像ファイル名を取得
                                    If _申請書.基本情報.新規フラグ = False Then
                                        Dim 見取図_配置図 As Entity.見取図_配置図 = Nothing

                                        If _申請書.基本情報.区分 = GlobalConst.区分.建築物 Then
                                            見取図_配置図 = CType(_SaveEntity, Entity.申請書_確認申請書_建築物).建築計画概要書.見取図_配置図
                                        ElseIf _申請書.基本情報.区分 = GlobalConst.区分.工作物 Then
                                            見取図_配置図 = CType(_SaveEntity, Entity.申請書_確認申請書_工作物).築造計画概要書.見取図_配置図
                                        ElseIf _申請書.基本情報.区分 = GlobalConst.区分.工作物２ Then
                                            見取図_配置図 = CType(_SaveEntity, Entity.申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図
                                        End If

                                        If rootElement.Name.LocalName = "付近見取図" Then
                                            pastFileName = 見取図_配置図.付近見取図.ファイル名
                                        ElseIf rootElement.Name.LocalName = "配置図" Then
                                            pastFileName = 見取図_配置図.配置図.ファイル名
                                        End If
                                    End If

                                    ' When the named file exists and differs from the final path,
                                    ' the old picture is deleted and the file is copied over the
                                    ' final path. The temporary file is then deleted, the element
                                    ' and the entity both get the new path, and the entity's
                                    ' 一時ファイルフラグ is cleared. When the file already is the final
                                    ' path, it is left where it is.
                                    If File.Exists(element.Value) Then
                                        If element.Value = String.Empty Then
                                            '空文字の場合
                                            '前の画像ファイル名がある場合、削除する
                                            If String.IsNullOrEmpty(pastFileName) = False Then
                                                File.Delete(pastFileName)
                                            End If
                                        Else
                                            '画像ファイル名がある場合
                                            If element.Value <> newSavePath Then
                                                '新規画像ファイル名と一時画像ファイル名が異なる場合（別名で作成されている場合）
                                                '前の画像ファイル名がある場合、削除する
                                                If String.IsNullOrEmpty(pastFileName) = False Then
                                                    File.Delete(pastFileName)
                                                End If
                                                '一時ファイル名から、新規画像ファイル名へファイルコピー
                                                File.Copy(element.Value, newSavePath, True)
                                                '一時画像ファイルは削除する
                                                File.Delete(element.Value)

                                                ' ファイル名を変更
                                                element.Value = newSavePath
                                                entProp.SetValue(entity, newSavePath, Nothing)

                                                '一時ファイルフラグをリセット
                                                entTyp.GetProperty("一時ファイルフラグ").SetValue(entity, False, Nothing)
                                                bIsTempFile = True
                                            End If
                                        End If
                                    Else
                                        '存在しない場合は初期化
                                        element.Value = String.Empty
                                        '前の画像ファイル名がある場合、削除する
                                        If String.IsNullOrEmpty(pastFileName) = False Then
                                            ' When the named file does not exist, the element is
                                            ' cleared and any previous picture is deleted, so the
                                            ' saved form refers to no picture.
                                            File.Delete(pastFileName)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        If isSave AndAlso (rootElement.Name.LocalName = "付近見取図" OrElse rootElement.Name.LocalName = "配置図") _
                            AndAlso (element.Name.LocalName = "一時ファイルフラグ" AndAlso bIsTempFile) Then
                            '一時ファイルフラグをリセット
                            element.Value = "0"
                            bIsTempFile = False
                        End If
                    ElseIf TypeOf propVal Is Integer Then
                        ' Integer, Double and Decimal values are written with ToString, which uses
                        ' the current culture's format.
                        element.Value = propVal.ToString
                    ElseIf TypeOf propVal Is Double Then
                        element.Value = propVal.ToString
                    ElseIf TypeOf propVal Is Decimal Then
                        element.Value = propVal.ToString
                    ElseIf TypeOf propVal Is Boolean Then
                        ' Booleans are stored as "1" or "0" rather than True or False.
                        element.Value = If(CBool(propVal), "1", "0")
                    ElseIf TypeOf propVal Is DateTime Then
                        ' Dates use the template's Format attribute if there is one. Otherwise
                        ' they are written as yyyyMMdd, eight digits for year, month and day.
                        Dim dFormat As String = GetAttributeValue(element, "Format")
                        element.Value = CDate(propVal).ToString(If(dFormat <> String.Empty, dFormat, "yyyyMMdd"))
                    ElseIf TypeOf propVal Is Integer? Then
                        Dim val As Integer? = CType(propVal, Integer?)
                        If val.HasValue Then
                            element.Value = val.ToString
                        End If
                    ElseIf TypeOf propVal Is Double? Then
                        Dim val As Double? = CType(propVal, Double?)
                        If val.HasValue Then
                            element.Value = val.ToString
                        End If
                    ElseIf TypeOf propVal Is Decimal? Then
                        Dim val As Decimal? = CType(propVal, Decimal?)
                        If val.HasValue Then
                            element.Value = val.ToString
                        End If
                    ElseIf TypeOf propVal Is Boolean? Then
                        Dim val As Boolean? = CType(propVal, Boolean?)
                        If val.HasValue Then
                            element.Value = If(val.Value, "1", "0")
                        End If
                    ElseIf TypeOf propVal Is DateTime? Then
                        Dim val As DateTime? = CType(propVal, DateTime?)
                        If val.HasValue Then
                            Dim dFormat As String = GetAttributeValue(element, "Format")
                            element.Value = CDate(propVal).ToString(If(dFormat <> String.Empty, dFormat, "yyyyMMdd"))
                        End If
                    ElseIf TypeOf propVal Is IList Then
                        ' A list is expanded only when its template element has DataType="List".
                        ' Otherwise the element keeps its template content.
                        If GetAttributeValue(element, "DataType") = "List" Then
                            Me.SetListEntityToXml(element, CType(propVal, IList), isSave)
                        End If
                    ElseIf TypeOf propVal Is Object Then
                        ' Any other object is written recursively into its element, and its own
                        ' type is resolved by short name in CALMETRO.Entity.
                        Me.SetEntityToXml(element, propVal, isSave)
                    End If
                End If
                ' Attributes are removed from every child, whether or not it matched a property,
                ' and then from the root. Template metadata such as Format and DataType therefore
                ' never reaches the saved file.
                element.RemoveAttributes()
            Next
            rootElement.RemoveAttributes()
        End If
    End Sub

    ''' <summary>Xmlに書き込む、内部要素がListの場合の処理</summary>
    ''' <param name="rootElement">親要素</param>
    ''' <param name="list">入力されているリスト</param>
    ''' <remarks>親要素に複数に子要素があることを確認し、新しい要素を作成して、それに対してエンティティの再帰処理を行う。</remarks>
    Private Sub SetListEntityToXml(rootElement As XElement, list As IList, isSave As Boolean)
        ' The template list element must hold exactly one child, which serves as the prototype.
        ' With any other number of children the list is not written and the element keeps its
        ' template content.
        If rootElement.Elements().Count = 1 Then
            If list.Count = 0 Then
                ' An empty list leaves the element with no children. RemoveAll also clears its
                ' attributes.
                rootElement.RemoveAll()
                Return
            End If

            Dim baseElement As XElement = rootElement.Elements.First()
            For Each oElement In list
                'Listの分、要素作成
                Dim childElement As New XElement(baseElement)
                rootElement.Add(childElement)
                SetEntityToXml(childElement, oElement, isSave)
            Next
            baseElement.Remove()
        End If
    End Sub

    ''' <summary>
    ''' 属性Format参照メソッド
    ''' </summary>
    ''' <param name="element">ターゲットになる要素</param>
    ''' <param name="attributeName">取得する属性名</param>
    ''' <returns>取得した属性値</returns>
    ''' <remarks></remarks>
    Private Function GetAttributeValue(element As XElement, attributeName As String) As String
        ' Both a missing element and a missing attribute return an empty string, which callers
        ' read as "not specified".
        If element Is Nothing Then
            Return String.Empty
        End If

        Dim namedAttribute As XAttribute = element.Attribute(attributeName)

        If namedAttribute IsNot Nothing Then
            Return namedAttribute.Value
        Else
            Return String.Empty
        End If
    End Function
#End Region


End Class
