' Event handlers for a building-overview input form, acting only on the form's own controls. Two
' radio-button pairs each turn a group of special-case fields on, or clear and turn them off. Ten
' category buttons each open a selection dialog and copy the chosen key into a label and the
' chosen value, cut to 100 characters by strCut, into a paired text box. Six fire-zone checkboxes
' behave as a group where at most one stays checked. The remaining buttons open master reference
' dialogs that fill text boxes, or master edit dialogs seeded from them; most handlers pass any
' exception to OnError with True.
Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

#Region "イベント"

    ''' <summary>
    ''' ラジオボタン_審査の特例の適用の有無_有・無 チェック変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub RadioButton_審査の特例の適用の有無_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_審査の特例の適用の有無_無.CheckedChanged, RadioButton_審査の特例の適用の有無_有.CheckedChanged

        ' Both 有 and 無 are wired to this handler, so one switch raises it twice (once for the
        ' button losing its check, once for the one gaining it). It reads the state of 有 rather
        ' than the sender, so both runs reach the same result. When neither button is checked, the
        ' disable branch runs.
        If Me.RadioButton_審査の特例の適用の有無_有.Checked = True Then

            Me.CheckBox_確認の特例_審査の特例の区分_1.Enabled = True
            Me.CheckBox_確認の特例_審査の特例の区分_2.Enabled = True
            Me.TextBox_確認の特例_構造設計一級建築士_氏名.Enabled = True
            Me.TextBox_確認の特例_構造設計一級建築士_資格.Enabled = True

        Else

            ' Values are cleared as well as disabled, so a switched-off group never keeps entries
            ' made while it was on.
            Me.CheckBox_確認の特例_審査の特例の区分_1.Checked = False
            Me.CheckBox_確認の特例_審査の特例の区分_2.Checked = False
            Me.CheckBox_確認の特例_審査の特例の区分_1.Enabled = False
            Me.CheckBox_確認の特例_審査の特例の区分_2.Enabled = False
            Me.TextBox_確認の特例_構造設計一級建築士_氏名.Text = String.Empty
            Me.TextBox_確認の特例_構造設計一級建築士_資格.Text = String.Empty
            Me.TextBox_確認の特例_構造設計一級建築士_氏名.Enabled = False
            Me.TextBox_確認の特例_構造設計一級建築士_資格.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' ラジオボタン_確認の特例の適用の有無_有・無 チェック変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub RadioButton_確認の特例の適用の有無_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_確認の特例の適用の有無_無.CheckedChanged, RadioButton_確認の特例の適用の有無_有.CheckedChanged

        ' Same pattern as the handler above: the state of 有 alone decides, so the double firing
        ' from the 有/無 pair is harmless.
        If Me.RadioButton_確認の特例の適用の有無_有.Checked = True Then

            Me.ComboBox_確認の特例_建築物の区分.Enabled = True
            Me.TextBox_確認の特例_当該認定形式の認定番号.Enabled = True
            Me.RadioButton_適合する一連の規定の区分_イ.Enabled = True
            Me.RadioButton_適合する一連の規定の区分_ロ.Enabled = True
            Me.TextBox_確認の特例_当該認証形式部材の認証番号.Enabled = True

        Else

            ' Clearing the combo box text and unchecking both イ and ロ leaves the group with no
            ' selection, so turning 有 back on starts from blank fields.
            Me.ComboBox_確認の特例_建築物の区分.Text = String.Empty
            Me.TextBox_確認の特例_当該認定形式の認定番号.Text = String.Empty
            Me.RadioButton_適合する一連の規定の区分_イ.Checked = False
            Me.RadioButton_適合する一連の規定の区分_ロ.Checked = False
            Me.TextBox_確認の特例_当該認証形式部材の認証番号.Text = String.Empty
            Me.ComboBox_確認の特例_建築物の区分.Enabled = False
            Me.TextBox_確認の特例_当該認定形式の認定番号.Enabled = False
            Me.RadioButton_適合する一連の規定の区分_イ.Enabled = False
            Me.RadioButton_適合する一連の規定の区分_ロ.Enabled = False
            Me.TextBox_確認の特例_当該認証形式部材の認証番号.Enabled = False

        End If

    End Sub

