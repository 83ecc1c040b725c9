Partial Public Class 申請書作成画面_確認申請書_建築物_第三面
    Inherits MasterControl


#Region " コンポーネント デザイナーで生成されたコード "

    Friend WithEvents TableLayoutPanel_地名地番 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_地名地番_郵便番号 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_地名地番_郵便番号 As CALMETRO.NormalMaskedTextBox
    Friend WithEvents Button_地名地番_住所検索 As CALMETRO.AddressSearchButton
    Friend WithEvents Panel_地名地番 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_地名地番_市区郡 As CALMETRO.NormalTextBox
    Friend WithEvents ComboBox_地名地番_都道府県 As CALMETRO.NormalComboBox
    Friend WithEvents Label_地名地番_市区郡 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_地名地番_区町村 As CALMETRO.NormalTextBox
    Friend WithEvents TextBox_地名地番_番地 As CALMETRO.NormalTextBox
    Friend WithEvents Label_地名地番_番地 As CALMETRO.NormalLabel
    Friend WithEvents Label_地名地番_区町村 As CALMETRO.NormalLabel
    Friend WithEvents Label_地名地番_都道府県 As CALMETRO.NormalLabel
    Friend WithEvents Label_地名地番_郵便番号 As CALMETRO.NormalLabel
    Friend WithEvents Panel_都市計画区域及び準都市計画区域の内外の別等 As System.Windows.Forms.Panel
    Friend WithEvents Panel_敷地面積_用途地域等 As System.Windows.Forms.Panel
    Friend WithEvents 入力フォーム_特定工程終了予定年月日 As CALMETRO.入力フォーム_特定工程終了予定年月日
    Friend WithEvents 入力フォーム_他の特定工程 As CALMETRO.入力フォーム_他の特定工程
    Friend WithEvents 入力フォーム_許可_認定等 As CALMETRO.入力フォーム_許可_認定等
    Friend WithEvents 入力フォーム_他の許可_認定等 As CALMETRO.入力フォーム_他の許可_認定等
    Friend WithEvents Button_プレビュー As CALMETRO.NormalButton
    Friend WithEvents TextBox_主要用途_概要 As CALMETRO.NormalTextBox
    Friend WithEvents Panel_確認の特例の適用の有無 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_建築物の高さ等_特例の適用_無 As CALMETRO.NormalRadioButton
    Friend WithEvents RadioButton_建築物の高さ等_特例の適用_有 As CALMETRO.NormalRadioButton
    Friend WithEvents Panel_建築面積_見出し As System.Windows.Forms.Panel
    Friend WithEvents Panel_延べ面積_見出し As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築物の高さ等_見出し As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域及び準都市計画区域外 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_都市計画区域及び準都市計画区域の内外の別等_準都市計画区域内 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_都市計画区域及び準都市計画区域の内外の別等_都市計画区域内 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_主要用途_区分 As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築物の数_申請に係る建築物の数 As System.Windows.Forms.Panel
    Friend WithEvents Panel_建築物の数_同一敷地内の他の建築物の数 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel_換地の場合 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button_地名地番の内容を住居表示にコピー As CALMETRO.NormalButton
    Friend WithEvents Button_区分選択 As CALMETRO.NormalButton
    Friend WithEvents Label_主要用途_区分 As CALMETRO.NormalLabel
    Friend WithEvents Panel_延べ面積_エレベーターの昇降路の部分 As System.Windows.Forms.Panel
    Friend WithEvents Label_延べ面積_エレベーターの昇降路の部分_合計_表示 As CALMETRO.NormalLabel
    Friend WithEvents Label_延べ面積_エレベーターの昇降路の部分_合計_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_延べ面積_エレベーターの昇降路の部分_申請以外の部分 As CALMETRO.NumberTextBox
    Friend WithEvents Label_延べ面積_エレベーターの昇降路の部分_申請以外の部分 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_延べ面積_エレベーターの昇降路の部分_申請部分 As CALMETRO.NumberTextBox
    Friend WithEvents Label_延べ面積_エレベーターの昇降路の部分_申請部分 As CALMETRO.NormalLabel
    Friend WithEvents Label_延べ面積_エレベーターの昇降路の部分 As CALMETRO.NormalLabel
    Friend WithEvents CheckBox_建築基準法第43条第1項ただし書の許可あり As CALMETRO.NormalCheckBox
    Friend WithEvents Panel_延べ面積_老人ホームに類するものの部分 As System.Windows.Forms.Panel
    Friend WithEvents Label_延べ面積_老人ホームに類するものの部分_合計_表示 As CALMETRO.NormalLabel
    Friend WithEvents Label_延べ面積_老人ホームに類するものの部分_合計_単位 As CALMETRO.NormalLabel
    Friend WithEvents TextBox_延べ面積_老人ホームに類するものの部分_申請以外の部分 As CALMETRO.NumberTextBox
    Friend WithEvents Label_延べ面積_老人ホームに類するものの部分_申請以外の部分 As CALMETRO.NormalLabel

#End Region

End Class
