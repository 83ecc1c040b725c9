Partial Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits CALMETRO.MasterControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_建築物及びその敷地に関する事項 = New System.Windows.Forms.TabPage()
        Me.Button_プレビュー = New CALMETRO.NormalButton()
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_地名地番 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_地名地番 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_地名地番_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_地名地番_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_地名地番_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Label_地名地番_郵便番号 = New CALMETRO.NormalLabel()
        Me.Panel_地名地番 = New System.Windows.Forms.Panel()
        Me.LinkLabel_換地の場合 = New System.Windows.Forms.LinkLabel()
        Me.TextBox_地名地番_市区郡 = New CALMETRO.NormalTextBox()
        Me.TextBox_地名地番_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_地名地番_番地 = New CALMETRO.NormalTextBox()
        Me.ComboBox_地名地番_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_地名地番_市区郡 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_番地 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_地名地番_区町村 = New CALMETRO.NormalLabel()
        Me.Label_住居表示 = New CALMETRO.NormalLabel()
        Me.Button_地名地番の内容を住居表示にコピー = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_住居表示 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_住居表示_都道府県 = New System.Windows.Forms.Panel()
        Me.TextBox_住居表示_区町村 = New CALMETRO.NormalTextBox()
        Me.TextBox_住居表示_番地 = New CALMETRO.NormalTextBox()
        Me.Label_住居表示_番地 = New CALMETRO.NormalLabel()
        Me.TextBox_住居表示_市区郡 = New CALMETRO.NormalTextBox()
        Me.Label_住居表示_区町村 = New CALMETRO.NormalLabel()
        Me.ComboBox_住居表示_都道府県 = New CALMETRO.NormalComboBox()
        Me.Label_住居表示_都道府県 = New CALMETRO.NormalLabel()
        Me.Label_住居表示_市区郡 = New CALMETRO.NormalLabel()
        Me.Panel_住居表示_郵便番号 = New System.Windows.Forms.Panel()
        Me.TextBox_住居表示_郵便番号 = New CALMETRO.NormalMaskedTextBox()
        Me.Button_住居表示_住所検索 = New CALMETRO.AddressSearchButton()
        Me.Label_住居表示_郵便番号 = New CALMETRO.NormalLabel()
        Me.Label_都市計画区域及び準都市計画区域の内外の別等 = New CALMETRO.NormalLabel()
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等 = New System.Windows.Forms.Panel()
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内 = New System.Windows.Forms.RadioButton()
        Me.Label__都市計画区域及び準都市計画区域の内外の別等_都市計画区域内2 = New CALMETRO.NormalLabel()
        Me.Label_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内1 = New CALMETRO.NormalLabel()
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_区域区分非設定 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化調整区域 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_都市計画区域及び準都市計画区域の内外の別等_市街化区域 = New CALMETRO.NormalCheckBox()
        Me.Label_防火地域 = New CALMETRO.NormalLabel()
        Me.Panel_防火地域 = New System.Windows.Forms.Panel()
        Me.CheckBox_防火地域_指定なし = New CALMETRO.NormalCheckBox()
        Me.CheckBox_防火地域_準防火地域 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_防火地域_防火地域 = New CALMETRO.NormalCheckBox()
        Me.Label_その他の区域_地域_地区又は街区 = New CALMETRO.NormalLabel()
        Me.Panel_その他の区域_地域_地区又は街区 = New System.Windows.Forms.Panel()
        Me.Button_その他の区域_地域_地区又は街区_参照 = New CALMETRO.NormalButton()
        Me.Button_その他の区域_地域_地区又は街区_登録 = New CALMETRO.NormalButton()
        Me.TextBox_その他の区域_地域_地区又は街区 = New CALMETRO.NormalTextBox()
        Me.Label_道路 = New CALMETRO.NormalLabel()
        Me.CheckBox_建築基準法第43条第1項ただし書の許可あり = New CALMETRO.NormalCheckBox()
        Me.TableLayoutPanel_道路 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_道路_幅員 = New System.Windows.Forms.Panel()
        Me.TextBox_道路_幅員 = New CALMETRO.NumberTextBox()
        Me.Label_道路_幅員_単位 = New CALMETRO.NormalLabel()
        Me.Label_道路_幅員 = New CALMETRO.NormalLabel()
        Me.Panel_道路_敷地と接している部分の長さ = New System.Windows.Forms.Panel()
        Me.Label_道路_敷地と接している部分の長さ = New CALMETRO.NormalLabel()
        Me.TextBox_道路_敷地と接している部分の長さ = New CALMETRO.NumberTextBox()
        Me.Label_道路_敷地と接している部分の長さ_単位 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_敷地面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_敷地面積_敷地面積 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地面積_敷地面積_2_4 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_2_4 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_2_3 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_2_3 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_2_2 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_2_2 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_2_1 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_2_1 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_1_4 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_1_4 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_1_3 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_1_3 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_1_2 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_1_2 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積_敷地面積_2 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_敷地面積_1_1 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_敷地面積_1_1 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積_敷地面積 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積_敷地面積_1 = New CALMETRO.NormalLabel()
        Me.Panel_敷地面積_用途地域等 = New System.Windows.Forms.Panel()
        Me.Label_敷地面積_用途地域等 = New CALMETRO.NormalLabel()
        Me.ComboBox_敷地面積_用途地域等_1 = New CALMETRO.NormalComboBox()
        Me.ComboBox_敷地面積_用途地域等_2 = New CALMETRO.NormalComboBox()
        Me.ComboBox_敷地面積_用途地域等_3 = New CALMETRO.NormalComboBox()
        Me.ComboBox_敷地面積_用途地域等_4 = New CALMETRO.NormalComboBox()
        Me.Panel_敷地面積_容積率 = New System.Windows.Forms.Panel()
        Me.Label_敷地面積_容積率 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_容積率_4 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_容積率_4 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_容積率_3 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_容積率_3 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_容積率_2 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_容積率_2 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_容積率_1 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_容積率_1 = New CALMETRO.NormalLabel()
        Me.Panel_敷地面積_建ぺい率 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地面積_建ぺい率_4 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_建ぺい率_4 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_建ぺい率_3 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_建ぺい率_3 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_建ぺい率_2 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_建ぺい率_2 = New CALMETRO.NormalLabel()
        Me.TextBox_敷地面積_建ぺい率_1 = New CALMETRO.NumberTextBox()
        Me.Label_敷地面積_建ぺい率_1 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積_建ぺい率 = New CALMETRO.NormalLabel()
        Me.Panel_敷地面積の合計 = New System.Windows.Forms.Panel()
        Me.Label_敷地面積の合計_2_表示 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計_2_単位 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計_2 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計_1_表示 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計_1 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計_1_単位 = New CALMETRO.NormalLabel()
        Me.Label_敷地面積の合計 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積を除した数値 = New System.Windows.Forms.Panel()
        Me.TextBox_延べ面積を除した数値 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積を除した数値 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積を除した数値_単位 = New CALMETRO.NormalLabel()
        Me.Panel_建築面積を除した数値 = New System.Windows.Forms.Panel()
        Me.TextBox_建築面積を除した数値 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積を除した数値 = New CALMETRO.NormalLabel()
        Me.Label_建築面積を除した数値_単位 = New CALMETRO.NormalLabel()
        Me.Panel_敷地面積_備考 = New System.Windows.Forms.Panel()
        Me.TextBox_敷地面積_備考 = New CALMETRO.NormalTextBox()
        Me.Label_敷地面積_備考 = New CALMETRO.NormalLabel()
        Me.Label_主要用途 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_主要用途 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_主要用途_区分 = New System.Windows.Forms.Panel()
        Me.Button_区分選択 = New CALMETRO.NormalButton()
        Me.Label_主要用途_区分 = New CALMETRO.NormalLabel()
        Me.Label_主要用途_区分_ヘッダ = New CALMETRO.NormalLabel()
        Me.TextBox_主要用途_概要 = New CALMETRO.NormalTextBox()
        Me.Label_工事種別 = New CALMETRO.NormalLabel()
        Me.Panel_工事種別 = New System.Windows.Forms.Panel()
        Me.CheckBox_工事種別_大規模の模様替 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_大規模の修繕 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_新築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_増築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_改築 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_用途変更 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_工事種別_移転 = New CALMETRO.NormalCheckBox()
        Me.Label_建築面積 = New CALMETRO.NormalLabel()
        Me.TableLayoutPanel_建築面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築面積_建築物全体 = New System.Windows.Forms.Panel()
        Me.Label_建築面積_建築物全体_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_建築物全体_合計_単位 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_建築物全体 = New CALMETRO.NormalLabel()
        Me.TextBox_建築面積_建築物全体_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積_建築物全体_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_建築面積_建築物全体_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積_建築物全体_申請部分 = New CALMETRO.NormalLabel()
        Me.Panel_建築面積_見出し = New System.Windows.Forms.Panel()
        Me.Label_建築面積_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_合計 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.Panel_建築面積_建ぺい率 = New System.Windows.Forms.Panel()
        Me.Label_建築面積_建ぺい率 = New CALMETRO.NormalLabel()
        Me.Button_建ぺい率計算 = New CALMETRO.NormalButton()
        Me.TextBox_建築面積_建ぺい率 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積_建ぺい率_申請部分 = New CALMETRO.NormalLabel()
        Me.Panel_建築面積_建築面積 = New System.Windows.Forms.Panel()
        Me.Label_建築面積_建築面積_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_建築面積_合計_単位 = New CALMETRO.NormalLabel()
        Me.Label_建築面積_建築面積 = New CALMETRO.NormalLabel()
        Me.TextBox_建築面積_建築面積_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積_建築面積_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_建築面積_建築面積_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_建築面積_建築面積_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積 = New CALMETRO.NormalLabel()
        Me.Button_延べ面積_第四面の内容を反映 = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_延べ面積 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_延べ面積_その他の不算入部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_その他の不算入部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_その他の不算入部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_その他の不算入部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_その他の不算入部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_その他の不算入部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_その他の不算入部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_その他の不算入部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_認定機械室等の部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_認定機械室等の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_認定機械室等の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_認定機械室等の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_認定機械室等の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_認定機械室等の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_認定機械室等の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_認定機械室等の部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_見出し = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_合計 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_建築物全体 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_建築物全体_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_建築物全体_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_建築物全体_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_建築物全体_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_建築物全体_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_建築物全体_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_建築物全体 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_地階の住宅の部分 = New System.Windows.Forms.Panel()
        Me.TextBox_延べ面積_地階の住宅の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_地階の住宅の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_地階の住宅の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_地階の住宅の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_地階の住宅の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_地階の住宅の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_地階の住宅又は老人ホームに類するものの部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_エレベーターの昇降路の部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_エレベーターの昇降路の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_エレベーターの昇降路の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_エレベーターの昇降路の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_エレベーターの昇降路の部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_容積率 = New System.Windows.Forms.Panel()
        Me.Button_容積率計算 = New CALMETRO.NormalButton()
        Me.TextBox_延べ面積_容積率 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_容積率_単位 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_容積率 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積計算 = New System.Windows.Forms.Panel()
        Me.TextBox_延べ面積_延べ面積_合計 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_延べ面積_合計 = New CALMETRO.NormalLabel()
        Me.Button_延べ面積計算 = New CALMETRO.NormalButton()
        Me.Label_延べ面積_延べ面積 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_老人ホームに類するものの部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_老人ホームに類するものの部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_老人ホームに類するものの部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_老人ホームに類するものの部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_老人ホームに類するものの部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_老人ホームに類するものの部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_住宅の部分_申請部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_住宅の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_住宅の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_住宅の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_住宅の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_住宅の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_住宅の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_住宅の部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_宅配ボックスの設置部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_宅配ボックスの設置部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_宅配ボックスの設置部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_宅配ボックスの設置部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_宅配ボックスの設置部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_宅配ボックスの設置部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_貯水槽の設置部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_貯水槽の設置部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_貯水槽の設置部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_貯水槽の設置部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_貯水槽の設置部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_貯水槽の設置部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_貯水槽の設置部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_貯水槽の設置部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_自家発電設備の設置部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_自家発電設備の設置部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_自家発電設備の設置部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_自家発電設備の設置部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_自家発電設備の設置部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_自家発電設備の設置部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_自家発電設備の設置部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_蓄電池の設置部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_蓄電池の設置部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_蓄電池の設置部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_蓄電池の設置部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_蓄電池の設置部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_蓄電池の設置部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_蓄電池の設置部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_蓄電池の設置部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_備蓄倉庫の部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_備蓄倉庫の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_備蓄倉庫の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_備蓄倉庫の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_備蓄倉庫の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_備蓄倉庫の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_備蓄倉庫の部分 = New CALMETRO.NormalLabel()
        Me.Panel_延べ面積_自動車車庫等の部分 = New System.Windows.Forms.Panel()
        Me.Label_延べ面積_自動車車庫等の部分_合計_表示 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_自動車車庫等の部分_合計_単位 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_自動車車庫等の部分_申請以外の部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_自動車車庫等の部分_申請以外の部分 = New CALMETRO.NormalLabel()
        Me.TextBox_延べ面積_自動車車庫等の部分_申請部分 = New CALMETRO.NumberTextBox()
        Me.Label_延べ面積_自動車車庫等の部分_申請部分 = New CALMETRO.NormalLabel()
        Me.Label_延べ面積_自動車車庫等の部分 = New CALMETRO.NormalLabel()
        Me.Label_建築物の数 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の数 = New System.Windows.Forms.Panel()
        Me.Button_棟情報を新規作成 = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_建築物の数 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の数_申請に係る建築物の数 = New System.Windows.Forms.Panel()
        Me.Label_建築物の数_申請に係る建築物の数 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の数_申請に係る建築物の数 = New CALMETRO.NumberTextBox()
        Me.Panel_建築物の数_同一敷地内の他の建築物の数 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の数_同一敷地内の他の建築物の数 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の数_同一敷地内の他の建築物の数 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等 = New CALMETRO.NormalLabel()
        Me.Button_建築物の高さ等_第四面の内容を反映 = New CALMETRO.NormalButton()
        Me.TableLayoutPanel_建築物の高さ等 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_建築物の高さ等_階数 = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の高さ等_階数_地下_他の建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地下_他の建築物 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_階数_地上_他の建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地上_他の建築物 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_階数_地下_申請に係る建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地下_申請に係る建築物 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_階数_地上_申請に係る建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_階数_地上_申請に係る建築物 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数_地上 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_階数_地下 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_見出し = New System.Windows.Forms.Panel()
        Me.Label_建築物の高さ等_申請に係る建築物 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_他の建築物 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_最高の高さ = New System.Windows.Forms.Panel()
        Me.TextBox_建築物の高さ等_最高の高さ_他の建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_最高の高さ_他の建築物 = New CALMETRO.NormalLabel()
        Me.TextBox_建築物の高さ等_最高の高さ_申請に係る建築物 = New CALMETRO.NumberTextBox()
        Me.Label_建築物の高さ等_最高の高さ_申請に係る建築物 = New CALMETRO.NormalLabel()
        Me.Label_建築物の高さ等_最高の高さ = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_構造_一部 = New System.Windows.Forms.Panel()
        Me.Label_建築物の高さ等_構造_一部 = New CALMETRO.NormalLabel()
        Me.ComboBox_建築物の高さ等_構造_一部 = New CALMETRO.NormalComboBox()
        Me.Label_建築物の高さ等_構造 = New CALMETRO.NormalLabel()
        Me.ComboBox_建築物の高さ等_構造 = New CALMETRO.NormalComboBox()
        Me.Panel_確認の特例の適用の有無 = New System.Windows.Forms.Panel()
        Me.RadioButton_建築物の高さ等_特例の適用_無 = New CALMETRO.NormalRadioButton()
        Me.RadioButton_建築物の高さ等_特例の適用_有 = New CALMETRO.NormalRadioButton()
        Me.Label_建築物の高さ等_特例の適用 = New CALMETRO.NormalLabel()
        Me.Panel_建築物の高さ等_特例の区分 = New System.Windows.Forms.Panel()
        Me.Label_建築物の高さ等_特例の区分 = New CALMETRO.NormalLabel()
        Me.CheckBox_建築物の高さ等_特例の区分_北側高さ制限不適用 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築物の高さ等_特例の区分_隣地高さ制限不適用 = New CALMETRO.NormalCheckBox()
        Me.CheckBox_建築物の高さ等_特例の区分_道路高さ制限不適用 = New CALMETRO.NormalCheckBox()
        Me.入力フォーム_許可_認定等 = New CALMETRO.入力フォーム_許可_認定等()
        Me.TableLayoutPanel_工事着手_完了予定年月日 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_工事完了予定年月日 = New CALMETRO.NormalLabel()
        Me.Label_工事着手予定年月日 = New CALMETRO.NormalLabel()
        Me.JapaneseCalendarControl_工事完了予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.JapaneseCalendarControl_工事着手予定年月日 = New CALMETRO.JapaneseCalendarControl()
        Me.入力フォーム_特定工程終了予定年月日 = New CALMETRO.入力フォーム_特定工程終了予定年月日()
        Me.Label_その他必要な事項 = New CALMETRO.NormalLabel()
        Me.TextBox_その他必要な事項 = New CALMETRO.NormalTextBox()
        Me.Label_備考 = New CALMETRO.NormalLabel()
        Me.TextBox_備考 = New CALMETRO.NormalTextBox()
        Me.Label_変更概要 = New CALMETRO.NormalLabel()
        Me.TextBox_変更概要 = New CALMETRO.NormalTextBox()
        Me.TabPage_他の許可_認定等 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の許可_認定等 = New CALMETRO.入力フォーム_他の許可_認定等()
        Me.TabPage_他の特定工程 = New System.Windows.Forms.TabPage()
        Me.入力フォーム_他の特定工程 = New CALMETRO.入力フォーム_他の特定工程()
        Me.TabControl.SuspendLayout()
        Me.TabPage_建築物及びその敷地に関する事項.SuspendLayout()
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.SuspendLayout()
        Me.TableLayoutPanel_地名地番.SuspendLayout()
        Me.Panel_地名地番_郵便番号.SuspendLayout()
        Me.Panel_地名地番.SuspendLayout()
        Me.TableLayoutPanel_住居表示.SuspendLayout()
        Me.Panel_住居表示_都道府県.SuspendLayout()
        Me.Panel_住居表示_郵便番号.SuspendLayout()
        Me.Panel_都市計画区域及び準都市計画区域の内外の別等.SuspendLayout()
        Me.Panel_防火地域.SuspendLayout()
        Me.Panel_その他の区域_地域_地区又は街区.SuspendLayout()
        Me.TableLayoutPanel_道路.SuspendLayout()
        Me.Panel_道路_幅員.SuspendLayout()
        Me.Panel_道路_敷地と接している部分の長さ.SuspendLayout()
        Me.TableLayoutPanel_敷地面積.SuspendLayout()
        Me.Panel_敷地面積_敷地面積.SuspendLayout()
        Me.Panel_敷地面積_用途地域等.SuspendLayout()
        Me.Panel_敷地面積_容積率.SuspendLayout()
        Me.Panel_敷地面積_建ぺい率.SuspendLayout()
        Me.Panel_敷地面積の合計.SuspendLayout()
        Me.Panel_延べ面積を除した数値.SuspendLayout()
        Me.Panel_建築面積を除した数値.SuspendLayout()
        Me.Panel_敷地面積_備考.SuspendLayout()
        Me.TableLayoutPanel_主要用途.SuspendLayout()
        Me.Panel_主要用途_区分.SuspendLayout()
        Me.Panel_工事種別.SuspendLayout()
        Me.TableLayoutPanel_建築面積.SuspendLayout()
        Me.Panel_建築面積_建築物全体.SuspendLayout()
        Me.Panel_建築面積_見出し.SuspendLayout()
        Me.Panel_建築面積_建ぺい率.SuspendLayout()
        Me.Panel_建築面積_建築面積.SuspendLayout()
        Me.TableLayoutPanel_延べ面積.SuspendLayout()
        Me.Panel_延べ面積_その他の不算入部分.SuspendLayout()
        Me.Panel_延べ面積_認定機械室等の部分.SuspendLayout()
        Me.Panel_延べ面積_見出し.SuspendLayout()
        Me.Panel_延べ面積_建築物全体.SuspendLayout()
        Me.Panel_延べ面積_地階の住宅の部分.SuspendLayout()
        Me.Panel_延べ面積_エレベーターの昇降路の部分.SuspendLayout()
        Me.Panel_延べ面積_共同住宅又は老人ホーム等の共用の廊下等の部分.SuspendLayout()
        Me.Panel_延べ面積_容積率.SuspendLayout()
        Me.Panel_延べ面積計算.SuspendLayout()
        Me.Panel_延べ面積_老人ホームに類するものの部分.SuspendLayout()
        Me.Panel_延べ面積_住宅の部分_申請部分.SuspendLayout()
        Me.Panel_延べ面積_宅配ボックスの設置部分.SuspendLayout()
        Me.Panel_延べ面積_貯水槽の設置部分.SuspendLayout()
        Me.Panel_延べ面積_自家発電設備の設置部分.SuspendLayout()
        Me.Panel_延べ面積_蓄電池の設置部分.SuspendLayout()
        Me.Panel_延べ面積_備蓄倉庫の部分.SuspendLayout()
        Me.Panel_延べ面積_自動車車庫等の部分.SuspendLayout()
        Me.Panel_建築物の数.SuspendLayout()
        Me.TableLayoutPanel_建築物の数.SuspendLayout()
        Me.Panel_建築物の数_申請に係る建築物の数.SuspendLayout()
        Me.Panel_建築物の数_同一敷地内の他の建築物の数.SuspendLayout()
        Me.TableLayoutPanel_建築物の高さ等.SuspendLayout()
        Me.Panel_建築物の高さ等_階数.SuspendLayout()
        Me.Panel_建築物の高さ等_見出し.SuspendLayout()
        Me.Panel_建築物の高さ等_最高の高さ.SuspendLayout()
        Me.Panel_建築物の高さ等_構造_一部.SuspendLayout()
        Me.Panel_確認の特例の適用の有無.SuspendLayout()
        Me.Panel_建築物の高さ等_特例の区分.SuspendLayout()
        Me.TableLayoutPanel_工事着手_完了予定年月日.SuspendLayout()
        Me.TabPage_他の許可_認定等.SuspendLayout()
        Me.TabPage_他の特定工程.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_建築物及びその敷地に関する事項)
        Me.TabControl.Controls.Add(Me.TabPage_他の許可_認定等)
        Me.TabControl.Controls.Add(Me.TabPage_他の特定工程)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(845, 625)
        Me.TabControl.TabIndex = 0
        '
        'TabPage_建築物及びその敷地に関する事項
        '
        Me.TabPage_建築物及びその敷地に関する事項.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage_建築物及びその敷地に関する事項.Controls.Add(Me.Button_プレビュー)
        Me.TabPage_建築物及びその敷地に関する事項.Controls.Add(Me.FlowLayoutPanel_建築物及びその敷地に関する事項)
        Me.TabPage_建築物及びその敷地に関する事項.Location = New System.Drawing.Point(4, 21)
        Me.TabPage_建築物及びその敷地に関する事項.Name = "TabPage_建築物及びその敷地に関する事項"
        Me.TabPage_建築物及びその敷地に関する事項.Size = New System.Drawing.Size(837, 600)
        Me.TabPage_建築物及びその敷地に関する事項.TabIndex = 0
        Me.TabPage_建築物及びその敷地に関する事項.Text = "建築物及びその敷地に関する事項"
        '
        'Button_プレビュー
        '
        Me.Button_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_プレビュー.Location = New System.Drawing.Point(737, 15)
        Me.Button_プレビュー.Name = "Button_プレビュー"
        Me.Button_プレビュー.Size = New System.Drawing.Size(70, 35)
        Me.Button_プレビュー.TabIndex = 1
        Me.Button_プレビュー.Text = "プレビュー"
        Me.Button_プレビュー.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel_建築物及びその敷地に関する事項
        '
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.AutoScroll = True
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_地名地番)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_地名地番)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_住居表示)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Button_地名地番の内容を住居表示にコピー)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_住居表示)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_都市計画区域及び準都市計画区域の内外の別等)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Panel_都市計画区域及び準都市計画区域の内外の別等)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_防火地域)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Panel_防火地域)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_その他の区域_地域_地区又は街区)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Panel_その他の区域_地域_地区又は街区)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TextBox_その他の区域_地域_地区又は街区)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_道路)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.CheckBox_建築基準法第43条第1項ただし書の許可あり)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_道路)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_敷地面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_敷地面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_主要用途)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_主要用途)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_工事種別)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Panel_工事種別)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_建築面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_建築面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_延べ面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Button_延べ面積_第四面の内容を反映)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_延べ面積)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_建築物の数)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Panel_建築物の数)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_建築物の高さ等)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Button_建築物の高さ等_第四面の内容を反映)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_建築物の高さ等)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.入力フォーム_許可_認定等)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TableLayoutPanel_工事着手_完了予定年月日)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.入力フォーム_特定工程終了予定年月日)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_その他必要な事項)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TextBox_その他必要な事項)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_備考)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TextBox_備考)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.Label_変更概要)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Controls.Add(Me.TextBox_変更概要)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Name = "FlowLayoutPanel_建築物及びその敷地に関する事項"
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.Size = New System.Drawing.Size(837, 600)
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.TabIndex = 0
        Me.FlowLayoutPanel_建築物及びその敷地に関する事項.WrapContents = False
        '
        'Label_地名地番
        '
        Me.Label_地名地番.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_地名地番.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_地名地番.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_地名地番.ForeColor = System.Drawing.Color.White
        Me.Label_地名地番.Location = New System.Drawing.Point(13, 13)
        Me.Label_地名地番.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_地名地番.Name = "Label_地名地番"
        Me.Label_地名地番.Size = New System.Drawing.Size(708, 25)
        Me.Label_地名地番.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_地名地番.TabIndex = 0
        Me.Label_地名地番.Text = "　1．地名地番"
        Me.Label_地名地番.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel_地名地番
        '
        Me.TableLayoutPanel_地名地番.AutoSize = True
        Me.TableLayoutPanel_地名地番.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_地名地番.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_地名地番.ColumnCount = 3
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_地名地番.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel_地名地番.Controls.Add(Me.Panel_地名地番_郵便番号, 0, 0)
        Me.TableLayoutPanel_地名地番.Controls.Add(Me.Panel_地名地番, 0, 1)
        Me.TableLayoutPanel_地名地番.Location = New System.Drawing.Point(16, 48)
        Me.TableLayoutPanel_地名地番.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_地名地番.Name = "TableLayoutPanel_地名地番"
        Me.TableLayoutPanel_地名地番.RowCount = 4
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_地名地番.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_地名地番.Size = New System.Drawing.Size(699, 107)
        Me.TableLayoutPanel_地名地番.TabIndex = 0
        '
        'Panel_地名地番_郵便番号
        '
        Me.TableLayoutPanel_地名地番.SetColumnSpan(Me.Panel_地名地番_郵便番号, 3)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.TextBox_地名地番_郵便番号)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.Button_地名地番_住所検索)
        Me.Panel_地名地番_郵便番号.Controls.Add(Me.Label_地名地番_郵便番号)
        Me.Panel_地名地番_郵便番号.Location = New System.Drawing.Point(1, 1)
        Me.Panel_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番_郵便番号.Name = "Panel_地名地番_郵便番号"
        Me.Panel_地名地番_郵便番号.Size = New System.Drawing.Size(697, 24)
        Me.Panel_地名地番_郵便番号.TabIndex = 0
        '
        'TextBox_地名地番_郵便番号
        '
        Me.TextBox_地名地番_郵便番号.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_地名地番_郵便番号.Location = New System.Drawing.Point(205, 3)
        Me.TextBox_地名地番_郵便番号.Mask = "000-0000"
        Me.TextBox_地名地番_郵便番号.Name = "TextBox_地名地番_郵便番号"
        Me.TextBox_地名地番_郵便番号.Size = New System.Drawing.Size(100, 19)
        Me.TextBox_地名地番_郵便番号.TabIndex = 0
        '
        'Button_地名地番_住所検索
        '
        Me.Button_地名地番_住所検索.Location = New System.Drawing.Point(307, 1)
        Me.Button_地名地番_住所検索.Name = "Button_地名地番_住所検索"
        Me.Button_地名地番_住所検索.Size = New System.Drawing.Size(90, 23)
        Me.Button_地名地番_住所検索.TabIndex = 1
        Me.Button_地名地番_住所検索.Text = "住所検索"
        Me.Button_地名地番_住所検索.UseVisualStyleBackColor = True
        '
        'Label_地名地番_郵便番号
        '
        Me.Label_地名地番_郵便番号.AutoSize = True
        Me.Label_地名地番_郵便番号.Location = New System.Drawing.Point(15, 6)
        Me.Label_地名地番_郵便番号.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_郵便番号.Name = "Label_地名地番_郵便番号"
        Me.Label_地名地番_郵便番号.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_郵便番号.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_郵便番号.TabIndex = 0
        Me.Label_地名地番_郵便番号.Text = "郵便番号"
        Me.Label_地名地番_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_地名地番
        '
        Me.TableLayoutPanel_地名地番.SetColumnSpan(Me.Panel_地名地番, 3)
        Me.Panel_地名地番.Controls.Add(Me.LinkLabel_換地の場合)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_区町村)
        Me.Panel_地名地番.Controls.Add(Me.TextBox_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.ComboBox_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_市区郡)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_番地)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_都道府県)
        Me.Panel_地名地番.Controls.Add(Me.Label_地名地番_区町村)
        Me.Panel_地名地番.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_地名地番.Location = New System.Drawing.Point(1, 26)
        Me.Panel_地名地番.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_地名地番.Name = "Panel_地名地番"
        Me.TableLayoutPanel_地名地番.SetRowSpan(Me.Panel_地名地番, 3)
        Me.Panel_地名地番.Size = New System.Drawing.Size(697, 80)
        Me.Panel_地名地番.TabIndex = 1
        '
        'LinkLabel_換地の場合
        '
        Me.LinkLabel_換地の場合.AutoSize = True
        Me.LinkLabel_換地の場合.Location = New System.Drawing.Point(607, 7)
        Me.LinkLabel_換地の場合.Name = "LinkLabel_換地の場合"
        Me.LinkLabel_換地の場合.Size = New System.Drawing.Size(87, 12)
        Me.LinkLabel_換地の場合.TabIndex = 2
        Me.LinkLabel_換地の場合.TabStop = True
        Me.LinkLabel_換地の場合.Text = "※仮換地の場合"
        '
        'TextBox_地名地番_市区郡
        '
        Me.TextBox_地名地番_市区郡.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_市区郡.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_市区郡.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_市区郡.Location = New System.Drawing.Point(382, 4)
        Me.TextBox_地名地番_市区郡.MaxLength = 16
        Me.TextBox_地名地番_市区郡.MultiTextWidthB = 0
        Me.TextBox_地名地番_市区郡.Name = "TextBox_地名地番_市区郡"
        Me.TextBox_地名地番_市区郡.Size = New System.Drawing.Size(212, 19)
        Me.TextBox_地名地番_市区郡.TabIndex = 1
        '
        'TextBox_地名地番_区町村
        '
        Me.TextBox_地名地番_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_区町村.Location = New System.Drawing.Point(205, 29)
        Me.TextBox_地名地番_区町村.MaxLength = 40
        Me.TextBox_地名地番_区町村.MultiTextWidthB = 0
        Me.TextBox_地名地番_区町村.Name = "TextBox_地名地番_区町村"
        Me.TextBox_地名地番_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_地名地番_区町村.TabIndex = 3
        '
        'TextBox_地名地番_番地
        '
        Me.TextBox_地名地番_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_地名地番_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_地名地番_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_地名地番_番地.Location = New System.Drawing.Point(205, 54)
        Me.TextBox_地名地番_番地.MaxLength = 190
        Me.TextBox_地名地番_番地.MultiTextWidthB = 0
        Me.TextBox_地名地番_番地.Name = "TextBox_地名地番_番地"
        Me.TextBox_地名地番_番地.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_地名地番_番地.TabIndex = 4
        '
        'ComboBox_地名地番_都道府県
        '
        Me.ComboBox_地名地番_都道府県.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_地名地番_都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_地名地番_都道府県.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboBox_地名地番_都道府県.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.ComboBox_地名地番_都道府県.FormattingEnabled = True
        Me.ComboBox_地名地番_都道府県.ListStyle = CALMETRO.NormalComboBox.EnumStyle.Normal
        Me.ComboBox_地名地番_都道府県.Location = New System.Drawing.Point(205, 4)
        Me.ComboBox_地名地番_都道府県.Name = "ComboBox_地名地番_都道府県"
        Me.ComboBox_地名地番_都道府県.Size = New System.Drawing.Size(100, 20)
        Me.ComboBox_地名地番_都道府県.TabIndex = 0
        '
        'Label_地名地番_市区郡
        '
        Me.Label_地名地番_市区郡.AutoSize = True
        Me.Label_地名地番_市区郡.Location = New System.Drawing.Point(327, 7)
        Me.Label_地名地番_市区郡.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_市区郡.Name = "Label_地名地番_市区郡"
        Me.Label_地名地番_市区郡.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_市区郡.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_市区郡.TabIndex = 1
        Me.Label_地名地番_市区郡.Text = "市区郡"
        Me.Label_地名地番_市区郡.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_番地
        '
        Me.Label_地名地番_番地.AutoSize = True
        Me.Label_地名地番_番地.Location = New System.Drawing.Point(15, 57)
        Me.Label_地名地番_番地.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_番地.Name = "Label_地名地番_番地"
        Me.Label_地名地番_番地.Size = New System.Drawing.Size(29, 12)
        Me.Label_地名地番_番地.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_番地.TabIndex = 6
        Me.Label_地名地番_番地.Text = "番地"
        Me.Label_地名地番_番地.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_都道府県
        '
        Me.Label_地名地番_都道府県.AutoSize = True
        Me.Label_地名地番_都道府県.Location = New System.Drawing.Point(15, 7)
        Me.Label_地名地番_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_都道府県.Name = "Label_地名地番_都道府県"
        Me.Label_地名地番_都道府県.Size = New System.Drawing.Size(53, 12)
        Me.Label_地名地番_都道府県.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_都道府県.TabIndex = 2
        Me.Label_地名地番_都道府県.Text = "都道府県"
        Me.Label_地名地番_都道府県.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_地名地番_区町村
        '
        Me.Label_地名地番_区町村.AutoSize = True
        Me.Label_地名地番_区町村.Location = New System.Drawing.Point(15, 32)
        Me.Label_地名地番_区町村.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_地名地番_区町村.Name = "Label_地名地番_区町村"
        Me.Label_地名地番_区町村.Size = New System.Drawing.Size(41, 12)
        Me.Label_地名地番_区町村.Style = CALMETRO.NormalLabel.EnumStyle.Normal
        Me.Label_地名地番_区町村.TabIndex = 4
        Me.Label_地名地番_区町村.Text = "区町村"
        Me.Label_地名地番_区町村.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_住居表示
        '
        Me.Label_住居表示.BackColor = System.Drawing.Color.SlateBlue
        Me.Label_住居表示.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_住居表示.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label_住居表示.ForeColor = System.Drawing.Color.White
        Me.Label_住居表示.Location = New System.Drawing.Point(13, 165)
        Me.Label_住居表示.Margin = New System.Windows.Forms.Padding(3, 0, 3, 10)
        Me.Label_住居表示.Name = "Label_住居表示"
        Me.Label_住居表示.Size = New System.Drawing.Size(708, 25)
        Me.Label_住居表示.Style = CALMETRO.NormalLabel.EnumStyle.Title
        Me.Label_住居表示.TabIndex = 1
        Me.Label_住居表示.Text = "　2．住居表示"
        Me.Label_住居表示.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_地名地番の内容を住居表示にコピー
        '
        Me.Button_地名地番の内容を住居表示にコピー.AutoSize = True
        Me.Button_地名地番の内容を住居表示にコピー.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button_地名地番の内容を住居表示にコピー.Location = New System.Drawing.Point(16, 200)
        Me.Button_地名地番の内容を住居表示にコピー.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.Button_地名地番の内容を住居表示にコピー.Name = "Button_地名地番の内容を住居表示にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.Size = New System.Drawing.Size(214, 22)
        Me.Button_地名地番の内容を住居表示にコピー.TabIndex = 1
        Me.Button_地名地番の内容を住居表示にコピー.Text = "「地名地番」の内容を「住居表示」にコピー"
        Me.Button_地名地番の内容を住居表示にコピー.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_住居表示
        '
        Me.TableLayoutPanel_住居表示.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel_住居表示.ColumnCount = 1
        Me.TableLayoutPanel_住居表示.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 731.0!))
        Me.TableLayoutPanel_住居表示.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住居表示.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住居表示.Controls.Add(Me.Panel_住居表示_都道府県, 0, 1)
        Me.TableLayoutPanel_住居表示.Controls.Add(Me.Panel_住居表示_郵便番号, 0, 0)
        Me.TableLayoutPanel_住居表示.Location = New System.Drawing.Point(16, 232)
        Me.TableLayoutPanel_住居表示.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        Me.TableLayoutPanel_住居表示.Name = "TableLayoutPanel_住居表示"
        Me.TableLayoutPanel_住居表示.RowCount = 2
        Me.TableLayoutPanel_住居表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel_住居表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel_住居表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住居表示.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_住居表示.Size = New System.Drawing.Size(699, 107)
        Me.TableLayoutPanel_住居表示.TabIndex = 1
        '
        'Panel_住居表示_都道府県
        '
        Me.Panel_住居表示_都道府県.Controls.Add(Me.TextBox_住居表示_区町村)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.TextBox_住居表示_番地)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.Label_住居表示_番地)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.TextBox_住居表示_市区郡)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.Label_住居表示_区町村)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.ComboBox_住居表示_都道府県)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.Label_住居表示_都道府県)
        Me.Panel_住居表示_都道府県.Controls.Add(Me.Label_住居表示_市区郡)
        Me.Panel_住居表示_都道府県.Location = New System.Drawing.Point(1, 26)
        Me.Panel_住居表示_都道府県.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_住居表示_都道府県.Name = "Panel_住居表示_都道府県"
        Me.Panel_住居表示_都道府県.Size = New System.Drawing.Size(697, 80)
        Me.Panel_住居表示_都道府県.TabIndex = 1
        '
        'TextBox_住居表示_区町村
        '
        Me.TextBox_住居表示_区町村.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_区町村.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_区町村.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox_住居表示_区町村.Location = New System.Drawing.Point(205, 29)
        Me.TextBox_住居表示_区町村.MaxLength = 40
        Me.TextBox_住居表示_区町村.MultiTextWidthB = 0
        Me.TextBox_住居表示_区町村.Name = "TextBox_住居表示_区町村"
        Me.TextBox_住居表示_区町村.Size = New System.Drawing.Size(489, 19)
        Me.TextBox_住居表示_区町村.TabIndex = 2
        '
        'TextBox_住居表示_番地
        '
        Me.TextBox_住居表示_番地.FocusedBackColor = System.Drawing.Color.PaleTurquoise
        Me.TextBox_住居表示_番地.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.TextBox_住居表示_番地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()

    End Sub
End Class
