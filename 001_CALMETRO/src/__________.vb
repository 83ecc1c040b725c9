''' <summary>
''' A dialog that lists the entries of one XML master file in a grid and lets the user add the text
''' box contents as a new entry or replace the selected entry, then writes the file back. The
''' constructor fixes the starting text, the master kind and the request kind. Load uses the master
''' kind to size the controls, pick the file and the child element name, and, for 特定工程, keeps only
''' the entries whose flag for the request is "1". A cell click records the selected row, which the
''' overwrite path later maps back to an element position in the file. Both save buttons go through
''' SaveXml; when the dialog is opened from the master settings screen, nothing is written and the
''' text is only handed back through ReturnValue with DialogResult OK.
''' </summary>
Public Class マスタ編集ダイアログ

    '' 要求種別
    Public Enum RequestTypes
        マスタ設定画面
        確認申請
        中間検査
        完了検査
    End Enum

    ''' <summary>
    ''' Decides whether saves write to the file (any value except マスタ設定画面) and, for 特定工程, which flag
    ''' filters the list and is set on new entries.
    ''' </summary>
    Private _requestType As マスタ編集ダイアログ.RequestTypes

    '' マスタ種別
    Private _masterType As GlobalConst.マスタ種別

    '' 選択行
    Private _selectedRow As DataGridViewRow

    '' 戻り値
    Private _ReturnValue As String = String.Empty
    ''' <summary>
    ''' Holds the text box contents only after a save or apply closes the dialog with OK; otherwise
    ''' it stays an empty string.
    ''' </summary>
    Public ReadOnly Property ReturnValue() As String
        Get
            Return _ReturnValue
        End Get
    End Property


    '' コンストラクタ
    Public Sub New(ByVal editValue As String, ByVal masterType As GlobalConst.マスタ種別, requestType As マスタ編集ダイアログ.RequestTypes)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' The incoming value only prefills the editor; the grid is filled from the file in Load,
        ' not from this value.
        Me.MultilineTextBox_マスタ編集.Text = editValue
        Me._masterType = masterType
        Me._requestType = requestType
    End Sub


    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.Close()

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    '' ロード
    Private Sub マスタ編集ダイアログ_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ''
            '' 画面タイトルを設定する
            ''
            Dim masterTypeName As String = Me.GetMasterTypeName()
            ' The full-width space prefix indents the label, and the same name also heads the
            ' value column.
            Me.Label_マスタ編集.Text = "　" + masterTypeName
            Me.EditMasterDataGridView.Columns(Me.ValueColumn.Name).HeaderText = masterTypeName


            ''
            '' マスタ種別ごとにコントロールを設定する
            ''
            Select Case Me._masterType
                ' The three multi-line kinds grow the panel and the form by the text box's extra
                ' height over the single-line height of 19 set below: 43−19=24 here, and 56−19=37
                ' for the next three. AllCells lets grid rows grow to fit wrapped values.
                Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 43)
                    Me.InputPanel.Size = New Size(Me.InputPanel.Size.Width, Me.InputPanel.Size.Height + 24)
                    Me.Size = New Size(Me.Size.Width, Me.Size.Height + 24)
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                Case GlobalConst.マスタ種別.建築設備の種類
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 56)
                    Me.InputPanel.Size = New Size(Me.InputPanel.Size.Width, Me.InputPanel.Size.Height + 37)
                    Me.Size = New Size(Me.Size.Width, Me.Size.Height + 37)
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                Case GlobalConst.マスタ種別.屋根
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 56)
                    Me.InputPanel.Size = New Size(Me.InputPanel.Size.Width, Me.InputPanel.Size.Height + 37)
                    Me.Size = New Size(Me.Size.Width, Me.Size.Height + 37)
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                Case GlobalConst.マスタ種別.外壁
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 56)
                    Me.InputPanel.Size = New Size(Me.InputPanel.Size.Width, Me.InputPanel.Size.Height + 37)
                    Me.Size = New Size(Me.Size.Width, Me.Size.Height + 37)
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                Case GlobalConst.マスタ種別.軒裏
                    ' These two kinds stay single-line, so the panel and form are not resized and
                    ' rows are not auto-sized.
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 19)
                    Me.MultilineTextBox_マスタ編集.Multiline = False
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
                Case GlobalConst.マスタ種別.特定工程
                    Me.MultilineTextBox_マスタ編集.Size = New Size(682, 19)
                    Me.MultilineTextBox_マスタ編集.Multiline = False
                    Me.EditMasterDataGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            End Select


            ' Each child of the root is one master entry; the file is chosen by the master kind,
            ' so Load and SaveXml read the same file.
            Dim xElems = System.Xml.Linq.XElement.Load(Me.GetMasterFilePath()).Elements()

            '' 要求種別に応じた特定工程のみをフィルタリングする
            If (Me._masterType = GlobalConst.マスタ種別.特定工程) Then
                ' Where is deferred, so the lambda runs during the For Each below and reads
                ' _requestType at that time.
                xElems = _
                xElems.Where( _
                    Function(x)
                        '' マスタ設定画面から起動された場合、すべて表示する
                        If (Me._requestType = RequestTypes.マスタ設定画面) Then

                            ' Master settings shows every entry regardless of flags; each other
                            ' request keeps an entry only when its own flag element holds exactly
                            ' "1".
                            Return True
                        End If

                        '' 確認申請ボタンが押下された場合
                        If (Me._requestType = RequestTypes.確認申請) _
                        AndAlso (x.<確認申請>.Value = "1") Then

                            Return True
                        End If

                        '' 中間検査ボタンが押下された場合
                        If (Me._requestType = RequestTypes.中間検査) _
                        AndAlso (x.<中間検査>.Value = "1") Then

                            Return True
                        End If

                        '' 完了検査ボタンが押下された場合
                        If (Me._requestType = RequestTypes.完了検査) _
                        AndAlso (x.<完了検査>.Value = "1") Then

                            Return True
                        End If

                        Return False
                    End Function _
                )

            End If


            ' dataTot is both the next grid row index and, plus one, the 1-based No. shown;
            ' skipped entries don't advance it.
            Dim dataTot = 0

            For Each xElem In xElems
                ' An entry whose combined text content is empty, such as a blank placeholder, is
                ' not listed.
                If Not String.IsNullOrEmpty(xElem.Value) Then

                    Me.EditMasterDataGridView.Rows.Add()
                    Me.EditMasterDataGridView.Rows(dataTot).Cells(Me.NumberColumn.Name).Value = dataTot + 1
                    ' The value comes from the child element named after the master kind, the same
                    ' name that CreateLiteral writes.
                    Me.EditMasterDataGridView.Rows(dataTot).Cells(Me.ValueColumn.Name).Value = xElem.Element(GetMasterTypeName()).Value
                    dataTot = dataTot + 1
                End If
            Next

            '' 要求種別がマスタ設定の場合
            If (Me._requestType = RequestTypes.マスタ設定画面) Then
                ' In master settings mode the save button only applies the text, and the overwrite
                ' button is hidden because nothing is written to the file.
                Me.SaveButton.Text = "適用"
                Me.InscriptionButton.Visible = False

                '' マスタ設定フォームから起動された場合、本処理により1行目の行に凹んだ罫線が描かれることがある
                '' 選択文字列がある時点では確認していないが、どこかの段階でCurrentCell の SelectionStartが4になっていることに起因すると推察される
                Me.EditMasterDataGridView.CurrentCell = Nothing
            Else
                Me.SaveButton.Text = "新規保存"
            End If

            '' 行数が0の場合（データがない場合）
            If (Me.EditMasterDataGridView.RowCount = 0) Then
                ''上書き保存ボタンを押せないようにする
                Me.InscriptionButton.Enabled = False
            Else
                ' Defaulting to the first row lets overwrite work without a click; when the grid
                ' is empty the overwrite button is disabled instead, so _selectedRow is not read
                ' while unset.
                Me._selectedRow = Me.EditMasterDataGridView.Rows(0)
            End If

            Me.ActiveControl = Me.MultilineTextBox_マスタ編集
            ' 選択状態のセルの書式設定のみをする
            Dim defaultCellStyle As DataGridViewCellStyle = Me.EditMasterDataGridView.DefaultCellStyle
            ' Selected cells keep the normal text color and differ only by back color.
            defaultCellStyle.SelectionForeColor = defaultCellStyle.ForeColor
            defaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    '' マスタ一覧のセルをクリックした
    Private Sub EditMasterDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles EditMasterDataGridView.CellClick
        ' Header clicks (index -1) leave the current selection as it is.
        Try
            '' ヘッダー部が選択された場合、処理を抜ける
            If e.RowIndex = -1 OrElse e.ColumnIndex = -1 Then Exit Sub

            '' 選択された行を取得する
            Me._selectedRow = Me.EditMasterDataGridView.Rows(e.RowIndex)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    '' マスタ種別名を取得する
    Private Function GetMasterTypeName() As String
        ' These names match both the inner element names in the file and the display label; an
        ' unknown kind yields an empty string.
        Select Case Me._masterType
            Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                Return "その他の区域_地域_地区又は街区"
            Case GlobalConst.マスタ種別.建築設備の種類
                Return "建築設備の種類"
            Case GlobalConst.マスタ種別.屋根
                Return "屋根"
            Case GlobalConst.マスタ種別.外壁
                Return "外壁"
            Case GlobalConst.マスタ種別.軒裏
                Return "軒裏"
            Case GlobalConst.マスタ種別.特定工程
                Return "特定工程"
            Case Else
                Return String.Empty
        End Select
    End Function

    '' マスタファイルのパスを取得する
    Private Function GetMasterFilePath() As String
        Select Case Me._masterType
            Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                Return AppSettings.GetFilePath_マスタデータ_その他の区域_地域_地区又は街区()
            Case GlobalConst.マスタ種別.建築設備の種類
                Return AppSettings.GetFilePath_マスタデータ_建築設備の種類()
            Case GlobalConst.マスタ種別.屋根
                Return AppSettings.GetFilePath_マスタデータ_屋根()
            Case GlobalConst.マスタ種別.外壁
                Return AppSettings.GetFilePath_マスタデータ_外壁()
            Case GlobalConst.マスタ種別.軒裏
                Return AppSettings.GetFilePath_マスタデータ_軒裏()
            Case GlobalConst.マスタ種別.特定工程
                Return AppSettings.GetFilePath_マスタデータ_特定工程()
            Case Else
                Return String.Empty
        End Select
    End Function

    '' マスタファイルのルート要素が一件もデータがないかを確認する
    Private Function IsEmptyElement(ByVal xDoc As XDocument) As Boolean
        ' Returns True only for a file whose root holds a single entry with no text, which the
        ' new-entry path treats as an empty-file placeholder; an unlisted master kind falls
        ' through to Nothing, which is False.
        Dim xRoot As XElement = xDoc.Root

        If (xRoot.Elements().Count <> 1) Then
            '' 要素数が1個でない場合、空の要素は存在しない
            Return False

        Else
            '' 要素数が1個の場合、その要素のテキストが空であるかを確認する
            Select Case Me._masterType
                Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("その他の区域_地域_地区又は街区マスタ", "")).ElementAtOrDefault(0).Value)
                Case GlobalConst.マスタ種別.建築設備の種類
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("建築設備の種類マスタ", "")).ElementAtOrDefault(0).Value)
                Case GlobalConst.マスタ種別.屋根
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("屋根マスタ", "")).ElementAtOrDefault(0).Value)
                Case GlobalConst.マスタ種別.外壁
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("外壁マスタ", "")).ElementAtOrDefault(0).Value)
                Case GlobalConst.マスタ種別.軒裏
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("軒裏マスタ", "")).ElementAtOrDefault(0).Value)
                Case GlobalConst.マスタ種別.特定工程
                    Return String.IsNullOrEmpty(xRoot.Elements(XName.Get("特定工程マスタ", "")).ElementAtOrDefault(0).Value)
            End Select
        End If

        Return Nothing
    End Function

    '' マスター用の子要素を生成する
    Private Function CreateLiteral() As XElement
        ' Builds the shape that Load reads back: an outer <name>マスタ element wrapping one <name>
        ' element that holds the text box value.
        Select Case Me._masterType
            Case GlobalConst.マスタ種別.その他の区域_地域_地区又は街区
                Return New XElement(XName.Get("その他の区域_地域_地区又は街区マスタ", ""), _
                       New XElement(XName.Get("その他の区域_地域_地区又は街区", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))
            Case GlobalConst.マスタ種別.建築設備の種類
                Return New XElement(XName.Get("建築設備の種類マスタ", ""), _
                       New XElement(XName.Get("建築設備の種類", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))
            Case GlobalConst.マスタ種別.屋根
                Return New XElement(XName.Get("屋根マスタ", ""), _
                       New XElement(XName.Get("屋根", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))
            Case GlobalConst.マスタ種別.外壁
                Return New XElement(XName.Get("外壁マスタ", ""), _
                       New XElement(XName.Get("外壁", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))
            Case GlobalConst.マスタ種別.軒裏
                Return New XElement(XName.Get("軒裏マスタ", ""), _
                       New XElement(XName.Get("軒裏", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))
            Case GlobalConst.マスタ種別.特定工程
                ' CreateLiteral runs only when the request is not マスタ設定画面, so exactly one of the
                ' three flags is "1". A new entry then shows up only for the request it was saved
                ' from.
                Return New XElement(XName.Get("特定工程マスタ", ""), _
                       New XElement(XName.Get("確認申請", ""), If(Me._requestType = RequestTypes.確認申請, "1", "0")), _
                       New XElement(XName.Get("中間検査", ""), If(Me._requestType = RequestTypes.中間検査, "1", "0")), _
                       New XElement(XName.Get("完了検査", ""), If(Me._requestType = RequestTypes.完了検査, "1", "0")), _
                       New XElement(XName.Get("特定工程", ""), _
                       Me.MultilineTextBox_マスタ編集.Text))


        End Select

        ' Only reached for a master kind not listed above.
        Return Nothing
    End Function

    '' 上書き保存ボタンを押したときの処理
    Private Sub InscriptionButton_Click(sender As System.Object, e As System.EventArgs) Handles InscriptionButton.Click
        Try
            ' 0 selects the overwrite path in SaveXml.
            Me.SaveXml(0)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '' 新規保存ボタンを押したときの処理
    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        Try
            ' 1 selects the new-entry path, which first drops an empty placeholder entry so the
            ' first real entry replaces it, then appends.
            Me.SaveXml(1)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the input check, the confirm prompt and the XML write in that order; any exception
    ''' thrown here reaches OnError through the button handlers.
    ''' </summary>
    Private Sub SaveXml(SaveOrInscript As Integer)

        '' 未入力チェック
        If (String.IsNullOrEmpty(Me.MultilineTextBox_マスタ編集.Text)) Then
            ' Empty text is rejected before the mode check, so Apply in master settings mode also
            ' needs input.
            MessageBox.Show(String.Format("{0}は必須入力です。", Me.GetMasterTypeName()), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.ActiveControl = Me.MultilineTextBox_マスタ編集
            Exit Sub
        End If


        '' 要求がマスタ設定以外の場合
        If (Me._requestType <> RequestTypes.マスタ設定画面) Then

            '' MEMO:上書きの場合にはイベント操作を挟まないため、前行のTextチェックは実施されない。
            Dim WriteMessage As String
            ' The message quotes the first cell of the selected row.
            If (SaveOrInscript = 0) Then
                WriteMessage = "No." + Me._selectedRow.Cells(0).Value.ToString + "を上書きします。よろしいですか？"
            Else
                WriteMessage = "新しいマスタとして保存します。" + System.Environment.NewLine + "よろしいですか？"
            End If

            Select Case MessageBox.Show(WriteMessage, "マスタ登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Yes
                    ' The file is reloaded here rather than reusing what Load read, so the edit
                    ' applies to its current contents.
                    Dim xDoc As XDocument = XDocument.Load(Me.GetMasterFilePath())

                    '' 上書きの場合
                    If (SaveOrInscript = 0) Then
                        Dim dataCount = 0
                        Dim addedCount = 0
                        Dim targetIndex = 0
                        Dim cellData = 0

                        ' cellData is the 1-based No. shown in the grid, which counts only the
                        ' listed entries.
                        cellData =
                            CommonTools.ValInt(Me._selectedRow.Cells(0).Value)

                        '' マスタ種別が特定工程で、要求種別がマスタ設定以外の場合
                        If (Me._masterType = GlobalConst.マスタ種別.特定工程) AndAlso (Me._requestType <> RequestTypes.マスタ設定画面) Then
                            ' For 特定工程 the grid shows a filtered subset, so its No. must be mapped
                            ' back to a file position. dataCount counts entries whose flag for the
                            ' request is "1" (the enum name equals the flag element name), and
                            ' addedCount counts every entry visited. For example, with 中間検査 flags
                            ' 0,1,0,1 and No.2, dataCount is 1 after the 2nd entry and 2 after the
                            ' 4th, which matches, so targetIndex=4. If nothing matches,
                            ' targetIndex stays 0 and ElementAt(-1) below throws.
                            For Each xElem In xDoc.Root.Elements

                                '' "確認申請/中間検査/完了検査"がTrueならカウントする
                                If (xElem.Descendants(_requestType.ToString).Value = "1") Then
                                    dataCount = dataCount + 1
                                End If
                                addedCount += 1
                                If (cellData = dataCount) Then
                                    targetIndex = addedCount
                                    Exit For
                                End If
                            Next

                        Else
                            ' Other kinds list every non-empty entry, so the No. is used directly
                            ' as the 1-based file position.
                            targetIndex = cellData
                        End If

                        '' 1.書き換える行データの次に新しいデータで行を追加する
                        Dim newElem As XElement = Me.CreateLiteral()
                        ' The new 特定工程 entry sets only the current request's flag; copying any "1"
                        ' flags from the replaced entry keeps it visible in the other requests it
                        ' already belonged to.
                        If (Me._masterType = GlobalConst.マスタ種別.特定工程) Then
                            For Each flagName As String In New String() {"確認申請", "中間検査", "完了検査"}
                                If (xDoc.Root.Elements.ElementAt(targetIndex - 1).Elements(flagName).Value = "1") Then newElem.SetElementValue(flagName, "1")
                            Next
                        End If
                        ' The new element is inserted right after the old one first, so the old
                        ' one stays at targetIndex−1 and the following removal at that same index
                        ' deletes it, leaving the new entry in its place.
                        xDoc.Root.Elements.ElementAt(targetIndex - 1).AddAfterSelf(newElem)
                        '' 2.書き換える前のデータを削除する
                        xDoc.Root.Elements.ElementAt(targetIndex - 1).Remove()

                        '' 新規保存の場合
                    Else
                        '' マスターファイルが空のとき
                        If (IsEmptyElement(xDoc)) Then
                            '' 空データの要素を削除する
                            xDoc.Root.Elements.FirstOrDefault.Remove()
                        End If

                        '' 5. 書き込みするデータを生成する
                        xDoc.Root.Add(Me.CreateLiteral())
                    End If

                    '' 6. マスターファイルに書き込む
                    xDoc.Save(Me.GetMasterFilePath())

                    '' ダイアログを終了する
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    ' Set before Close so the caller can read the saved text once ShowDialog
                    ' returns OK.
                    Me._ReturnValue = Me.MultilineTextBox_マスタ編集.Text
                    Me.Close()

                ' Choosing No leaves the file untouched and the dialog open.
                Case Windows.Forms.DialogResult.No
            End Select


        Else
            '' 要求がマスタ設定の場合
            '' 適用ボタン押した場合の処理
            '' 7. ダイアログを終了する
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' No file is written here; the caller receives the text and decides what to do with
            ' it.
            Me._ReturnValue = Me.MultilineTextBox_マスタ編集.Text
            Me.Close()
        End If

    End Sub
End Class