#Region "共通関数"

    ''' <summary>
    ''' str文字数を切り捨て
    ''' </summary>
    ''' <param name="str"></param>
    ''' <param name="cnt"></param>
    ''' <returns></returns>
    Private Function strCut(ByVal str As String, ByVal cnt As Integer) As String
        ' The return variable is preset so that, if the Try block throws, the function still
        ' returns String.Empty after OnError runs. For example, a negative cnt with non-empty
        ' input makes Substring throw and ends here.
        strCut = String.Empty
        Try
            ' Null and empty input both give String.Empty, never Nothing.
            If String.IsNullOrEmpty(str) Then Return String.Empty
            ' Keeps the first cnt UTF-16 characters. For example, "ABCDE" with cnt 3 gives "ABC",
            ' while with cnt 5 or more it is returned unchanged.
            If str.Length > cnt Then
                Return str.Substring(0, cnt)
            Else
                Return str
            End If

        Catch ex As Exception
            ' After reporting, control leaves the function with the String.Empty preset above.
            Me.OnError(ex, True)
        End Try
    End Function


#End Region

#Region "用途区分選択"

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（1つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_1.Click

        Try

            ' The dialog is built for the 建築物 genre; every slot's button below uses this same
            ' genre.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            ' On cancel nothing on the form changes, so an earlier selection in this slot is kept.
            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_1.Text = form.Selected.Key
                ' Only the display value is cut. A 120-character value keeps its first 100
                ' characters, while the key goes to the label unchanged.
                Me.TextBox_用途_区分_1.Text = strCut(form.Selected.Value, 100)
            End If

            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' by hand.
            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（2つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_2.Click
        Try

            ' Same flow as slot 1, writing into the slot 2 label and text box.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_2.Text = form.Selected.Key
                Me.TextBox_用途_区分_2.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（3つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_3.Click
        Try

            ' Slot 3 follows the slot 1 flow. Each of the ten handlers touches only its own label
            ' and text box pair.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_3.Text = form.Selected.Key
                Me.TextBox_用途_区分_3.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（4つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_4.Click
        Try

            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_4.Text = form.Selected.Key
                Me.TextBox_用途_区分_4.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（5つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_5.Click
        Try

            ' Slot 5 follows the slot 1 flow, including the 100-character cut.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_5.Text = form.Selected.Key
                Me.TextBox_用途_区分_5.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（6つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_6.Click
        Try

            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_6.Text = form.Selected.Key
                Me.TextBox_用途_区分_6.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（7つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_7.Click
        Try

            ' Slot 7 follows the slot 1 flow.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_7.Text = form.Selected.Key
                Me.TextBox_用途_区分_7.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（8つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_8.Click
        Try

            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_8.Text = form.Selected.Key
                Me.TextBox_用途_区分_8.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（9つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_9.Click
        Try

            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_9.Text = form.Selected.Key
                Me.TextBox_用途_区分_9.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 用途区分選択ダイアログを表示し、選択された用途区分を設定する（10つ目）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Button_用途区分選択_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_用途区分選択_10.Click
        Try

            ' Slot 10 follows the slot 1 flow and is the last slot.
            Dim form As New 用途区分選択ダイアログ(用途区分選択ダイアログ.UseGenre.建築物)
            form.ShowDialog(Me)

            If Not form.IsCancel Then
                'ダイアログで選択されている場合
                Me.Label_用途_区分_10.Text = form.Selected.Key
                Me.TextBox_用途_区分_10.Text = strCut(form.Selected.Value, 100)
            End If

            form.Dispose()
            form = Nothing

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "防火地域"

    ''' <summary>
    ''' チェックボックス防火地域または準防火地域における対策の状況 チェック変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CheckBox_防火地域又は準防火地域における対策の状況_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物.CheckedChanged, _
        CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物.CheckedChanged, _
        CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物.CheckedChanged, _
        CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物.CheckedChanged, _
        CheckBox_防火地域又は準防火地域における対策の状況_その他.CheckedChanged, _
        CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない.CheckedChanged

        ' The cast assumes the sender is a CheckBox, which holds for all six controls listed in
        ' Handles.
        Dim cb As CheckBox = DirectCast(sender, CheckBox)

        ' Only a newly checked box triggers the reset. Unchecking a box changes nothing else, so
        ' the group can end with zero or one box checked. The clearing below raises this handler
        ' again for each box that changes, but those calls see Checked = False and do nothing.
        If cb.Checked Then

            '選択肢のチェックを全て外す
            Me.CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物.Checked = False
            Me.CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物.Checked = False
            Me.CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物.Checked = False
            Me.CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物.Checked = False
            Me.CheckBox_防火地域又は準防火地域における対策の状況_その他.Checked = False
            Me.CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない.Checked = False

            '選択されたCheckBoxをチェック
            RemoveHandler cb.CheckedChanged, AddressOf CheckBox_防火地域又は準防火地域における対策の状況_CheckedChanged
            ' The handler is detached first because setting this box back to True would otherwise
            ' re-enter the handler, clear the box again and repeat without end. Example: with
            ' 耐火建築物 checked, the user checks その他. All six boxes are cleared, その他 is rechecked, and
            ' only その他 remains.
            cb.Checked = True
            ' Reattaching restores the handler so that later clicks on this box are handled.
            AddHandler cb.CheckedChanged, AddressOf CheckBox_防火地域又は準防火地域における対策の状況_CheckedChanged

        End If

    End Sub

