' Holds the third page of a completion inspection application: site addresses, work type,
' confirmation certificate data, dates, floor area, inspection history and minor changes. The
' constructor stores the entity parts, fills the combo lists, links the two address lookup buttons
' to their fields and passes 第三面 to SetValues; Load then sets grid column options and hides the
' institution controls when GetCapsNetEnabled is set. Edits flow back into _完了検査申請書.第三面 as tabs
' are left. GetValues writes the fixed fields and history entries 0 and 1 from the main grid, the
' other-history tab rebuilds the entries from index 2 on, and the minor-change tab takes its input
' form's values. Handler errors go to OnError.
Partial Public Class 申請書作成画面_完了検査申請書_第三面
    Inherits CALMETRO.MasterControl

    ''' <summary>
    ''' Auto-implemented, so its backing field _完了検査申請書 is the one the constructor assigns and that
    ''' GetValues and the Leave handlers write into.
    ''' </summary>
    Property 完了検査申請書() As Entity.完了検査申請書
    ''' <summary>
    ''' Delegates to the main constructor with a new, empty application entity, so the form can be
    ''' built without data.
    ''' </summary>
    Sub New()
        Me.New(New Entity.申請書_完了検査申請書)  ' この呼び出しの後に初期化処理を追加します。

    End Sub

    ''' <summary>
    ''' Lists, lookup links and the master group list are all set up before the final SetValues
    ''' call, so the saved values are loaded into controls that are already prepared.
    ''' </summary>
    Sub New(ByVal entity As Entity.申請書_完了検査申請書)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _申請書_基本情報 = entity.基本情報
        _完了検査申請書 = entity.完了検査申請書

        '都道府県comboboxに値追加
        ComboBox_地名地番_都道府県.SetListItems("都道府県")
        ComboBox_住居表示_都道府県.SetListItems("都道府県")
        ComboBox_工事種別_建築物の区分.SetListItems("建築物の区分")

        '検査機関Combobox
        Me.DataGridView_検査経過.ComboBoxItemsAdd("検査機関", Me.DataGridView_検査経過.Columns(申請する工事の概要_検査経過_検査機関.Name))
        Me.DataGridView_他の検査経過.ComboBoxItemsAdd("検査機関", Me.DataGridView_他の検査経過.Columns(他の検査経過_検査機関.Name))

        '住所検索ボタン
        With Button_地名地番_住所検索
            ' Each lookup button is tied to one postal code box, one prefecture combo and two text
            ' boxes; the 番地 boxes are not linked to either button.
            .LinkPostTextBox = TextBox_地名地番_郵便番号
            .LinkComboBox = ComboBox_地名地番_都道府県
            .LinkTextBox2 = TextBox_地名地番_市区郡
            .LinkTextBox3 = TextBox_地名地番_区町村
        End With
        With Button_住居表示_住所検索
            .LinkPostTextBox = TextBox_住居表示_郵便番号
            .LinkComboBox = ComboBox_住居表示_都道府県
            .LinkTextBox2 = TextBox_住居表示_市区郡
            .LinkTextBox3 = TextBox_住居表示_区町村
        End With

        '特定工程マスタグループリストの設定
        Set特定工程マスタグループリスト(Me.ComboBox_検査経過_特定工程マスタグループ, Nothing)

        ' Runs last, after both entity fields are set, because it reads from the same 完了検査申請書
        ' object that later Leave handlers update.
        Me.SetValues(_完了検査申請書.第三面)

    End Sub

    Private Sub 申請書作成画面_完了検査申請書_第三面_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The dialog is created only to read 前回の申請書ID and is disposed at once; an empty ID
            ' hides the button that copies from the previous application.
            Dim 変更ない As New 中間検査選択ダイアログ(_申請書_基本情報, 1, 3)
            If 変更ない.前回の申請書ID = String.Empty Then
                Me.Button_前回の中間検査申請書から反映.Visible = False
            End If
            変更ない.Dispose()

            ' Clearing the current cell in both grids means that no cell starts out selected when
            ' the page opens.
            Me.DataGridView_検査経過.CurrentCell = Nothing
            Me.DataGridView_他の検査経過.CurrentCell = Nothing

            '開始位置に移動
            Me.ActiveControl = Me.TextBox_地名地番_郵便番号

            ' The count cells take masked input, so the IME is turned off for them.
            CType(Me.DataGridView_検査経過.Columns(申請する工事の概要_検査経過_回数.Name), CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode = Windows.Forms.ImeMode.Disable
            CType(Me.DataGridView_他の検査経過.Columns(他の検査経過_回数.Name), CALMETRO.NormalDataGridView.CustomMaskedTextBoxColumn).ImeMode = Windows.Forms.ImeMode.Disable

            ' The 特定工程 combo cells allow up to 130 characters of free text and open in hiragana
            ' mode, in both grids.
            CType(Me.DataGridView_検査経過.Columns(申請する工事の概要_検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).MaxLength = 130
            CType(Me.DataGridView_検査経過.Columns(申請する工事の概要_検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode = Windows.Forms.ImeMode.Hiragana
            CType(Me.DataGridView_他の検査経過.Columns(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).MaxLength = 130
            CType(Me.DataGridView_他の検査経過.Columns(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxColumn).ImeMode = Windows.Forms.ImeMode.Hiragana

            'セルクリック時の色変更を防止する
            With Me.DataGridView_検査経過
                ' Only the main grid's default style is set here; the other grid gets its
                ' selection colours per column in 他の検査経過_AddedRow, each time a row is added.
                .DefaultCellStyle.SelectionBackColor = GlobalConst.SelectionCellBackColor
                .DefaultCellStyle.SelectionForeColor = GlobalConst.SelectionCellForeColor
            End With

            ' With GetCapsNetEnabled the institution columns and panel are hidden, and on saving,
            ' GetValues and the other-history Leave handler set 検査機関 to 他機関 for each history row
            ' that has data.
            If AppSettings.GetCapsNetEnabled Then
                Me.TableLayoutPanel_検査機関.Visible = False
                Me.申請する工事の概要_検査経過_検査機関.Visible = False
                Me.他の検査経過_検査機関.Visible = False
                Me.LinkLabel_交付者について.Visible = False
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub DataGridView_他の検査経過_UserAddedRow(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView_他の検査経過.UserAddedRow
        Try

            '行追加ボタン先のcombobox生成とcheckBox未チェック状態なら特定工程テキスト表示
            ' Mono は新規行を表示するとき (上に行が無くても) UserAddedRow を起こすので、上の行があるときだけ番号を振る
            If e.Row.Index > 0 Then Me.GridCreateNoColumn(Me.DataGridView_他の検査経過, e.Row.Index - 1, 他の検査経過_No.Name)

            ' Fills the 特定工程 choices of the new row itself, so the list is ready before the user
            ' types into that row.
            Me.他の検査経過_AddedRow(e.Row.Index)

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub


    ''' <summary>
    ''' Prepares one row of the other-history grid and stops row adding once the grid is full.
    ''' </summary>
    Private Sub 他の検査経過_AddedRow(rowIndex As Integer)

        With Me.DataGridView_他の検査経過

            ' When the master checkbox is on, the choices come from the 完了検査 master for the group
            ' named in the combo; otherwise they come from the fixed "特定工程" list.
            If Me.CheckBox_検査経過_特定工程マスタの内容を表示.Checked Then
                .SpecificProcessItemsAdd( _
                    CType(.Rows(rowIndex).Cells(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell), NormalDataGridView.SpecificType.完了検査, Me.ComboBox_検査経過_特定工程マスタグループ.Text)
            Else
                .CellComboBoxItemsAdd("特定工程", CType(.Rows(rowIndex).Cells(他の検査経過_特定工程.Name), NormalDataGridView.CustumDataGridViewComboBoxCell))
            End If

            ' While adding is allowed, Rows.Count includes the blank new row, so adding stops when
            ' the count reaches 98, and the placeholder row then disappears.
            If .Rows.Count > 97 Then
                .AllowUserToAddRows = False
            End If
        End With

        'セルクリック時の色変更を防止する
        For Each column As DataGridViewColumn In Me.DataGridView_他の検査経過.Columns
            ' The No and 登録 columns are skipped so that they keep their own selection colours.
            If column.Name <> 他の検査経過_No.Name AndAlso column.Name <> 他の検査経過_登録.Name Then
                With column.DefaultCellStyle
                    .SelectionBackColor = GlobalConst.SelectionCellBackColor
                    .SelectionForeColor = GlobalConst.SelectionCellForeColor
                End With
            End If
        Next

    End Sub

    Private Sub Button_前回の中間検査申請書から反映_Click(sender As System.Object, e As System.EventArgs) Handles Button_前回の中間検査申請書から反映.Click
        Try
            ' Saves the current inputs into the entity first, because SetValues below reloads the
            ' whole 第三面 and would otherwise overwrite unsaved edits.
            GetValues()

            Using form As New 中間検査選択ダイアログ(_申請書_基本情報, 1, 3)
            form.今回の特定工程 = True
            form.SetEntity()
            ' Nothing is applied unless the dialog returns a history list.
            form.DirectReturn()
            If form.検査経過 IsNot Nothing Then
                ' Replaces the whole history list, including any extra entries from the
                ' other-history tab.
                Me._完了検査申請書.第三面.検査経過 = form.検査経過
                Me.SetValues(_完了検査申請書.第三面)
                Me.DataGridView_検査経過.ClearSelection()

                ' With at most two entries everything fits in the main grid, and the cursor goes
                ' to column 4 of row 1 if the second entry has an institution, else of row 0. With
                ' more entries the other tab is opened; for example, a count of 5 puts entries 2
                ' to 4 into rows 0 to 2 there, and the cursor lands on column 5 of row 5 - 3 = 2.
                If form.検査経過.Count <= 2 Then
                    If form.検査経過(1).検査機関 <> String.Empty Then
                        Me.DataGridView_検査経過.CurrentCell = Me.DataGridView_検査経過(4, 1)
                    Else
                        Me.DataGridView_検査経過.CurrentCell = Me.DataGridView_検査経過(4, 0)
                    End If
                Else
                    Me.TabControl_完了検査申請書_第三面.SelectTab(Me.TabPage_他の検査経過.Name)
                    Me.DataGridView_他の検査経過.CurrentCell = Me.DataGridView_他の検査経過(5, form.検査経過.Count - 3)

                End If
                ' History was loaded, so the "有" option is selected to match.
                Me.RadioButton_検査経過チェック_有.Checked = True
            End If
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Private Sub Button_他の検査経過_Click(sender As System.Object, e As System.EventArgs) Handles Button_他の検査経過.Click
        Try
            ' Only switches tabs; the data moves when the previous tab's Leave handler runs.
            Me.TabControl_完了検査申請書_第三面.SelectTab(Me.TabPage_他の検査経過.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_他の確認以降の軽微な変更の概要_Click(sender As System.Object, e As System.EventArgs) Handles Button_他の確認以降の軽微な変更の概要.Click
        Try
            ' Only switches tabs; this tab's values are read from its input form when it is left.
            Me.TabControl_完了検査申請書_第三面.SelectTab(Me.TabPage_他の確認以降の軽微な変更の概要.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#Region "工事種別"
    '===============================================================
    '　処理概要：新築以外にチェックを付けると新築にはチェックがつかないようにする
    '---------------------------------------------------------------
    '　引き数　：(In)なし
    '　戻り値　：なし
    '===============================================================
    Private Sub CheckBox_新築_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_新築.CheckedChanged
        Try
            ' New construction excludes the other five types. They are disabled, not cleared, so
            ' any of them already checked stays checked.
            If CheckBox_新築.Checked Then
                CheckBox_増築.Enabled = False
                CheckBox_改築.Enabled = False
                CheckBox_移転.Enabled = False
                CheckBox_大規模の修繕.Enabled = False
                CheckBox_大規模の模様替.Enabled = False
            Else
                CheckBox_増築.Enabled = True
                CheckBox_改築.Enabled = True
                CheckBox_移転.Enabled = True
                CheckBox_大規模の修繕.Enabled = True
                CheckBox_大規模の模様替.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub CheckBox_増築_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _
CheckBox_増築.CheckedChanged, _
CheckBox_改築.CheckedChanged, _
CheckBox_移転.CheckedChanged, _
CheckBox_大規模の修繕.CheckedChanged, _
CheckBox_大規模の模様替.CheckedChanged
        Try
            ' 建築設備の設置 is not in this group, so it never affects whether 新築 is enabled.
            If CheckBox_増築.Checked OrElse _
            CheckBox_改築.Checked OrElse _
            CheckBox_移転.Checked OrElse _
            CheckBox_大規模の修繕.Checked OrElse _
            CheckBox_大規模の模様替.Checked Then
                Me.CheckBox_新築.Enabled = False
            Else
                Me.CheckBox_新築.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "Falidate"
    Private Sub TabPage_申請する工事の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_申請する工事の概要.Leave
        Try

            ' Saves the main tab each time focus leaves it, so the entity holds the current inputs
            ' before another tab rebuilds its own part.
            Me.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub



    Private Sub TabPage_他の検査経過_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の検査経過.Leave
        Try
            ' Keeps entries 0 and 1, which belong to the main grid, and drops the rest before they
            ' are rebuilt from the grid. This needs at least two entries; with fewer, RemoveRange
            ' throws and OnError reports it.
            _完了検査申請書.第三面.検査経過.RemoveRange(2, _完了検査申請書.第三面.検査経過.Count - 2)

            ' Every grid row, including the blank new row, is converted, and only entries that are
            ' not IsEmpty are added, in grid order.
            For Each row As DataGridViewRow In Me.DataGridView_他の検査経過.Rows
                Dim 経過 As New Entity.完了検査申請書_第三面_検査経過

                With Me.他の検査経過_No
                    ' A blank No cell stores Nothing; otherwise the text is converted with ValInt.
                    If row.Cells(.Name).Value IsNot Nothing AndAlso row.Cells(.Name).Value.ToString <> String.Empty Then
                        経過.番号 = CommonTools.ValInt(row.Cells(.Name).Value.ToString)
                    Else
                        経過.番号 = Nothing
                    End If
                End With

                With 他の検査経過_検査機関
                    If row.Cells(.Name).Value IsNot Nothing AndAlso row.Cells(.Name).Value.ToString <> String.Empty Then
                        ' Any non-empty name other than this institution's counts as 他機関; the enum
                        ' is stored as its numeric string because of "D".
                        If row.Cells(.Name).Value.ToString = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関) Then
                            経過.検査機関 = GlobalConst.検査機関.当機関.ToString("D")
                        Else
                            経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                        End If
                    Else
                        経過.検査機関 = Nothing
                    End If
                End With

                With 他の検査経過_回数
                    ' The mask is removed first, so a cell that holds only mask characters counts
                    ' as empty.
                    If row.Cells(.Name).Value IsNot Nothing AndAlso CommonTools.ReplaceMask(row.Cells(.Name).Value.ToString, Const回数mask) <> String.Empty Then
                        経過.回数 = CommonTools.ValInt(CommonTools.ReplaceMask(row.Cells(.Name).Value.ToString, Const回数mask))
                    Else
                        経過.回数 = Nothing
                    End If
                End With

                With 他の検査経過_特定工程
                    If row.Cells(.Name).Value IsNot Nothing AndAlso row.Cells(.Name).Value.ToString <> String.Empty Then
                        経過.特定工程 = row.Cells(.Name).Value.ToString
                    Else
                        経過.特定工程 = Nothing
                    End If
                End With

                With 他の検査経過_中間検査合格証交付者
                    If row.Cells(.Name).Value IsNot Nothing AndAlso row.Cells(.Name).Value.ToString <> String.Empty Then
                        経過.中間検査合格証交付者 = row.Cells(.Name).Value.ToString
                    Else
                        経過.中間検査合格証交付者 = Nothing
                    End If
                End With


                With 他の検査経過_中間検査合格証番号
                    If row.Cells(.Name).Value IsNot Nothing AndAlso row.Cells(.Name).Value.ToString <> String.Empty Then

                        ' The number is stripped only for this institution. With a prefix of X,
                        ' "第X123号" becomes "X123号" plus the first char removed, i.e. "123号" after
                        ' Substring(len+1), then "123" once the last character is dropped; text
                        ' without both the opening 第 and prefix and the closing 号 is kept as
                        ' entered.
                        If row.Cells(他の検査経過_検査機関.Name).Value IsNot Nothing AndAlso row.Cells(他の検査経過_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関) Then

                            Dim num As String = row.Cells(.Name).Value.ToString
                            '関数を使ってよいのだろうか・・・。
                            Dim kikan As New CALMETRO.Entity.検査機関
                            ' IndexOf = 0 checks that the text starts with 第 and the prefix, and
                            ' LastIndexOf equal to Length - 1 checks that it ends with 号.
                            If num.IndexOf("第" & kikan.確認済証接頭語) = 0 AndAlso num.LastIndexOf("号") = (num.Length - 1) Then
                                num = num.Substring(kikan.確認済証接頭語.Length + 1)
                                num = num.Substring(0, num.Length - 1)
                            End If
                            kikan = Nothing
                            経過.中間検査合格証番号 = num
                        Else
                            経過.中間検査合格証番号 = row.Cells(.Name).Value.ToString
                        End If
                    Else
                        経過.中間検査合格証番号 = Nothing
                    End If
                End With

                With 他の検査経過_交付年月日
                    ' Text that DateTryParse cannot read is stored as Nothing, not as an error.
                    If row.Cells(.Name).Value IsNot Nothing Then
                        Dim kofu As DateTime
                        If CommonTools.DateTryParse(row.Cells(.Name).Value.ToString, kofu) Then
                            経過.交付年月日 = kofu
                        Else
                            経過.交付年月日 = Nothing
                        End If
                    Else
                        経過.交付年月日 = Nothing
                    End If
                End With

                ' The institution is cleared before the IsEmpty check so that it alone cannot keep
                ' a row; rows that still hold data then get 他機関.
                If AppSettings.GetCapsNetEnabled Then
                    経過.検査機関 = Nothing
                End If

                If Not 経過.IsEmpty Then
                    If AppSettings.GetCapsNetEnabled Then
                        経過.検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                    End If
                    _完了検査申請書.第三面.検査経過.Add(経過)
                End If
            Next


        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の確認以降の軽微な変更の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の確認以降の軽微な変更の概要.Leave
        Try
            ' Replaces the whole list of other minor changes with what the input form returns.
            _完了検査申請書.第三面.その他の確認以降の軽微な変更の概要 = 入力フォーム_他の確認以降の軽微な変更.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the fixed controls and the main grid's two history rows into 第三面. Entries from index
    ''' 2 on and the other minor changes are left to their own tabs' Leave handlers.
    ''' </summary>
    Private Sub GetValues()
        With Me._完了検査申請書.第三面
            With .建築場所_設置場所又は築造場所
                With .地名地番
                    .郵便番号 = Me.TextBox_地名地番_郵便番号.Text
                    .都道府県 = Me.ComboBox_地名地番_都道府県.Text
                    .市区郡 = Me.TextBox_地名地番_市区郡.Text
                    .区町村 = Me.TextBox_地名地番_区町村.Text
                    .番地 = Me.TextBox_地名地番_番地.Text
                End With
                With .住居表示
                    .郵便番号 = Me.TextBox_住居表示_郵便番号.Text
                    .都道府県 = Me.ComboBox_住居表示_都道府県.Text
                    .市区郡 = Me.TextBox_住居表示_市区郡.Text
                    .区町村 = Me.TextBox_住居表示_区町村.Text
                    .番地 = Me.TextBox_住居表示_番地.Text
                End With
            End With

            With .工事種別
                .建築物の区分 = Me.ComboBox_工事種別_建築物の区分.Text
                .工事種別.新築 = Me.CheckBox_新築.Checked
                .工事種別.増築 = Me.CheckBox_増築.Checked
                .工事種別.改築 = Me.CheckBox_改築.Checked
                .工事種別.移転 = Me.CheckBox_移転.Checked
                .工事種別.大規模の修繕 = Me.CheckBox_大規模の修繕.Checked
                .工事種別.大規模の模様替 = Me.CheckBox_大規模の模様替.Checked
                .工事種別.建築設備の設置 = Me.CheckBox_建築設備の設置.Checked
                .検査の特例に係る認証番号 = Me.TextBox_工事種別_認証番号.Text
            End With

            ' If neither radio button is checked, 検査機関 becomes Nothing.
            If Me.RadioButton_検査機関_確認済証を他機関から受けた.Checked Then
                .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
            ElseIf Me.RadioButton_検査機関_確認済証を当機関から受けた.Checked Then
                .検査機関 = GlobalConst.検査機関.当機関.ToString("D")
            Else
                .検査機関 = Nothing
            End If

            .確認済証番号 = Me.TextBox_確認済証番号.Text
            .確認済証交付年月日 = Me.JPCalendarControl_確認済証交付年月日.GetValue
            .確認済証交付者 = Me.TextBox_確認済証交付者.Text

            .工事着手年月日 = Me.JPCalendarControl_工事着手年月日.GetValue
            .工事完了年月日 = Me.JPCalendarControl_工事完了年月日.GetValue
            .検査対象床面積 = Me.TextBox_検査対象床面積.DecimalValue

            ' If neither option is checked, 検査経過チェック keeps its earlier value, unlike 検査機関 above.
            If Me.RadioButton_検査経過チェック_有.Checked Then
                .検査経過チェック = "1"
            ElseIf Me.RadioButton_検査経過チェック_無.Checked Then
                .検査経過チェック = "0"
            End If

            .検査経過_特定工程マスタの内容を表示 = Me.CheckBox_検査経過_特定工程マスタの内容を表示.Checked
            .検査経過_特定工程マスタグループ = Me.ComboBox_検査経過_特定工程マスタグループ.Text


            ' Grid rows 0 and 1 map to history entries 0 and 1 and are numbered 1 and 2, so both
            ' the list and the grid need at least two rows.
            For j As Integer = 0 To 1
                With .検査経過(j)
                    .番号 = j + 1

                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_検査機関.Name).Value IsNot Nothing Then
                        If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関) Then
                            .検査機関 = GlobalConst.検査機関.当機関.ToString("D")
                        Else
                            .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                        End If
                    Else
                        .検査機関 = Nothing
                    End If

                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_回数.Name).Value IsNot Nothing AndAlso _
                    CommonTools.ReplaceMask(Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_回数.Name).Value.ToString, Const回数mask) <> String.Empty Then
                        .回数 = CommonTools.ValInt(CommonTools.ReplaceMask(Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_回数.Name).Value.ToString, Const回数mask))
                    Else
                        .回数 = Nothing
                    End If

                    ' Unlike the other-history tab, an empty string in this cell is stored as ""
                    ' and not as Nothing; the same holds for the two certificate fields below.
                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_特定工程.Name).Value IsNot Nothing Then
                        .特定工程 = Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_特定工程.Name).Value.ToString
                    Else
                        .特定工程 = Nothing
                    End If

                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_中間検査合格証交付者.Name).Value IsNot Nothing Then
                        .中間検査合格証交付者 = Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_中間検査合格証交付者.Name).Value.ToString
                    Else
                        .中間検査合格証交付者 = Nothing
                    End If

                    ' The certificate number is stripped of 第, the prefix and 号 under the same
                    ' rule as on the other-history tab.
                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value IsNot Nothing Then
                        If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_検査機関.Name).Value IsNot Nothing AndAlso _
                        Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(GlobalConst.検査機関.当機関) Then

                            Dim num As String = Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value.ToString
                            '関数を使ってよいのだろうか・・・。
                            Dim kikan As New CALMETRO.Entity.検査機関
                            If num.IndexOf("第" & kikan.確認済証接頭語) = 0 AndAlso num.LastIndexOf("号") = (num.Length - 1) Then
                                num = num.Substring(kikan.確認済証接頭語.Length + 1)
                                num = num.Substring(0, num.Length - 1)
                            End If
                            kikan = Nothing
                            .中間検査合格証番号 = num

                        Else
                            .中間検査合格証番号 = Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_中間検査合格証番号.Name).Value.ToString
                        End If
                    Else
                        .中間検査合格証番号 = Nothing
                    End If

                    ' A date that cannot be parsed is stored as Nothing.
                    If Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_交付年月日.Name).Value IsNot Nothing Then
                        Dim kofu As DateTime
                        If CommonTools.DateTryParse(Me.DataGridView_検査経過.Rows(j).Cells(申請する工事の概要_検査経過_交付年月日.Name).Value.ToString, kofu) Then
                            .交付年月日 = kofu
                        Else
                            .交付年月日 = Nothing
                        End If
                    Else
                        .交付年月日 = Nothing
                    End If

                    ' The same CapsNet rule as on the other-history tab: the institution is
                    ' cleared, and it is set to 他機関 only if the row still holds data.
                    If AppSettings.GetCapsNetEnabled Then
                        .検査機関 = Nothing
                        If Not .IsEmpty Then
                            .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                        End If
                    End If
                End With
            Next

            ' The main tab holds a single minor-change entry, always numbered 1; further entries
            ' come from the other tab's input form.
            With .確認以降の軽微な変更の概要
                .番号 = 1
                .変更された設計図書の種類 = Me.TextBox_変更された設計図書の種類.Text
                .変更の概要 = Me.TextBox_変更の概要.Text
            End With

            .備考 = Me.TextBox_備考.Text
        End With
    End Sub
#End Region


End Class
