' Adjusts the inspection-progress parts of the loaded application held in the shared `_申請書` field,
' based on which kind of source data (元データコード) was read into it. DecisionProgress changes the
' lists in place. For confirmation and plan-change applications it pads the rows to a minimum
' count. For intermediate and completion inspection applications it moves the current specific
' process into the history list, promotes the next planned row, renumbers rows and caps the
' history at 99. InputProgressCheck sets "1"/"0" check flags on the same sheets from the source
' code and CheckInspectionProgress. Both methods branch first on 申請書種別, then on 区分 or 元データコード, and
' touch only the branch that matches.
Option Infer On

Imports CALMETRO.Utility
Imports CALMETRO.Util
Imports CALMETRO.Xml.Util

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

#Region "プロパティ"

    ''' <summary>
    ''' Edits `_申請書` directly and returns nothing. FromExcel skips the row moves for intermediate
    ''' inspection applications, and myDoc is read only on the completion-inspection path fed by
    ''' intermediate data.
    ''' </summary>
    Public Sub DecisionProgress(ByVal 元データコード As 申請書データ読込ダイアログ.DataCodeEnum, Optional FromExcel As Boolean = False, Optional myDoc As System.Xml.Linq.XElement = Nothing)
        ' Padding only appends blank rows and never removes any, so a list that already holds more
        ' rows than the minimum stays as it is.
        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            If _申請書.基本情報.区分 = GlobalConst.区分.建築物 Then
                '検査経過は3行まで
                With CType(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面
                    ' For example, a list with one row gets two blank rows, while a list with five
                    ' rows is untouched.
                    Do Until .特定工程工事終了予定年月日.Count >= 3
                        .特定工程工事終了予定年月日.Add(New Entity.特定工程工事終了予定年月日)
                    Loop
                    Do Until .許可_認定等.Count >= 3
                        .許可_認定等.Add(New Entity.許可_認定等)
                    Loop
                End With
            ElseIf _申請書.基本情報.区分 = GlobalConst.区分.工作物２ Then
                ' 工作物２ uses its second sheet and a minimum of two rows for both the schedule list
                ' and the permit list.
                With CType(_申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第二面
                    Do Until .特定工程工事終了予定年月日.Count >= 2
                        .特定工程工事終了予定年月日.Add(New Entity.特定工程工事終了予定年月日)
                    Loop
                    Do Until .許可等.Count >= 2
                        .許可等.Add(New Entity.許可_認定等)
                    Loop
                End With
            Else
                ' The remaining categories are picked by numeric code 2, 3 and 5, and only their
                ' specific-process schedule list is padded, to two rows.
                Dim 工程表 As List(Of Entity.特定工程工事終了予定年月日) = Nothing

                Select Case _申請書.基本情報.区分
                    Case 2
                        工程表 = CType(_申請書, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第二面.特定工程工事終了予定年月日
                    Case 3
                        工程表 = CType(_申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第二面.特定工程工事終了予定年月日
                    Case 5
                        工程表 = CType(_申請書, Entity.申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日
                End Select

                Do Until 工程表.Count >= 2
                    工程表.Add(New Entity.特定工程工事終了予定年月日)
                Loop
            End If

        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
            Dim 中間検査申請書 As Entity.申請書_中間検査申請書 = _申請書
            Select Case 元データコード
                ' From confirmation data, the current specific process is always cleared. The
                ' first planned row moves into it and leaves the list only when
                ' CheckInspectionProgress returns True and the data did not come from Excel.
                Case DataCodeEnum.確認申請
                    中間検査申請書.中間検査申請書.第三面.特定工程.特定工程 = String.Empty

                    Dim 検査経過 As List(Of Entity.中間検査申請書_第三面_今回申請以降の中間検査) = 中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査
                    If CheckInspectionProgress(検査経過) = True Then
                        If FromExcel = False Then
                            中間検査申請書.中間検査申請書.第三面.特定工程.特定工程 = 検査経過(0).特定工程
                            中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査.RemoveAt(0)
                        End If
                    End If

                ' From earlier intermediate-inspection data, the process just inspected becomes a
                ' history record and the next planned row becomes the current process. The whole
                ' branch is skipped for Excel input.
                Case DataCodeEnum.中間検査
                    If FromExcel = False Then
                        Dim 中間検査表 As Entity.中間検査申請書 = 中間検査申請書.中間検査申請書
                        ' Kept before the field is overwritten so that it can be stored in the new
                        ' history record.
                        Dim 過去の特定工程 As String = 中間検査表.第三面.特定工程.特定工程
                        中間検査表.第三面.特定工程.特定工程 = String.Empty
                        If 中間検査表.第三面.今回申請以降の中間検査.Count > 0 Then
                            中間検査表.第三面.特定工程.特定工程 = 中間検査表.第三面.今回申請以降の中間検査(0).特定工程
                        End If

                        Dim 記録済データ As New Entity.中間検査申請書_第三面_今回申請以前の中間検査
                        記録済データ.検査機関 = 中間検査表.第三面.検査機関
                        記録済データ.特定工程 = 過去の特定工程

                        ' The inspection body is compared with the "D"-formatted numeric text of
                        ' 当機関. Only on a match is the issuer filled, with the configured
                        ' organization and representative joined by one space.
                        If 記録済データ.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                            Dim kikan As New Entity.検査機関
                            記録済データ.中間検査合格証交付者 = String.Concat(AppSettings.UserConfig.Organization, " ", AppSettings.UserConfig.Representative)
                        End If

                        ' With exactly two history rows, trailing blank rows are dropped before
                        ' appending. Example: rows numbered 1 and 2, both empty, leave an empty
                        ' list, so the new record gets 番号 1.
                        If 中間検査表.第三面.今回申請以前の中間検査.Count = 2 Then
                            If 中間検査表.第三面.今回申請以前の中間検査(1).IsEmpty Then
                                中間検査表.第三面.今回申請以前の中間検査.RemoveAt(1)
                                For Each iji As Entity.中間検査申請書_第三面_今回申請以前の中間検査 In 中間検査表.第三面.今回申請以前の中間検査
                                    If iji.番号 <> 1 Then
                                        iji.番号 -= 1
                                    End If
                                Next

                                If 中間検査表.第三面.今回申請以前の中間検査(0).IsEmpty Then
                                    中間検査表.第三面.今回申請以前の中間検査.RemoveAt(0)
                                    For Each iji As Entity.中間検査申請書_第三面_今回申請以前の中間検査 In 中間検査表.第三面.今回申請以前の中間検査
                                        If iji.番号 <> 1 Then
                                            iji.番号 -= 1
                                        End If
                                    Next
                                End If
                            End If
                        End If

                        ' The new record takes the number after the last row, so a last 番号 of 4
                        ' gives 5.
                        If 中間検査表.第三面.今回申請以前の中間検査.Count > 0 Then
                            記録済データ.番号 = 中間検査表.第三面.今回申請以前の中間検査.LastOrDefault.番号 + 1
                        Else
                            記録済データ.番号 = 1
                        End If
                        中間検査表.第三面.今回申請以前の中間検査.Add(記録済データ)
                        ' At most 99 history rows are kept. When the list reaches 100, the oldest
                        ' row is dropped and every number goes down by one, so 1–100 becomes 1–99.
                        If 中間検査表.第三面.今回申請以前の中間検査.Count > 99 Then
                            中間検査表.第三面.今回申請以前の中間検査.RemoveAt(0)
                            For Each iji As Entity.中間検査申請書_第三面_今回申請以前の中間検査 In 中間検査表.第三面.今回申請以前の中間検査
                                iji.番号 -= 1
                            Next
                        End If

                        '検査予定欄データ処理
                        If 中間検査表.第三面.今回申請以降の中間検査.Count > 0 Then
                            中間検査表.第三面.今回申請以降の中間検査.RemoveAt(0)
                            中間検査表.第三面.特定工程.特定工程工事終了年月日 = Nothing
                            中間検査表.第三面.特定工程.検査対象床面積 = Nothing
                        End If

                        ' The first planned row was removed above and the current process's end
                        ' date and floor area were cleared, so each remaining planned row shifts
                        ' down one number.
                        For Each itee As Entity.中間検査申請書_第三面_今回申請以降の中間検査 In 中間検査表.第三面.今回申請以降の中間検査
                            itee.番号 -= 1
                        Next

                        ' If two planned rows remain and the first is blank, it is dropped and the
                        ' remaining row is renumbered.
                        If 中間検査表.第三面.今回申請以降の中間検査.Count = 2 AndAlso 中間検査表.第三面.今回申請以降の中間検査(0).IsEmpty Then
                            中間検査表.第三面.今回申請以降の中間検査.RemoveAt(0)
                            For Each iji As Entity.中間検査申請書_第三面_今回申請以降の中間検査 In 中間検査表.第三面.今回申請以降の中間検査
                                iji.番号 -= 1
                            Next
                        End If
                    End If

            End Select

        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
            With CType(_申請書, Entity.申請書_完了検査申請書)
                Select Case 元データコード
                    ' Confirmation data leaves the completion inspection progress list unchanged.
                    Case DataCodeEnum.確認申請

                    Case DataCodeEnum.中間検査
                        ' Without myDoc no record is added. The inspection body and specific
                        ' process come from the intermediate application's third sheet in that
                        ' XML.
                        If myDoc IsNot Nothing Then
                            Dim 記録データ As New Entity.完了検査申請書_第三面_検査経過
                            If .完了検査申請書.第三面.検査経過.Count > 0 Then
                                記録データ.番号 = CType(_申請書, Entity.申請書_完了検査申請書).完了検査申請書.第三面.検査経過.LastOrDefault.番号 + 1
                            Else
                                記録データ.番号 = 1
                            End If

                            記録データ.検査機関 = myDoc.<中間検査申請書>.<第三面>.<検査機関>.Value
                            記録データ.特定工程 = myDoc.<中間検査申請書>.<第三面>.<特定工程>.<特定工程>.Value

                            ' Same issuer rule as for intermediate inspections: only when the body
                            ' matches 当機関.
                            If 記録データ.検査機関 = GlobalConst.検査機関.当機関.ToString("D") Then
                                Dim kikan As New Entity.検査機関
                                記録データ.中間検査合格証交付者 = String.Concat(AppSettings.UserConfig.Organization, " ", AppSettings.UserConfig.Representative)
                            End If

                            .完了検査申請書.第三面.検査経過.Add(記録データ)
                            ' Same cap of 99 rows, with the numbers shifted down after the oldest
                            ' row is dropped.
                            If .完了検査申請書.第三面.検査経過.Count > 99 Then
                                .完了検査申請書.第三面.検査経過.RemoveAt(0)
                                For Each iji As Entity.完了検査申請書_第三面_検査経過 In .完了検査申請書.第三面.検査経過
                                    iji.番号 -= 1
                                Next
                            End If

                            ' The check runs after appending, so a count of 3 means two earlier
                            ' rows plus the new one. Example: blank rows 1 and 2 plus new row 3.
                            ' Removing index 1 leaves 1 and 3, and renumbering gives 1 and 2.
                            ' Index 0 is also blank, so it is removed and the new row ends as 1.
                            If .完了検査申請書.第三面.検査経過.Count = 3 Then
                                If .完了検査申請書.第三面.検査経過(1).IsEmpty Then
                                    .完了検査申請書.第三面.検査経過.RemoveAt(1)
                                    For Each iji As Entity.完了検査申請書_第三面_検査経過 In .完了検査申請書.第三面.検査経過
                                        If iji.番号 <> 1 Then
                                            iji.番号 -= 1
                                        End If
                                    Next
                                    If .完了検査申請書.第三面.検査経過(0).IsEmpty Then
                                        .完了検査申請書.第三面.検査経過.RemoveAt(0)
                                        For Each iji As Entity.完了検査申請書_第三面_検査経過 In CType(_申請書, Entity.申請書_完了検査申請書).完了検査申請書.第三面.検査経過
                                            iji.番号 -= 1
                                        Next
                                    End If
                                End If
                            End If
                        End If

                    ' Completion-inspection data leaves the list unchanged.
                    Case DataCodeEnum.完了検査

                End Select
            End With
        End If
    End Sub

    ''' <summary>
    ''' Sets only the "1"/"0" check fields and leaves the lists untouched. Each matching branch
    ''' returns as soon as its flag is set.
    ''' </summary>
    Public Sub InputProgressCheck(ByVal 元データコード As 申請書データ読込ダイアログ.DataCodeEnum)
        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            If _申請書.基本情報.区分 = GlobalConst.区分.建築物 Then
                With CType(_申請書, Entity.申請書_確認申請書_建築物).確認申請書_建築物.第三面
                    ' The flag mirrors CheckInspectionProgress on the schedule list: "1" when it
                    ' returns True, otherwise "0". The same pattern repeats for each 区分.
                    If CheckInspectionProgress(.特定工程工事終了予定年月日) = True Then
                        .特定工程工事終了予定年月日チェック = "1"
                    Else
                        .特定工程工事終了予定年月日チェック = "0"
                    End If
                End With
                Return
            ElseIf _申請書.基本情報.区分 = GlobalConst.区分.昇降機 Then
                With CType(_申請書, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第二面
                    If CheckInspectionProgress(.特定工程工事終了予定年月日) = True Then
                        .特定工程工事終了予定年月日チェック = "1"
                    Else
                        .特定工程工事終了予定年月日チェック = "0"
                    End If
                End With
                Return
            ElseIf _申請書.基本情報.区分 = GlobalConst.区分.工作物 Then
                With CType(_申請書, Entity.申請書_確認申請書_工作物).確認申請書_工作物.第二面
                    If CheckInspectionProgress(.特定工程工事終了予定年月日) = True Then
                        .特定工程工事終了予定年月日チェック = "1"
                    Else
                        .特定工程工事終了予定年月日チェック = "0"
                    End If
                End With
                Return
            ElseIf _申請書.基本情報.区分 = GlobalConst.区分.工作物２ Then
                With CType(_申請書, Entity.申請書_確認申請書_工作物2).確認申請書_工作物2.第二面
                    If CheckInspectionProgress(.特定工程工事終了予定年月日) = True Then
                        .特定工程工事終了予定年月日チェック = "1"
                    Else
                        .特定工程工事終了予定年月日チェック = "0"
                    End If
                End With
                Return
            ElseIf _申請書.基本情報.区分 = GlobalConst.区分.昇降機以外の建築設備 Then
                With CType(_申請書, Entity.申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第二面
                    If CheckInspectionProgress(.特定工程工事終了予定年月日) = True Then
                        .特定工程工事終了予定年月日チェック = "1"
                    Else
                        .特定工程工事終了予定年月日チェック = "0"
                    End If
                End With
                Return
            End If

        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
            Dim 中間検査申請書 As Entity.申請書_中間検査申請書 = _申請書
            Select Case 元データコード
                Case DataCodeEnum.確認申請
                    ' From confirmation data, the after-this-application flag follows
                    ' CheckInspectionProgress. The before flag is always "0".
                    If CheckInspectionProgress(中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査) = True Then
                        中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査チェック = "1"
                    Else
                        中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査チェック = "0"
                    End If

                    中間検査申請書.中間検査申請書.第三面.今回申請以前の中間検査チェック = "0"

                ' From intermediate data, the before flag is always "1", while the after flag
                ' still depends on CheckInspectionProgress.
                Case DataCodeEnum.中間検査
                    中間検査申請書.中間検査申請書.第三面.今回申請以前の中間検査チェック = "1"

                    If CheckInspectionProgress(中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査) = True Then
                        中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査チェック = "1"
                    Else
                        中間検査申請書.中間検査申請書.第三面.今回申請以降の中間検査チェック = "0"
                    End If
            End Select
            Return
        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
            With CType(_申請書, Entity.申請書_完了検査申請書)
                Select Case 元データコード
                    ' Return inside the With leaves the whole method. Confirmation data always
                    ' gives "0", intermediate data always gives "1", and only completion data
                    ' computes the flag from the list.
                    Case DataCodeEnum.確認申請
                        .完了検査申請書.第三面.検査経過チェック = "0"
                        Return
                    Case DataCodeEnum.中間検査
                        .完了検査申請書.第三面.検査経過チェック = "1"
                        Return
                    Case DataCodeEnum.完了検査
                        If CheckInspectionProgress(.完了検査申請書.第三面.検査経過) = True Then
                            .完了検査申請書.第三面.検査経過チェック = "1"
                        Else
                            .完了検査申請書.第三面.検査経過チェック = "0"
                        End If
                End Select
            End With
            Return
        End If
    End Sub
#End Region


#Region "XML連携"


#End Region

End Class
