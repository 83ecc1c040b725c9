Imports CALMETRO.Utility

Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    ''' <summary>
    ''' データバインド
    ''' </summary>
    ''' <param name="entity">建築物エンティティ</param>
    Private Sub SetValues(ByVal entity As Entity.確認申請書_建築物)

        '地名地番等
        Me.TextBox_地名地番_郵便番号.Text = entity.第三面.地名地番.郵便番号
        ' The prefecture is set through the combo's Text, not through a list index, so the saved
        ' string itself decides what the box shows.
        Me.ComboBox_地名地番_都道府県.Text = entity.第三面.地名地番.都道府県
        Me.TextBox_地名地番_市区郡.Text = entity.第三面.地名地番.市区郡
        Me.TextBox_地名地番_区町村.Text = entity.第三面.地名地番.区町村
        Me.TextBox_地名地番_番地.Text = entity.第三面.地名地番.番地

        '住居表示
        Me.TextBox_住居表示_郵便番号.Text = entity.第三面.住居表示.郵便番号
        ' The residence-display address uses the same five fields as the lot address above, and is
        ' loaded on its own; nothing here copies one address into the other.
        Me.ComboBox_住居表示_都道府県.Text = entity.第三面.住居表示.都道府県
        Me.TextBox_住居表示_市区郡.Text = entity.第三面.住居表示.市区郡
        Me.TextBox_住居表示_区町村.Text = entity.第三面.住居表示.区町村
        Me.TextBox_住居表示_番地.Text = entity.第三面.住居表示.番地

        '都市計画区域及び準都市計画区域の内外の別等
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Checked = If(entity.第三面.都市計画区域の内外の別等.都市計画区域及び準都市計画区域外, False)
        ' Each saved flag is a nullable Boolean, and If(flag, False) turns Nothing into False, so
        ' a missing value clears the control instead of failing.
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Checked = If(entity.第三面.都市計画区域の内外の別等.準都市計画区域内, False)
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Checked = If(entity.第三面.都市計画区域の内外の別等.都市計画区域内, False)
        ' These three area divisions are check boxes, so any mix of saved flags is shown as it is.
        ' Nothing here limits them to one, or ties them to the 都市計画区域内 radio button.
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Checked = If(entity.第三面.都市計画区域の内外の別等.都市計画区域区分.市街化区域, False)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Checked = If(entity.第三面.都市計画区域の内外の別等.都市計画区域区分.市街化調整区域, False)
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Checked = If(entity.第三面.都市計画区域の内外の別等.都市計画区域区分.区域区分非設定, False)

        '防火地域
        Me.CheckBox_防火地域_防火地域.Checked = If(entity.第三面.防火地域.防火地域, False)
        ' As with the area divisions, the fire-zone boxes are loaded one by one with no
        ' exclusivity rule, so 指定なし can appear checked next to a zone.
        Me.CheckBox_防火地域_準防火地域.Checked = If(entity.第三面.防火地域.準防火地域, False)
        Me.CheckBox_防火地域_指定なし.Checked = If(entity.第三面.防火地域.指定なし, False)

        'その他の区域
        Me.TextBox_その他の区域_地域_地区又は街区.Text = entity.第三面.その他の区域_地域_地区又は街区

        '道路
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり.Checked = If(entity.第三面.道路.建築基準法第43条第1項ただし書の許可あり, False)
        ' Road width and frontage go only into DecimalValue; unlike the floor areas further down,
        ' their Text is not rebuilt with two decimals.
        Me.TextBox_道路_幅員.DecimalValue = entity.第三面.道路.幅員
        Me.TextBox_道路_敷地と接している部分の長さ.DecimalValue = entity.第三面.道路.敷地と接している部分の長さ

        '敷地面積
        Me.TextBox_敷地面積_敷地面積_1_1.DecimalValue = entity.第三面.敷地面積.敷地面積1_1
        Me.TextBox_敷地面積_敷地面積_1_2.DecimalValue = entity.第三面.敷地面積.敷地面積1_2
        Me.TextBox_敷地面積_敷地面積_1_3.DecimalValue = entity.第三面.敷地面積.敷地面積1_3
        Me.TextBox_敷地面積_敷地面積_1_4.DecimalValue = entity.第三面.敷地面積.敷地面積1_4
        Me.TextBox_敷地面積_敷地面積_2_1.DecimalValue = entity.第三面.敷地面積.敷地面積2_1
        Me.TextBox_敷地面積_敷地面積_2_2.DecimalValue = entity.第三面.敷地面積.敷地面積2_2
        Me.TextBox_敷地面積_敷地面積_2_3.DecimalValue = entity.第三面.敷地面積.敷地面積2_3
        Me.TextBox_敷地面積_敷地面積_2_4.DecimalValue = entity.第三面.敷地面積.敷地面積2_4
        ' The zoning combos also take their value through Text, so a saved string is shown even if
        ' the user never picked it from a list.
        Me.ComboBox_敷地面積_用途地域等_1.Text = entity.第三面.敷地面積.用途地域等1
        Me.ComboBox_敷地面積_用途地域等_2.Text = entity.第三面.敷地面積.用途地域等2
        Me.ComboBox_敷地面積_用途地域等_3.Text = entity.第三面.敷地面積.用途地域等3
        Me.ComboBox_敷地面積_用途地域等_4.Text = entity.第三面.敷地面積.用途地域等4
        ' The per-column ratios are raw DecimalValue assignments with no two-decimal formatting,
        ' the same treatment as the site areas.
        Me.TextBox_敷地面積_容積率_1.DecimalValue = entity.第三面.敷地面積.建築物の容積率1
        Me.TextBox_敷地面積_容積率_2.DecimalValue = entity.第三面.敷地面積.建築物の容積率2
        Me.TextBox_敷地面積_容積率_3.DecimalValue = entity.第三面.敷地面積.建築物の容積率3
        Me.TextBox_敷地面積_容積率_4.DecimalValue = entity.第三面.敷地面積.建築物の容積率4
        Me.TextBox_敷地面積_建ぺい率_1.DecimalValue = entity.第三面.敷地面積.建築物の建ぺい率1
        Me.TextBox_敷地面積_建ぺい率_2.DecimalValue = entity.第三面.敷地面積.建築物の建ぺい率2
        Me.TextBox_敷地面積_建ぺい率_3.DecimalValue = entity.第三面.敷地面積.建築物の建ぺい率3
        Me.TextBox_敷地面積_建ぺい率_4.DecimalValue = entity.第三面.敷地面積.建築物の建ぺい率4
        ' Both quotients are shown as saved; this method does not derive them from the site areas
        ' or ratios above.
        Me.TextBox_延べ面積を除した数値.DecimalValue = entity.第三面.敷地面積.敷地に建築可能な延べ面積を敷地面積で除した数値
        Me.TextBox_建築面積を除した数値.DecimalValue = entity.第三面.敷地面積.敷地に建築可能な建築面積を敷地面積で除した数値
        ' The remark is copied as text, so Nothing or an empty string simply leaves the box blank.
        Me.TextBox_敷地面積_備考.Text = entity.第三面.敷地面積.備考

        '主要用途
        Me.Label_主要用途_区分.Text = entity.第三面.主要用途.区分
        ' The category goes into a label and the summary into a text box, so on this screen only
        ' the summary is editable.
        Me.TextBox_主要用途_概要.Text = entity.第三面.主要用途.概要

        '工事種別
        Me.CheckBox_工事種別_新築.Checked = If(entity.第三面.工事種別.新築, False)
        ' The seven construction types are independent check boxes, so any number of them can come
        ' back checked, including none.
        Me.CheckBox_工事種別_増築.Checked = If(entity.第三面.工事種別.増築, False)
        Me.CheckBox_工事種別_改築.Checked = If(entity.第三面.工事種別.改築, False)
        Me.CheckBox_工事種別_移転.Checked = If(entity.第三面.工事種別.移転, False)
        Me.CheckBox_工事種別_用途変更.Checked = If(entity.第三面.工事種別.用途変更, False)
        Me.CheckBox_工事種別_大規模の修繕.Checked = If(entity.第三面.工事種別.大規模の修繕, False)
        Me.CheckBox_工事種別_大規模の模様替.Checked = If(entity.第三面.工事種別.大規模の模様替, False)

        '建築面積
        Me.TextBox_建築面積_建築物全体_申請部分.DecimalValue = entity.第三面.建築面積.建築物全体_申請部分
        ' The four building-area values keep the control's own display form; only the floor-area
        ' block below is forced to two decimals.
        Me.TextBox_建築面積_建築物全体_申請以外の部分.DecimalValue = entity.第三面.建築面積.建築物全体_申請以外の部分
        Me.TextBox_建築面積_建築面積_申請部分.DecimalValue = entity.第三面.建築面積.建築面積_申請部分
        Me.TextBox_建築面積_建築面積_申請以外の部分.DecimalValue = entity.第三面.建築面積.建築面積_申請以外の部分
        ' Unlike the floor area fields below, this ratio is not passed through the two-decimal
        ' format, so it shows in the control's own display form.
        Me.TextBox_建築面積_建ぺい率.DecimalValue = entity.第三面.建築面積.建ぺい率

        ' Null becomes an empty box rather than "0.00"; any other value gets exactly two decimals
        ' in the current culture, e.g. 12.5 shows as "12.50" and 100 as "100.00".
        Dim format As Func(Of Decimal?, String) = Function(d) If(Not d.HasValue, String.Empty, d.Value.ToString("F2"))

        '延べ面積
        Me.TextBox_延べ面積_建築物全体_申請部分.DecimalValue = entity.第三面.延べ面積.建築物全体_申請部分
        ' Text is rebuilt from the control's own DecimalValue, so the DecimalValue assignment must
        ' stay first; swapping the two lines would format the previous value.
        Me.TextBox_延べ面積_建築物全体_申請部分.Text = format(Me.TextBox_延べ面積_建築物全体_申請部分.DecimalValue)
        ' Every floor-area row follows the same two-step pattern: store the nullable value, then
        ' overwrite Text with format. For example, a saved Nothing gives an empty box, and 45
        ' gives "45.00".
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue = entity.第三面.延べ面積.建築物全体_申請以外の部分
        Me.TextBox_延べ面積_建築物全体_申請以外の部分.Text = format(Me.TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue = entity.第三面.延べ面積.地階の住宅の部分_申請部分
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分.Text = format(Me.TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.地階の住宅の部分_申請以外の部分
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue = entity.第三面.延べ面積.エレベーターの昇降路の部分_申請部分
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.Text = format(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.エレベーターの昇降路の部分_申請以外の部分
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue)
        ' This control is bound to the entity's 共同住宅の共用の廊下等 fields. The names differ, but the pair
        ' still maps one field to one control.
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue = entity.第三面.延べ面積.共同住宅の共用の廊下等の部分_申請部分
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.Text = format(Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.共同住宅の共用の廊下等の部分_申請以外の部分
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue = entity.第三面.延べ面積.認定機械室等の部分_申請部分
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分.Text = format(Me.TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.認定機械室等の部分_申請以外の部分
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue = entity.第三面.延べ面積.自動車車庫等の部分_申請部分
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.Text = format(Me.TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.自動車車庫等の部分_申請以外の部分
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue = entity.第三面.延べ面積.備蓄倉庫の部分_申請部分
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請部分.Text = format(Me.TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.備蓄倉庫の部分_申請以外の部分
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue = entity.第三面.延べ面積.蓄電池の設置部分_申請部分
        Me.TextBox_延べ面積_蓄電池の設置部分_申請部分.Text = format(Me.TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.蓄電池の設置部分_申請以外の部分
        Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue = entity.第三面.延べ面積.自家発電設備の設置部分_申請部分
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分.Text = format(Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.自家発電設備の設置部分_申請以外の部分
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue = entity.第三面.延べ面積.貯水槽の設置部分_申請部分
        Me.TextBox_延べ面積_貯水槽の設置部分_申請部分.Text = format(Me.TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.貯水槽の設置部分_申請以外の部分
        Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue = entity.第三面.延べ面積.宅配ボックスの設置部分_申請部分
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.Text = format(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.宅配ボックスの設置部分_申請以外の部分
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue)
        ' The remaining excluded parts are loaded like the rows above: one applied-for value and
        ' one other value each, and each is reformatted.
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue = entity.第三面.延べ面積.その他の不算入部分_申請部分
        Me.TextBox_延べ面積_その他の不算入部分_申請部分.Text = format(Me.TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.その他の不算入部分_申請以外の部分
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue)
        ' The 住宅 and 老人ホーム rows come after the excluded parts but use the same assign-then-format
        ' order.
        Me.TextBox_延べ面積_住宅の部分_申請部分.DecimalValue = entity.第三面.延べ面積.住宅の部分_申請部分
        Me.TextBox_延べ面積_住宅の部分_申請部分.Text = format(Me.TextBox_延べ面積_住宅の部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.住宅の部分_申請以外の部分
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue = entity.第三面.延べ面積.老人ホームに類するものの部分_申請部分
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.Text = format(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue)
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue = entity.第三面.延べ面積.老人ホームに類するものの部分_申請以外の部分
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.Text = format(Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue)
        ' The total and the ratio are shown as saved and are not recomputed from the rows above.
        Me.TextBox_延べ面積_延べ面積_合計.DecimalValue = entity.第三面.延べ面積.延べ面積_合計
        ' A saved total of 1234.5 is stored as 1234.5 and then shown as "1234.50".
        Me.TextBox_延べ面積_延べ面積_合計.Text = format(Me.TextBox_延べ面積_延べ面積_合計.DecimalValue)
        Me.TextBox_延べ面積_容積率.DecimalValue = entity.第三面.延べ面積.容積率
        ' This 容積率 gets two decimals, unlike the 建ぺい率 in the building-area block.
        Me.TextBox_延べ面積_容積率.Text = format(Me.TextBox_延べ面積_容積率.DecimalValue)

        '建築物の数
        Me.TextBox_建築物の数_申請に係る建築物の数.IntegerValue = entity.第三面.建築物の数.申請に係る建築物の数
        Me.TextBox_建築物の数_同一敷地内の他の建築物の数.IntegerValue = entity.第三面.建築物の数.同一敷地内の他の建築物の数

        '建築物の高さ等
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DecimalValue = entity.第三面.建築物の高さ等.最高の高さ_申請に係る建築物
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物.DecimalValue = entity.第三面.建築物の高さ等.最高の高さ_他の建築物
        ' Floor counts above and below ground are integers, each split into the applied-for
        ' building and the others on the same site.
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物.IntegerValue = entity.第三面.建築物の高さ等.階数_地上_申請に係る建築物
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物.IntegerValue = entity.第三面.建築物の高さ等.階数_地上_他の建築物
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物.IntegerValue = entity.第三面.建築物の高さ等.階数_地下_申請に係る建築物
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物.IntegerValue = entity.第三面.建築物の高さ等.階数_地下_他の建築物
        ' The main and partial structures are two separate combos, each filled from its own saved
        ' string.
        Me.ComboBox_建築物の高さ等_構造.Text = entity.第三面.建築物の高さ等.構造_主要
        Me.ComboBox_建築物の高さ等_構造_一部.Text = entity.第三面.建築物の高さ等.構造_一部
        ' The saved flag has three states. True checks 有 and loads the categories. False checks
        ' only 無. Nothing checks neither radio button but still loads the categories.
        If (entity.第三面.建築物の高さ等.特例の適用の有無).GetValueOrDefault() Then

            ' This is the only branch that checks the 有 radio button. A Nothing flag reaches the
            ' Else branch instead, through GetValueOrDefault returning False.
            Me.RadioButton_建築物の高さ等_特例の適用_有.Checked = True
            ' Each category flag is nullable too, so a missing flag unchecks its box rather than
            ' keeping an earlier state.
            Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.道路高さ制限不適用, False)
            Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.隣地高さ制限不適用, False)
            Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.北側高さ制限不適用, False)
        ElseIf entity.第三面.建築物の高さ等.特例の適用の有無.HasValue AndAlso
            Not (entity.第三面.建築物の高さ等.特例の適用の有無).GetValueOrDefault() Then

            ' The category boxes are not touched here, so they keep whatever state they had before
            ' this call.
            Me.RadioButton_建築物の高さ等_特例の適用_無.Checked = True
        Else

            ' With no saved choice neither radio button is set, yet saved category flags are still
            ' shown so they are not lost.
            Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.道路高さ制限不適用, False)
            ' These are the same three assignments as in the True branch, repeated so that
            ' categories survive a record whose applies/does-not-apply choice was never made.
            Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.隣地高さ制限不適用, False)
            Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Checked = If(entity.第三面.建築物の高さ等.特例の区分.北側高さ制限不適用, False)
        End If

        '許可認定等
        Me.入力フォーム_許可_認定等.SetValues(entity.第三面.許可_認定等)

        '工事着手予定年月日
        Me.JapaneseCalendarControl_工事着手予定年月日.SetValue(entity.第三面.工事着手予定年月日)

        '工事完了予定年月日
        Me.JapaneseCalendarControl_工事完了予定年月日.SetValue(entity.第三面.工事完了予定年月日)
        ' The check state, the master flag and the master group are applied before the dates are
        ' loaded.
        Me.入力フォーム_特定工程終了予定年月日.SetCheck(entity.第三面.特定工程工事終了予定年月日チェック)
        Me.入力フォーム_特定工程終了予定年月日.SetIsUseMaster(entity.第三面.特定工程マスタの内容を表示)
        Me.入力フォーム_特定工程終了予定年月日.Set特定工程マスタグループ(entity.第三面.特定工程マスタグループ)
        Me.入力フォーム_特定工程終了予定年月日.SetValues(entity.第三面.特定工程工事終了予定年月日)

        'その他必要な事項等
        Me.TextBox_その他必要な事項.Text = entity.第三面.その他必要な事項
        Me.TextBox_備考.Text = entity.第三面.備考.備考
        Me.TextBox_変更概要.Text = entity.第三面.備考.変更概要

        ' This form is filled from the same saved list of inspection dates as the one above.
        Me.入力フォーム_他の特定工程.SetValues(entity.第三面.特定工程工事終了予定年月日)

        '他の許可認定等
        Me.入力フォーム_他の許可_認定等.SetValues(entity.第三面.許可_認定等)

    End Sub

    ''' <summary>
    ''' The page is saved whenever focus leaves its tab. Any exception goes to OnError so a failed
    ''' save does not escape the event handler.
    ''' </summary>
    Private Sub TabPage_建築物及びその敷地に関する事項_Leave(sender As Object, e As EventArgs) Handles TabPage_建築物及びその敷地に関する事項.Leave
        ' The Try covers only the save call, so anything thrown inside it is handled here.
        Try
            ' The save runs on every Leave; this handler does not check whether anything on the
            ' tab changed.
            Me.Save_建築物及びその敷地に関する事項()
        Catch ex As Exception
            ' Because the exception is caught, the handler returns normally even when saving
            ' fails, and the Leave event finishes.
            OnError(ex, True)
        End Try
    End Sub

End Class
