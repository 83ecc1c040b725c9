' Upgrades data saved by older releases to the current layout. The ConvertItemName overloads
' rewrite item path strings through fixed substring replacements, either for one string or line by
' line for a newline-separated list. ConvertEntity upgrades a loaded 申請書 in place according to the
' version it was saved with. It runs each migration step whose threshold version is newer than
' that version, oldest first, so data that is old enough passes through both steps. The designer
' step relies on Convert_構造設備設計一級建築士である旨の表示をした者 to rebuild the display lists and to refill the
' qualification numbers it has just cleared.
Imports CALMETRO.Entity

Public Class ObsoleteManager
    ''' <summary>
    ''' Applies every replacement below in sequence to the same string, so a later rule sees the
    ''' output of earlier ones. A rule whose search text is absent leaves the name as it was.
    ''' </summary>
    Public Shared Function ConvertItemName(申請区分 As Integer, 区分 As Integer, 申請書種別 As Integer, name As String) As String
        '【修正】「ぺい」 → 「蔽」
        If name.IndexOf("建ぺい率") >= 0 Then
            name = name.Replace("建ぺい率", "建蔽率")
        End If
        '【修正】「当該認定型式の認定番号の区分」 → 「認定型式の認定番号」
        If name.IndexOf("当該認定型式の認定番号の区分") >= 0 Then
            name = name.Replace("当該認定型式の認定番号の区分", "認定型式の認定番号")
        End If
        '【修正】「当該認証型式部材の認証番号」 → 「認証型式部材等認証番号」
        If name.IndexOf("当該認証型式部材の認証番号") >= 0 Then
            name = name.Replace("当該認証型式部材の認証番号", "認証型式部材等認証番号")
        End If
        '【修正】「変更概要」 → 「計画変更の概要」
        If name.IndexOf("変更概要") >= 0 Then
            name = name.Replace("変更概要", "計画変更の概要")
        End If
        '【修正】「最高の高さ_申請に係る建築物」 → 「申請に係る建築物_最高の高さ」
        If name.IndexOf("最高の高さ_申請に係る建築物") >= 0 Then
            name = name.Replace("最高の高さ_申請に係る建築物", "申請に係る建築物_最高の高さ")
        End If
        '【修正】「階数_地上_申請に係る建築物」 → 「申請に係る建築物_階数_地上」
        If name.IndexOf("階数_地上_申請に係る建築物") >= 0 Then
            name = name.Replace("階数_地上_申請に係る建築物", "申請に係る建築物_階数_地上")
        End If
        '【修正】「階数_地下_申請に係る建築物」 → 「申請に係る建築物_階数_地下」
        If name.IndexOf("階数_地下_申請に係る建築物") >= 0 Then
            name = name.Replace("階数_地下_申請に係る建築物", "申請に係る建築物_階数_地下")
        End If

        '【修正】「地階の住宅の部分」 → 「地階の住宅又は老人ホーム等の部分」
        If name.IndexOf("地階の住宅の部分") >= 0 Then
            name = name.Replace("地階の住宅の部分", "地階の住宅又は老人ホーム等の部分")
        End If
        '【修正】「共同住宅の共用の廊下等の部分」 → 「共同住宅又は老人ホーム等の共用の廊下等の部分」
        If name.IndexOf("共同住宅の共用の廊下等の部分") >= 0 Then
            name = name.Replace("共同住宅の共用の廊下等の部分", "共同住宅又は老人ホーム等の共用の廊下等の部分")
        End If
        '【修正】「老人ホームに類するものの部分」 → 「老人ホーム等の部分」
        If name.IndexOf("老人ホームに類するものの部分") >= 0 Then
            name = name.Replace("老人ホームに類するものの部分", "老人ホーム等の部分")
        End If

        '【修正】「中間検査申請書/第三面/特定工程/特定工程工事終了年月日」 → 「中間検査申請書/第三面/特定工程/特定工程工事終了（予定）年月日」
        If name.IndexOf("中間検査申請書/第三面/特定工程/特定工程工事終了年月日") >= 0 Then
            name = name.Replace("中間検査申請書/第三面/特定工程/特定工程工事終了年月日", "中間検査申請書/第三面/特定工程/特定工程工事終了（予定）年月日")
        End If
        '【修正】「完了検査申請書/第三面/工事完了年月日」 → 「完了検査申請書/第三面/工事完了（予定）年月日」
        If name.IndexOf("完了検査申請書/第三面/工事完了年月日") >= 0 Then
            name = name.Replace("完了検査申請書/第三面/工事完了年月日", "完了検査申請書/第三面/工事完了（予定）年月日")
        End If
        '【修正】「建築工事届/第二面/工事予定期間/工事着手予定年月日」 → 「建築工事届/第二面/着工及び工事完了の予定期日/着工予定期日」
        If name.IndexOf("建築工事届/第二面/工事予定期間/工事着手予定年月日") >= 0 Then
            name = name.Replace("建築工事届/第二面/工事予定期間/工事着手予定年月日", "建築工事届/第二面/着工及び工事完了の予定期日/着工予定期日")
        End If
        '【修正】「建築工事届/第二面/工事予定期間/工事完了予定年月日」 → 「建築工事届/第二面/着工及び工事完了の予定期日/工事完了予定期日」
        If name.IndexOf("建築工事届/第二面/工事予定期間/工事完了予定年月日") >= 0 Then
            name = name.Replace("建築工事届/第二面/工事予定期間/工事完了予定年月日", "建築工事届/第二面/着工及び工事完了の予定期日/工事完了予定期日")
        End If
        '【修正】「建築工事届/第二面/建築主/種別」 → 「建築工事届/第二面/建築主/建築主の種別」
        If name.IndexOf("建築工事届/第二面/建築主/種別") >= 0 Then
            name = name.Replace("建築工事届/第二面/建築主/種別", "建築工事届/第二面/建築主/建築主の種別")
        End If
        '【修正】「建築工事届/第二面/一の建築物ごとの内容/一の建築物ごとの内容」で「地上の階数」や「地下の階数」を「新築工事の場合における地上の階数」や「新築工事の場合における地下の階数」に修正する
        If name.IndexOf("建築工事届/第二面/一の建築物ごとの内容/一の建築物ごとの内容") >= 0 Then
            ' The 地上/地下 rewrites happen only inside the 一の建築物ごとの内容 path, so other items with the
            ' same wording keep it.
            If name.IndexOf("地上の階数") >= 0 Then
                name = name.Replace("地上の階数", "新築工事の場合における地上の階数")
            End If
            If name.IndexOf("地下の階数") >= 0 Then
                name = name.Replace("地下の階数", "新築工事の場合における地下の階数")
            End If
        End If
        '【修正】「新設とその他の別」 → 「新設又はその他の別」
        If name.IndexOf("建築工事届/第三面/住宅部分の概要") >= 0 Then
            If name.IndexOf("新設とその他の別") >= 0 Then
                name = name.Replace("新設とその他の別", "新設又はその他の別")
            End If
            ' These rewrites apply only under 住宅部分の概要, so 資金 or 建築工法 elsewhere is untouched.
            If name.IndexOf("資金") >= 0 Then
                name = name.Replace("資金", "新設住宅の資金")
            End If
            If name.IndexOf("建築工法") >= 0 Then
                name = name.Replace("建築工法", "住宅の建築工法")
            End If
            ' 種類1 and 種類2 under the same 種類 node become two distinct names, 住宅の種類 and 住宅の建て方.
            If name.IndexOf("種類/種類1") >= 0 Then
                name = name.Replace("種類/種類1", "住宅の種類")
            End If
            If name.IndexOf("種類/種類2") >= 0 Then
                name = name.Replace("種類/種類2", "住宅の建て方")
            End If
            If name.IndexOf("戸数/戸数") >= 0 Then
                name = name.Replace("戸数/戸数", "住宅の戸数/住宅の戸数")
            End If
        End If

        '【修正】「建築工事届/第四面/構造種別」 → 「建築工事届/第四面/構造」
        If name.IndexOf("建築工事届/第四面/構造種別") >= 0 Then
            name = name.Replace("建築工事届/第四面/構造種別", "建築工事届/第四面/構造")
        End If

        '【修正】「建築面積」 → 「建蔽率の算定の基礎となる建築面積」
        If name.IndexOf("建築面積_申請部分") >= 0 Then
            name = name.Replace("建築面積_申請部分", "建蔽率の算定の基礎となる建築面積_申請部分")
        End If
        If name.IndexOf("建築面積_申請以外の部分") >= 0 Then
            name = name.Replace("建築面積_申請以外の部分", "建蔽率の算定の基礎となる建築面積_申請以外の部分")
        End If
        If name.IndexOf("建築面積_合計") >= 0 Then
            name = name.Replace("建築面積_合計", "建蔽率の算定の基礎となる建築面積_合計")
        End If

        '【修正】「建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造」を「建築基準法施行令第108条の4第1項第1号イ及びロに掲げる基準に適合する構造」に修正する
        If name.IndexOf("建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造") >= 0 Then
            name = name.Replace("建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造", "建築基準法施行令第108条の4第1項第1号イ及びロに掲げる基準に適合する構造")
        End If

        '【修正】用語修正（申請区分2の場合）
        If 申請区分 = 2 Then
            ' 計画変更確認申請書 must be handled before 確認申請書 because it contains it. In the reverse order
            ' "計画変更確認申請書" would become "計画変更計画通知書".
            If name.IndexOf("計画変更確認申請書") >= 0 Then
                name = name.Replace("計画変更確認申請書", "計画変更通知書")
            End If
            If name.IndexOf("確認申請書") >= 0 Then
                name = name.Replace("確認申請書", "計画通知書")
            End If
            If name.IndexOf("中間検査申請書") >= 0 Then
                name = name.Replace("中間検査申請書", "特定工程工事終了通知書")
            End If
            If name.IndexOf("完了検査申請書") >= 0 Then
                name = name.Replace("完了検査申請書", "工事完了通知書")
            End If
            ' 申請日 is kept as is for 仮使用認定申請書; every other form type gets 通知日.
            If name.IndexOf("申請日") >= 0 AndAlso 申請書種別 <> GlobalConst.申請書種別.仮使用認定申請書 Then
                name = name.Replace("申請日", "通知日")
            End If
            ' 申請者 becomes 申請者官職 for 仮使用認定申請書 and 通知者官職 otherwise; 会社名 is renamed to 官職名 only when
            ' 申請者 was present.
            If name.IndexOf("申請者") >= 0 Then
                If 申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                    name = name.Replace("申請者", "申請者官職")
                Else
                    name = name.Replace("申請者", "通知者官職")
                End If
                If name.IndexOf("会社名") >= 0 Then
                    name = name.Replace("会社名", "官職名")
                End If
            End If
        End If

        '【新設】「構造計算適合性判定の申請リスト」 → 「構造計算適合性判定の申請」
        If name.IndexOf("構造計算適合性判定の申請リスト") >= 0 Then
            name = name.Replace("構造計算適合性判定の申請リスト", "構造計算適合性判定の申請")
            ' The /申請項目/ segment is removed only once the list name has matched, flattening
            ' "構造計算適合性判定の申請リスト/申請項目/X" to "構造計算適合性判定の申請/X".
            name = name.Replace("/申請項目/", "/")
        End If
        '【新設】「建築物エネルギー消費性能確保計画の提出リスト」 → 「建築物エネルギー消費性能確保計画の提出」
        If name.IndexOf("建築物エネルギー消費性能確保計画の提出リスト") >= 0 Then
            name = name.Replace("建築物エネルギー消費性能確保計画の提出リスト", "建築物エネルギー消費性能確保計画の提出")
            ' Same flattening as above, with the /提出項目/ segment.
            name = name.Replace("/提出項目/", "/")
        End If

        Return name
    End Function

    ''' <summary>
    ''' Converts each line with the application's 申請区分, 区分 and 申請書種別 and returns a new builder. An
    ''' empty input returns the same instance unchanged.
    ''' </summary>
    Public Shared Function ConvertItemName(ByVal 基本情報 As 申請書_基本情報, ByVal sb As Text.StringBuilder) As Text.StringBuilder
        If sb.Length = 0 Then
            Return sb
        End If

        Dim str = Environment.NewLine
        Dim sb2 As New System.Text.StringBuilder()
        ' Splitting on CR and LF as separate characters leaves an empty piece inside every CRLF.
        ' For example, "A\r\n\r\nB" splits into A, "", "", "", B; the blanks are skipped and the
        ' result is "A'\r\nB'\r\n".
        Dim s() As String = sb.ToString.Split(str.ToCharArray)
        For Each stemp In s
            If String.IsNullOrWhiteSpace(stemp) Then
                Continue For
            End If

            Dim name = ConvertItemName(基本情報.申請区分.Value, 基本情報.区分.Value, 基本情報.申請書種別.Value, stemp)
            sb2.AppendLine(name)
        Next

        Return sb2
    End Function

    Public Shared Function CompareVersion(dataVersion As String, checkVersion As String) As Integer
        Dim version As New Version(dataVersion)
        Dim version2 As New Version(checkVersion)
        Return version.CompareTo(version2)
    End Function

    ''' <summary>
    ''' Uses the version recorded in the entity's own 基本情報.
    ''' </summary>
    Public Shared Sub ConvertEntity(ByVal entity As 申請書)
        ConvertEntity(entity, entity.基本情報.バージョン)
    End Sub

    Public Shared Sub ConvertEntity(ByVal entity As 申請書, ByVal version As String)
        '▼Ver1.2.0.14より、構造設備設計一級建築士である旨の表示をした者の「資格」、設計者の資格番号、その他の設計者の資格番号については、値が設定されている場合に資格番号が付加されないようにした（資格番号を紐づけない）

        If CompareVersion(version, "1.2.0.14") < 0 Then
            ' Only building confirmation and plan-change applications are migrated, and for these
            ' the entity must be a 申請書_確認申請書_建築物, or DirectCast throws.
            If entity.基本情報.区分 = GlobalConst.区分.建築物 AndAlso (entity.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse entity.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) Then
                Dim entity_建築物 = DirectCast(entity, 申請書_確認申請書_建築物)
                ' The numbers are cleared first so the conversion below refills them from the
                ' lists. Otherwise an existing number would overwrite the list entries' 資格
                ' instead.
                entity_建築物.確認申請書_建築物.第二面.設計者.構造設計資格番号 = String.Empty
                entity_建築物.確認申請書_建築物.第二面.設計者.設備設計資格番号 = String.Empty
                For Each item In entity_建築物.確認申請書_建築物.第二面.その他の設計者
                    item.構造設計資格番号 = String.Empty
                    item.設備設計資格番号 = String.Empty
                Next
                ' True for the 第20条の2 lists writes the structural number and False for the 第20条の3
                ' lists writes the equipment number. Because 第1項 is processed before 第3項, a person
                ' listed in both ends up with the 第1項 qualification in both entries.
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者 = Convert_構造設備設計一級建築士である旨の表示をした者(entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者, entity_建築物, True)
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者 = Convert_構造設備設計一級建築士である旨の表示をした者(entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者, entity_建築物, True)
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者 = Convert_構造設備設計一級建築士である旨の表示をした者(entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者, entity_建築物, False)
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者 = Convert_構造設備設計一級建築士である旨の表示をした者(entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者, entity_建築物, False)
                ' The check flags are recomputed from the rebuilt lists, so a list emptied by the
                ' conversion becomes unchecked.
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック = entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者.Count > 0
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック = entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者.Count > 0
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック = entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者.Count > 0
                entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック = entity_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者.Count > 0
            End If
        End If

        'Ver 1.2.0.25 より
        '構造計算適合性判定の対象規模の判定が必要な申請項目の追加による修正
        If CompareVersion(version, "1.2.0.25") < 0 Then
            If entity.基本情報.区分 = GlobalConst.区分.建築物 AndAlso (entity.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse entity.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書) Then
                Dim entity_建築物 = DirectCast(entity, 申請書_確認申請書_建築物)
                ' Clearing first means the lists hold at most the one entry moved in below.
                entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請リスト.Clear()
                entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出リスト.Clear()


                ' ①「構造計算適合性判定の申請」改修
                If Not String.IsNullOrEmpty(entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請.構造計算適合性判定の申請) Then
                    Dim 構造計算適合性判定の申請 = New 確認申請書_建築物_第二面_構造計算適合性判定の申請()
                    構造計算適合性判定の申請.申請区分 = entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請.構造計算適合性判定の申請
                    構造計算適合性判定の申請.申請機関 = entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請.構造計算適合性判定機関

                    entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請リスト.Add(構造計算適合性判定の申請)
                    entity_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請 = New 確認申請書_建築物_第二面_構造計算適合性判定の申請()
                End If

                ' ②「建築物エネルギー消費性能確保計画の提出」改修
                If Not String.IsNullOrEmpty(entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出.建築物エネルギー消費性能確保計画の提出) Then
                    Dim 建築物エネルギー消費性能確保計画の提出 = New 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出()
                    建築物エネルギー消費性能確保計画の提出.提出区分 = entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出.建築物エネルギー消費性能確保計画の提出
                    建築物エネルギー消費性能確保計画の提出.提出機関 = entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出.建築物エネルギー消費性能判定機関
                    建築物エネルギー消費性能確保計画の提出.提出不要理由 = entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出.提出不要理由

                    entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出リスト.Add(建築物エネルギー消費性能確保計画の提出)
                    entity_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出 = New 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a new list from the given entries, keeping only those whose 氏名 matches the main
    ''' designer or one of the other designers. Kept entries are the same objects, mutated in place.
    ''' Entries lacking a name or qualification are dropped, and so is any later entry whose name
    ''' repeats one already kept.
    ''' </summary>
    Private Shared Function Convert_構造設備設計一級建築士である旨の表示をした者(構造設備設計一級建築士である旨の表示をした者リスト As System.Collections.Generic.List(Of 構造設備設計一級建築士である旨の表示をした者_概要), entity As 申請書_確認申請書_建築物, Is構造設計 As Boolean) As System.Collections.Generic.List(Of 構造設備設計一級建築士である旨の表示をした者_概要)

        Dim retList As New List(Of 構造設備設計一級建築士である旨の表示をした者_概要)

        For Each 構造設備設計一級建築士である旨の表示をした者 In 構造設備設計一級建築士である旨の表示をした者リスト
            If String.IsNullOrEmpty(構造設備設計一級建築士である旨の表示をした者.氏名) OrElse String.IsNullOrEmpty(構造設備設計一級建築士である旨の表示をした者.資格) Then
                Continue For
            End If

            If retList.Any(Function(x As 構造設備設計一級建築士である旨の表示をした者_概要) (x.氏名 = 構造設備設計一級建築士である旨の表示をした者.氏名)) Then
                Continue For
            End If

            ' Matching the main designer gives 番号 = 1, while an other designer lends its own 番号.
            If entity.確認申請書_建築物.第二面.設計者.氏名 = 構造設備設計一級建築士である旨の表示をした者.氏名 Then
                構造設備設計一級建築士である旨の表示をした者.番号 = 1
                retList.Add(構造設備設計一級建築士である旨の表示をした者)
                ' If the designer's number is empty, the entry's 資格 fills it; otherwise the entry
                ' takes the designer's number. For example, with an empty number and entries A/X
                ' then A/Y in two lists, the designer gets X and the second entry becomes X.
                If (Is構造設計) Then
                    If (String.IsNullOrEmpty(entity.確認申請書_建築物.第二面.設計者.構造設計資格番号)) Then
                        entity.確認申請書_建築物.第二面.設計者.構造設計資格番号 = 構造設備設計一級建築士である旨の表示をした者.資格
                    Else
                        構造設備設計一級建築士である旨の表示をした者.資格 = entity.確認申請書_建築物.第二面.設計者.構造設計資格番号
                    End If
                Else
                    If (String.IsNullOrEmpty(entity.確認申請書_建築物.第二面.設計者.設備設計資格番号)) Then
                        entity.確認申請書_建築物.第二面.設計者.設備設計資格番号 = 構造設備設計一級建築士である旨の表示をした者.資格
                    Else
                        構造設備設計一級建築士である旨の表示をした者.資格 = entity.確認申請書_建築物.第二面.設計者.設備設計資格番号
                    End If
                End If
            Else
                ' Lookup is by exact 氏名, and the first other designer with that name is used.
                Dim その他の設計者 = entity.確認申請書_建築物.第二面.その他の設計者.FirstOrDefault(Function(x As 代理者_設計者_工事監理者) (x.氏名 = 構造設備設計一級建築士である旨の表示をした者.氏名))
                If その他の設計者 IsNot Nothing Then
                    構造設備設計一級建築士である旨の表示をした者.番号 = その他の設計者.番号
                    retList.Add(構造設備設計一級建築士である旨の表示をした者)
                    If (Is構造設計) Then
                        If (String.IsNullOrEmpty(その他の設計者.構造設計資格番号)) Then
                            その他の設計者.構造設計資格番号 = 構造設備設計一級建築士である旨の表示をした者.資格
                        Else
                            構造設備設計一級建築士である旨の表示をした者.資格 = その他の設計者.構造設計資格番号
                        End If
                    Else
                        If (String.IsNullOrEmpty(その他の設計者.設備設計資格番号)) Then
                            その他の設計者.設備設計資格番号 = 構造設備設計一級建築士である旨の表示をした者.資格
                        Else
                            構造設備設計一級建築士である旨の表示をした者.資格 = その他の設計者.設備設計資格番号
                        End If
                    End If
                End If
            End If
        Next

        Return retList
    End Function


    Public Class Version1022
        ''' <summary>
        ''' Obsolete:バージョン1.02.20まで
        ''' </summary>
        Public Shared Function GetChangedElementName_工事監理の状況(ByVal newOrOld As NewOrOld) As String
            Dim Name = String.Empty
            Select Case newOrOld
                Case NewOrOld.NewVersion
                    Name = "建築設備に用いる材料の種類及びその照合した内容並びに当該建築設備の構造及び施工状況（区画貫通部の処理状況を含む。）"
                Case NewOrOld.OldVersion
                    Name = "建築設備に用いる材料の種類並びにその照合した内容、構造及び施工状況（区画貫通部の処理状況を含む。）"
            End Select

            Return Name
        End Function

        ''' <summary>
        ''' Maps only the new wording back to the old one; every other name comes back unchanged.
        ''' </summary>
        Public Shared Function ConbertToCommonElement_工事監理の状況(ByVal unCommonName As String) As String
            If unCommonName = GetChangedElementName_工事監理の状況(NewOrOld.NewVersion) Then
                Return GetChangedElementName_工事監理の状況(NewOrOld.OldVersion)
            End If
            Return unCommonName
        End Function
    End Class

    Public Enum NewOrOld
        NewVersion = 1
        OldVersion = 2
    End Enum
End Class
