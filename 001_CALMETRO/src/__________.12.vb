' Fills a building-overview input form from a 確認申請書_建築物_建築物別概要 entity and sets up its controls.
' The constructor loads the combo box lists by key and tells DataGridView_床面積 which column or
' total text box plays which role. SetValues then copies the entity's text fields, nullable flags,
' coded choices and floor-area rows into those controls. The floor grid is first sized by
' StoriesChange from per-type floor counts, and each row is then matched back to an entity floor
' by type and number, after which SetGridStatus runs and the totals are written. 棟番号 returns the
' 番号 that the last SetValues call stored.
Partial Public Class 入力フォーム_棟概要
    Inherits 入力フォーム_棟概要_Base

    '共通項目
    ''' <summary>棟番号（この棟の番号。第五面、第六面の棟番号と対応する）</summary>
    Public ReadOnly Property 棟番号 As Integer?
        Get
            ' Reads the 番号 field, which SetValues assigns from the entity.
            Return Me.番号
        End Get
    End Property


    ''' <summary>更新</summary>
    Public Overrides Sub SetValues(entity As CALMETRO.Entity.確認申請書_建築物_建築物別概要)
        With entity
            番号 = .番号
            ' .Value on a nullable without a value throws, so SetValues needs the entity's 番号 to
            ' be set.
            Label_番号_表示.Text = .番号.Value.ToString
            TextBox_番号_棟名.Text = .棟名
            独立部分の数 = .独立部分の数

            Label_用途_区分_1.Text = .用途.区分1
            Label_用途_区分_2.Text = .用途.区分2
            Label_用途_区分_3.Text = .用途.区分3
            Label_用途_区分_4.Text = .用途.区分4
            Label_用途_区分_5.Text = .用途.区分5
            Label_用途_区分_6.Text = .用途.区分6
            Label_用途_区分_7.Text = .用途.区分7
            Label_用途_区分_8.Text = .用途.区分8
            Label_用途_区分_9.Text = .用途.区分9
            Label_用途_区分_10.Text = .用途.区分10
            TextBox_用途_区分_1.Text = .用途.概要1
            TextBox_用途_区分_2.Text = .用途.概要2
            TextBox_用途_区分_3.Text = .用途.概要3
            TextBox_用途_区分_4.Text = .用途.概要4
            TextBox_用途_区分_5.Text = .用途.概要5
            TextBox_用途_区分_6.Text = .用途.概要6
            TextBox_用途_区分_7.Text = .用途.概要7
            TextBox_用途_区分_8.Text = .用途.概要8
            TextBox_用途_区分_9.Text = .用途.概要9
            TextBox_用途_区分_10.Text = .用途.概要10
            ' If(x, False) turns a Nothing flag into an unchecked box, so only a stored True
            ' checks it; the flag boxes below follow the same rule.
            CheckBox_工事種別_新築.Checked = If(.工事種別.新築, False)
            CheckBox_工事種別_増築.Checked = If(.工事種別.増築, False)
            CheckBox_工事種別_改築.Checked = If(.工事種別.改築, False)
            CheckBox_工事種別_移転.Checked = If(.工事種別.移転, False)
            CheckBox_工事種別_用途変更.Checked = If(.工事種別.用途変更, False)
            CheckBox_工事種別_大規模の修繕.Checked = If(.工事種別.大規模の修繕, False)
            CheckBox_工事種別_大規模の模様替.Checked = If(.工事種別.大規模の模様替, False)
            ComboBox_構造_主要.Text = .構造.主要
            ComboBox_構造_一部.Text = .構造.一部
            CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合.Checked = If(.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有しない場合, False)
            CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合.Checked = If(.主要構造部.耐火構造_防火上及び避難上支障がない主要構造部を有する場合, False)
            CheckBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造.Checked = If(.主要構造部.建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造, False)
            CheckBox_主要構造部_準耐火構造.Checked = If(.主要構造部.準耐火構造, False)
            CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1.Checked = If(.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_1, False)
            CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2.Checked = If(.主要構造部.準耐火構造と同等の準耐火性能を有する構造_ロ_2, False)
            CheckBox_主要構造部_その他.Checked = If(.主要構造部.その他, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造.Checked = If(.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の5第1号に掲げる基準に適合する構造, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物.Checked = If(.建築基準法第21条及び第27条の規定の適用.建築基準法第21条第1項ただし書に該当する建築物, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造.Checked = If(.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造.Checked = If(.建築基準法第21条及び第27条の規定の適用.建築基準法施行令第110条第1号に掲げる基準に適合する構造, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_その他.Checked = If(.建築基準法第21条及び第27条の規定の適用.その他, False)
            CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない.Checked = If(.建築基準法第21条及び第27条の規定の適用.建築基準法第21条又は第27条の規定の適用を受けない, False)
            CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物.Checked = If(.防火地域又は準防火地域における対策の状況.耐火建築物, False)
            CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物.Checked = If(.防火地域又は準防火地域における対策の状況.延焼防止建築物, False)
            CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物.Checked = If(.防火地域又は準防火地域における対策の状況.準耐火建築物, False)
            CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物.Checked = If(.防火地域又は準防火地域における対策の状況.準延焼防止建築物, False)
            CheckBox_防火地域又は準防火地域における対策の状況_その他.Checked = If(.防火地域又は準防火地域における対策の状況.その他, False)
            CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない.Checked = If(.防火地域又は準防火地域における対策の状況.建築基準法第61条の規定の適用を受けない, False)
            TextBox_階数_地階を除く階数.IntegerValue = .階数.地階を除く階数
            TextBox_階数_地階の階数.IntegerValue = .階数.地階の階数
            TextBox_階数_昇降機塔等の階の数.IntegerValue = .階数.昇降機塔等の階の数
            TextBox_階数_地階の倉庫等の階の数.IntegerValue = .階数.地階の倉庫等の階の数
            TextBox_高さ_最高の高さ.DecimalValue = .高さ.最高の高さ
            TextBox_高さ_最高の軒の高さ.DecimalValue = .高さ.最高の軒の高さ
            TextBox_建築設備の種類.Text = .建築設備の種類

            '審査の特例の適用の有無
            If .確認の特例.審査の特例の適用の有無 Then
                ' The second branch tests the negation rather than using Else, so a value that
                ' passes neither test leaves both radio buttons as they were.
                RadioButton_審査の特例の適用の有無_有.Checked = True
            ElseIf Not .確認の特例.審査の特例の適用の有無 Then
                RadioButton_審査の特例の適用の有無_無.Checked = True
            End If

            ' Both boxes are cleared first, so a code other than "1", "2" or "3" leaves both
            ' unchecked. "3" checks both boxes, while "1" or "2" checks only one.
            CheckBox_確認の特例_審査の特例の区分_1.Checked = False
            CheckBox_確認の特例_審査の特例の区分_2.Checked = False

            '審査の特例の区分
            Select Case .確認の特例.審査の特例の区分
                Case "1"
                    CheckBox_確認の特例_審査の特例の区分_1.Checked = True
                Case "2"
                    CheckBox_確認の特例_審査の特例の区分_2.Checked = True
                Case "3"
                    CheckBox_確認の特例_審査の特例の区分_1.Checked = True
                    CheckBox_確認の特例_審査の特例の区分_2.Checked = True
            End Select


            TextBox_確認の特例_構造設計一級建築士_氏名.Text = .確認の特例.構造設計一級建築士_氏名
            TextBox_確認の特例_構造設計一級建築士_資格.Text = .確認の特例.構造設計一級建築士_資格
            '確認の特例の適用の有無
            If .確認の特例.確認の特例の適用の有無 Then
                ' This pair of radio buttons follows the same two-test pattern as the review
                ' special-case flag above.
                RadioButton_確認の特例の適用の有無_有.Checked = True
            ElseIf Not .確認の特例.確認の特例の適用の有無 Then
                RadioButton_確認の特例の適用の有無_無.Checked = True
            End If
            ComboBox_確認の特例_建築物の区分.Text = .確認の特例.建築物の区分
            TextBox_確認の特例_当該認定形式の認定番号.Text = .確認の特例.当該認定型式の認定番号の区分
            ' Code "1" selects イ and "2" selects ロ. Any other code, including Nothing, leaves
            ' these radio buttons unchanged.
            If .確認の特例.適合する一連の規定の区分 = "1" Then
                RadioButton_適合する一連の規定の区分_イ.Checked = True
            ElseIf .確認の特例.適合する一連の規定の区分 = "2" Then
                RadioButton_適合する一連の規定の区分_ロ.Checked = True
            End If
            TextBox_確認の特例_当該認証形式部材の認証番号.Text = .確認の特例.当該認証型式部材の認証番号

            TextBox_屋根.Text = .屋根
            TextBox_外壁.Text = .外壁
            TextBox_軒裏.Text = .軒裏

            TextBox_居室の床の高さ.DecimalValue = .居室の床の高さ
            ComboBox_便所の種類.Text = .便所の種類
            TextBox_その他必要な事項.Text = .その他必要な事項

            TextBox_備考.Text = .備考.備考
            TextBox_変更概要.Text = .備考.変更概要

            ' This flag stays raised while code rebuilds and fills the grid. It is lowered again
            ' once the rows are filled.
            DataGridView_床面積.ReGridStatusProgram = True

            ' Passes the count of floors for each 階種別 code, in the order P, F, B, M. For example,
            ' an entity with two "F" floors and one "B" floor passes (0, 2, 1, 0).
            DataGridView_床面積.StoriesChange(.床面積.階別.Where(Function(p) p.階種別 = "P").Count(),
                                              .床面積.階別.Where(Function(p) p.階種別 = "F").Count(),
                                              .床面積.階別.Where(Function(p) p.階種別 = "B").Count(),
                                              .床面積.階別.Where(Function(p) p.階種別 = "M").Count())

            ' Each row StoriesChange produced is matched to an entity floor by its 階種別 and 階番号. A
            ' row with no match keeps the values the grid already gave it.
            For Each row As DataGridViewRow In DataGridView_床面積.Rows

                Dim c_A0001 As Integer = CommonTools.ValInt(row.Cells("床面積_階番号").Value)
                ' Calling .ToString on the cell value needs every row to have a 階種別 value.
                Dim c_A0002 As String = row.Cells("床面積_階種別").Value.ToString

                ' Find returns the first floor matching both keys, so of two entity floors with
                ' the same type and number only the first is shown.
                Dim l_A0001 As CALMETRO.Entity.確認申請書_建築物_建築物別概要_床面積_階 = .床面積.階別.Find(Function(p) p.階種別 = c_A0002 AndAlso p.番号 = c_A0001)

                If l_A0001 IsNot Nothing Then
                    ' A 統合 of Nothing counts as False.
                    row.Cells("床面積_統合").Value = If(l_A0001.統合 Is Nothing OrElse l_A0001.統合.Value = False, False, True)
                    row.Cells("床面積_階名").Value = l_A0001.階名
                    row.Cells("床面積_申請部分").Value = l_A0001.申請部分
                    row.Cells("床面積_申請以外の部分").Value = l_A0001.申請以外の部分
                    row.Cells("床面積_合計").Value = l_A0001.合計
                    ' The 状態 column, registered as ModeColumn in the constructor, holds the string
                    ' "1" for a floor whose 削除フラグ is True and "0" otherwise, including Nothing.
                    row.Cells("床面積_状態").Value = If(l_A0001.削除フラグ Is Nothing OrElse l_A0001.削除フラグ.Value = False, "0", "1")
                End If
            Next

            DataGridView_床面積.ReGridStatusProgram = False
            ' ResponseFlg is True only for the duration of the SetGridStatus call.
            DataGridView_床面積.ResponseFlg = True
            DataGridView_床面積.SetGridStatus()
            DataGridView_床面積.ResponseFlg = False

            ' DecimalValue takes the number, and Text is then replaced by an "N2" string, e.g.
            ' 1234.5 becomes "1,234.50" under a culture that groups with commas.
            TextBox_床面積_申請部分_合計.DecimalValue = .床面積.合計.申請部分
            TextBox_床面積_申請部分_合計.Text = Format(.床面積.合計.申請部分, "N2")
            TextBox_床面積_申請以外の部分_合計.DecimalValue = .床面積.合計.申請以外の部分
            TextBox_床面積_申請以外の部分_合計.Text = Format(.床面積.合計.申請以外の部分, "N2")
            ' The grand total gets only formatted Text and no DecimalValue.
            TextBox_床面積_合計.Text = Format(.床面積.合計.合計, "N2")
        End With
    End Sub

    ''' <summary>コンストラクタ</summary>
    Public Sub New()

        InitializeComponent()
        ' The main and partial structure combos load the same list key, so they offer the same
        ' choices.
        ComboBox_構造_主要.SetListItems("建築物_建築物別概要_構造")
        ComboBox_構造_一部.SetListItems("建築物_建築物別概要_構造")
        ComboBox_便所の種類.SetListItems("建築物_建築物別概要_便所の種類")
        ComboBox_確認の特例_建築物の区分.SetListItems("建築物の区分")

        ' Each call tells the grid which column fills which role. The column names used here are
        ' the same ones SetValues reads and writes, so renaming a column means updating both
        ' places.
        DataGridView_床面積.StoriesColumn(DataGridView_床面積.Columns("床面積_階種別"))
        DataGridView_床面積.StoriesNoColumn(DataGridView_床面積.Columns("床面積_階番号"))
        DataGridView_床面積.StoriesNameColumn(DataGridView_床面積.Columns("床面積_統合階"))
        ' This column is looked up by its control's Name rather than by a literal string.
        DataGridView_床面積.StoriesNameLabelColumn(DataGridView_床面積.Columns(床面積_階名ラベル.Name))
        DataGridView_床面積.IntegrationColumn(DataGridView_床面積.Columns("床面積_統合"))
        DataGridView_床面積.ModeColumn(DataGridView_床面積.Columns("床面積_状態"))
        DataGridView_床面積.OutlineColumn(DataGridView_床面積.Columns("床面積_概要"))
        DataGridView_床面積.SortColumn(DataGridView_床面積.Columns("床面積_ソート"))
        DataGridView_床面積.Number1Column(DataGridView_床面積.Columns("床面積_申請部分"))
        DataGridView_床面積.Number2Column(DataGridView_床面積.Columns("床面積_申請以外の部分"))
        DataGridView_床面積.TotalColumn(DataGridView_床面積.Columns("床面積_合計"))
        ' Links the grid to the three text boxes that SetValues also fills with the totals.
        DataGridView_床面積.Number1TextBox(TextBox_床面積_申請部分_合計)
        DataGridView_床面積.Number2TextBox(TextBox_床面積_申請以外の部分_合計)
        DataGridView_床面積.TotalTextBox(TextBox_床面積_合計)

    End Sub

End Class
