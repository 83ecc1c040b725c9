' Edits the construction supervision entries of the fourth-page application entity: a combo box
' picks one entry, and six multiline text boxes plus a remarks box show its fields. GetValues
' writes the boxes into the entry named by the previously selected index, and SetValues fills the
' boxes from the entry named by the combo's current text, so SelectedIndexChanged saves and then
' loads in that order. The remaining handlers keep the caret line of a text box visible inside the
' scrolling panel. They turn a line index times the font's line height into a panel
' AutoScrollPosition and record the result in _ScrollPosition. CreateEntityList must run after the
' entity is assigned, because both value methods look entries up by name.
Option Strict On

Partial Public Class 入力フォーム_工事監理の状況
    Inherits MasterControl

    ''' <summary>
    ''' Upper bound for the row count read from settings; a larger configured value is cut to 240 in
    ''' Load.
    ''' </summary>
    Private Const MAXTEXTROWS As Integer = 240      ' 編集行数   240行まで
    Private _originalFont As Font     ' 項目のフォント（初期）
    ''' <summary>
    ''' Number of text lines that fit in the panel's visible height, minus one, set once in Load and
    ''' used as the window size in the downward scroll checks.
    ''' </summary>
    Private _PanelRows As Integer                   ' 項目を表示するパネルのコントロールをスクロールする最大行数
    Private _ScrollPosition As Integer              ' スクロール位置
    ''' <summary>
    ''' Set False by a text box's Enter and back to True by its next LocationChanged, so the
    ''' position restore runs once per focus change.
    ''' </summary>
    Private _ScrollFlg As Boolean = False           ' スクロール使用フラグ
    ''' <summary>
    ''' Index of the entry whose data is currently in the text boxes; GetValues uses it rather than
    ''' the live selection, so it must still hold the old index when a save happens. It starts at 0,
    ''' matching the index the constructor selects.
    ''' </summary>
    Private _工事監理の状況Index As Integer
    ''' <summary>
    ''' The field and the property expose the same object; it must be assigned before
    ''' CreateEntityList, GetValues or SetValues, which all dereference it.
    ''' </summary>
    Public _中間完了検査申請書_第四面 As CALMETRO.Entity.中間完了検査申請書_第四面

    Public Property 中間完了検査申請書_第四面() As CALMETRO.Entity.中間完了検査申請書_第四面
        Get
            Return _中間完了検査申請書_第四面
        End Get
        Set(value As CALMETRO.Entity.中間完了検査申請書_第四面)
            _中間完了検査申請書_第四面 = value
        End Set
    End Property

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' コンボボックスの初期値セット
        ComboBox_工事監理の状況.SetListItems("工事監理の状況")  ' コンボボックスの初期値セット Ver1.0.10
        ' Selecting index 0 here does not trigger a save or load, because _工事監理の状況Index is also 0
        ' and the handler's comparison is equal; that matters because the entity is not assigned
        ' yet.
        If ComboBox_工事監理の状況.Items.Count <> 0 Then
            ComboBox_工事監理の状況.SelectedIndex = 0
        End If
    End Sub

    '**********************************************************************
    '*  Sub入力フォーム_工事監理の状況_Load()
    '*  フォームロード
    '*  (INPUT)
    '*		なし
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub 入力フォーム_工事監理の状況_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '// スクロール位置の初期化
            _ScrollPosition = 0
            ' True at load so the layout moves of the text boxes do not trigger the restore in
            ' LocationChanged.
            _ScrollFlg = True

            ' 項目のテキストボックスの初期値をセット
            _originalFont = TextBox_確認を行った.Font

            ' スクロール表示行数を計算
            _PanelRows = CommonTools.ValInt(Math.Floor(CommonTools.ValDecimal((Panel_その他.Height / _originalFont.GetHeight())))) - 1

            '// 設定より、テキストボックスの行数を決定
            Dim constructionRows As Integer = AppSettings.GetConstructionRows()
            ' Clamp the configured row count to MAXTEXTROWS.
            If constructionRows > MAXTEXTROWS Then constructionRows = MAXTEXTROWS

            ' テキストボックスにフォントをセット
            TextBox_照合内容.Font = _originalFont
            TextBox_照合を行った設計図書.Font = _originalFont
            TextBox_設計図書の内容.Font = _originalFont
            TextBox_照合方法.Font = _originalFont
            TextBox_照合結果.Font = _originalFont

            ' テキストボックスの高さを行数に応じて変更
            Dim lineHeight As Integer = CInt(_originalFont.GetHeight())
            ' Each box is one line taller than the row count: with a line height of 15 and 100
            ' rows the height is 15 + 1500 = 1515.
            TextBox_確認を行った.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)
            TextBox_照合内容.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)
            TextBox_照合を行った設計図書.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)
            TextBox_設計図書の内容.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)
            TextBox_照合方法.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)
            TextBox_照合結果.Height = CommonTools.ValInt(lineHeight + lineHeight * constructionRows)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub Panel_その他_Scroll()
    '*  パネルスクロール時
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub Panel_その他_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles Panel_その他.Scroll
        ' Remember where the user scrolled so LocationChanged can return the panel there.
        Try
            ' スクロール位置の保存
            _ScrollPosition = e.NewValue

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_Enter()
    '*  テキストボックスにカーソル位置があったとき
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_Enter(sender As Object, e As EventArgs) Handles _
TextBox_照合を行った設計図書.Enter, TextBox_設計図書の内容.Enter, TextBox_照合方法.Enter, TextBox_照合結果.Enter, _
TextBox_照合内容.Enter, TextBox_確認を行った.Enter
        Try
            ' Arms the restore in LocationChanged for the move that follows this focus change.
            _ScrollFlg = False

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_LocationChanged()
    '*  テキストボックスの位置が変わったとき
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_LocationChanged(sender As Object, e As System.EventArgs) Handles _
TextBox_照合を行った設計図書.LocationChanged, TextBox_設計図書の内容.LocationChanged, TextBox_照合方法.LocationChanged, TextBox_照合結果.LocationChanged, _
TextBox_照合内容.LocationChanged, TextBox_確認を行った.LocationChanged
        Try
            ' テキストボックス移動による位置変更でない
            If Not _ScrollFlg Then
                ' AutoScrollPosition reads back as a negative offset, so it is negated before
                ' comparing; with a saved 300 and a panel now at 0, the panel is set back to 300.
                ' A saved position of 0 is never restored.
                _ScrollFlg = True       ' スクロールフラグON

                ' パネルのスクロール位置が変更されていない場合に元の位置に戻す
                If (Panel_その他.AutoScrollPosition.Y * -1) <> _ScrollPosition AndAlso _ScrollPosition <> 0 Then
                    Panel_その他.AutoScrollPosition = New System.Drawing.Point(0, _ScrollPosition)
                End If
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_確認を行った_RowsMoveUp()
    '*  カーソル移動によりテキストボックスの行が移動した場合発生（上へ移動）
    '*  (INPUT)
    '*		rowIndex     行位置INDEX 
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_確認を行った_RowsMoveUp(ByVal rowIndex As Integer) Handles _
TextBox_照合を行った設計図書.RowsMoveUp, TextBox_設計図書の内容.RowsMoveUp, TextBox_照合方法.RowsMoveUp, TextBox_照合結果.RowsMoveUp, _
TextBox_照合内容.RowsMoveUp, TextBox_確認を行った.RowsMoveUp
        Try
            Dim iMaxIndex As Integer = 0
            iMaxIndex = rowIndex

            If iMaxIndex < PanelScrollPoint() Then
                Panel_その他.AutoScrollPosition = _
                    New System.Drawing.Point(0, (iMaxIndex * CInt(_originalFont.GetHeight())) _
                                             - (CInt(_originalFont.GetHeight()) * 2))
                ' The position is read back from the panel instead of using the requested value,
                ' so the stored value matches where the panel actually stopped.
                _ScrollPosition = Math.Abs(Panel_その他.AutoScrollPosition.Y)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_確認を行った_RowsMoveDown()
    '*  カーソル移動によりテキストボックスの行が移動した場合発生（下へ移動）
    '*  (INPUT)
    '*		rowIndex     行位置INDEX 
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_確認を行った_RowsMoveDown(ByVal rowIndex As Integer) Handles _
TextBox_照合を行った設計図書.RowsMoveDown, TextBox_設計図書の内容.RowsMoveDown, TextBox_照合方法.RowsMoveDown, TextBox_照合結果.RowsMoveDown, _
TextBox_照合内容.RowsMoveDown, TextBox_確認を行った.RowsMoveDown
        Try
            Dim iMaxIndex As Integer = 0
            iMaxIndex = rowIndex


            If iMaxIndex > PanelScrollPoint() - 2 + _PanelRows - 1 Then

                Panel_その他.AutoScrollPosition = _
                    New System.Drawing.Point(0, (iMaxIndex + 1 - _PanelRows) * CInt(_originalFont.GetHeight()))
                _ScrollPosition = Math.Abs(Panel_その他.AutoScrollPosition.Y)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_MultilineWheel()
    '*  マウスホイール使用時
    '*  (INPUT)
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_MultilineWheel(e As System.Windows.Forms.MouseEventArgs) Handles _
TextBox_照合を行った設計図書.MultilineWheel, TextBox_設計図書の内容.MultilineWheel, TextBox_照合方法.MultilineWheel, TextBox_照合結果.MultilineWheel, _
TextBox_照合内容.MultilineWheel, TextBox_確認を行った.MultilineWheel
        Try
            ' Scrolls the panel by the wheel delta in pixels: from an offset of 300, a delta of
            ' +120 moves to 180 and -120 moves to 420.
            With Panel_その他
                ' パネルのマウスホイールイベントを発生させる
                .AutoScrollPosition = _
                    New System.Drawing.Point(0, (-1 * .AutoScrollPosition.Y) + (e.Delta * -1))
                _ScrollPosition = Math.Abs(.AutoScrollPosition.Y)
            End With

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_KeyPress() 
    '*  テキストボックスキー入力時（テキストボックスの移動用）
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
TextBox_照合を行った設計図書.KeyPress, TextBox_設計図書の内容.KeyPress, TextBox_照合方法.KeyPress, TextBox_照合結果.KeyPress, _
TextBox_照合内容.KeyPress, TextBox_確認を行った.KeyPress
        Try
            ' Every key press goes through PositionChange, which checks both the top and the
            ' bottom of the view.
            PositionChange(DirectCast(sender, MultilineTextBox))

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub TextBox_MouseDown()
    '*  マウスダウン時（テキストボックスの移動用）
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub TextBox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles _
TextBox_照合を行った設計図書.MouseDown, TextBox_設計図書の内容.MouseDown, TextBox_照合方法.MouseDown, TextBox_照合結果.MouseDown, _
TextBox_照合内容.MouseDown, TextBox_確認を行った.MouseDown
        Try
            Dim iMaxIndex As Integer = 0
            ' A click only scrolls upward; unlike PositionChange, a line below the view is not
            ' brought into view here.
            iMaxIndex = DirectCast(sender, MultilineTextBox).CurrentLine

            If iMaxIndex <= PanelScrollPoint() Then
                Panel_その他.AutoScrollPosition = _
                    New System.Drawing.Point(0, (iMaxIndex * CInt(_originalFont.GetHeight())) _
                                             - (CInt(_originalFont.GetHeight()) * 2))
                _ScrollPosition = Math.Abs(Panel_その他.AutoScrollPosition.Y)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub PositionChange()
    '*  カーソル移動イベント発生時サブルーチン
    '             （上下移動はNumeric_Upper_KeyDownに対してDown発生時）
    '             （左右の移動はNumeric_Upper_KeyPressに対しての発生）
    '             （マウスクリックをしたときはMousDown）
    '*  (INPUT)
    '*		activeTextBox    テキストボックスオブジェクト
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub PositionChange(ByVal activeTextBox As MultilineTextBox)
        ' PanelのScroll移動
        Dim iMaxIndex As Integer = 0

        ' Combines the upward check (using <=, one line wider than RowsMoveUp) with the same
        ' downward check as RowsMoveDown; a line inside the window leaves the panel where it is.
        iMaxIndex = activeTextBox.CurrentLine

        If iMaxIndex <= PanelScrollPoint() Then
            Panel_その他.AutoScrollPosition = _
                New System.Drawing.Point(0, (iMaxIndex * CInt(_originalFont.GetHeight())) _
                                         - (CInt(_originalFont.GetHeight()) * 2))
            _ScrollPosition = Math.Abs(Panel_その他.AutoScrollPosition.Y)
        ElseIf iMaxIndex > PanelScrollPoint() - 2 + _PanelRows - 1 Then
            Panel_その他.AutoScrollPosition = _
                New System.Drawing.Point(0, (iMaxIndex + 1 - _PanelRows) * CInt(_originalFont.GetHeight()))
            _ScrollPosition = Math.Abs(Panel_その他.AutoScrollPosition.Y)
        End If
    End Sub

    '**********************************************************************
    '*  Function PanelScrollPoint()
    '*  パネルのスクロールがセットされている行数
    '*  (INPUT)
    '*		なし
    '*	(RETURN)
    '*		行数
    '**********************************************************************
    Private Function PanelScrollPoint() As Integer
        ' Converts the panel's negative pixel offset into a 1-based top line: Y = -120 at height
        ' 15 gives 8 + 1 = 9, and Y = -125 gives floor(-8.33) = -9, so 9 + 1 = 10.
        Return CommonTools.ValInt(Math.Floor((Panel_その他.AutoScrollPosition.Y / _originalFont.GetHeight())) * (-1)) + 1
    End Function

#Region "FromToPrint関連"

    '**********************************************************************
    '*  ComboBox_工事監理の状況_SelectedIndexChanged() 
    '*  工事監理の状況変更イベント
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub ComboBox_工事監理の状況_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_工事監理の状況.SelectedIndexChanged
        Try
            ' GetValues runs while _工事監理の状況Index still names the old entry, so the boxes are saved
            ' there. The index is then moved on, and SetValues loads by the combo's text, which
            ' already shows the new entry. Swapping these steps would write the old text into the
            ' new entry.
            If _工事監理の状況Index <> ComboBox_工事監理の状況.SelectedIndex Then
                _中間完了検査申請書_第四面 = GetValues()
                _工事監理の状況Index = ComboBox_工事監理の状況.SelectedIndex
                SetValues(_中間完了検査申請書_第四面)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  ComboBox_工事監理の状況_Enter() 
    '*  工事監理の状況が選択時イベント
    '*  (INPUT)
    '		sender      イベント発生コントロール
    '		e           イベントパラメータ
    '*	(RETURN)
    '*		true ：正常終了
    '*		false：異常終了　
    '**********************************************************************
    Private Sub ComboBox_工事監理の状況_Enter(sender As Object, e As EventArgs) Handles ComboBox_工事監理の状況.Enter
        Try
            ' Records the index before the user changes the selection, so SelectedIndexChanged can
            ' save to the right entry.
            _工事監理の状況Index = ComboBox_工事監理の状況.SelectedIndex

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '**********************************************************************
    '*  Sub CreateEntityList() 
    '*  工事監理の状況エリアEntityList作成
    '*  (INPUT)
    '*		なし
    '*	(RETURN)
    '*		なし
    '**********************************************************************
    Public Sub CreateEntityList()
        ' The entity and its 工事監理の状況 list must exist before this runs.
        With _中間完了検査申請書_第四面.工事監理の状況

            ' For an empty list, one entry is built per combo item in combo order, numbered from
            ' 1. The special ceiling item is skipped in the loop but keeps its number and is
            ' appended last: items A, ceiling, B give A = 1, B = 3, then ceiling = 2. If the combo
            ' lacks that item, it is still appended with number 0.
            If Not .Any() Then
                Dim dummyNo As Integer = 0
                Dim dummyCount As Integer = 1

                '// ユーザーが勝手に追加したものを追加し、最後のダミーを作成
                For Each スマートシティ As Object In ComboBox_工事監理の状況.Items
                    If Not スマートシティ.ToString = "特定天井に用いる材料の種類並びに当該特定天井の構造及び施工状況" Then
                        ' 特定天井以外
                        Dim data = New CALMETRO.Entity.工事監理の状況
                        data.番号 = dummyCount
                        data.項目名 = スマートシティ.ToString
                        _中間完了検査申請書_第四面.工事監理の状況.Add(data)
                        dummyCount += 1
                    Else
                        ' 特定天井
                        dummyNo = dummyCount
                        dummyCount += 1
                    End If
                Next

                '// 特定天井は最後に空データ作成
                Dim tempData = New CALMETRO.Entity.工事監理の状況
                tempData.番号 = dummyNo
                tempData.項目名 = "特定天井に用いる材料の種類並びに当該特定天井の構造及び施工状況"
                _中間完了検査申請書_第四面.工事監理の状況.Add(tempData)


            Else
                '// 中間ファイルから読み込んだ場合、ユーザーが追加したものがあれば追加する
                Dim listItems As IEnumerable(Of String) = ComboBox_工事監理の状況.Items.Cast(Of Object).Select(Function(x) x.ToString)

                For Each item In listItems
                    If Not _中間完了検査申請書_第四面.工事監理の状況.Select(Function(x) x.項目名).Contains(item) Then

                        '// 項目が変更されていれば更新する
                        If item = ObsoleteManager.Version1022.GetChangedElementName_工事監理の状況(ObsoleteManager.NewOrOld.NewVersion) Then
                            Dim element = _中間完了検査申請書_第四面.工事監理の状況.FirstOrDefault(Function(x) x.項目名 = ObsoleteManager.Version1022.GetChangedElementName_工事監理の状況(ObsoleteManager.NewOrOld.OldVersion))
                            If element IsNot Nothing Then
                                element.項目名 = ObsoleteManager.Version1022.GetChangedElementName_工事監理の状況(ObsoleteManager.NewOrOld.NewVersion)
                            Else
                                '//新規項目作成
                                Dim newData = New CALMETRO.Entity.工事監理の状況
                                ' This branch only runs on a non-empty list, so Max has values;
                                ' new entries take one more than the highest number.
                                newData.番号 = .Max(Function(p) p.番号) + 1
                                newData.項目名 = item
                                _中間完了検査申請書_第四面.工事監理の状況.Add(newData)
                            End If
                        Else
                            '//新規項目作成
                            Dim tempData = New CALMETRO.Entity.工事監理の状況
                            ' Same numbering as above: one past the current maximum, so numbers of
                            ' added items keep increasing in combo order.
                            tempData.番号 = .Max(Function(p) p.番号) + 1
                            tempData.項目名 = item
                            _中間完了検査申請書_第四面.工事監理の状況.Add(tempData)

                        End If

                    End If
                Next

            End If

        End With
    End Sub

    '**********************************************************************
    '*  Function GetValues() 
    '*  画面の入力内容を返す（印刷時使用）
    '*  (INPUT)
    '*		なし
    '*	(RETURN)
    '*		第四面の値オブジェクト
    '**********************************************************************
    Public Function GetValues() As CALMETRO.Entity.中間完了検査申請書_第四面
        '// 備考
        _中間完了検査申請書_第四面.備考 = TextBox_備考.Text
        ' The name comes from the stored index, not from the current selection, which may already
        ' have changed when this is called from SelectedIndexChanged.
        Dim name = ComboBox_工事監理の状況.Items(_工事監理の状況Index).ToString

        '// 該当項目にエンティティをセットする
        Dim data = _中間完了検査申請書_第四面.工事監理の状況.FirstOrDefault(Function(x) x.項目名 = name)
        ' If no entry has that name, the text boxes are not stored; only the remarks are written.
        If data IsNot Nothing Then
            With data
                .確認を行った部位_材料の種類等 = TextBox_確認を行った.Text
                .照合内容 = TextBox_照合内容.Text
                .照合を行った設計図書 = TextBox_照合を行った設計図書.Text
                .設計図書の内容について設計者に確認した事項 = TextBox_設計図書の内容.Text
                .照合方法 = TextBox_照合方法.Text
                .照合結果_不適の場合には建築主に対して行った報告の内容 = TextBox_照合結果.Text
            End With
        End If

        ' Returns the same object held in the field, updated in place.
        Return _中間完了検査申請書_第四面
    End Function

    '**********************************************************************
    '*  Sub SetValues() 
    '*  第四面に保持する入力内容をフォームにセットする
    '（プリントプレビュー表示用）
    '*  (INPUT)
    '*		中間完了検査申請書_第四面 保存する値オブジェクト
    '*	(RETURN)
    '*		なし
    '**********************************************************************
    Public Sub SetValues(中間完了検査申請書_第四面 As Entity.中間完了検査申請書_第四面)
        ' Looks the entry up by the combo's displayed text, so it loads whatever is selected now.
        Dim data = 中間完了検査申請書_第四面.工事監理の状況.FirstOrDefault(Function(x) x.項目名 = ComboBox_工事監理の状況.Text)

        If data IsNot Nothing Then
            With data
                TextBox_確認を行った.Text = .確認を行った部位_材料の種類等
                TextBox_照合内容.Text = .照合内容
                TextBox_照合を行った設計図書.Text = .照合を行った設計図書
                TextBox_設計図書の内容.Text = .設計図書の内容について設計者に確認した事項
                TextBox_照合方法.Text = .照合方法
                TextBox_照合結果.Text = .照合結果_不適の場合には建築主に対して行った報告の内容
            End With

            ' The remarks box is only refreshed when a matching entry was found; otherwise it and
            ' the other boxes keep their previous text.
            TextBox_備考.Text = 中間完了検査申請書_第四面.備考
        End If

    End Sub

#End Region

End Class