#End Region

#Region "建築設備の種類"
    ''' <summary>
    ''' Only an OK result replaces the text with SelectedItemValue; any other result leaves the text
    ''' box unchanged. Using disposes the dialog either way.
    ''' </summary>
    Private Sub Button_建築設備の種類_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_建築設備の種類_参照.Click
        Try
            Using form As New 建築設備の種類複数選択ダイアログ
                If form.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    Me.TextBox_建築設備の種類.Text = form.SelectedItemValue
                End If
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the master editor for the equipment-type master, seeded with the current text box
    ''' value.
    ''' </summary>
    Private Sub Button_建築設備の種類_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_建築設備の種類_登録.Click
        Try
            ' The dialog gets the current text, the master kind and the request type. Nothing is
            ' read back from it afterwards, so the text box is not changed here.
            Using dialog As New マスタ編集ダイアログ(Me.TextBox_建築設備の種類.Text, GlobalConst.マスタ種別.建築設備の種類, マスタ編集ダイアログ.RequestTypes.確認申請)
                ' Unlike the reference button above, this dialog is shown without passing the form
                ' as owner.
                dialog.ShowDialog()
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#End Region

#Region "屋根_外壁_軒裏"

    ''' <summary>
    ''' Roof reference: an OK result copies the dialog's Value into the roof text box.
    ''' </summary>
    Private Sub Button_屋根_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_屋根_参照.Click
        Try
            ' The same reference dialog class serves roof, outer wall and eaves. The master kind
            ' passed here is the only thing that selects which list it shows.
            Using form As New マスタ参照ダイアログ_屋根_外壁_軒裏(CALMETRO.GlobalConst.マスタ種別.屋根, CALMETRO.GlobalConst.申請書種別.確認申請書)

                If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.TextBox_屋根.Text = form.Value
                End If
            End Using

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the master editor for the roof master, seeded with the roof text box value. The result
    ''' is not read back.
    ''' </summary>
    Private Sub Button_屋根_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_屋根_登録.Click
        Try
            Using form As New マスタ編集ダイアログ(Me.TextBox_屋根.Text, CALMETRO.GlobalConst.マスタ種別.屋根, マスタ編集ダイアログ.RequestTypes.確認申請)
                form.ShowDialog()
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_外壁_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_外壁_参照.Click
        Try
            ' Outer-wall reference: same flow as the roof button, with the 外壁 master kind.
            Using form As New マスタ参照ダイアログ_屋根_外壁_軒裏(CALMETRO.GlobalConst.マスタ種別.外壁, CALMETRO.GlobalConst.申請書種別.確認申請書)

                If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.TextBox_外壁.Text = form.Value
                End If
            End Using

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_外壁_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_外壁_登録.Click
        Try
            ' Outer-wall edit: same flow as the roof edit button, seeded from the outer-wall text
            ' box.
            Using form As New マスタ編集ダイアログ(Me.TextBox_外壁.Text, CALMETRO.GlobalConst.マスタ種別.外壁, マスタ編集ダイアログ.RequestTypes.確認申請)
                form.ShowDialog()
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_軒裏_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_軒裏_参照.Click
        Try
            ' Eaves reference: same flow as the roof button, with the 軒裏 master kind. An OK result
            ' fills the eaves text box.
            Using form As New マスタ参照ダイアログ_屋根_外壁_軒裏(CALMETRO.GlobalConst.マスタ種別.軒裏, CALMETRO.GlobalConst.申請書種別.確認申請書)

                If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.TextBox_軒裏.Text = form.Value
                End If
            End Using

        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_軒裏_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_軒裏_登録.Click
        Try
            ' Eaves edit: same flow as the roof edit button. The dialog's outcome is not read back
            ' into the form.
            Using form As New マスタ編集ダイアログ(Me.TextBox_軒裏.Text, CALMETRO.GlobalConst.マスタ種別.軒裏, マスタ編集ダイアログ.RequestTypes.確認申請)
                form.ShowDialog()
            End Using
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub


#End Region


#End Region

End Class
