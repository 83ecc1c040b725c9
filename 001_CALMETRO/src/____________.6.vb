''' <summary>
''' Edits the per-floor summary entries of one building, identified by 棟番号, as a column of floor
''' buttons in IndexDataGridView next to one embedded 入力フォーム_階概要 that shows the selected floor.
''' Initialize builds the rows from a private clone of 建築物の階別概要リスト, and each row's Tag holds that
''' floor's entity. It points CurrentIndex at the floor named by Current階種別 and Current階番号.
''' Switching floors, applying and checking all first pull the embedded form's values back through
''' SaveCurrentFormValues, which also copies them onto any following floors flagged 統合 in the 第四面
''' floor areas. Applying writes every row entity into 第五面 of 申請書_確認申請書_建築物, and CheckInput compares
''' the rows against 第五面 by reflection.
''' </summary>
Public Class 入力フォーム_他の階概要

#Region "定数"
    ''' <summary>
    ''' Floor-kind codes. Each row label is a code followed by the floor number, such as "P1", "F3"
    ''' or "B2", and ReSettingValues parses labels back on that layout.
    ''' </summary>
    Const PENTHOUSE As String = "P"
    Const FLOORS As String = "F"
    Const BASEMENT As String = "B"
    Const MIDDLE As String = "M"
#End Region 'API / Constant

#Region "プロパティ"
    Public Property 棟番号 As Integer?
    ''' <summary>
    ''' Starts empty, so no row is preselected by kind until a caller sets it together with
    ''' Current階番号.
    ''' </summary>
    Public Property Current階種別 As String = String.Empty
    ''' <summary>
    ''' Read with .Value while rows are built whenever Current階種別 matches a kind that has rows, so
    ''' it must be set in that case.
    ''' </summary>
    Public Property Current階番号 As Integer?

    Public Property 申請書_確認申請書_建築物 As Entity.申請書_確認申請書_建築物

    Private _建築物の階別概要リスト As New List(Of Entity.確認申請書_建築物_建築物の階別概要)
    ''' <summary>
    ''' The getter hands out the internal list itself. The setter stores a deep copy made by a
    ''' binary serialize/deserialize round trip, so edits here do not reach the caller's list. The
    ''' entity type must therefore be serializable.
    ''' </summary>
    Public Property 建築物の階別概要リスト As List(Of Entity.確認申請書_建築物_建築物の階別概要)
        Get
            Return _建築物の階別概要リスト
        End Get
        Set(value As List(Of Entity.確認申請書_建築物_建築物の階別概要))
            'クローン取得(Refで参照させない)
            Dim sw As New System.IO.MemoryStream()
            Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

            bf.Serialize(sw, value)
            ' Rewind so Deserialize reads from the start of what was just written.
            sw.Position = 0
            Dim clone = DirectCast(bf.Deserialize(sw), List(Of Entity.確認申請書_建築物_建築物の階別概要))
            sw.Dispose()
            _建築物の階別概要リスト = clone

        End Set
    End Property

    ''' <summary>
    ''' Per-kind floor counts for the current building, refreshed by SetButtons().
    ''' </summary>
    Private _P階数 As Integer = 0
    Private _F階数 As Integer = 0
    Private _B階数 As Integer = 0
    Private _M階数 As Integer = 0

#End Region 'API / Property

#Region "フォーム初期化"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Public Overrides Sub Initialize()
        ' Rows must exist before SetControls runs, since SetControls reads the Tag of the row at
        ' the CurrentIndex that SetButtons chose.
        Me.SetButtons()
        Me.SetControls(Me.CurrentIndex)
        Me.SetButtonStyle()
        MenuActiveControl(Me.CurrentIndex)
        'ClearPanel削除
        Me.Controls.Remove(Me.ClearPanel)
        'InputFlowLayoutPanel FillDock
        Me.InputFlowLayoutPanel.Dock = DockStyle.Fill

    End Sub
#End Region 'Constructor  

