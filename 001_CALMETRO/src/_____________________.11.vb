' Keeps the third-page form's floor-area totals and dependent choices consistent as the user
' edits. Each area category has an applied-part box and a non-applied-part box. Their TextChanged
' handlers call 延べ面積の合計 with the same pair and total label, so the label is rebuilt from both
' boxes whichever one changed. Checkbox and radio handlers enable, disable or clear related
' choices: 新築 is kept apart from the other work types, and the zoning subtypes follow the
' in-city-planning-area choice. Button handlers open modal dialogs to pick use categories or to
' look up and register master entries, and every event handler routes exceptions to OnError
' instead of letting them escape.
Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl


#Region "延べ面積欄計算"
    'その他の不算入
    Private Sub TextBox_延べ面積_その他の不算入部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_その他の不算入部分_申請以外の部分.TextChanged
        ' Both boxes are passed in the same order from either handler, so the result never depends
        ' on which box fired the event.
        Try
            延べ面積の合計(TextBox_延べ面積_その他の不算入部分_申請部分, TextBox_延べ面積_その他の不算入部分_申請以外の部分, Label_延べ面積_その他の不算入部分_合計_表示)
        Catch ex As Exception
            ' A failed recalculation is handed to OnError rather than propagating out of the
            ' TextChanged event.
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Editing the applied part triggers the same full recalculation as editing the non-applied
    ''' part, keeping the pair's total current.
    ''' </summary>
    Private Sub TextBox_延べ面積_その他の不算入部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_その他の不算入部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_その他の不算入部分_申請部分, TextBox_延べ面積_その他の不算入部分_申請以外の部分, Label_延べ面積_その他の不算入部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '住宅
    Private Sub TextBox_延べ面積_住宅の部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_住宅の部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_住宅の部分_申請部分, TextBox_延べ面積_住宅の部分_申請以外の部分, Label_延べ面積_住宅の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same pairing rule as above: both boxes of the housing row feed one total label.
    ''' </summary>
    Private Sub TextBox_延べ面積_住宅の部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_住宅の部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_住宅の部分_申請部分, TextBox_延べ面積_住宅の部分_申請以外の部分, Label_延べ面積_住宅の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '老人
    Private Sub TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_老人ホームに類するものの部分_申請部分, TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分, Label_延べ面積_老人ホームに類するものの部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_老人ホームに類するものの部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_老人ホームに類するものの部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_老人ホームに類するものの部分_申請部分, TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分, Label_延べ面積_老人ホームに類するものの部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '備蓄倉庫
    Private Sub TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_備蓄倉庫の部分_申請部分, TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分, Label_延べ面積_備蓄倉庫の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_備蓄倉庫の部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_備蓄倉庫の部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_備蓄倉庫の部分_申請部分, TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分, Label_延べ面積_備蓄倉庫の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '宅配ボックス
    Private Sub TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_宅配ボックスの設置部分_申請部分, TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分, Label_延べ面積_宅配ボックスの設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_宅配ボックスの設置部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_宅配ボックスの設置部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_宅配ボックスの設置部分_申請部分, TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分, Label_延べ面積_宅配ボックスの設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '自動車車庫等の部分
    Private Sub TextBox_延べ面積_自動車車庫等の部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_自動車車庫等の部分_申請部分, TextBox_延べ面積_自動車車庫等の部分_申請以外の部分, Label_延べ面積_自動車車庫等の部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '自家発電設備の設置部分
    Private Sub TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_自家発電設備の設置部分_申請部分, TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分, Label_延べ面積_自家発電設備の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_自家発電設備の設置部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_自家発電設備の設置部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_自家発電設備の設置部分_申請部分, TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分, Label_延べ面積_自家発電設備の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '蓄電池の設置部分
    Private Sub TextBox_延べ面積_蓄電池の設置部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_蓄電池の設置部分_申請部分, TextBox_延べ面積_蓄電池の設置部分_申請以外の部分, Label_延べ面積_蓄電池の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_蓄電池の設置部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_蓄電池の設置部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_蓄電池の設置部分_申請部分, TextBox_延べ面積_蓄電池の設置部分_申請以外の部分, Label_延べ面積_蓄電池の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    '貯水槽の設置部分
    Private Sub TextBox_延べ面積_貯水槽の設置部分_申請以外の部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_貯水槽の設置部分_申請部分, TextBox_延べ面積_貯水槽の設置部分_申請以外の部分, Label_延べ面積_貯水槽の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_延べ面積_貯水槽の設置部分_申請部分_TextChanged(sender As Object, e As EventArgs) Handles TextBox_延べ面積_貯水槽の設置部分_申請部分.TextChanged
        Try
            延べ面積の合計(TextBox_延べ面積_貯水槽の設置部分_申請部分, TextBox_延べ面積_貯水槽の設置部分_申請以外の部分, Label_延べ面積_貯水槽の設置部分_合計_表示)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    ''' <summary>
    ''' Sums two nullable decimal inputs into resultLabel. An empty pair clears the label, and a
    ''' half-filled pair treats the missing side as zero. For example, 12.5 and 0.25 give "12.75",
    ''' and 1000 with the other box empty gives "1,000.00" under a culture that groups digits with
    ''' commas.
    ''' </summary>
    Private Sub 延べ面積の合計(textBox1 As NumberTextBox, textBox2 As NumberTextBox, resultLabel As NormalLabel)

        ' The label is blanked only when both boxes have no value, so an untouched row shows
        ' nothing instead of "0.00".
        If textBox1.DecimalValue Is Nothing AndAlso textBox2.DecimalValue Is Nothing Then
            resultLabel.Text = String.Empty
        Else
            ' If(value, 0D) substitutes zero for a missing side. With 300 and Nothing, the sum is
            ' 300 + 0 = 300.
            Dim 計算結果 As Decimal = (If(textBox1.DecimalValue, 0D)) + (If(textBox2.DecimalValue, 0D))
            ' N2 uses the current culture's group and decimal separators and always shows two
            ' decimal places, so 1234.5 is displayed as "1,234.50" in a comma-grouping culture.
            resultLabel.Text = 計算結果.ToString("N2")
        End If

    End Sub

    ''' <summary>
    ''' New construction and the other six work types are made mutually exclusive by disabling
    ''' whichever side is not in use.
    ''' </summary>
    Private Sub CheckBox_工事種別_新築_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_工事種別_新築.CheckedChanged
        Try
            ' Checking 新築 only disables the six other boxes and does not change their Checked
            ' values.
            If CheckBox_工事種別_新築.Checked Then
                CheckBox_工事種別_増築.Enabled = False
                CheckBox_工事種別_改築.Enabled = False
                CheckBox_工事種別_移転.Enabled = False
                CheckBox_工事種別_用途変更.Enabled = False
                CheckBox_工事種別_大規模の修繕.Enabled = False
                CheckBox_工事種別_大規模の模様替.Enabled = False
            Else
                ' Unchecking 新築 re-enables all six work types together.
                CheckBox_工事種別_増築.Enabled = True
                CheckBox_工事種別_改築.Enabled = True
                CheckBox_工事種別_移転.Enabled = True
                CheckBox_工事種別_用途変更.Enabled = True
                CheckBox_工事種別_大規模の修繕.Enabled = True
                CheckBox_工事種別_大規模の模様替.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all six work-type boxes, so any change among them re-evaluates the whole
    ''' set.
    ''' </summary>
    Private Sub CheckBox_工事種別_増築_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_工事種別_増築.CheckedChanged, CheckBox_工事種別_改築.CheckedChanged, CheckBox_工事種別_移転.CheckedChanged, CheckBox_工事種別_用途変更.CheckedChanged, CheckBox_工事種別_大規模の修繕.CheckedChanged, CheckBox_工事種別_大規模の模様替.CheckedChanged
        Try
            ' 新築 stays disabled while at least one of the six is checked and becomes available
            ' again only when all six are clear.
            If CheckBox_工事種別_増築.Checked OrElse CheckBox_工事種別_改築.Checked OrElse CheckBox_工事種別_移転.Checked OrElse CheckBox_工事種別_用途変更.Checked OrElse CheckBox_工事種別_大規模の修繕.Checked OrElse CheckBox_工事種別_大規模の模様替.Checked Then
                CheckBox_工事種別_新築.Enabled = False
            Else
                CheckBox_工事種別_新築.Enabled = True
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Wired to all three radio buttons, so it runs for both the button being cleared and the one
    ''' being selected. Because it reads only the in-city-planning-area button, both runs reach the
    ''' same state.
    ''' </summary>
    Private Sub RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.CheckedChanged, RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.CheckedChanged, RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.CheckedChanged
        Try
            ' The three area-division checkboxes apply only inside a city planning area, so they
            ' are enabled just for that choice.
            If RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Checked Then
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Enabled = True
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Enabled = True
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Enabled = True
            Else
                ' Outside a city planning area the three boxes are both disabled and unchecked, so
                ' a hidden earlier selection is not kept.
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Enabled = False
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Enabled = False
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Enabled = False
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Checked = False
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Checked = False
                CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Checked = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows fixed guidance on the order for entering a provisional-replotting address, using the
    ''' shared popup instance with this form as owner.
    ''' </summary>
    Private Sub LinkLabel_換地の場合_Click(sender As Object, e As EventArgs) Handles LinkLabel_換地の場合.Click
        Try
            メッセージポップアップダイアログ.GetInstance.ShowMessage("仮換地の場合（土地区画整理事業地内等）は、底地番（建築場所の地名地番）、仮換地、従前地番の順に入力してください。（仮換地以降は番地欄に入力してください。）" & vbCrLf &
                "※従前地番については分かる範囲で結構ですが、特定行政庁により記載を求める場合があります。" & vbCrLf &
                "※特定行政庁により記載内容に指示等がある場合はその内容としてください。" & vbCrLf &
                vbCrLf &
                "例：東京都港区赤坂1丁目の一部（仮換地：赤坂北土地区画整備事業1街区1番地、従前地番：東京都港区赤坂2丁目1番）", Me)

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Handles only the 無 button's change but decides from 有's Checked value, so it depends on 有
    ''' changing whenever 無 does.
    ''' </summary>
    Private Sub RadioButton_建築物の高さ等_特例の適用_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton_建築物の高さ等_特例の適用_無.CheckedChanged
        Try
            If RadioButton_建築物の高さ等_特例の適用_有.Checked Then
                CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Enabled = True
                CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Enabled = True
                CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Enabled = True
            Else
                ' The exemption boxes are unchecked before being disabled, so none can remain
                ' checked while the exemption is off.
                CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Checked = False
                CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Checked = False
                CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Checked = False
                CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Enabled = False
                CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Enabled = False
                CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The Using block disposes the selection dialog whether or not the user confirms.
    ''' </summary>
    Private Sub Button_区分選択_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_区分選択.Click
        Try
            Using dialog = New 用途区分複数選択ダイアログ()
                ' The dialog is shown modally with this form as owner. Only OK copies results, so
                ' cancelling leaves the current category and summary unchanged.
                If dialog.ShowDialog(Me) = DialogResult.OK Then
                    ' Both the category label and the summary text are overwritten with the
                    ' dialog's selections, and nothing is merged with the earlier values.
                    Me.Label_主要用途_区分.Text = dialog.Selected用途区分
                    Me.TextBox_主要用途_概要.Text = dialog.Selected用途概要
                End If
            End Using
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub


    Private Sub Button_その他の区域_地域_地区又は街区_参照_Click(sender As Object, e As EventArgs) Handles Button_その他の区域_地域_地区又は街区_参照.Click
        Try

            ' The lookup dialog receives the master kind for other areas/districts and the
            ' confirmation-application kind.
            Using dialog As New マスタ参照ダイアログ_屋根_外壁_軒裏(GlobalConst.マスタ種別.その他の区域_地域_地区又は街区, GlobalConst.申請書種別.確認申請書)

            ' ShowDialog is called without an owner here. On OK the text box is replaced wholesale
            ' by dialog.Value.
            If dialog.ShowDialog() = DialogResult.OK Then
                Me.TextBox_その他の区域_地域_地区又は街区.Text = dialog.Value
            End If
            End Using

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_その他の区域_地域_地区又は街区_登録_Click(sender As Object, e As EventArgs) Handles Button_その他の区域_地域_地区又は街区_登録.Click
        Try

            ' The edit dialog is seeded with the text box's current contents, so whatever the user
            ' has typed is offered for registration.
            Using dialog As New マスタ編集ダイアログ(Me.TextBox_その他の区域_地域_地区又は街区.Text, GlobalConst.マスタ種別.その他の区域_地域_地区又は街区, マスタ編集ダイアログ.RequestTypes.確認申請)

            ' The dialog's result is not read, and the text box is not updated after registration.
            dialog.ShowDialog()
            End Using

        Catch ex As Exception
            ' Errors from opening or running the edit dialog go to OnError like every other
            ' handler on this form.
            OnError(ex, True)
        End Try
    End Sub

#End Region


End Class
