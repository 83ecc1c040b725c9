' Computes the figures on the third-sheet screen from its text boxes and from the per-building
' fourth-sheet list in 申請書_確認申請書_建築物. One handler copies floor-area sums from the fourth-sheet
' entries into the whole-building boxes. 延べ面積計算 turns all the area boxes into a total floor area,
' which both the floor-area button and the floor-area-ratio button use. Another handler resizes
' the fourth-sheet list to the entered building count by adding entries or setting 削除フラグ, never
' removing them. Every handler sends exceptions to OnError(ex, True).
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Linq
Imports System.Collections.Generic
Imports System.Windows.Forms

Imports CALMETRO.Entity

Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    ''' <summary>
    ''' Sheet totals are summed only where a value is present. Sheets flagged for deletion are
    ''' left out of the totals.
    ''' </summary>
    Private Sub Button_延べ面積_第四面の内容を反映_Click(sender As Object, e As EventArgs) Handles Button_延べ面積_第四面の内容を反映.Click

        Try


            '第四面の入力値をもとに延べ面積を設定する
            If Me.申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count > 0 Then

                '上の選択候補
                Dim 使用可能候補上_Pre = From p In Me.申請書_確認申請書_建築物.確認申請書_建築物.第四面
                                      Where p.床面積.合計.申請部分.HasValue
                ' The candidate lists still include entries flagged for deletion, so they only
                ' decide whether any entry holds a value at all; when every entry with a value is
                ' flagged, the boxes show 0.00 instead of being cleared.
                Dim 使用可能候補上 = (From p In 使用可能候補上_Pre
                                      Select p.床面積.合計.申請部分.Value).ToList

                '下の選択候補
                Dim 使用可能候補下_Pre = From p In Me.申請書_確認申請書_建築物.確認申請書_建築物.第四面
                                      Where p.床面積.合計.申請以外の部分.HasValue
                Dim 使用可能候補下 = (From p In 使用可能候補下_Pre
                                      Select p.床面積.合計.申請以外の部分.Value).ToList

                '合計
                If 使用可能候補上.Count > 0 OrElse 使用可能候補下.Count > 0 Then

                    '上の合計値

                    Dim 使用合計_Pre = From p In 申請書_確認申請書_建築物.確認申請書_建築物.第四面
                                       Where p.床面積.合計.申請部分.HasValue AndAlso Not (p.削除フラグ.HasValue AndAlso p.削除フラグ.Value = True)
                    ' Sum of an empty selection is 0. For example, an active entry with 100 and a
                    ' flagged entry with 50 give 100.00.
                    Dim 使用合計 = (From p In 使用合計_Pre
                            Select p.床面積.合計.申請部分.Value).Sum

                    '下の合計値

                    Dim 申請以外の部分合計_Pre = From p In 申請書_確認申請書_建築物.確認申請書_建築物.第四面
                                  Where p.床面積.合計.申請以外の部分.HasValue AndAlso Not (p.削除フラグ.HasValue AndAlso p.削除フラグ.Value = True)
                    Dim 申請以外の部分 = (From p In 申請以外の部分合計_Pre
                            Select p.床面積.合計.申請以外の部分.Value).Sum

                    '表示用

                    TextBox_延べ面積_建築物全体_申請部分.Text = 使用合計.ToString("N2")
                    TextBox_延べ面積_建築物全体_申請以外の部分.Text = 申請以外の部分.ToString("N2")

                Else

                    ' No entry has a value in either column, so both boxes are blanked rather than
                    ' set to 0.00.
                    TextBox_延べ面積_建築物全体_申請部分.Text = String.Empty
                    TextBox_延べ面積_建築物全体_申請以外の部分.Text = String.Empty

                End If

            Else

                TextBox_延べ面積_建築物全体_申請部分.Text = String.Empty
                TextBox_延べ面積_建築物全体_申請以外の部分.Text = String.Empty

            End If

            ' The confirmation appears on every path that completes, including the paths that only
            ' cleared the boxes.
            MessageBox.Show(String.Format("第四面の内容を反映しました。"), "第四面の内容を反映",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

    Private Sub Button_延べ面積計算_Click(sender As Object, e As EventArgs) Handles Button_延べ面積計算.Click

        Try

            TextBox_延べ面積_延べ面積_合計.Text = String.Empty

            ' The total is written only when at least one of the 28 area boxes holds a decimal;
            ' otherwise the box stays empty, but the message below is still shown.
            If TextBox_延べ面積_建築物全体_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_住宅の部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue.HasValue OrElse
                TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue.HasValue Then

                TextBox_延べ面積_延べ面積_合計.Text = 延べ面積計算().ToString("N2")

            End If

            MessageBox.Show(String.Format("{0}が計算されました。", "延べ面積"), "延べ面積",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Information)

        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

    ''' <summary>
    ''' Builds the total floor area from the area boxes: each row's two columns are combined,
    ''' unconditional exclusions are subtracted, capped exclusions are subtracted up to a fraction
    ''' of the whole-building figure, and the result goes through CommonTools.ToRoundUp with 2
    ''' places.
    ''' </summary>
    Private Function 延べ面積計算() As Decimal

        ' An empty box counts as 0. Each row's application and non-application columns are added
        ' and then passed through CommonTools.ToRoundDown with 2 places, so every variable below
        ' holds both columns even where its name ends in 申請部分.
        Dim 延べ面積_建築物全体_申請部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_建築物全体_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                     TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_エレベーターの昇降路の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                      TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_建築物_共同住宅又は老人ホーム等の共用の廊下等の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                                                    TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_認定機械室等の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                   TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_その他の不算入部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                   TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)


        '延べ面積_地階の住宅の部分
        Dim 延べ面積_地階の住宅の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                 TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)
        Dim 延べ面積_自動車車庫等の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                  TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_備蓄倉庫の部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                  TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_蓄電池の設置部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                          TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_自家発電設備の設置部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                       TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)
        Dim 延べ面積_貯水槽の設置部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                 TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)

        Dim 延べ面積_宅配ボックスの設置部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                       TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)


        '延べ面積_建築物_住宅の部分_申請部分
        Dim 延べ面積_建築物_住宅の部分_申請部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_住宅の部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                      TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)


        ' The housing and elderly-home sums are not subtracted themselves; they only set the cap
        ' on the basement-housing exclusion.
        Dim 延べ面積_建築物_老人ホーム類する部分_申請部分 As Decimal = CommonTools.ToRoundDown(TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue.GetValueOrDefault(0) +
                                                                                   TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue.GetValueOrDefault(0), 2)


        ' Elevator, shared corridor, machine-room and other exclusions are subtracted in full.
        ' Each remaining exclusion is capped: basement housing at one third of housing plus
        ' elderly-home area, garage at 1/5, storage and battery at 1/50, and generator, water tank
        ' and delivery box at 1/100 of the whole-building figure. A cap is itself passed through
        ' ToRoundDown. Example: building 1000, elevator 10, garage 250 → garage limited to 200,
        ' result 1000 − 10 − 200 = 790.00.
        Return CommonTools.ToRoundUp(延べ面積_建築物全体_申請部分 - 延べ面積_エレベーターの昇降路の部分 - 延べ面積_建築物_共同住宅又は老人ホーム等の共用の廊下等の部分 -
                                     延べ面積_認定機械室等の部分 - 延べ面積_その他の不算入部分 -
                                     If(延べ面積_地階の住宅の部分 > ((延べ面積_建築物_住宅の部分_申請部分 + 延べ面積_建築物_老人ホーム類する部分_申請部分) / 3), CommonTools.ToRoundDown(((延べ面積_建築物_住宅の部分_申請部分 + 延べ面積_建築物_老人ホーム類する部分_申請部分) / 3), 2), 延べ面積_地階の住宅の部分) -
                                     If(延べ面積_自動車車庫等の部分 > (延べ面積_建築物全体_申請部分 / 5), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 5), 2), 延べ面積_自動車車庫等の部分) -
                                     If(延べ面積_備蓄倉庫の部分 > (延べ面積_建築物全体_申請部分 / 50), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 50), 2), 延べ面積_備蓄倉庫の部分) -
                                     If(延べ面積_蓄電池の設置部分 > (延べ面積_建築物全体_申請部分 / 50), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 50), 2), 延べ面積_蓄電池の設置部分) -
                                     If(延べ面積_自家発電設備の設置部分 > (延べ面積_建築物全体_申請部分 / 100), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 100), 2), 延べ面積_自家発電設備の設置部分) -
                                     If(延べ面積_貯水槽の設置部分 > (延べ面積_建築物全体_申請部分 / 100), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 100), 2), 延べ面積_貯水槽の設置部分) -
                                     If(延べ面積_宅配ボックスの設置部分 > (延べ面積_建築物全体_申請部分 / 100), CommonTools.ToRoundDown((延べ面積_建築物全体_申請部分 / 100), 2), 延べ面積_宅配ボックスの設置部分), 2)

    End Function

    Private Sub Button_容積率計算_Click(sender As Object, e As EventArgs) Handles Button_容積率計算.Click

        Try

            TextBox_延べ面積_容積率.Text = String.Empty

            ' Computed even when every area box is empty, in which case it is 0.
            Dim 延べ面積_延べ面積_合計 As Decimal = 延べ面積計算()

            ' The four site-area boxes of each group are summed, with empty boxes treated as 0;
            ' group 2 takes precedence below.
            Dim 敷地面積_敷地面積_1_計 As Decimal = TextBox_敷地面積_敷地面積_1_1.DecimalValue.GetValueOrDefault(0) +
                                                TextBox_敷地面積_敷地面積_1_2.DecimalValue.GetValueOrDefault(0) +
                                                TextBox_敷地面積_敷地面積_1_3.DecimalValue.GetValueOrDefault(0) +
                                                TextBox_敷地面積_敷地面積_1_4.DecimalValue.GetValueOrDefault(0)

            Dim 敷地面積_敷地面積_2_計 As Decimal = TextBox_敷地面積_敷地面積_2_1.DecimalValue.GetValueOrDefault(0) +
                                            TextBox_敷地面積_敷地面積_2_2.DecimalValue.GetValueOrDefault(0) +
                                            TextBox_敷地面積_敷地面積_2_3.DecimalValue.GetValueOrDefault(0) +
                                            TextBox_敷地面積_敷地面積_2_4.DecimalValue.GetValueOrDefault(0)

            ' With no site area in either group there is nothing to divide by, so the ratio is
            ' left empty.
            If (敷地面積_敷地面積_1_計 = 0.0 AndAlso 敷地面積_敷地面積_2_計 = 0.0) Then

                TextBox_延べ面積_容積率.Text = String.Empty


            Else

                ' Group 2 is used whenever its total is non-zero; otherwise group 1 is used.
                ' Example: floor area 790, group 1 total 500, group 2 total 0 → 790 / 500 × 100 =
                ' 158.00.
                Dim 容積率_max As Decimal = (延べ面積_延べ面積_合計 / If(敷地面積_敷地面積_2_計 = 0.0, CommonTools.ToRoundDown(敷地面積_敷地面積_1_計, 2), CommonTools.ToRoundDown(敷地面積_敷地面積_2_計, 2))) * 100

                TextBox_延べ面積_容積率.Text = CommonTools.ToRoundUp(容積率_max, 2).ToString("N2")


            End If

            MessageBox.Show(String.Format("{0}が計算されました。", "容積率"), "容積率",
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Information)


        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

    Private Sub Button_棟情報を新規作成_Click(sender As Object, e As EventArgs) Handles Button_棟情報を新規作成.Click

        Try

            ' Convert.ToInt32 throws on non-numeric text, which reaches OnError. A numeric value
            ' of 100 or more is rejected with a warning, and focus returns to the box.
            If (Not String.IsNullOrEmpty(TextBox_建築物の数_申請に係る建築物の数.Text) AndAlso Convert.ToInt32(TextBox_建築物の数_申請に係る建築物の数.Text) >= 100) Then

                MessageBox.Show("建築物の数は99以下で設定してください。", "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning)

                TextBox_建築物の数_申請に係る建築物の数.Focus()

                Exit Sub

            End If

            ' An empty box gives 0 here, which takes the shrink branch whenever any entries exist.
            Dim 入力された棟数 As Integer = CommonTools.ValInt(TextBox_建築物の数_申請に係る建築物の数.Text)

            Dim 現在の棟数 As Integer = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Count

            ' Both counts are taken before any change; together they give the number of active
            ' entries used for the message at the end.
            Dim 削除済みの棟数 As Integer = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.FindAll(Function(p) p.削除フラグ.HasValue AndAlso p.削除フラグ.Value = True).Count

            ' Entries are matched by 番号 from 1 upward. Growing reuses existing numbers and creates
            ' only the numbers that are missing.
            If 入力された棟数 >= 現在の棟数 Then

                For i As Integer = 1 To 入力された棟数

                    Dim 検索番号_内 = i

                    Dim p = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(q) q.番号 = 検索番号_内)

                    If p Is Nothing Then

                        p = New CALMETRO.Entity.確認申請書_建築物_建築物別概要
                        p.番号 = 検索番号_内
                        申請書_確認申請書_建築物.確認申請書_建築物.第四面.Add(p)

                    Else
                        ' A previously flagged entry is restored, keeping its earlier data.
                        p.削除フラグ = False
                    End If

                Next

            Else

                '棟数が減った場合

                For i As Integer = 1 To 入力された棟数

                    ' Shrinking expects every number from 1 to the current count to be present;
                    ' Find returning Nothing would raise an exception that goes to OnError.
                    Dim 検索番号 = i

                    申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 検索番号).削除フラグ = False

                Next

                ' Entries above the entered count are flagged rather than removed, so their data
                ' comes back if the count is raised again.
                For i As Integer = 入力された棟数 + 1 To 現在の棟数

                    Dim 検索番号 = i

                    申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号 = 検索番号).削除フラグ = True

                Next

            End If

            ' Cases are tested in order against the active count taken before the change. Example:
            ' 5 entries with 2 flagged gives active 3; entering 3 reports already created,
            ' entering 1 reports 2 marked for deletion, and entering 4 reports 1 added.
            Select Case True
                Case 現在の棟数 - 削除済みの棟数 = 0
                    ' With no active entries, an entered count of 0 means nothing was entered; any
                    ' other count is reported as newly created.
                    If 入力された棟数 = 0 Then
                        MessageBox.Show(String.Format("{0}が入力されていません。", "棟数"), "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    Else
                        MessageBox.Show(String.Format("{0}棟分の第四面が作成されました。", 入力された棟数), "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    End If
                Case 入力された棟数 = 現在の棟数 - 削除済みの棟数
                    MessageBox.Show("第四面は作成済です。", "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                Case 現在の棟数 - 削除済みの棟数 > 入力された棟数
                    MessageBox.Show(String.Format("{0}棟分の第四面を削除対象としました。", 現在の棟数 - 削除済みの棟数 - 入力された棟数), "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                Case Else
                    MessageBox.Show(String.Format("{0}棟分の第四面が追加されました。", 入力された棟数 - (現在の棟数 - 削除済みの棟数)), "第四面作成", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            End Select

        Catch ex As Exception

            OnError(ex, True)

        End Try

    End Sub

End Class
