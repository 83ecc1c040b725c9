' Handles the floor-area buttons of the building overview form: creating floor rows from the four
' floor-count boxes, deleting a floor row, and moving a row up or down. Each handler first changes
' DataGridView_床面積 and then brings two entity lists into line with it. One is the floor list (階別)
' under this form's 第四面 entry. The other is the 第五面 list, whose entries belong to this building
' through 棟番号. Floors are keyed by 階種別 (F, B, P or M) plus 番号, so deletes and moves renumber
' floors of the same type to keep grid and entities matching, and any exception goes to OnError.
Imports CALMETRO.CommonTools

Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

#Region "コントロール"

#End Region

#Region "Button_階情報を新規作成_Click"

    ''' <summary>
    ''' 床面積_階情報を新規作成
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">System.EventArgs</param>
    Private Sub Button_階情報を新規作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_階情報を新規作成.Click

        ' Text that Convert.ToInt32 cannot parse throws and ends in the Catch, so no rows or
        ' entities change; an empty box counts as 0.
        Try
            '新規作成するデータ件数を設定
            Const p1 As Integer = 0     '地階を除く階数
            ' The four constants are indexes shared by numbers (requested counts),
            ' currentdisplayfolor (all stored floors per type) and currentdisplayfolor_old (stored
            ' floors marked deleted), in the order F, B, P, M used by the counting below.
            Const p2 As Integer = 1     '地階の階数
            Const p3 As Integer = 2     '昇降機塔等の階の数
            Const p4 As Integer = 3     '地階の倉庫等の階の数

            '床面積 階情報設定
            Dim currentdisplayfolor() As Integer = New Integer(3) {}
            Dim currentdisplayfolor_old() As Integer = New Integer(3) {}

            Dim numbers() As Integer = New Integer(3) {}

            If Not String.IsNullOrEmpty(TextBox_階数_地階を除く階数.Text) Then
                numbers(p1) = Convert.ToInt32(TextBox_階数_地階を除く階数.Text)
            End If
            If Not String.IsNullOrEmpty(TextBox_階数_地階の階数.Text) Then
                numbers(p2) = Convert.ToInt32(TextBox_階数_地階の階数.Text)
            End If
            If Not String.IsNullOrEmpty(TextBox_階数_昇降機塔等の階の数.Text) Then
                numbers(p3) = Convert.ToInt32(TextBox_階数_昇降機塔等の階の数.Text)
            End If
            If Not String.IsNullOrEmpty(TextBox_階数_地階の倉庫等の階の数.Text) Then
                numbers(p4) = Convert.ToInt32(TextBox_階数_地階の倉庫等の階の数.Text)
            End If

            ' The four counts together must stay at 99 or less; on 100 or more the user is warned,
            ' focus goes to the first box and nothing is changed.
            If numbers(p1) + numbers(p2) + numbers(p3) + numbers(p4) >= 100 Then
                MessageBox.Show("階数の合計は99以下で設定してください。", "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox_階数_地階を除く階数.Focus()
                Return
            End If

            '値を取得してデータが存在しない場合は初期化して値を設定
            Dim detail As CALMETRO.Entity.確認申請書_建築物_建築物別概要 = GetValues()

            ' Counted before StoriesChange rebuilds the grid, so these describe the floors stored
            ' before this click; the message at the end compares them with the requested counts.
            currentdisplayfolor(p1) = detail.床面積.階別.FindAll(Function(p) p.階種別 = "F").Count()
            currentdisplayfolor(p2) = detail.床面積.階別.FindAll(Function(p) p.階種別 = "B").Count()
            currentdisplayfolor(p3) = detail.床面積.階別.FindAll(Function(p) p.階種別 = "P").Count()
            currentdisplayfolor(p4) = detail.床面積.階別.FindAll(Function(p) p.階種別 = "M").Count()

            ' Floors already marked deleted are counted separately so that stored minus deleted
            ' gives the active floors per type, e.g. 5 stored F floors with 2 flagged gives 3
            ' active.
            currentdisplayfolor_old(p1) = detail.床面積.階別.FindAll(Function(p) p.削除フラグ IsNot Nothing AndAlso p.削除フラグ = True AndAlso p.階種別 = "F").Count()
            currentdisplayfolor_old(p2) = detail.床面積.階別.FindAll(Function(p) p.削除フラグ IsNot Nothing AndAlso p.削除フラグ = True AndAlso p.階種別 = "B").Count()
            currentdisplayfolor_old(p3) = detail.床面積.階別.FindAll(Function(p) p.削除フラグ IsNot Nothing AndAlso p.削除フラグ = True AndAlso p.階種別 = "P").Count()
            currentdisplayfolor_old(p4) = detail.床面積.階別.FindAll(Function(p) p.削除フラグ IsNot Nothing AndAlso p.削除フラグ = True AndAlso p.階種別 = "M").Count()

            '指定された数分データを生成
            DataGridView_床面積.StoriesChange(ValInt(TextBox_階数_昇降機塔等の階の数.Text),
                                             ValInt(TextBox_階数_地階を除く階数.Text),
                                             ValInt(TextBox_階数_地階の階数.Text),
                                             ValInt(TextBox_階数_地階の倉庫等の階の数.Text))

            ' StoriesChange takes the counts in the order P, F, B, M, not the index order above.
            ' ReGridStatusProgram stays True while the loop writes cells and is cleared before
            ' SetGridStatus runs with ResponseFlg set.
            Me.DataGridView_床面積.ReGridStatusProgram = True

            ' For each grid row, the stored floor with the same 番号 and 階種別 is looked up, and a 第五面
            ' entry for this building is updated or created, so every grid row ends with a
            ' matching entry in both lists.
            For Each row As DataGridViewRow In Me.DataGridView_床面積.Rows
                Dim csb_設備種別 As Integer = ValInt(row.Cells("床面積_階番号").Value)
                Dim s_設備種別 As String = row.Cells("床面積_階種別").Value.ToString
                Dim 建物階名 As String = If(row.Cells("床面積_階名").Value Is Nothing, String.Empty, row.Cells("床面積_階名").Value.ToString)
                ' 統合 and the deleted state are read from the row as text: "True" in 床面積_統合 and "1"
                ' in 床面積_状態.
                Dim is_統合 As Boolean = If(row.Cells("床面積_統合").Value.ToString = "True", 1, 0)
                Dim b_フラグ As Boolean = If(row.Cells("床面積_状態").Value.ToString = "1", 1, 0)

                ' 第四面
                Dim db_建物 = detail.床面積.階別.Find(Function(p) p.番号.Value = csb_設備種別 AndAlso p.階種別.Equals(s_設備種別))

                ' An existing floor overwrites the row's name and area cells, so stored values
                ' replace what StoriesChange put in the row.
                If db_建物 IsNot Nothing Then
                    row.Cells("床面積_階名").Value = db_建物.階名
                    row.Cells("床面積_申請部分").Value = db_建物.申請部分
                    row.Cells("床面積_申請以外の部分").Value = db_建物.申請以外の部分
                    row.Cells("床面積_合計").Value = db_建物.合計
                Else
                    ' The new floor holds only its key and flags; its name and area values are
                    ' left unset.
                    db_建物 = New Entity.確認申請書_建築物_建築物別概要_床面積_階

                    db_建物.番号 = New Integer?(csb_設備種別)
                    db_建物.階種別 = s_設備種別
                    db_建物.削除フラグ = New Boolean?(b_フラグ)
                    db_建物.統合 = New Boolean?(is_統合)

                    ' The new floor is added to the 第四面 entry whose 番号 equals _番号.
                    _申請書_確認申請書_建築物.確認申請書_建築物.第四面.Where(Function(db) db.番号.Value = _番号).Select(Function(db) db).FirstOrDefault().床面積.階別.Add(db_建物)

                End If

                ' 第五面
                Dim db_建物の階別概要 = Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面.Find(Function(p) p.番号 = csb_設備種別 AndAlso p.階種別 = s_設備種別 AndAlso p.棟番号 = Me.番号.Value)
                ' An existing 第五面 entry takes the row's current floor name and deleted state,
                ' keeping renamed or re-flagged floors in step.
                If db_建物の階別概要 IsNot Nothing Then
                    'データが存在する場合
                    db_建物の階別概要.階 = 建物階名
                    db_建物の階別概要.削除フラグ = New Boolean?(b_フラグ)
                Else
                    ' A new 第五面 entry is tied to this form through 棟番号 and carries the row's name
                    ' and deleted state.
                    db_建物の階別概要 = New Entity.確認申請書_建築物_建築物の階別概要

                    db_建物の階別概要.番号 = New Integer?(csb_設備種別)
                    db_建物の階別概要.階種別 = s_設備種別
                    db_建物の階別概要.棟番号 = New Integer?(Me.番号.Value)
                    db_建物の階別概要.階 = 建物階名
                    db_建物の階別概要.削除フラグ = New Boolean?(b_フラグ)

                    Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面.Add(db_建物の階別概要)

                End If

            Next

            Me.DataGridView_床面積.ReGridStatusProgram = False
            Me.DataGridView_床面積.ResponseFlg = True
            Me.DataGridView_床面積.SetGridStatus()
            Me.DataGridView_床面積.ResponseFlg = False

            ' Sorting by building, floor type and number puts entries appended in the loop in
            ' order among the existing ones.
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面 =
                Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面.OrderBy(Function(p) p.棟番号.Value).ThenBy(Function(p) p.階種別).ThenBy(Function(p) p.番号).ToList()

            'メッセージ初期化
            Dim Msg As String = String.Empty

            ' When every type's active count already equals its request and at least one request
            ' is nonzero, only the 'already created' message is shown. Example: F with 5 stored, 2
            ' deleted and 3 requested gives 5 - 2 = 3, so this branch is taken if the other types
            ' match too.
            If currentdisplayfolor(p1) - currentdisplayfolor_old(p1) = numbers(p1) AndAlso currentdisplayfolor(p2) - currentdisplayfolor_old(p2) = numbers(p2) AndAlso currentdisplayfolor(p3) - currentdisplayfolor_old(p3) = numbers(p3) AndAlso currentdisplayfolor(p4) - currentdisplayfolor_old(p4) = numbers(p4) Then
                If numbers(p1) <> 0 OrElse numbers(p2) <> 0 OrElse numbers(p3) <> 0 OrElse numbers(p4) <> 0 Then
                    Msg = "第五面は作成済です。"
                    GoTo ShowMessage
                End If
            End If

            '第五面（地階を除く）
            If currentdisplayfolor(p1) - currentdisplayfolor_old(p1) <> numbers(p1) Then
                '変更あり
                If currentdisplayfolor(p1) - currentdisplayfolor_old(p1) = 0 Then
                    '新規作成
                    Msg &= String.Format("{0}階分の第五面（地階を除く）が作成されました。", numbers(p1) - (currentdisplayfolor(p1) - currentdisplayfolor_old(p1)))
                ElseIf currentdisplayfolor(p1) - currentdisplayfolor_old(p1) > numbers(p1) Then
                    '削除
                    Msg &= String.Format("{0}階分の第五面（地階を除く）を削除対象としました。", currentdisplayfolor(p1) - currentdisplayfolor_old(p1) - numbers(p1))
                ElseIf currentdisplayfolor(p1) - currentdisplayfolor_old(p1) < numbers(p1) Then
                    '追加
                    Msg &= String.Format("{0}階分の第五面（地階を除く）を追加しました。", numbers(p1) - (currentdisplayfolor(p1) - currentdisplayfolor_old(p1)))
                End If

            End If

            '第五面（地階）
            If currentdisplayfolor(p2) - currentdisplayfolor_old(p2) <> numbers(p2) Then
                '変更あり
                If currentdisplayfolor(p2) - currentdisplayfolor_old(p2) = 0 Then
                    '新規作成
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    ' Each type builds its line the same way from active = stored minus deleted:
                    ' active 0 reports the requested count as created, active above the request
                    ' reports the surplus as marked for deletion, active below reports the
                    ' shortfall as added. Example: active 3 with 1 requested gives 2 marked; with
                    ' 5 requested, 2 added. Lines after the first are separated by vbCrLf.
                    Msg &= String.Format("{0}階分の第五面（地階）が作成されました。", numbers(p2) - (currentdisplayfolor(p2) - currentdisplayfolor_old(p2)))
                ElseIf currentdisplayfolor(p2) - currentdisplayfolor_old(p2) > numbers(p2) Then
                    '削除
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（地階）を削除対象としました。", currentdisplayfolor(p2) - currentdisplayfolor_old(p2) - numbers(p2))
                ElseIf currentdisplayfolor(p2) - currentdisplayfolor_old(p2) < numbers(p2) Then
                    '追加
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（地階）を追加しました。", numbers(p2) - (currentdisplayfolor(p2) - currentdisplayfolor_old(p2)))
                End If

            End If

            '第五面（昇降機塔等）
            If currentdisplayfolor(p3) - currentdisplayfolor_old(p3) <> numbers(p3) Then
                '変更あり
                If currentdisplayfolor(p3) - currentdisplayfolor_old(p3) = 0 Then
                    '新規作成
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（昇降機塔等）が作成されました。", numbers(p3) - (currentdisplayfolor(p3) - currentdisplayfolor_old(p3)))
                ElseIf currentdisplayfolor(p3) - currentdisplayfolor_old(p3) > numbers(p3) Then
                    '削除
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（昇降機塔等）を削除対象としました。", currentdisplayfolor(p3) - currentdisplayfolor_old(p3) - numbers(p3))
                ElseIf currentdisplayfolor(p3) - currentdisplayfolor_old(p3) < numbers(p3) Then
                    '追加
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（昇降機塔等）を追加しました。", numbers(p3) - (currentdisplayfolor(p3) - currentdisplayfolor_old(p3)))
                End If
            End If

            '第五面（地階の倉庫等）
            If currentdisplayfolor(p4) - currentdisplayfolor_old(p4) <> numbers(p4) Then
                '変更あり
                If currentdisplayfolor(p4) - currentdisplayfolor_old(p4) = 0 Then
                    '新規作成
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（地階の倉庫等）が作成されました。", numbers(p4) - (currentdisplayfolor(p4) - currentdisplayfolor_old(p4)))
                ElseIf currentdisplayfolor(p4) - currentdisplayfolor_old(p4) > numbers(p4) Then
                    '削除
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（地階の倉庫等）を削除対象としました。", currentdisplayfolor(p4) - currentdisplayfolor_old(p4) - numbers(p4))
                ElseIf currentdisplayfolor(p4) - currentdisplayfolor_old(p4) < numbers(p4) Then
                    '追加
                    Msg &= If(Msg <> String.Empty, vbCrLf, "")
                    Msg &= String.Format("{0}階分の第五面（地階の倉庫等）を追加しました。", numbers(p4) - (currentdisplayfolor(p4) - currentdisplayfolor_old(p4)))
                End If
            End If

            ' The 'not entered' message appears only when no line was built and every count is 0;
            ' with all counts 0 but floors still active, the deletion lines above are shown
            ' instead.
            If Msg = String.Empty AndAlso numbers(p1) = 0 AndAlso numbers(p2) = 0 AndAlso numbers(p3) = 0 AndAlso numbers(p4) = 0 Then
                Msg &= String.Format("{0}が入力されていません。", "階数")
            End If

' The 'already created' branch jumps here, skipping the per-type comparisons.
ShowMessage:
            MessageBox.Show(Msg, "第五面作成", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "Button_階削除_Click"

    ''' <summary>
    ''' 床面積_階情報を削除
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">System.EventArgs</param>
    Private Sub Button_階削除_Click(sender As Object, e As EventArgs) Handles Button_階削除.Click
        Try
            Dim selectedRow As DataGridViewRow = DataGridView_床面積.CurrentRow
            If selectedRow Is Nothing Then
                Return
            End If

            ' Number and type are read before DeleteRows because the row is gone afterwards; if
            ' the grid refuses the delete, neither entity list is touched.
            Dim csb_設備種別 As Integer = ValInt(selectedRow.Cells("床面積_階番号").Value)
            Dim s_設備種別 As String = selectedRow.Cells("床面積_階種別").Value.ToString

            If Not DataGridView_床面積.DeleteRows(selectedRow.Index) Then
                Return
            End If

            ' Removing the floor and then lowering every later floor of the same type by 1 keeps
            ' numbers contiguous. Example: deleting F 2 from F 1 to 4 leaves F 1, 2, 3, the old 3
            ' and 4 having been renumbered.
            Dim db_建物 = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue = True AndAlso p.番号.Value = 番号.Value).床面積
            db_建物.階別.RemoveAll(Function(p) p.階種別 = s_設備種別 AndAlso p.番号 = csb_設備種別)
            For Each 階 In db_建物.階別.Where(Function(p) p.階種別 = s_設備種別 AndAlso p.番号 > csb_設備種別)
                階.番号 = 階.番号.Value - 1
            Next

            ' After renumbering, this looks for a deleted-flagged floor that now holds the removed
            ' floor's type and number and clears its 統合 flag.
            Dim db_建物の階別概要 = db_建物.階別.Find(Function(p) p.削除フラグ = True AndAlso p.階種別 = s_設備種別 AndAlso p.番号 = csb_設備種別)

            If db_建物の階別概要 IsNot Nothing Then
                db_建物の階別概要.統合 = New Boolean?(False)
            End If

            ' Active 第五面 entries of this type and building are collected before the removal; only
            ' these are renumbered, while the removal itself targets entries flagged as deleted
            ' that carry the removed number.
            Dim db_建物の階別概要_tmp As List(Of CALMETRO.Entity.確認申請書_建築物_建築物の階別概要) = Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面.Where(Function(p) (p.削除フラグ Is Nothing OrElse p.削除フラグ = False) AndAlso p.階種別 = s_設備種別 AndAlso p.棟番号 = Me.番号.Value).ToList()

            Me.申請書_確認申請書_建築物.確認申請書_建築物.第五面.RemoveAll(Function(p) p.削除フラグ = True AndAlso p.階種別 = s_設備種別 AndAlso p.番号 = csb_設備種別 AndAlso p.棟番号 = Me.番号.Value)
            For Each 階別概要 In db_建物の階別概要_tmp.Where(Function(p) p.番号 > csb_設備種別)
                階別概要.番号 = 階別概要.番号.Value - 1
            Next

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

#End Region

#Region "Button_階上移動_Click"

    ''' <summary>
    ''' 床面積_階上移動
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">System.EventArgs</param>
    Private Sub Button_階上移動_Click(sender As Object, e As EventArgs) Handles Button_階上移動.Click
        Try
            Dim selectedRow As DataGridViewRow = DataGridView_床面積.CurrentRow
            If selectedRow Is Nothing Then
                Return
            End If

            Dim csb_設備種別 As Integer = ValInt(selectedRow.Cells("床面積_階番号").Value)
            Dim s_設備種別 As String = selectedRow.Cells("床面積_階種別").Value.ToString

            ' Number and type are captured before RowsUp; when the grid cannot move the row, the
            ' entities stay as they are.
            If Not DataGridView_床面積.RowsUp(selectedRow.Index) Then
                Return
            End If

            ' 階移動 receives True for an up move of P or F and False for B or M; the down handler
            ' passes the opposite values. Other types get no entity update after the grid move.
            If s_設備種別 = "P" OrElse s_設備種別 = "F" Then
                階移動(s_設備種別, csb_設備種別, True)
            ElseIf s_設備種別 = "B" OrElse s_設備種別 = "M" Then
                階移動(s_設備種別, csb_設備種別, False)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "Button_階下移動_Click"

    ''' <summary>
    ''' 床面積_階下移動
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">System.EventArgs</param>
    Private Sub Button_階下移動_Click(sender As Object, e As EventArgs) Handles Button_階下移動.Click
        Try
            Dim selectedRow As DataGridViewRow = DataGridView_床面積.CurrentRow
            If selectedRow Is Nothing Then
                Return
            End If

            Dim csb_設備種別 As Integer = ValInt(selectedRow.Cells("床面積_階番号").Value)
            Dim s_設備種別 As String = selectedRow.Cells("床面積_階種別").Value.ToString

            ' As in the up handler, the grid moves first and 階移動 runs only when RowsDown succeeds.
            If Not DataGridView_床面積.RowsDown(selectedRow.Index) Then
                Return
            End If

            ' Flags are the reverse of the up handler: False for P and F, True for B and M.
            If s_設備種別 = "P" OrElse s_設備種別 = "F" Then
                階移動(s_設備種別, csb_設備種別, False)
            ElseIf s_設備種別 = "B" OrElse s_設備種別 = "M" Then
                階移動(s_設備種別, csb_設備種別, True)
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

#End Region
End Class
