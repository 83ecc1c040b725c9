' Collects the per-building overview entered on the form into a new 確認申請書_建築物_建築物別概要 entity,
' copying text boxes, labels, check boxes, combo boxes and radio buttons field by field. The
' floor-area grid is read row by row into 床面積.階別, and each row is also synced back into the
' per-floor list 第五面 held on 申請書_確認申請書_建築物. When a grid row is marked as merged, the per-floor
' record of its nearest unmerged neighbour is renumbered to that row's floor number and the list
' is re-sorted, so GetValues changes shared state as well as returning a value. The building's
' deletion flag is taken last from the matching 第四面 entry.
Imports CALMETRO.Util
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Text.Encoding
Imports CALMETRO.Forms.Const
Imports CALMETRO.Repository

Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

    ''' <summary>
    ''' Builds a fresh entity on each call, so any field not assigned below keeps the value the
    ''' entity's constructor gives it.
    ''' </summary>
    Public Overrides Function GetValues() As Entity.確認申請書_建築物_建築物別概要

        Dim 建築物別概要 As New Entity.確認申請書_建築物_建築物別概要
        With 建築物別概要
            .番号 = Me.番号
            .棟名 = Me.TextBox_番号_棟名.Text
            .独立部分の数 = 独立部分の数
            .用途.区分1 = Me.Label_用途_区分_1.Text
            .用途.区分2 = Me.Label_用途_区分_2.Text
            .用途.区分3 = Me.Label_用途_区分_3.Text
            .用途.区分4 = Me.Label_用途_区分_4.Text
            .用途.区分5 = Me.Label_用途_区分_5.Text
            .用途.区分6 = Me.Label_用途_区分_6.Text
            .用途.区分7 = Me.Label_用途_区分_7.Text
            .用途.区分8 = Me.Label_用途_区分_8.Text
            .用途.区分9 = Me.Label_用途_区分_9.Text
            .用途.区分10 = Me.Label_用途_区分_10.Text
            ' The text boxes named 区分 feed the 概要 fields, while the 区分 fields above come from the
            ' labels with the same number.
            .用途.概要1 = Me.TextBox_用途_区分_1.Text
            .用途.概要2 = Me.TextBox_用途_区分_2.Text
            .用途.概要3 = Me.TextBox_用途_区分_3.Text
            .用途.概要4 = Me.TextBox_用途_区分_4.Text
            .用途.概要5 = Me.TextBox_用途_区分_5.Text
            .用途.概要6 = Me.TextBox_用途_区分_6.Text
            .用途.概要7 = Me.TextBox_用途_区分_7.Text
            .用途.概要8 = Me.TextBox_用途_区分_8.Text
            .用途.概要9 = Me.TextBox_用途_区分_9.Text
            .用途.概要10 = Me.TextBox_用途_区分_10.Text
            .工事種別.新築 = Me.CheckBox_工事種別_新築.Checked
            .工事種別.増築 = Me.CheckBox_工事種別_増築.Checked
            .工事種別.改築 = Me.CheckBox_工事種別_改築.Checked
            .工事種別.移転 = Me.CheckBox_工事種別_移転.Checked
            .工事種別.用途変更 = Me.CheckBox_工事種別_用途変更.Checked
            .工事種別.大規模の修繕 = Me.CheckBox_工事種別_大規模の修繕.Checked
            .工事種別.大規模の模様替 = Me.CheckBox_工事種別_大規模の模様替.Checked
            ' The combo boxes' Text is stored, so a typed value that is not in the list is kept as
            ' well.
            .構造.主要 = Me.ComboBox_構造_主要.Text
            .構造.一部 = Me.ComboBox_構造_一部.Text
            .主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有しない場合 = Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合.Checked
            .主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有する場合 = Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合.Checked
            .主要構造部.建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造 = Me.CheckBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造.Checked
            .主要構造部.準耐火構造 = Me.CheckBox_主要構造部_準耐火構造.Checked
            .主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_1 = Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1.Checked
            .主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_2 = Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2.Checked
            .主要構造部.その他 = Me.CheckBox_主要構造部_その他.Checked
            .建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の5第1号に掲げる基準に適合する構造 = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造.Checked
            .建築基準法第21条及び第27条の規定の適用.建築基準法第21条第1項ただし書に該当する建築物 = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物.Checked
            .建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造 = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造.Checked
            .建築基準法第21条及び第27条の規定の適用.建築基準法施行令第110条第1号に掲げる基準に適合する構造 = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造.Checked
            .建築基準法第21条及び第27条の規定の適用.その他 = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_その他.Checked
            .建築基準法第21条及び第27条の規定の適用.建築基準法第21条又は第27条の規定の適用を受けない = Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない.Checked
            .防火地域又は準防火地域における対策の状況.耐火建築物 = Me.CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物.Checked
            .防火地域又は準防火地域における対策の状況.延焼防止建築物 = Me.CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物.Checked
            .防火地域又は準防火地域における対策の状況.準耐火建築物 = Me.CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物.Checked
            .防火地域又は準防火地域における対策の状況.準延焼防止建築物 = Me.CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物.Checked
            .防火地域又は準防火地域における対策の状況.その他 = Me.CheckBox_防火地域又は準防火地域における対策の状況_その他.Checked
            .防火地域又は準防火地域における対策の状況.建築基準法第61条の規定の適用を受けない = Me.CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない.Checked
            ' IntegerValue and DecimalValue are the text boxes' own numeric accessors, and
            ' whatever they return for blank input is stored unchanged.
            .階数.地階を除く階数 = Me.TextBox_階数_地階を除く階数.IntegerValue
            .階数.地階の階数 = Me.TextBox_階数_地階の階数.IntegerValue
            .階数.昇降機塔等の階の数 = Me.TextBox_階数_昇降機塔等の階の数.IntegerValue
            .階数.地階の倉庫等の階の数 = Me.TextBox_階数_地階の倉庫等の階の数.IntegerValue
            .高さ.最高の高さ = Me.TextBox_高さ_最高の高さ.DecimalValue
            .高さ.最高の軒の高さ = Me.TextBox_高さ_最高の軒の高さ.DecimalValue
            .建築設備の種類 = Me.TextBox_建築設備の種類.Text
            ' If neither radio button is checked, 審査の特例の適用の有無 keeps the new entity's value and is
            ' not forced to False.
            If RadioButton_審査の特例の適用の有無_有.Checked Then
                .確認の特例.審査の特例の適用の有無 = True
            ElseIf RadioButton_審査の特例の適用の有無_無.Checked Then
                .確認の特例.審査の特例の適用の有無 = False
            End If
            ' Both check boxes can be ticked at once, so they are folded into one code: both give
            ' "3", only the first gives "1", only the second gives "2", and neither leaves the
            ' empty string set here.
            .確認の特例.審査の特例の区分 = String.Empty
            If Me.CheckBox_確認の特例_審査の特例の区分_1.Checked AndAlso
                Me.CheckBox_確認の特例_審査の特例の区分_2.Checked Then
                .確認の特例.審査の特例の区分 = "3"
            ElseIf Me.CheckBox_確認の特例_審査の特例の区分_1.Checked Then
                .確認の特例.審査の特例の区分 = "1"
            ElseIf Me.CheckBox_確認の特例_審査の特例の区分_2.Checked Then
                .確認の特例.審査の特例の区分 = "2"
            End If
            .確認の特例.構造設計一級建築士_氏名 = Me.TextBox_確認の特例_構造設計一級建築士_氏名.Text
            .確認の特例.構造設計一級建築士_資格 = Me.TextBox_確認の特例_構造設計一級建築士_資格.Text
            ' As above, with no selection 確認の特例の適用の有無 is left untouched.
            If RadioButton_確認の特例の適用の有無_有.Checked Then
                .確認の特例.確認の特例の適用の有無 = True
            ElseIf RadioButton_確認の特例の適用の有無_無.Checked Then
                .確認の特例.確認の特例の適用の有無 = False
            End If
            .確認の特例.建築物の区分 = ComboBox_確認の特例_建築物の区分.Text
            .確認の特例.当該認定型式の認定番号の区分 = Me.TextBox_確認の特例_当該認定形式の認定番号.Text
            ' イ maps to "1" and ロ to "2". With neither selected, nothing is assigned, unlike
            ' 審査の特例の区分, which is reset to empty first.
            If RadioButton_適合する一連の規定の区分_イ.Checked Then
                .確認の特例.適合する一連の規定の区分 = "1"
            ElseIf RadioButton_適合する一連の規定の区分_ロ.Checked Then
                .確認の特例.適合する一連の規定の区分 = "2"
            End If
            .確認の特例.当該認証型式部材の認証番号 = Me.TextBox_確認の特例_当該認証形式部材の認証番号.Text
            .屋根 = Me.TextBox_屋根.Text
            .外壁 = Me.TextBox_外壁.Text
            .軒裏 = Me.TextBox_軒裏.Text
            .居室の床の高さ = Me.TextBox_居室の床の高さ.DecimalValue
            .便所の種類 = Me.ComboBox_便所の種類.Text
            .その他必要な事項 = Me.TextBox_その他必要な事項.Text
            .備考.備考 = Me.TextBox_備考.Text
            .備考.変更概要 = Me.TextBox_変更概要.Text
            ' Commits any cell still being edited so that the loop below reads the typed value
            ' rather than the value from before the edit.
            Me.DataGridView_床面積.EndEdit()
            For Each dgv_row As DataGridViewRow In Me.DataGridView_床面積.Rows

                ' ValInt turns the cell value into the floor number used both in the row entity
                ' and as the key for looking up 第五面 records.
                Dim 階番号 As Integer = CommonTools.ValInt(dgv_row.Cells("床面積_階番号").Value)
                Dim 階種別 As String = dgv_row.Cells("床面積_階種別").Value.ToString

                Dim 床面積_階 As New Entity.確認申請書_建築物_建築物別概要_床面積_階
                Dim 建築物の階別概要 As Entity.確認申請書_建築物_建築物の階別概要
                With 床面積_階
                    .番号 = 階番号
                    ' 統合 is true only when the cell text is exactly "True", the same text that
                    ' Boolean.TrueString is compared against next.
                    .統合 = dgv_row.Cells("床面積_統合").Value.ToString = "True"
                    ' For a merged row, walk outward to the first unmerged neighbour row and hand
                    ' its 第五面 record over to this row's floor number.
                    If dgv_row.Cells(Me.床面積_統合.Name).Value.ToString = Boolean.TrueString Then

                        Dim 兄弟たち As New List(Of Integer)
                        Dim 完了フラグ As Boolean = False
                        Dim formatter As New BinaryFormatter

                        ' Offset from the current row. It moves one step per pass until the row at
                        ' that offset is not merged.
                        Dim index As Integer = 0
                        While 完了フラグ = False
                            ' F and P rows look at the rows after them in the grid, and B and M
                            ' rows look at the rows before them. For example, a merged F row at
                            ' index 3 checks index 4, then 5, and so on.
                            Select Case 階種別
                                Case "F", "P"
                                    index += 1
                                Case "B", "M"
                                    index -= 1
                                Case Else

                            End Select
                            ' Only an unmerged row ends the walk with a transfer, and merged rows
                            ' in between are stepped over on the next pass.
                            If DataGridView_床面積.Rows(dgv_row.Index + index).Cells(Me.床面積_統合.Name).Value.ToString = Boolean.FalseString Then

                                '---自分の兄弟
                                Dim 階 = (From p In 申請書_確認申請書_建築物.確認申請書_建築物.第五面
                                      Where p.棟番号 = 棟番号 AndAlso
                                            p.階種別 = 階種別 AndAlso
                                            p.番号 = CommonTools.ValInt(DataGridView_床面積.Rows(dgv_row.Index + index).Cells(Me.床面積_階番号.Name).Value.ToString)
                                      Select p).FirstOrDefault
                                ' If the neighbour has no per-floor record, the walk stops without
                                ' changing 第五面.
                                If 階 Is Nothing Then
                                    完了フラグ = True
                                    Continue While
                                End If

                                '---兄弟のコピーを用意
                                Dim memoryStream As New MemoryStream()
                                ' Serializing and then deserializing through a MemoryStream yields
                                ' a deep copy, so renumbering the copy leaves the record still in
                                ' the list untouched.
                                formatter.Serialize(memoryStream, 階)
                                ' Rewinds the stream so that Deserialize reads from the start of
                                ' what was just written.
                                memoryStream.Position = 0
                                Dim 兄弟 As Entity.確認申請書_建築物_建築物の階別概要 = DirectCast(formatter.Deserialize(memoryStream), Entity.確認申請書_建築物_建築物の階別概要)
                                memoryStream.Dispose()

                                '---一旦情報を入れ替える
                                兄弟.番号 = CommonTools.ValInt(DataGridView_床面積.Rows(dgv_row.Index).Cells(Me.床面積_階番号.Name).Value.ToString)
                                ' 元兄弟 is found with the same conditions as 階, so it is the record
                                ' being replaced. The copy carrying this row's number goes in its
                                ' place, and the list is then re-sorted by 棟番号, 階種別 and 番号 into a
                                ' new List that is assigned back to 第五面.
                                Dim 元兄弟 = (From p In 申請書_確認申請書_建築物.確認申請書_建築物.第五面
                                      Where p.棟番号 = 棟番号 AndAlso
                                            p.階種別 = 階種別 AndAlso
                                            p.番号 = CommonTools.ValInt(DataGridView_床面積.Rows(dgv_row.Index + index).Cells(Me.床面積_階番号.Name).Value.ToString)
                                      Select p).FirstOrDefault

                                '---完了処理
                                申請書_確認申請書_建築物.確認申請書_建築物.第五面.Remove(元兄弟)
                                申請書_確認申請書_建築物.確認申請書_建築物.第五面.Add(兄弟)

                                '---一旦格納が終わったら番号順に並べ替
                                ' リストをソート
                                申請書_確認申請書_建築物.確認申請書_建築物.第五面 = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.OrderBy(Function(p) p.棟番号).ThenBy(Function(p) p.階種別).ThenBy(Function(p) p.番号).ToList()

                                完了フラグ = True

                            End If

                        End While

                    End If

                    ' After the merge handling, the row's own values are copied. Missing or empty
                    ' area cells become Nothing rather than zero, so a blank area stays distinct
                    ' from 0.
                    .階種別 = 階種別
                    ' A missing 階名 becomes an empty string instead of failing on ToString.
                    .階名 = If(dgv_row.Cells("床面積_階名").Value IsNot Nothing, dgv_row.Cells("床面積_階名").Value.ToString, String.Empty)
                    If dgv_row.Cells("床面積_申請部分").Value Is Nothing OrElse dgv_row.Cells("床面積_申請部分").Value.ToString = String.Empty Then
                        .申請部分 = Nothing
                    Else
                        .申請部分 = CommonTools.ValDecimal(dgv_row.Cells("床面積_申請部分").Value)
                    End If
                    If dgv_row.Cells("床面積_申請以外の部分").Value Is Nothing OrElse dgv_row.Cells("床面積_申請以外の部分").Value.ToString = String.Empty Then
                        .申請以外の部分 = Nothing
                    Else
                        .申請以外の部分 = CommonTools.ValDecimal(dgv_row.Cells("床面積_申請以外の部分").Value)
                    End If
                    If dgv_row.Cells("床面積_合計").Value Is Nothing OrElse dgv_row.Cells("床面積_合計").Value.ToString = String.Empty Then
                        .合計 = Nothing
                    Else
                        .合計 = CommonTools.ValDecimal(dgv_row.Cells("床面積_合計").Value)
                    End If
                    ' 状態 "1" marks the row as deleted, and any other text keeps it.
                    .削除フラグ = dgv_row.Cells("床面積_状態").Value.ToString = "1"
                End With
                建築物別概要.床面積.階別.Add(床面積_階)

                建築物の階別概要 = 申請書_確認申請書_建築物.確認申請書_建築物.第五面.Find(Function(q As Entity.確認申請書_建築物_建築物の階別概要) 階番号 = q.番号 AndAlso 階種別 = q.階種別 AndAlso q.棟番号 = 棟番号)
                ' The matching 第五面 record, which after a merge may be the renumbered copy, gets
                ' this row's floor name and deletion flag so the per-floor list stays in step with
                ' the grid. Rows without a record are only added to 床面積.階別.
                If 建築物の階別概要 IsNot Nothing Then
                    建築物の階別概要.階 = If(dgv_row.Cells("床面積_階名").Value IsNot Nothing, dgv_row.Cells("床面積_階名").Value.ToString, String.Empty)
                    建築物の階別概要.削除フラグ = dgv_row.Cells("床面積_状態").Value.ToString = "1"
                End If

            Next
            ' The totals are read from the total text boxes, not summed from the grid rows above.
            .床面積.合計.申請部分 = Me.TextBox_床面積_申請部分_合計.DecimalValue
            .床面積.合計.申請以外の部分 = Me.TextBox_床面積_申請以外の部分_合計.DecimalValue
            .床面積.合計.合計 = Me.TextBox_床面積_合計.DecimalValue
        End With

        建築物別概要.削除フラグ = 申請書_確認申請書_建築物.確認申請書_建築物.第四面.Find(Function(p) p.番号.HasValue AndAlso p.番号.Value = 番号.Value).削除フラグ

        ' Before returning, 削除フラグ is copied from the 第四面 entry whose 番号 has a value equal to this
        ' form's 番号. Callers also see 第五面 already renumbered, re-sorted and updated by this call.
        Return 建築物別概要
    End Function
End Class