#Region "処理"

    ''' <summary>
    ''' ボタン設定処理
    ''' </summary>
    Private Sub SetButtons(階種別 As String, asc As Boolean)
        ' Rows are added in the order the filtered entries appear in the list, each tagged with
        ' its entry and colored if merged.
        Dim li As List(Of Entity.確認申請書_建築物_建築物の階別概要) = 建築物の階別概要リスト.Where(Function(p) p.棟番号 = Me.棟番号 AndAlso p.階種別 = 階種別).ToList()
        For Each e As Entity.確認申請書_建築物_建築物の階別概要 In li
            Dim val As Integer = e.番号
            Dim index As Integer = Me.IndexDataGridView.Rows.Add({階種別 & val})
            '行にオブジェクトを設定
            Me.IndexDataGridView.Rows(index).Tag = e
            '統合されてる場合にボタン背景色セット
            Dim f床 = Get床面積(棟番号, val, 階種別)
            If f床 IsNot Nothing Then
                If f床.統合.Value Then
                    Me.IndexDataGridView.Rows(index).Cells(0).Style.BackColor = GlobalConst.UpdateCellBackColor
                    Me.IndexDataGridView.Rows(index).Cells(0).Style.SelectionBackColor = GlobalConst.UpdateCellBackColor
                End If
            End If
            'Index値設定
            If 階種別 = Me.Current階種別 Then
                If val = Me.Current階番号.Value Then
                    Me.CurrentIndex = index
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' ボタン設定処理
    ''' </summary>
    Private Sub SetButtons()
        ' Only entries whose building number equals 棟番号 are kept. Entries with no building number
        ' are skipped rather than compared.
        Dim li As List(Of Entity.確認申請書_建築物_建築物の階別概要) = 建築物の階別概要リスト.Where(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号 = Me.棟番号, False) AndAlso p.階種別 = Me.PENTHOUSE).ToList()
        Dim lf As List(Of Entity.確認申請書_建築物_建築物の階別概要) = 建築物の階別概要リスト.Where(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号 = Me.棟番号, False) AndAlso p.階種別 = Me.FLOORS).ToList()
        Dim lb As List(Of Entity.確認申請書_建築物_建築物の階別概要) = 建築物の階別概要リスト.Where(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号 = Me.棟番号, False) AndAlso p.階種別 = Me.BASEMENT).ToList()
        Dim lm As List(Of Entity.確認申請書_建築物_建築物の階別概要) = 建築物の階別概要リスト.Where(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号 = Me.棟番号, False) AndAlso p.階種別 = Me.MIDDLE).ToList()
        Me._P階数 = li.Count
        Me._F階数 = lf.Count
        Me._B階数 = lb.Count
        Me._M階数 = lm.Count
        ' P and F rows count down from the highest number (three F entries give F3, F2, F1), while
        ' the B and M rows after them count up from 1. SaveCurrentFormValues depends on this order
        ' to find the next floor's row. If no entry carries a given number, Find leaves that row's
        ' Tag as Nothing.
        For i As Integer = 1 To li.Count
            Dim num As Integer = 0
            num = li.Count - i + 1
            Dim idx As Integer = Me.IndexDataGridView.Rows.Add({Me.PENTHOUSE & num})
            Me.IndexDataGridView.Rows(idx).Tag = li.Find(Function(p) If(p.番号 IsNot Nothing, p.番号 = num, False))
            '統合されてる場合にボタン背景色セット
            Dim f床 = Get床面積(棟番号, num, Me.PENTHOUSE)
            If f床 IsNot Nothing Then
                If f床.統合.Value Then
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.BackColor = GlobalConst.UpdateCellBackColor
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.SelectionBackColor = GlobalConst.UpdateCellBackColor
                End If
            End If
            'Index値設定
            If Me.PENTHOUSE = Me.Current階種別 Then
                If num = Me.Current階番号.Value Then
                    Me.CurrentIndex = idx
                End If
            End If
        Next

        For i As Integer = 1 To lf.Count
            Dim num As Integer = 0
            num = lf.Count - i + 1
            Dim idx As Integer = Me.IndexDataGridView.Rows.Add({Me.FLOORS & num})
            Me.IndexDataGridView.Rows(idx).Tag = lf.Find(Function(p) If(p.番号 IsNot Nothing, p.番号 = num, False))
            '統合されてる場合にボタン背景色セット
            Dim f床 = Get床面積(棟番号, num, Me.FLOORS)
            If f床 IsNot Nothing Then
                If f床.統合.Value Then
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.BackColor = GlobalConst.UpdateCellBackColor
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.SelectionBackColor = GlobalConst.UpdateCellBackColor
                End If
            End If
            'Index値設定
            If Me.FLOORS = Me.Current階種別 Then
                If num = Me.Current階番号.Value Then
                    Me.CurrentIndex = idx
                End If
            End If
        Next

        ' Basement floors are listed upward from B1, so B1 sits directly under the last F row.
        For j As Integer = 1 To lb.Count
            Dim num As Integer = 0

            num = j
            Dim idx As Integer = Me.IndexDataGridView.Rows.Add({Me.BASEMENT & num})
            Me.IndexDataGridView.Rows(idx).Tag = lb.Find(Function(p) If(p.番号 IsNot Nothing, p.番号 = num, False))
            '統合されてる場合にボタン背景色セット
            Dim f床 = Get床面積(棟番号, num, Me.BASEMENT)
            If f床 IsNot Nothing Then
                If f床.統合.Value Then
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.BackColor = GlobalConst.UpdateCellBackColor
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.SelectionBackColor = GlobalConst.UpdateCellBackColor
                End If
            End If
            'Index値設定
            If Me.BASEMENT = Me.Current階種別 Then
                If num = Me.Current階番号.Value Then
                    Me.CurrentIndex = idx
                End If
            End If
        Next

        For k As Integer = 1 To lm.Count
            Dim num As Integer = 0

            num = k
            Dim idx As Integer = Me.IndexDataGridView.Rows.Add({Me.MIDDLE & num})
            Me.IndexDataGridView.Rows(idx).Tag = lm.Find(Function(p) If(p.番号 IsNot Nothing, p.番号 = num, False))
            '統合されてる場合にボタン背景色セット
            Dim f床 = Get床面積(棟番号, num, Me.MIDDLE)
            If f床 IsNot Nothing Then
                If f床.統合.Value Then
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.BackColor = GlobalConst.UpdateCellBackColor
                    Me.IndexDataGridView.Rows(idx).Cells(0).Style.SelectionBackColor = GlobalConst.UpdateCellBackColor
                End If
            End If
            'Index値設定
            If Me.MIDDLE = Me.Current階種別 Then
                If num = Me.Current階番号.Value Then
                    Me.CurrentIndex = idx
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' コントロール設定
    ''' </summary>
    ''' <param name="index"></param>
    Protected Overrides Sub SetControls(index As Integer)
        Me.InputFlowLayoutPanel.Controls.Clear()
        Dim e As Entity.確認申請書_建築物_建築物の階別概要 = Nothing
        ' Without rows there is no entity, and the embedded form opens with its defaults.
        If Me.IndexDataGridView.Rows.Count <> 0 AndAlso Me.IndexDataGridView.Rows.Count >= (index - 1) Then
            e = Me.IndexDataGridView.Rows(index).Tag
        End If

        ' A new form replaces the previous one each time. It receives the current list and
        ' application, and its apply action calls back into Event_適用 here.
        Dim frm As New 入力フォーム_階概要()
        If Not e Is Nothing Then
            frm.SetValues(e)
        End If
        frm.建築物の階別概要リスト = 建築物の階別概要リスト
        frm.申請書_確認申請書_建築物 = 申請書_確認申請書_建築物
        frm.Event_適用 = New Action(AddressOf Event_適用)

        Me.InputFlowLayoutPanel.Controls.Add(frm)

    End Sub
    ''' <summary>
    ''' Replaces the list with a clone of the given entities and re-points each existing row Tag at
    ''' the entity matching its label; for example, "F12" is split into kind "F" and number 12. Rows
    ''' are neither added nor removed, and a label with no matching entity gets Nothing as its Tag.
    ''' </summary>
    Public Sub ReSettingValues(entities As IEnumerable(Of Entity.確認申請書_建築物_建築物の階別概要))

        '再読込
        Me.建築物の階別概要リスト = entities.ToList

        For Each row As DataGridViewRow In Me.IndexDataGridView.Rows
            row.Tag = entities.ToList.Find(Function(p) If(p.番号 IsNot Nothing, p.番号 = CommonTools.ValInt(row.Cells(0).Value.ToString.Substring(1)), False) AndAlso p.階種別 = row.Cells(0).Value.ToString.Substring(0, 1))
        Next

        '再設定
        Me.ResetControls()

    End Sub

    ''' <summary>
    ''' セルクリックコントロール 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub IndexDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        Try

            ' The row's Tag supplies the floor, and its number and kind decide, through Get床面積,
            ' whether the click is allowed.
            Dim row As DataGridViewRow = Me.IndexDataGridView.Rows(e.RowIndex)
            Dim rowEntity As Entity.確認申請書_建築物_建築物の階別概要 = row.Tag
            Dim val As Integer = rowEntity.番号
            Dim key As String = rowEntity.階種別

            '統合されていない場合のみ遷移可
            Dim f床 = Get床面積(棟番号, val, key)
            ' Clicks on merged floors, or on floors with no floor-area entry, change nothing. The
            ' edited values are saved before CurrentIndex moves, because SaveCurrentFormValues
            ' writes to the row at CurrentIndex.
            If f床 IsNot Nothing Then
                If Not f床.統合.Value Then

                    SaveCurrentFormValues()

                    Me.CurrentIndex = e.RowIndex
                    Me.Current階種別 = rowEntity.階種別
                    Me.Current階番号 = rowEntity.番号
                    Me.SetControls(Me.CurrentIndex)
                    Me.SetButtonStyle()
                    '選択中のコントロールを設定
                    MenuActiveControl(Me.CurrentIndex)

                End If
            End If

        Catch ex As Exception
            ' Any failure is passed to OnError instead of escaping the grid event.
            Me.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' カレント画面の値をLISTに設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub SaveCurrentFormValues()

        ' The embedded form is the single control added by SetControls, hence index 0.
        Dim currentForm = CType(Me.InputFlowLayoutPanel.Controls(0), 入力フォーム_階概要)

        Dim current = currentForm.GetValues()
        Me.IndexDataGridView.Rows(Me.CurrentIndex).Tag = current

        ' Entries are matched on building, kind and number. The old entry, if any, is removed and
        ' the new one appended, so the list keeps one entry per floor but not its original order.
        Dim delentity = 建築物の階別概要リスト.Find(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号.Value = current.棟番号.Value AndAlso p.階種別 = current.階種別 AndAlso If(p.番号 IsNot Nothing, p.番号.Value = current.番号.Value, False), False))

        If delentity IsNot Nothing Then
            建築物の階別概要リスト.Remove(delentity)
        End If

        建築物の階別概要リスト.Add(current)

        '統合されている場合はおなじ情報を設定
        Dim next統合階 As List(Of Integer) = GetNext統合階(Me.棟番号, current.番号, current.階種別)
        Dim intclc As Integer = 0
        Select Case current.階種別
            Case Me.PENTHOUSE
                intclc = -1
            Case Me.FLOORS
                intclc = -1
            Case Me.BASEMENT
                intclc = 1
            Case Me.MIDDLE
                intclc = 1
        End Select
        For i = 1 To next統合階.Count
            Dim v As Integer = i * intclc
            Dim currentname As Entity.確認申請書_建築物_建築物の階別概要
            ' Each copy takes the merged floor's number, and its row and list entry are updated
            ' the same way as the current floor's.
            currentname = currentForm.GetValues()
            currentname.番号 = next統合階(i - 1)
            Me.IndexDataGridView.Rows(Me.CurrentIndex + v).Tag = currentname

            Dim delentity2 = 建築物の階別概要リスト.Find(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号.Value = currentname.棟番号.Value AndAlso p.階種別 = currentname.階種別 AndAlso If(p.番号 IsNot Nothing, p.番号.Value = currentname.番号.Value, False), False))

            If delentity2 IsNot Nothing Then
                建築物の階別概要リスト.Remove(delentity2)
            End If

            建築物の階別概要リスト.Add(currentname)
        Next

    End Sub

    ''' <summary>
    ''' ボタンスタイル設定
    ''' </summary>
    Protected Overrides Sub SetButtonStyle()
        Dim buttonFont As Font
        For Each row As DataGridViewRow In Me.IndexDataGridView.Rows
            Dim cell As DataGridViewCell = row.Cells(Me.IndexButtonColumn.Name)
            Dim rowEntity = CType(row.Tag, Entity.確認申請書_建築物_建築物の階別概要)
            ' Floors holding data show in bold, and missing or empty entities show in regular
            ' type.
            If rowEntity IsNot Nothing AndAlso Not rowEntity.IsEmpty Then
                buttonFont = New Font(Me.IndexDataGridView.Font, FontStyle.Bold)
            Else
                buttonFont = New Font(Me.IndexDataGridView.Font, FontStyle.Regular)
            End If
            cell.Style.Font = buttonFont
            'Index値設定
            If row.Index = Me.CurrentIndex Then
                cell.Selected = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Set once the embedded form's apply action has run. Nothing in this class resets it.
    ''' </summary>
    Public _適用ボタンクリック As Boolean = False

    ''' <summary>
    ''' Called by the embedded form's apply action. It saves the open floor first, then puts every
    ''' row entity into 第五面, replacing any entry with the same building, kind and number.
    ''' </summary>
    Private Sub Event_適用()

        _適用ボタンクリック = True
        '選択中の値を保存
        Me.SaveCurrentFormValues()

        'デリート後add
        For Each row As DataGridViewRow In Me.IndexDataGridView.Rows
            Dim current As Entity.確認申請書_建築物_建築物の階別概要 = CType(row.Tag, Entity.確認申請書_建築物_建築物の階別概要)

            Dim del = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Find(Function(p) If(p.棟番号 IsNot Nothing, p.棟番号 = current.棟番号, False) AndAlso p.階種別 = current.階種別 AndAlso If(p.番号 IsNot Nothing, p.番号 = current.番号, False))

            If del IsNot Nothing Then
                申請書_確認申請書_建築物.確認申請書_建築物.第五面.Remove(del)
            End If
            申請書_確認申請書_建築物.確認申請書_建築物.第五面.Add(current)

        Next

    End Sub

#End Region

#Region "チェック"
    ''' <summary>
    '''  チェック処理
    ''' </summary>
    Public Function CheckInput() As Boolean

        Dim ret As Boolean = True

        '現在の画面表示内容をエンティティに反映
        SaveCurrentFormValues()

        Dim entityList As New List(Of Entity.確認申請書_建築物_建築物の階別概要)
        For Each row As DataGridViewRow In IndexDataGridView.Rows
            entityList.Add(row.Tag)
        Next

        Dim cmpResult As Boolean = True
        For Each value In entityList
            Dim objentity As Entity.確認申請書_建築物_建築物の階別概要
            objentity = value
            ' 階 and 削除フラグ are copied from the row onto the 第五面 entry before comparing, so these
            ' two fields never count as a difference, and the 第五面 entry keeps the copied values.
            Dim ent = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(db) db.番号 = objentity.番号 AndAlso db.棟番号 = objentity.棟番号 AndAlso db.階種別 = objentity.階種別).Select(Function(db) db).FirstOrDefault

            ent.階 = objentity.階
            ent.削除フラグ = objentity.削除フラグ

            ' The loop stops at the first difference found.
            cmpResult = Me.CompareEntity(objentity, ent)
            If Not cmpResult Then
                Exit For
            End If
        Next
        '比較結果False(違いあり))
        If cmpResult Then
            ret = False
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Entityの比較
    ''' </summary>
    ''' <param name="entity1"></param>
    ''' <param name="entity2"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CompareEntity(entity1 As Object, entity2 As Object) As Boolean
        ' The type is looked up by name in CALMETRO.Entity. If it cannot be resolved, the function
        ' falls through and returns False, which counts as a difference.
        Dim t As Type = Type.GetType("CALMETRO.Entity." & TypeName(entity1))

        If Not t Is Nothing Then

            Dim properties = t.GetProperties
            For Each info In properties

                'Entityから値を取得
                Dim eV As Object = info.GetValue(entity1, Nothing)
                Dim dbeV As Object = info.GetValue(entity2, Nothing)

                'null空文字対応
                If eV Is Nothing OrElse String.IsNullOrEmpty(eV.ToString) Then
                    eV = String.Empty
                End If
                If dbeV Is Nothing OrElse String.IsNullOrEmpty(dbeV.ToString) Then
                    dbeV = String.Empty
                End If

                '独自データ値(変数に設定する値)
                If info.PropertyType Is GetType(String) _
                    OrElse info.PropertyType Is GetType(Integer?) _
                    OrElse info.PropertyType Is GetType(Integer) Then

                    If eV.ToString = dbeV.ToString Then
                        Continue For
                    Else
                        '値が違えば終了
                        Return False
                    End If

                ElseIf info.PropertyType Is GetType(Decimal?) OrElse info.PropertyType Is GetType(Decimal) Then
                    If CommonTools.ValDecimal(eV.ToString) = CommonTools.ValDecimal(dbeV.ToString) Then
                        Continue For
                    Else
                        '値が違えば終了
                        Return False
                    End If
                ElseIf info.PropertyType Is GetType(Boolean?) Then
                    If eV.ToString = dbeV.ToString Then
                        Continue For
                    Else
                        '値が違えば終了
                        Return False
                    End If
                    'Entity
                ElseIf Not eV Is Nothing Then
                    Dim flag As Boolean = True
                    flag = CompareEntity(eV, dbeV)
                    If flag = False Then
                        Return flag
                    End If
                End If

            Next

            ' Reached only when no property differed.
            Return True

        End If

    End Function

#End Region

#Region "フロアボタン操作用"
    ''' <summary>
    ''' 床面積取得
    ''' </summary>
    ''' <param name="棟番号"></param>
    ''' <param name="番号"></param>
    ''' <param name="階種別"></param>
    ''' <returns></returns>
    Private Function Get床面積(棟番号 As Integer, 番号 As Integer, 階種別 As String) As Entity.確認申請書_建築物_建築物別概要_床面積_階
        ' Finds the 第四面 entry whose 番号 is the building number, then, in its 床面積.階別, the entry with
        ' the given floor number and kind. Returns Nothing when that floor entry is absent.
        Dim f床 As Entity.確認申請書_建築物_建築物別概要_床面積_階 = Nothing

        f床 = _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(dc) dc.番号 = 棟番号).Select(Function(dc) dc).FirstOrDefault.床面積.階別.Where(Function(db) db.番号 = 番号 AndAlso db.階種別 = 階種別).Select(Function(db) db).FirstOrDefault

        Return f床
    End Function
#End Region

#Region "統合"
    ''' <summary>
    ''' 統合されている次の階を取得
    ''' </summary>
    ''' <param name="番号"></param>
    ''' <returns></returns>
    Private Function GetNext統合階(棟番号 As Integer, 番号 As Integer, 階種別 As String) As List(Of Integer)
        ' Returns the numbers of the consecutive floors above 番号 of the same kind that are flagged
        ' 統合, stopping at the first floor that is not merged or has no floor-area entry. The upper
        ' bound is the count of that kind in this building, so floor numbers are taken to run from
        ' 1 without gaps. Example: with five F floors, F3 merged and F4 not, 番号 2 gives [3].
        Dim li As New List(Of Integer)
        '階数のMAX取得
        Dim cntmax As Integer = _建築物の階別概要リスト.Where(Function(db) db.階種別 = 階種別 AndAlso db.棟番号 = 棟番号).Select(Function(db) db).Count

        ' When 番号 is already the highest floor, the loop does not run and the list stays empty.
        For i = 番号 + 1 To cntmax
            Dim f床 = Get床面積(棟番号, i, 階種別)
            If Not If(f床?.統合, False) Then
                Exit For
            End If
            li.Add(i)
        Next
        Return li
    End Function
#End Region

End Class
