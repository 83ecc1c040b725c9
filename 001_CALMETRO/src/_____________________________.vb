' A user control that edits four groups of person entries stored under 第二面.構造設備設計一級建築士である旨の表示をした者,
' one group per checkbox and FlowLayoutPanel pair. SetValues binds the application entity,
' rebuilds ten numbered rows in each panel, restores the checkbox states and replays the checkbox
' handler so rows are enabled to match. SaveValues writes the checkbox states and the filled rows
' back into that same bound entity. Each row's designer choices come from Get設計者リスト, and
' SetComboBoxList refreshes them. SetValues must run first, because the other public methods read
' the bound entity.
Imports CALMETRO.Entity

Public Class 入力フォーム_構造設備設計一級建築士である旨の表示をした者
    Inherits CALMETRO.MasterControl

    Property 確認申請書_建築物 As 確認申請書_建築物
    Property CanSet As Boolean

    '-----------------------------------------------------------------
    ' エンティティを更新する
    '-----------------------------------------------------------------
    Public Sub SaveValues()
        ' This reads the entity bound by SetValues, so calling it before SetValues fails on a
        ' Nothing reference.
        With 確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者
            .建築士法第20条の2第1項の表示をした者チェック = CheckBox_建築士法第20条の2第1項の表示をした者.Checked
            ' Each list is replaced by a new list holding only non-empty rows, so a row the user
            ' cleared is removed rather than kept as a blank.
            .建築士法第20条の2第1項の表示をした者 = GetControlValues(FlowLayoutPanel_建築士法第20条の2第1項の表示をした者)

            .建築士法第20条の2第3項の表示をした者チェック = CheckBox_建築士法第20条の2第3項の表示をした者.Checked
            .建築士法第20条の2第3項の表示をした者 = GetControlValues(FlowLayoutPanel_建築士法第20条の2第3項の表示をした者)

            .建築士法第20条の3第1項の表示をした者チェック = CheckBox_建築士法第20条の3第1項の表示をした者.Checked
            .建築士法第20条の3第1項の表示をした者 = GetControlValues(FlowLayoutPanel_建築士法第20条の3第1項の表示をした者)

            .建築士法第20条の3第3項の表示をした者チェック = CheckBox_建築士法第20条の3第3項の表示をした者.Checked
            .建築士法第20条の3第3項の表示をした者 = GetControlValues(FlowLayoutPanel_建築士法第20条の3第3項の表示をした者)
        End With
    End Sub

    '-----------------------------------------------------------------
    ' 画面項目をセットする
    '-----------------------------------------------------------------
    Public Sub SetValues(確認申請書_建築物 As 確認申請書_建築物)
        ' The entity is stored before AddControls runs because Get設計者リスト reads it through this
        ' property.
        Me.確認申請書_建築物 = 確認申請書_建築物

        AddControls(FlowLayoutPanel_建築士法第20条の2第1項の表示をした者, _
                    入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要.Enum_種別.構造_設計, _
                    Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者)
        AddControls(FlowLayoutPanel_建築士法第20条の2第3項の表示をした者, _
                    入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要.Enum_種別.構造_法適合, _
                    Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者)
        AddControls(FlowLayoutPanel_建築士法第20条の3第1項の表示をした者, _
                    入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要.Enum_種別.設備_設計, _
                    Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者)
        AddControls(FlowLayoutPanel_建築士法第20条の3第3項の表示をした者, _
                    入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要.Enum_種別.設備_法適合, _
                    Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者)

        ' A Nothing nullable check value is shown as unchecked.
        Me.CheckBox_建築士法第20条の2第1項の表示をした者.Checked = If(Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック, False)
        Me.CheckBox_建築士法第20条の2第3項の表示をした者.Checked = If(Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック, False)
        Me.CheckBox_建築士法第20条の3第1項の表示をした者.Checked = If(Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック, False)
        Me.CheckBox_建築士法第20条の3第3項の表示をした者.Checked = If(Me.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック, False)
        ' Setting Checked raises CheckedChanged only when the value actually changes, so the
        ' handler is called directly to make sure each panel's rows are enabled or disabled even
        ' when the checkbox already had that state.
        CheckBox_CheckedChanged(Me.CheckBox_建築士法第20条の2第1項の表示をした者, EventArgs.Empty)
        CheckBox_CheckedChanged(Me.CheckBox_建築士法第20条の2第3項の表示をした者, EventArgs.Empty)
        CheckBox_CheckedChanged(Me.CheckBox_建築士法第20条の3第1項の表示をした者, EventArgs.Empty)
        CheckBox_CheckedChanged(Me.CheckBox_建築士法第20条の3第3項の表示をした者, EventArgs.Empty)
    End Sub

    '-----------------------------------------------------------------
    ' 画面項目を追加する
    '-----------------------------------------------------------------
    Private Sub AddControls(panel As System.Windows.Forms.Control,
                            type As 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要.Enum_種別,
                            entityList As List(Of 構造設備設計一級建築士である旨の表示をした者_概要))

        ' Children are copied to an array before Clear so they can be disposed without walking the
        ' live collection. On an empty panel the array has length zero and nothing is disposed.
        Dim oldControls(panel.Controls.Count - 1) As System.Windows.Forms.Control
        panel.Controls.CopyTo(oldControls, 0)
        panel.Controls.Clear()
        For Each oldControl As System.Windows.Forms.Control In oldControls
            oldControl.Dispose()
        Next

        ' One designer list is shared by all ten rows of this panel.
        Dim 設計者リスト = Get設計者リスト()

        ' There are always exactly ten rows, numbered 1 to 10. An entity whose 番号 is Nothing or
        ' outside that range gets no row, and for duplicate numbers only the first match is shown.
        For no As Integer = 1 To 10
            Dim control = New 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要(設計者リスト)
            control.番号 = no
            control.種別 = type
            ' The row number is appended to the label's existing text, so row 3 ends in "3".
            control.Label_種別.Text &= no.ToString
            control.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
            panel.Controls.Add(control)

            ' For example, an entity with 番号 = 3 fills the third row, and rows with no matching
            ' entity stay blank.
            Dim entity = entityList.Find(Function(e) e.番号.HasValue AndAlso e.番号.Value = no)
            If entity IsNot Nothing Then
                control.SetValues(entity)
            End If
        Next
    End Sub

    '-----------------------------------------------------------------
    ' 画面項目をエンティティにセットする
    '-----------------------------------------------------------------
    Private Function GetControlValues(panel As System.Windows.Forms.Control) As List(Of 構造設備設計一級建築士である旨の表示をした者_概要)
        Dim result = New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)

        ' The typed loop variable casts every child, so this relies on the panel holding only rows
        ' created by AddControls.
        For Each control As 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要 In panel.Controls
            Dim entity = control.GetValues
            ' Disabled rows are still collected here, so unchecking a group greys out its rows but
            ' keeps any values they hold in the saved list.
            If Not entity.IsEmpty Then
                result.Add(entity)
            End If
        Next

        Return result
    End Function

    '-----------------------------------------------------------------
    ' 『設計者』コンボボックスの中身を設定する
    '-----------------------------------------------------------------
    Public Sub SetComboBoxList()
        ' Rebuilds every row's choices after the designer data in the entity has changed.
        SetComboBoxList(FlowLayoutPanel_建築士法第20条の2第1項の表示をした者)
        SetComboBoxList(FlowLayoutPanel_建築士法第20条の2第3項の表示をした者)
        SetComboBoxList(FlowLayoutPanel_建築士法第20条の3第1項の表示をした者)
        SetComboBoxList(FlowLayoutPanel_建築士法第20条の3第3項の表示をした者)
    End Sub

    Private Sub SetComboBoxList(panel As System.Windows.Forms.Control)
        ' Each panel gets its own freshly built list.
        Dim 設計者リスト = Get設計者リスト()
        For Each control As 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要 In panel.Controls
            control.設計者リスト = 設計者リスト
        Next
    End Sub

    Private Function Get設計者リスト() As List(Of 代理者_設計者_工事監理者)
        Dim 設計者リスト = New List(Of 代理者_設計者_工事監理者)
        設計者リスト.Add(New 代理者_設計者_工事監理者) '空のレコードを登録
        ' The main designer is added only when it is filled, but every その他の設計者 is added without
        ' that check. For example, a filled designer plus two others gives four entries, with the
        ' blank one first.
        If Not 確認申請書_建築物.第二面.設計者.IsEmpty Then
            設計者リスト.Add(確認申請書_建築物.第二面.設計者)                  '『設計者』を登録
        End If
        For Each その他の設計者 As 代理者_設計者_工事監理者 In 確認申請書_建築物.第二面.その他の設計者   '『その他の設計者』を登録
            設計者リスト.Add(その他の設計者)
        Next
        Return 設計者リスト
    End Function

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築士法第20条の2第1項の表示をした者.CheckedChanged,
                                                                                  CheckBox_建築士法第20条の2第3項の表示をした者.CheckedChanged,
                                                                                  CheckBox_建築士法第20条の3第1項の表示をした者.CheckedChanged,
                                                                                  CheckBox_建築士法第20条の3第3項の表示をした者.CheckedChanged
        Try
            Dim c = CType(sender, NormalCheckBox).Checked
            Dim name = CType(sender, NormalCheckBox).Name

            Dim control As System.Windows.Forms.Control
            ' The sender's Name selects the panel. For any other sender, control stays Nothing,
            ' and the loop below throws into the Catch.
            Select Case name
                Case CheckBox_建築士法第20条の2第1項の表示をした者.Name : control = FlowLayoutPanel_建築士法第20条の2第1項の表示をした者
                Case CheckBox_建築士法第20条の2第3項の表示をした者.Name : control = FlowLayoutPanel_建築士法第20条の2第3項の表示をした者
                Case CheckBox_建築士法第20条の3第1項の表示をした者.Name : control = FlowLayoutPanel_建築士法第20条の3第1項の表示をした者
                Case CheckBox_建築士法第20条の3第3項の表示をした者.Name : control = FlowLayoutPanel_建築士法第20条の3第3項の表示をした者
                Case Else : control = Nothing
            End Select

            ' Every row in the chosen panel gets the checkbox's state as its Enabled value.
            For Each 構造設備設計概要 As 入力フォーム_構造設備設計一級建築士である旨の表示をした者_概要 In control.Controls
                構造設備設計概要.Enabled = c
            Next
        Catch ex As Exception
            ' Exceptions from the handler are passed to the inherited OnError instead of escaping
            ' the event.
            OnError(ex, True)
        End Try
    End Sub

End Class
