' Copies the values entered on this screen into the bound 第三面 data object, and adds a few screen
' actions. The data object 申請書_確認申請書_建築物.確認申請書_建築物.第三面 is the state shared by every method here.
' Save_建築物及びその敷地に関する事項 writes it in one pass, and the two tab Leave handlers also write its 許可_認定等
' and 特定工程工事終了予定年月日 lists from different input forms. Whichever of those writes runs last decides
' the stored list. The two button handlers change only controls on screen: one copies address
' parts from one group to the other, and the other computes the coverage ratio from the site-area
' and building-area boxes.
Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl

    ''' <summary>
    ''' 第三面にバインドされているデータクラスに画面入力された値を設定する
    ''' </summary>
    Private Sub Save_建築物及びその敷地に関する事項()

        ' Every assignment in this block goes to the same 第三面 object. Nothing is validated or
        ' converted here, so text is stored exactly as shown, empty strings included.
        With 申請書_確認申請書_建築物.確認申請書_建築物.第三面

            .地名地番.郵便番号 = TextBox_地名地番_郵便番号.Text
            .地名地番.都道府県 = ComboBox_地名地番_都道府県.Text
            .地名地番.市区郡 = TextBox_地名地番_市区郡.Text
            .地名地番.区町村 = TextBox_地名地番_区町村.Text
            .地名地番.番地 = TextBox_地名地番_番地.Text

            .住居表示.郵便番号 = TextBox_住居表示_郵便番号.Text
            .住居表示.都道府県 = ComboBox_住居表示_都道府県.Text
            .住居表示.市区郡 = TextBox_住居表示_市区郡.Text
            .住居表示.区町村 = TextBox_住居表示_区町村.Text
            .住居表示.番地 = TextBox_住居表示_番地.Text

            ' The three radio buttons are stored as three separate booleans. The three 区域区分
            ' checkboxes below are independent of each other, so more than one of them can be
            ' stored as True.
            .都市計画区域の内外の別等.都市計画区域内 = RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内.Checked
            .都市計画区域の内外の別等.準都市計画区域内 = RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内.Checked
            .都市計画区域の内外の別等.都市計画区域及び準都市計画区域外 = RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外.Checked
            .都市計画区域の内外の別等.都市計画区域区分.市街化区域 = CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域.Checked
            .都市計画区域の内外の別等.都市計画区域区分.市街化調整区域 = CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域.Checked
            .都市計画区域の内外の別等.都市計画区域区分.区域区分非設定 = CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定.Checked

            .防火地域.防火地域 = CheckBox_防火地域_防火地域.Checked
            .防火地域.準防火地域 = CheckBox_防火地域_準防火地域.Checked
            .防火地域.指定なし = CheckBox_防火地域_指定なし.Checked

            .その他の区域_地域_地区又は街区 = TextBox_その他の区域_地域_地区又は街区.Text

            .道路.建築基準法第43条第1項ただし書の許可あり = CheckBox_建築基準法第43条第1項ただし書の許可あり.Checked
            ' DecimalValue is nullable, since it is coalesced with If(…, 0) further down. The
            ' field therefore receives whatever the box returns, possibly Nothing, not a
            ' guaranteed zero.
            .道路.幅員 = TextBox_道路_幅員.DecimalValue
            .道路.敷地と接している部分の長さ = TextBox_道路_敷地と接している部分の長さ.DecimalValue

            .敷地面積.敷地面積1_1 = TextBox_敷地面積_敷地面積_1_1.DecimalValue
            .敷地面積.敷地面積1_2 = TextBox_敷地面積_敷地面積_1_2.DecimalValue
            .敷地面積.敷地面積1_3 = TextBox_敷地面積_敷地面積_1_3.DecimalValue
            .敷地面積.敷地面積1_4 = TextBox_敷地面積_敷地面積_1_4.DecimalValue
            .敷地面積.敷地面積2_1 = TextBox_敷地面積_敷地面積_2_1.DecimalValue
            .敷地面積.敷地面積2_2 = TextBox_敷地面積_敷地面積_2_2.DecimalValue
            .敷地面積.敷地面積2_3 = TextBox_敷地面積_敷地面積_2_3.DecimalValue
            .敷地面積.敷地面積2_4 = TextBox_敷地面積_敷地面積_2_4.DecimalValue
            .敷地面積.用途地域等1 = ComboBox_敷地面積_用途地域等_1.Text
            .敷地面積.用途地域等2 = ComboBox_敷地面積_用途地域等_2.Text
            .敷地面積.用途地域等3 = ComboBox_敷地面積_用途地域等_3.Text
            .敷地面積.用途地域等4 = ComboBox_敷地面積_用途地域等_4.Text
            .敷地面積.建築物の容積率1 = TextBox_敷地面積_容積率_1.DecimalValue
            .敷地面積.建築物の容積率2 = TextBox_敷地面積_容積率_2.DecimalValue
            .敷地面積.建築物の容積率3 = TextBox_敷地面積_容積率_3.DecimalValue
            .敷地面積.建築物の容積率4 = TextBox_敷地面積_容積率_4.DecimalValue
            .敷地面積.建築物の建ぺい率1 = TextBox_敷地面積_建ぺい率_1.DecimalValue
            .敷地面積.建築物の建ぺい率2 = TextBox_敷地面積_建ぺい率_2.DecimalValue
            .敷地面積.建築物の建ぺい率3 = TextBox_敷地面積_建ぺい率_3.DecimalValue
            .敷地面積.建築物の建ぺい率4 = TextBox_敷地面積_建ぺい率_4.DecimalValue
            ' The site-area totals are read from display labels, not recomputed here. The stored
            ' total is whatever the label shows at the moment of saving, even if the boxes above
            ' have since changed.
            .敷地面積.敷地面積の合計1 = Label_敷地面積の合計_1_表示.GetDecimalValue()
            .敷地面積.敷地面積の合計2 = Label_敷地面積の合計_2_表示.GetDecimalValue()
            .敷地面積.敷地に建築可能な延べ面積を敷地面積で除した数値 = TextBox_延べ面積を除した数値.DecimalValue
            .敷地面積.敷地に建築可能な建築面積を敷地面積で除した数値 = TextBox_建築面積を除した数値.DecimalValue
            .敷地面積.備考 = TextBox_敷地面積_備考.Text

            ' The category is taken from a label's text, so it reflects whatever was last written
            ' to that label, not direct user input.
            .主要用途.区分 = Label_主要用途_区分.Text
            .主要用途.概要 = TextBox_主要用途_概要.Text

            .工事種別.新築 = CheckBox_工事種別_新築.Checked
            .工事種別.増築 = CheckBox_工事種別_増築.Checked
            .工事種別.改築 = CheckBox_工事種別_改築.Checked
            .工事種別.移転 = CheckBox_工事種別_移転.Checked
            .工事種別.用途変更 = CheckBox_工事種別_用途変更.Checked
            .工事種別.大規模の修繕 = CheckBox_工事種別_大規模の修繕.Checked
            .工事種別.大規模の模様替 = CheckBox_工事種別_大規模の模様替.Checked

            .建築面積.建築物全体_申請部分 = TextBox_建築面積_建築物全体_申請部分.DecimalValue
            .建築面積.建築物全体_申請以外の部分 = TextBox_建築面積_建築物全体_申請以外の部分.DecimalValue
            .建築面積.建築物全体_合計 = Label_建築面積_建築物全体_合計_表示.GetDecimalValue
            .建築面積.建築面積_申請部分 = TextBox_建築面積_建築面積_申請部分.DecimalValue
            .建築面積.建築面積_申請以外の部分 = TextBox_建築面積_建築面積_申請以外の部分.DecimalValue
            .建築面積.建築面積_合計 = Label_建築面積_建築面積_合計_表示.GetDecimalValue
            .建築面積.建ぺい率 = TextBox_建築面積_建ぺい率.DecimalValue

            .延べ面積.建築物全体_申請部分 = TextBox_延べ面積_建築物全体_申請部分.DecimalValue
            .延べ面積.建築物全体_申請以外の部分 = TextBox_延べ面積_建築物全体_申請以外の部分.DecimalValue
            .延べ面積.建築物全体_合計 = Label_延べ面積_建築物全体_合計_表示.GetDecimalValue

            .延べ面積.地階の住宅の部分_申請部分 = TextBox_延べ面積_地階の住宅の部分_申請部分.DecimalValue
            .延べ面積.地階の住宅の部分_申請以外の部分 = TextBox_延べ面積_地階の住宅の部分_申請以外の部分.DecimalValue
            .延べ面積.地階の住宅の部分_合計 = Label_延べ面積_地階の住宅の部分_合計_表示.GetDecimalValue
            .延べ面積.エレベーターの昇降路の部分_申請部分 = TextBox_延べ面積_エレベーターの昇降路の部分_申請部分.DecimalValue
            .延べ面積.エレベーターの昇降路の部分_申請以外の部分 = TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分.DecimalValue
            .延べ面積.エレベーターの昇降路の部分_合計 = Label_延べ面積_エレベーターの昇降路の部分_合計_表示.GetDecimalValue
            .延べ面積.共同住宅の共用の廊下等の部分_申請部分 = TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分.DecimalValue
            .延べ面積.共同住宅の共用の廊下等の部分_申請以外の部分 = TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分.DecimalValue
            .延べ面積.共同住宅の共用の廊下等の部分_合計 = Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示.GetDecimalValue
            .延べ面積.認定機械室等の部分_申請部分 = TextBox_延べ面積_認定機械室等の部分_申請部分.DecimalValue
            .延べ面積.認定機械室等の部分_申請以外の部分 = TextBox_延べ面積_認定機械室等の部分_申請以外の部分.DecimalValue
            .延べ面積.認定機械室等の部分_合計 = Label_延べ面積_認定機械室等の部分_合計_表示.GetDecimalValue
            .延べ面積.自動車車庫等の部分_申請部分 = TextBox_延べ面積_自動車車庫等の部分_申請部分.DecimalValue
            .延べ面積.自動車車庫等の部分_申請以外の部分 = TextBox_延べ面積_自動車車庫等の部分_申請以外の部分.DecimalValue
            .延べ面積.自動車車庫等の部分_合計 = Label_延べ面積_自動車車庫等の部分_合計_表示.GetDecimalValue
            .延べ面積.備蓄倉庫の部分_申請部分 = TextBox_延べ面積_備蓄倉庫の部分_申請部分.DecimalValue
            .延べ面積.備蓄倉庫の部分_申請以外の部分 = TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分.DecimalValue
            .延べ面積.備蓄倉庫の部分_合計 = Label_延べ面積_備蓄倉庫の部分_合計_表示.GetDecimalValue
            .延べ面積.蓄電池の設置部分_申請部分 = TextBox_延べ面積_蓄電池の設置部分_申請部分.DecimalValue
            .延べ面積.蓄電池の設置部分_申請以外の部分 = TextBox_延べ面積_蓄電池の設置部分_申請以外の部分.DecimalValue
            .延べ面積.蓄電池の設置部分_合計 = Label_延べ面積_蓄電池の設置部分_合計_表示.GetDecimalValue
            .延べ面積.自家発電設備の設置部分_申請部分 = TextBox_延べ面積_自家発電設備の設置部分_申請部分.DecimalValue
            .延べ面積.自家発電設備の設置部分_申請以外の部分 = TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分.DecimalValue
            .延べ面積.自家発電設備の設置部分_合計 = Label_延べ面積_自家発電設備の設置部分_合計_表示.GetDecimalValue
            .延べ面積.貯水槽の設置部分_申請部分 = TextBox_延べ面積_貯水槽の設置部分_申請部分.DecimalValue
            .延べ面積.貯水槽の設置部分_申請以外の部分 = TextBox_延べ面積_貯水槽の設置部分_申請以外の部分.DecimalValue
            .延べ面積.貯水槽の設置部分_合計 = Label_延べ面積_貯水槽の設置部分_合計_表示.GetDecimalValue
            .延べ面積.宅配ボックスの設置部分_申請部分 = TextBox_延べ面積_宅配ボックスの設置部分_申請部分.DecimalValue
            .延べ面積.宅配ボックスの設置部分_申請以外の部分 = TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分.DecimalValue
            .延べ面積.宅配ボックスの設置部分_合計 = Label_延べ面積_宅配ボックスの設置部分_合計_表示.GetDecimalValue
            .延べ面積.その他の不算入部分_申請部分 = TextBox_延べ面積_その他の不算入部分_申請部分.DecimalValue
            .延べ面積.その他の不算入部分_申請以外の部分 = TextBox_延べ面積_その他の不算入部分_申請以外の部分.DecimalValue
            .延べ面積.その他の不算入部分_合計 = Label_延べ面積_その他の不算入部分_合計_表示.GetDecimalValue
            .延べ面積.住宅の部分_申請部分 = TextBox_延べ面積_住宅の部分_申請部分.DecimalValue
            .延べ面積.住宅の部分_申請以外の部分 = TextBox_延べ面積_住宅の部分_申請以外の部分.DecimalValue
            .延べ面積.住宅の部分_合計 = Label_延べ面積_住宅の部分_合計_表示.GetDecimalValue
            .延べ面積.老人ホームに類するものの部分_申請部分 = TextBox_延べ面積_老人ホームに類するものの部分_申請部分.DecimalValue
            .延べ面積.老人ホームに類するものの部分_申請以外の部分 = TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分.DecimalValue
            .延べ面積.老人ホームに類するものの部分_合計 = Label_延べ面積_老人ホームに類するものの部分_合計_表示.GetDecimalValue
            ' Unlike the per-item totals above, the overall floor-area total and the floor-area
            ' ratio come from text boxes. They are stored as entered and are not derived from the
            ' rows above.
            .延べ面積.延べ面積_合計 = TextBox_延べ面積_延べ面積_合計.DecimalValue
            .延べ面積.容積率 = TextBox_延べ面積_容積率.DecimalValue
            .建築物の数.申請に係る建築物の数 = TextBox_建築物の数_申請に係る建築物の数.IntegerValue
            .建築物の数.同一敷地内の他の建築物の数 = TextBox_建築物の数_同一敷地内の他の建築物の数.IntegerValue
            .建築物の高さ等.最高の高さ_申請に係る建築物 = TextBox_建築物の高さ等_最高の高さ_申請に係る建築物.DecimalValue
            .建築物の高さ等.最高の高さ_他の建築物 = TextBox_建築物の高さ等_最高の高さ_他の建築物.DecimalValue
            .建築物の高さ等.階数_地上_申請に係る建築物 = TextBox_建築物の高さ等_階数_地上_申請に係る建築物.IntegerValue
            .建築物の高さ等.階数_地上_他の建築物 = TextBox_建築物の高さ等_階数_地上_他の建築物.IntegerValue
            .建築物の高さ等.階数_地下_申請に係る建築物 = TextBox_建築物の高さ等_階数_地下_申請に係る建築物.IntegerValue
            .建築物の高さ等.階数_地下_他の建築物 = TextBox_建築物の高さ等_階数_地下_他の建築物.IntegerValue
            .建築物の高さ等.構造_主要 = ComboBox_建築物の高さ等_構造.Text
            .建築物の高さ等.構造_一部 = ComboBox_建築物の高さ等_構造_一部.Text
            ' Three outcomes are possible: 有 gives True, 無 gives False, and neither checked gives
            ' Nothing. Nothing stays distinct only if the property is nullable; assigned to a
            ' plain Boolean, it becomes False.
            If RadioButton_建築物の高さ等_特例の適用_有.Checked Then
                .建築物の高さ等.特例の適用の有無 = True
            ElseIf RadioButton_建築物の高さ等_特例の適用_無.Checked Then
                .建築物の高さ等.特例の適用の有無 = False
            Else
                .建築物の高さ等.特例の適用の有無 = Nothing
            End If
            .建築物の高さ等.特例の区分.道路高さ制限不適用 = CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用.Checked
            .建築物の高さ等.特例の区分.隣地高さ制限不適用 = CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用.Checked
            .建築物の高さ等.特例の区分.北側高さ制限不適用 = CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用.Checked

            ' GetValuesList receives the current list and its result replaces it. The Leave
            ' handler for TabPage_他の許可_認定等 writes this same property from a different form, so the
            ' later of the two writes wins.
            .許可_認定等 = 入力フォーム_許可_認定等.GetValuesList(.許可_認定等)
            .工事着手予定年月日 = JapaneseCalendarControl_工事着手予定年月日.GetValue()
            .工事完了予定年月日 = JapaneseCalendarControl_工事完了予定年月日.GetValue()
            ' Four values are read from the same input form in sequence: the master-display flag,
            ' the master group, the check flag and the date list. The list is handed its current
            ' value in the same way as 許可_認定等.
            .特定工程マスタの内容を表示 = 入力フォーム_特定工程終了予定年月日.GetIsUseMaster()
            .特定工程マスタグループ = 入力フォーム_特定工程終了予定年月日.Get特定工程マスタグループ()
            .特定工程工事終了予定年月日チェック = 入力フォーム_特定工程終了予定年月日.GetCheck()
            .特定工程工事終了予定年月日 = 入力フォーム_特定工程終了予定年月日.GetValuesList(.特定工程工事終了予定年月日)
            .その他必要な事項 = TextBox_その他必要な事項.Text

            .備考.備考 = TextBox_備考.Text
            .備考.変更概要 = TextBox_変更概要.Text

        End With

    End Sub

    ''' <summary>
    ''' When the user leaves this tab, the list from 入力フォーム_他の許可_認定等 is written straight into the
    ''' data object. Those entries are kept even before a full save. Any exception is passed to
    ''' OnError instead of escaping the event.
    ''' </summary>
    Private Sub TabPage_他の許可_認定等_Leave(sender As Object, e As EventArgs) Handles TabPage_他の許可_認定等.Leave
        Try
            申請書_確認申請書_建築物.確認申請書_建築物.第三面.許可_認定等 = 入力フォーム_他の許可_認定等.GetValuesList(申請書_確認申請書_建築物.確認申請書_建築物.第三面.許可_認定等)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors the handler above for the specific-process completion dates. It overwrites the
    ''' same property that the save method fills from 入力フォーム_特定工程終了予定年月日.
    ''' </summary>
    Private Sub TabPage_他の特定工程_Leave(sender As Object, e As EventArgs) Handles TabPage_他の特定工程.Leave
        Try
            申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日 = 入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_建築物.確認申請書_建築物.第三面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Only the prefecture and the two city and town parts are copied; the postal code and 番地 are
    ''' left unchanged. The prefecture is copied by index, so it matches only if both combo boxes
    ''' list the same items in the same order. An index of -1 clears the target selection.
    ''' </summary>
    Private Sub Button_地名地番の内容を住居表示にコピー_Click(sender As Object, e As EventArgs) Handles Button_地名地番の内容を住居表示にコピー.Click
        Try
            ComboBox_住居表示_都道府県.SelectedIndex = ComboBox_地名地番_都道府県.SelectedIndex
            TextBox_住居表示_市区郡.Text = TextBox_地名地番_市区郡.Text
            TextBox_住居表示_区町村.Text = TextBox_地名地番_区町村.Text
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The method checks that some site area and some building area are present. It then sums one
    ''' site-area value per column, adds the two building-area boxes, and writes the resulting
    ''' percentage to the coverage-ratio box. It changes only the screen, not the data object.
    ''' </summary>
    Private Sub Button_建ぺい率計算_Click(sender As Object, e As EventArgs) Handles Button_建ぺい率計算.Click

        Dim _建築面積 As Decimal = 0
        Dim _敷地面積 As Decimal = 0
        Dim _建蔽率 As Decimal = 0

        Try

            'チェック
            If String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_1_1.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_1_2.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_1_3.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_1_4.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_1.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_2.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_3.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_4.Text) Then
                MessageBox.Show("敷地面積が設定されていない為、建蔽率は計算されません。", "建蔽率", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox_敷地面積_敷地面積_1_1.Focus()
                Exit Sub
            End If

            ' At least one of the two building-area boxes must contain text. The other may be
            ' empty, and it then counts as zero in the sum below.
            If String.IsNullOrEmpty(TextBox_建築面積_建築面積_申請部分.Text) _
                AndAlso String.IsNullOrEmpty(TextBox_建築面積_建築面積_申請以外の部分.Text) Then
                MessageBox.Show("建築面積が設定されていない為、建蔽率は計算されません。", "建蔽率", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox_建築面積_建築面積_申請部分.Focus()
                Exit Sub
            End If

            '１段目の数値と、２段目の数値に差異がある場合
            'それぞれ加算しない
            If String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_1.Text) OrElse TextBox_敷地面積_敷地面積_2_1.DecimalValue = 0 Then
                _敷地面積 += If(TextBox_敷地面積_敷地面積_1_1.DecimalValue, 0)
            Else
                _敷地面積 += If(TextBox_敷地面積_敷地面積_2_1.DecimalValue, 0)
            End If

            If String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_2.Text) OrElse TextBox_敷地面積_敷地面積_2_2.DecimalValue = 0 Then
                _敷地面積 += If(TextBox_敷地面積_敷地面積_1_2.DecimalValue, 0)
            Else
                _敷地面積 += If(TextBox_敷地面積_敷地面積_2_2.DecimalValue, 0)
            End If

            If String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_3.Text) OrElse TextBox_敷地面積_敷地面積_2_3.DecimalValue = 0 Then
                _敷地面積 += If(TextBox_敷地面積_敷地面積_1_3.DecimalValue, 0)
            Else
                _敷地面積 += If(TextBox_敷地面積_敷地面積_2_3.DecimalValue, 0)
            End If

            If String.IsNullOrEmpty(TextBox_敷地面積_敷地面積_2_4.Text) OrElse TextBox_敷地面積_敷地面積_2_4.DecimalValue = 0 Then
                _敷地面積 += If(TextBox_敷地面積_敷地面積_1_4.DecimalValue, 0)
            Else
                _敷地面積 += If(TextBox_敷地面積_敷地面積_2_4.DecimalValue, 0)
            End If

            ' Either building-area box may be Nothing, and If(…, 0) treats it as zero. For
            ' example, 60.5 and an empty box give 60.5.
            _建築面積 = If(TextBox_建築面積_建築面積_申請部分.DecimalValue, 0) + If(TextBox_建築面積_建築面積_申請以外の部分.DecimalValue, 0)
            ' The result box is cleared before calculating. If an exception occurs after this
            ' point, the box stays empty instead of showing a previous result.
            TextBox_建築面積_建ぺい率.Text = String.Empty

            ' A site-area sum of zero, for example when every entered value is 0, skips the
            ' division and shows "0.00" instead.
            If _敷地面積 = 0 Then
                TextBox_建築面積_建ぺい率.Text = "0.00"
            Else
                '建蔽率の計算
                '切り捨てで計算 計算した値を小数点第二位で切り捨て
                '比率（建蔽率）を算出(％表示)
                _建蔽率 = CommonTools.ToRoundDown(_建築面積, 2) / CommonTools.ToRoundDown(_敷地面積, 2) * 100 '建蔽率の計算
                '算出された値の端数があれば、切り上げて表示
                TextBox_建築面積_建ぺい率.Text = CommonTools.ToRoundUp(_建蔽率, 2).ToString("N2")
            End If

            ' This confirmation appears after both the zero-site case and a normal calculation. It
            ' does not appear after the early exits or after an exception.
            MessageBox.Show(String.Format("{0}が計算されました。", "建蔽率"), "建蔽率", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any failure during the checks or the arithmetic is passed to OnError. No success
            ' message is shown in that case.
            OnError(ex, True)

        End Try

    End Sub

End Class
