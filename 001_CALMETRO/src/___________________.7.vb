' Copies what the user entered on the third page of the interim-inspection application screen into
' the third-page entity held in _中間検査申請書. GetValues reads text boxes, combo boxes, check boxes,
' calendar controls and two grids. It turns radio-button choices into code strings, and it turns
' grid display text (counts, inspecting body names, certificate numbers, dates) back into stored
' values. Each grid supplies its first two rows, one per loop pass, so both grids must hold at
' least two rows when it runs.
Imports CALMETRO.Entity

Partial Public Class 申請書作成画面_中間検査申請書_第三面
    Inherits CALMETRO.MasterControl

#Region "定数・変数"

    '回数表示形式
    Private Const Const回数mask As String = "第##回"

    '申請書データ保持

#End Region

#Region "値取得"

    ''' <summary>
    ''' データバインド
    ''' </summary>
    Private Sub GetValues()
        ' Every assignment overwrites the entity field directly with the control's current value.
        ' No validation is done here, so blank text boxes store their text as is.
        With _中間検査申請書.第三面
            With .建築場所_設置場所又は築造場所
                With .地名地番
                    .郵便番号 = TextBox_地名地番_郵便番号.Text
                    .都道府県 = ComboBox_地名地番_都道府県.Text
                    .市区郡 = TextBox_地名地番_市区郡.Text
                    .区町村 = TextBox_地名地番_区町村.Text
                    .番地 = TextBox_地名地番_番地.Text
                End With
                With .住居表示
                    .郵便番号 = TextBox_住居表示_郵便番号.Text
                    .都道府県 = ComboBox_住居表示_都道府県.Text
                    .市区郡 = TextBox_住居表示_市区郡.Text
                    .区町村 = TextBox_住居表示_区町村.Text
                    .番地 = TextBox_住居表示_番地.Text
                End With
            End With
            With .工事種別
                .建築物の区分 = ComboBox_工事種別_建築物の区分.Text
                .工事種別.新築 = CheckBox_新築.Checked
                .工事種別.増築 = CheckBox_増築.Checked
                .工事種別.改築 = CheckBox_改築.Checked
                .工事種別.移転 = CheckBox_移転.Checked
                .工事種別.大規模の修繕 = CheckBox_大規模の修繕.Checked
                .工事種別.大規模の模様替 = CheckBox_大規模の模様替.Checked
                .工事種別.建築設備の設置 = CheckBox_建築設備の設置.Checked
                .検査の特例に係る認証番号 = TextBox_工事種別_認証番号.Text
            End With
            ' The inspecting body is stored as the enum's decimal digit string from ToString("D"),
            ' not as a display name. If neither radio button is checked, the field is cleared to
            ' Nothing.
            If RadioButton_検査機関_確認済証を他機関から受けた.Checked = True Then
                .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
            ElseIf RadioButton_検査機関_確認済証を当機関から受けた.Checked = True Then
                .検査機関 = GlobalConst.検査機関.当機関.ToString("D")
            Else
                .検査機関 = Nothing
            End If
            .確認済証番号 = TextBox_確認済証番号.Text
            ' The calendar controls' GetValue results are stored without conversion.
            .確認済証交付年月日 = JPCalendarControl_確認済証交付年月日.GetValue
            .確認済証交付者 = TextBox_確認済証交付者.Text
            .工事着手年月日 = JPCalendarControl_工事着手年月日.GetValue
            .工事完了予定年月日 = JPCalendarControl_工事完了予定年月日.GetValue
            With .特定工程
                .特定工程マスタの内容を表示 = CheckBox_特定工程_特定工程_特定工程マスタの内容を表示.Checked
                .特定工程マスタグループ = ComboBox_特定工程_特定工程マスタグループ.Text
                .特定工程 = ComboBox_特定工程.Text
                .特定工程工事終了年月日 = JPCalendarControl_特定工程工事終了年月日.GetValue
                .検査対象床面積 = TextBox_検査対象床面積.DecimalValue
            End With

            ' "1" means yes and "0" means no. If neither radio button is checked, nothing is
            ' assigned, so the entity keeps whatever value it already had.
            If RadioButton_今回申請以前の中間検査チェック_有.Checked = True Then
                .今回申請以前の中間検査チェック = "1"
            ElseIf RadioButton_今回申請以前の中間検査チェック_無.Checked = True Then
                .今回申請以前の中間検査チェック = "0"
            End If
            .今回申請以前の中間検査_特定工程マスタの内容を表示 = CheckBox_今回申請以前の中間検査_特定工程マスタの内容を表示.Checked
            .今回申請以前の中間検査_特定工程マスタグループ = ComboBox_今回申請以前の中間検査_特定工程マスタグループ.Text

            If RadioButton_今回申請以降の中間検査チェック_有.Checked = True Then
                .今回申請以降の中間検査チェック = "1"
            ElseIf RadioButton_今回申請以降の中間検査チェック_無.Checked = True Then
                .今回申請以降の中間検査チェック = "0"
            End If
            .今回申請以降の中間検査_特定工程マスタの内容を表示 = CheckBox_今回申請以降の中間検査_特定工程マスタの内容を表示.Checked
            .今回申請以降の中間検査_特定工程マスタグループ = ComboBox_今回申請以降の中間検査_特定工程マスタグループ.Text

            ' Exactly rows 0 and 1 of each grid are read, giving entries numbered 1 and 2. Rows(i)
            ' fails if a grid has fewer than two rows.
            For i As Integer = 0 To 1
                With .今回申請以前の中間検査(i)
                    .番号 = i + 1
                    ' The grid shows the body's display name, which is compared with Get検査機関名(1)
                    ' for 当機関 and Get検査機関名(2) for 他機関. Non-empty text that matches neither leaves
                    ' the stored 検査機関 unchanged rather than clearing it.
                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value IsNot Nothing Then
                        If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(1) Then
                            .検査機関 = GlobalConst.検査機関.当機関.ToString("D")
                        ElseIf DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(2) Then
                            .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                        End If
                    Else
                        .検査機関 = Nothing
                    End If

                    Dim 回数Mask As String = Const回数mask
                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_回数.Name).Value IsNot Nothing Then
                        ' The cell holds the count formatted with the 第##回 mask. ReplaceMask is
                        ' applied with that mask and ValInt converts the remainder. An empty
                        ' remainder or an empty cell stores Nothing.
                        If CommonTools.ReplaceMask(DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_回数.Name).Value.ToString, 回数Mask) <> String.Empty Then
                            .回数 = CommonTools.ValInt(CommonTools.ReplaceMask(DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_回数.Name).Value.ToString, 回数Mask))
                        Else
                            .回数 = Nothing
                        End If
                    Else
                        .回数 = Nothing
                    End If


                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name).Value IsNot Nothing Then
                        .特定工程 = DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_特定工程.Name).Value.ToString
                    Else
                        .特定工程 = Nothing
                    End If
                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Name).Value IsNot Nothing Then
                        .中間検査合格証交付者 = DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証交付者.Name).Value.ToString
                    Else
                        .中間検査合格証交付者 = Nothing
                    End If
                    ' The stored number is stripped of its decoration only when the row's body is
                    ' 当機関. For 他機関, unknown body text or an empty body cell, the cell text is
                    ' stored verbatim.
                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value IsNot Nothing Then
                        If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value IsNot Nothing Then
                            If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_検査機関.Name).Value.ToString = GlobalConst.Get検査機関名(1) Then
                                '確認済証番号は前に「第」、後ろに「号」がついている
                                Dim checkResultNumber As String = DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value.ToString
                                Dim henkanKanriKikanEntity As New CALMETRO.Entity.検査機関
                                ' Both conditions must hold: the text starts with 第 plus the
                                ' prefix and ends with 号. For example, with a prefix "X", "第X123号"
                                ' loses prefix-length-plus-one characters to become "123号", then
                                ' its last character to become "123". Text that does not match
                                ' this pattern is kept whole.
                                If checkResultNumber.IndexOf("第" & henkanKanriKikanEntity.確認済証接頭語) = 0 AndAlso checkResultNumber.LastIndexOf("号") = (checkResultNumber.Length - 1) Then
                                    checkResultNumber = checkResultNumber.Substring(henkanKanriKikanEntity.確認済証接頭語.Length + 1)
                                    checkResultNumber = checkResultNumber.Substring(0, checkResultNumber.Length - 1)
                                End If
                                henkanKanriKikanEntity = Nothing
                                .中間検査合格証番号 = checkResultNumber
                            Else
                                .中間検査合格証番号 = DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value.ToString
                            End If
                        Else
                            .中間検査合格証番号 = DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_中間検査合格証番号.Name).Value.ToString
                        End If
                    Else
                        .中間検査合格証番号 = Nothing
                    End If
                    ' Unparseable date text is treated the same as an empty cell, and both store
                    ' Nothing.
                    If DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_交付年月日.Name).Value IsNot Nothing Then
                        Dim resultDateTime As DateTime
                        If CommonTools.DateTryParse(DataGridView_今回申請以前の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以前の中間検査_交付年月日.Name).Value.ToString, resultDateTime) Then
                            .交付年月日 = resultDateTime
                        Else
                            .交付年月日 = Nothing
                        End If
                    Else
                        .交付年月日 = Nothing
                    End If

                    ' When the CapsNet setting is on, any body read from the grid is discarded. A
                    ' non-empty row is then always marked 他機関. The clear happens before IsEmpty is
                    ' checked, so an empty row stays without a body.
                    If AppSettings.GetCapsNetEnabled = True Then
                        .検査機関 = Nothing
                        If .IsEmpty = False Then
                            .検査機関 = GlobalConst.検査機関.他機関.ToString("D")
                        End If
                    End If

                End With

                '今回申請以降の中間検査
                With .今回申請以降の中間検査(i)
                    ' Rows for later inspections carry only the count, the specified process and
                    ' its planned completion date. They have no inspecting body or certificate
                    ' fields.
                    .番号 = i + 1
                    Dim 回数Mask As String = Const回数mask
                    If DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_回数.Name).Value IsNot Nothing Then
                        If CommonTools.ReplaceMask(DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_回数.Name).Value.ToString, 回数Mask) <> String.Empty Then
                            .回数 = CommonTools.ValInt(CommonTools.ReplaceMask(DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_回数.Name).Value.ToString, 回数Mask))
                        Else
                            .回数 = Nothing
                        End If
                    Else
                        .回数 = Nothing
                    End If

                    If DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name).Value IsNot Nothing Then
                        .特定工程 = DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程.Name).Value.ToString
                    Else
                        .特定工程 = Nothing
                    End If

                    ' The grid column 特定工程工事完了予定年月日 feeds the entity field 特定工程工事終了予定年月日. Parsing
                    ' follows the same rule as the earlier rows' issue date.
                    If DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.Name).Value IsNot Nothing Then
                        Dim resultDateTime As DateTime
                        If CommonTools.DateTryParse(DataGridView_今回申請以降の中間検査.Rows(i).Cells(申請する工事の概要_今回申請以降の中間検査_特定工程工事完了予定年月日.Name).Value.ToString, resultDateTime) Then
                            .特定工程工事終了予定年月日 = resultDateTime
                        Else
                            .特定工程工事終了予定年月日 = Nothing
                        End If
                    Else
                        .特定工程工事終了予定年月日 = Nothing
                    End If

                End With
            Next

            ' Only one minor-change entry is kept, so its 番号 is fixed at 1.
            With .確認以降の軽微な変更の概要
                .番号 = 1
                .変更された設計図書の種類 = TextBox_変更された設計図書の種類.Text
                .変更の概要 = TextBox_変更の概要.Text
            End With
            .備考 = TextBox_備考.Text
        End With
    End Sub

#End Region

End Class
