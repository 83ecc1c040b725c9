Partial Class 入力フォーム_棟概要

    'UserControl は dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' 宣言済みのコントロールを作成し、FlowLayoutPanel_棟概要に上から順に並べる
    ''' （見出しラベルの下に入力欄、項目名と入力欄の組は表で並べる）。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FlowLayoutPanel_棟概要 = NewControl(Of FlowLayoutPanel)("FlowLayoutPanel_棟概要")
        '1．番号
        Me.Label_番号 = NewControl(Of NormalLabel)("Label_番号", "　1．番号")
        Me.TableLayoutPanel_番号 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_番号")
        Me.Panel_番号 = NewControl(Of Panel)("Panel_番号")
        Me.Label_番号_表示 = NewControl(Of NormalLabel)("Label_番号_表示")
        Me.TextBox_番号_棟名 = NewControl(Of NormalTextBox)("TextBox_番号_棟名")
        Me.Button_棟コピー = NewControl(Of NormalButton)("Button_棟コピー", "棟コピー")
        '2．用途
        Me.Label_用途 = NewControl(Of NormalLabel)("Label_用途", "　2．用途")
        Me.TableLayoutPanel_用途 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_用途")
        Me.Panel_区分_1 = NewControl(Of Panel)("Panel_区分_1")
        Me.Panel_区分_2 = NewControl(Of Panel)("Panel_区分_2")
        Me.Panel_区分_3 = NewControl(Of Panel)("Panel_区分_3")
        Me.Panel_区分_4 = NewControl(Of Panel)("Panel_区分_4")
        Me.Panel_区分_5 = NewControl(Of Panel)("Panel_区分_5")
        Me.Panel_区分_6 = NewControl(Of Panel)("Panel_区分_6")
        Me.Panel_区分_7 = NewControl(Of Panel)("Panel_区分_7")
        Me.Panel_区分_8 = NewControl(Of Panel)("Panel_区分_8")
        Me.Panel_区分_9 = NewControl(Of Panel)("Panel_区分_9")
        Me.Panel_区分_10 = NewControl(Of Panel)("Panel_区分_10")
        Me.Label_用途_区分_1_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_1_ヘッダ", "区分")
        Me.Label_用途_区分_2_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_2_ヘッダ", "区分")
        Me.Label_用途_区分_3_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_3_ヘッダ", "区分")
        Me.Label_用途_区分_4_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_4_ヘッダ", "区分")
        Me.Label_用途_区分_5_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_5_ヘッダ", "区分")
        Me.Label_用途_区分_6_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_6_ヘッダ", "区分")
        Me.Label_用途_区分_7_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_7_ヘッダ", "区分")
        Me.Label_用途_区分_8_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_8_ヘッダ", "区分")
        Me.Label_用途_区分_9_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_9_ヘッダ", "区分")
        Me.Label_用途_区分_10_ヘッダ = NewControl(Of NormalLabel)("Label_用途_区分_10_ヘッダ", "区分")
        Me.Label_用途_区分_1 = NewControl(Of NormalLabel)("Label_用途_区分_1")
        Me.Label_用途_区分_2 = NewControl(Of NormalLabel)("Label_用途_区分_2")
        Me.Label_用途_区分_3 = NewControl(Of NormalLabel)("Label_用途_区分_3")
        Me.Label_用途_区分_4 = NewControl(Of NormalLabel)("Label_用途_区分_4")
        Me.Label_用途_区分_5 = NewControl(Of NormalLabel)("Label_用途_区分_5")
        Me.Label_用途_区分_6 = NewControl(Of NormalLabel)("Label_用途_区分_6")
        Me.Label_用途_区分_7 = NewControl(Of NormalLabel)("Label_用途_区分_7")
        Me.Label_用途_区分_8 = NewControl(Of NormalLabel)("Label_用途_区分_8")
        Me.Label_用途_区分_9 = NewControl(Of NormalLabel)("Label_用途_区分_9")
        Me.Label_用途_区分_10 = NewControl(Of NormalLabel)("Label_用途_区分_10")
        Me.Button_用途区分選択_1 = NewControl(Of NormalButton)("Button_用途区分選択_1", "選択")
        Me.Button_用途区分選択_2 = NewControl(Of NormalButton)("Button_用途区分選択_2", "選択")
        Me.Button_用途区分選択_3 = NewControl(Of NormalButton)("Button_用途区分選択_3", "選択")
        Me.Button_用途区分選択_4 = NewControl(Of NormalButton)("Button_用途区分選択_4", "選択")
        Me.Button_用途区分選択_5 = NewControl(Of NormalButton)("Button_用途区分選択_5", "選択")
        Me.Button_用途区分選択_6 = NewControl(Of NormalButton)("Button_用途区分選択_6", "選択")
        Me.Button_用途区分選択_7 = NewControl(Of NormalButton)("Button_用途区分選択_7", "選択")
        Me.Button_用途区分選択_8 = NewControl(Of NormalButton)("Button_用途区分選択_8", "選択")
        Me.Button_用途区分選択_9 = NewControl(Of NormalButton)("Button_用途区分選択_9", "選択")
        Me.Button_用途区分選択_10 = NewControl(Of NormalButton)("Button_用途区分選択_10", "選択")
        Me.TextBox_用途_区分_1 = NewControl(Of NormalTextBox)("TextBox_用途_区分_1")
        Me.TextBox_用途_区分_2 = NewControl(Of NormalTextBox)("TextBox_用途_区分_2")
        Me.TextBox_用途_区分_3 = NewControl(Of NormalTextBox)("TextBox_用途_区分_3")
        Me.TextBox_用途_区分_4 = NewControl(Of NormalTextBox)("TextBox_用途_区分_4")
        Me.TextBox_用途_区分_5 = NewControl(Of NormalTextBox)("TextBox_用途_区分_5")
        Me.TextBox_用途_区分_6 = NewControl(Of NormalTextBox)("TextBox_用途_区分_6")
        Me.TextBox_用途_区分_7 = NewControl(Of NormalTextBox)("TextBox_用途_区分_7")
        Me.TextBox_用途_区分_8 = NewControl(Of NormalTextBox)("TextBox_用途_区分_8")
        Me.TextBox_用途_区分_9 = NewControl(Of NormalTextBox)("TextBox_用途_区分_9")
        Me.TextBox_用途_区分_10 = NewControl(Of NormalTextBox)("TextBox_用途_区分_10")
        '3．工事種別
        Me.Label_工事種別 = NewControl(Of NormalLabel)("Label_工事種別", "　3．工事種別")
        Me.Panel_工事種別 = NewControl(Of Panel)("Panel_工事種別")
        Me.CheckBox_工事種別_新築 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_新築", "新築")
        Me.CheckBox_工事種別_増築 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_増築", "増築")
        Me.CheckBox_工事種別_改築 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_改築", "改築")
        Me.CheckBox_工事種別_移転 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_移転", "移転")
        Me.CheckBox_工事種別_用途変更 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_用途変更", "用途変更")
        Me.CheckBox_工事種別_大規模の修繕 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_大規模の修繕", "大規模の修繕")
        Me.CheckBox_工事種別_大規模の模様替 = NewControl(Of NormalCheckBox)("CheckBox_工事種別_大規模の模様替", "大規模の模様替")
        '4．構造
        Me.Label_構造 = NewControl(Of NormalLabel)("Label_構造", "　4．構造")
        Me.TableLayoutPanel_構造 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_構造")
        Me.Panel_構造 = NewControl(Of Panel)("Panel_構造")
        Me.ComboBox_構造_主要 = NewControl(Of NormalComboBox)("ComboBox_構造_主要")
        Me.Label_建築物の高さ等_構造_一部 = NewControl(Of NormalLabel)("Label_建築物の高さ等_構造_一部", "造　一部")
        Me.ComboBox_構造_一部 = NewControl(Of NormalComboBox)("ComboBox_構造_一部")
        '5．主要構造部
        Me.Label_主要構造部 = NewControl(Of NormalLabel)("Label_主要構造部", "　5．主要構造部")
        Me.Panel_主要構造部 = NewControl(Of Panel)("Panel_主要構造部")
        Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合", "耐火構造（防火上及び避難上支障がない主要構造部を有しない場合）")
        Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合", "耐火構造（防火上及び避難上支障がない主要構造部を有する場合）")
        Me.CheckBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造", "建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造")
        Me.CheckBox_主要構造部_準耐火構造 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_準耐火構造", "準耐火構造")
        Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1", "準耐火構造と同等の準耐火性能を有する構造（ロ－１）")
        Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2", "準耐火構造と同等の準耐火性能を有する構造（ロ－２）")
        Me.CheckBox_主要構造部_その他 = NewControl(Of NormalCheckBox)("CheckBox_主要構造部_その他", "その他")
        '6．建築基準法第21条及び第27条の規定の適用
        Me.Label_建築基準法第21条及び第27条の規定の適用 = NewControl(Of NormalLabel)("Label_建築基準法第21条及び第27条の規定の適用", "　6．建築基準法第21条及び第27条の規定の適用")
        Me.Panel_建築基準法第21条及び第27条の規定の適用 = NewControl(Of Panel)("Panel_建築基準法第21条及び第27条の規定の適用")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造 = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造", "建築基準法施行令第109条の5第1号に掲げる基準に適合する構造")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物 = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物", "建築基準法第21条第1項ただし書に該当する建築物")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造 = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造", "建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造 = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造", "建築基準法施行令第110条第1号に掲げる基準に適合する構造")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_その他 = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_その他", "その他")
        Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない = NewControl(Of NormalCheckBox)("CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない", "建築基準法第21条又は第27条の規定の適用を受けない")
        '7．防火地域又は準防火地域における対策の状況
        Me.Label_防火地域又は準防火地域における対策の状況 = NewControl(Of NormalLabel)("Label_防火地域又は準防火地域における対策の状況", "　7．防火地域又は準防火地域における対策の状況")
        Me.Panel_防火地域又は準防火地域における対策の状況 = NewControl(Of Panel)("Panel_防火地域又は準防火地域における対策の状況")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物 = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物", "耐火建築物")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物 = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物", "延焼防止建築物")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物 = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物", "準耐火建築物")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物 = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物", "準延焼防止建築物")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_その他 = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_その他", "その他")
        Me.CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない = NewControl(Of NormalCheckBox)("CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない", "建築基準法第61条の規定の適用を受けない")
        '8．階数
        Me.Label_階数 = NewControl(Of NormalLabel)("Label_階数", "　8．階数")
        Me.TableLayoutPanel_階数 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_階数")
        Me.Label_階数_地階を除く階数 = NewControl(Of NormalLabel)("Label_階数_地階を除く階数", "ｲ．地階を除く階数")
        Me.Label_階数_地階の階数 = NewControl(Of NormalLabel)("Label_階数_地階の階数", "ﾛ．地階の階数")
        Me.Label_階数_昇降機塔等の階の数 = NewControl(Of NormalLabel)("Label_階数_昇降機塔等の階の数", "ﾊ．昇降機塔等の階の数")
        Me.Label_階数_地階の倉庫等の階の数 = NewControl(Of NormalLabel)("Label_階数_地階の倉庫等の階の数", "ﾆ．地階の倉庫等の階の数")
        Me.Panel_階数_地階を除く階数 = NewControl(Of Panel)("Panel_階数_地階を除く階数")
        Me.Panel_階数_地階の階数 = NewControl(Of Panel)("Panel_階数_地階の階数")
        Me.Panel_階数_昇降機塔等の階の数 = NewControl(Of Panel)("Panel_階数_昇降機塔等の階の数")
        Me.Panel_階数_地階の倉庫等の階の数 = NewControl(Of Panel)("Panel_階数_地階の倉庫等の階の数")
        Me.TextBox_階数_地階を除く階数 = NewControl(Of NumberTextBox)("TextBox_階数_地階を除く階数")
        Me.TextBox_階数_地階の階数 = NewControl(Of NumberTextBox)("TextBox_階数_地階の階数")
        Me.TextBox_階数_昇降機塔等の階の数 = NewControl(Of NumberTextBox)("TextBox_階数_昇降機塔等の階の数")
        Me.TextBox_階数_地階の倉庫等の階の数 = NewControl(Of NumberTextBox)("TextBox_階数_地階の倉庫等の階の数")
        Me.Label_階数_地階を除く階数_単位 = NewControl(Of NormalLabel)("Label_階数_地階を除く階数_単位", "階")
        Me.Label_階数_地階の階数_単位 = NewControl(Of NormalLabel)("Label_階数_地階の階数_単位", "階")
        Me.Label_階数_昇降機塔等の階の数_単位 = NewControl(Of NormalLabel)("Label_階数_昇降機塔等の階の数_単位", "階")
        Me.Label_階数_地階の倉庫等の階の数_単位 = NewControl(Of NormalLabel)("Label_階数_地階の倉庫等の階の数_単位", "階")
        Me.Panel_階数_第五面を新規作成 = NewControl(Of Panel)("Panel_階数_第五面を新規作成")
        Me.Button_階情報を新規作成 = NewControl(Of NormalButton)("Button_階情報を新規作成", "階情報を新規作成")
        Me.Label_階数_注意事項 = NewControl(Of Label)("Label_階数_注意事項", "※ 階数を入力して「階情報を新規作成」をクリックすると、床面積の階と第五面の階情報を作成します。")
        '9．高さ
        Me.Label_高さ = NewControl(Of NormalLabel)("Label_高さ", "　9．高さ")
        Me.TableLayoutPanel_高さ = NewControl(Of TableLayoutPanel)("TableLayoutPanel_高さ")
        Me.Label_高さ_最高の高さ = NewControl(Of NormalLabel)("Label_高さ_最高の高さ", "ｲ．最高の高さ")
        Me.Label_高さ_最高の軒の高さ = NewControl(Of NormalLabel)("Label_高さ_最高の軒の高さ", "ﾛ．最高の軒の高さ")
        Me.Panel_高さ_最高の高さ = NewControl(Of Panel)("Panel_高さ_最高の高さ")
        Me.Panel_高さ_最高の軒の高さ = NewControl(Of Panel)("Panel_高さ_最高の軒の高さ")
        Me.TextBox_高さ_最高の高さ = NewControl(Of NumberTextBox)("TextBox_高さ_最高の高さ")
        Me.TextBox_高さ_最高の軒の高さ = NewControl(Of NumberTextBox)("TextBox_高さ_最高の軒の高さ")
        Me.Label_高さ_最高の高さ_単位 = NewControl(Of NormalLabel)("Label_高さ_最高の高さ_単位", "ｍ")
        Me.Label_高さ_最高の軒の高さ_単位 = NewControl(Of NormalLabel)("Label_高さ_最高の軒の高さ_単位", "ｍ")
        '10．建築設備の種類
        Me.Label_建築設備の種類 = NewControl(Of NormalLabel)("Label_建築設備の種類", "　10．建築設備の種類")
        Me.Panel_建築設備の種類 = NewControl(Of Panel)("Panel_建築設備の種類")
        Me.TextBox_建築設備の種類 = NewControl(Of NormalTextBox)("TextBox_建築設備の種類")
        Me.Button_建築設備の種類_参照 = NewControl(Of NormalButton)("Button_建築設備の種類_参照", "参照")
        Me.Button_建築設備の種類_登録 = NewControl(Of NormalButton)("Button_建築設備の種類_登録", "登録")
        Me.Label_建築設備の種類_説明 = NewControl(Of Label)("Label_建築設備の種類_説明", "※ 超過した入力は印刷されないことがあります。")
        '11．確認の特例
        Me.Label_確認の特例 = NewControl(Of NormalLabel)("Label_確認の特例", "　11．確認の特例")
        Me.TableLayoutPanel_確認の特例 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_確認の特例")
        Me.Panel_確認の特例_審査の特例の適用の有無 = NewControl(Of Panel)("Panel_確認の特例_審査の特例の適用の有無")
        Me.Label_確認の特例_審査の特例の適用の有無 = NewControl(Of NormalLabel)("Label_確認の特例_審査の特例の適用の有無", "審査の特例の適用の有無")
        Me.RadioButton_審査の特例の適用の有無_有 = NewControl(Of NormalRadioButton)("RadioButton_審査の特例の適用の有無_有", "有")
        Me.RadioButton_審査の特例の適用の有無_無 = NewControl(Of NormalRadioButton)("RadioButton_審査の特例の適用の有無_無", "無")
        Me.Panel_確認の特例_審査の特例の区分 = NewControl(Of Panel)("Panel_確認の特例_審査の特例の区分")
        Me.Label_確認の特例_審査の特例の区分 = NewControl(Of NormalLabel)("Label_確認の特例_審査の特例の区分", "審査の特例の区分")
        Me.CheckBox_確認の特例_審査の特例の区分_1 = NewControl(Of NormalCheckBox)("CheckBox_確認の特例_審査の特例の区分_1", "1")
        Me.CheckBox_確認の特例_審査の特例の区分_2 = NewControl(Of NormalCheckBox)("CheckBox_確認の特例_審査の特例の区分_2", "2")
        Me.Label_確認の特例_構造設計一級建築士 = NewControl(Of NormalLabel)("Label_確認の特例_構造設計一級建築士", "構造設計一級建築士")
        Me.Label_確認の特例_構造設計一級建築士_資格 = NewControl(Of NormalLabel)("Label_確認の特例_構造設計一級建築士_資格", "資格")
        Me.Label_確認の特例_構造設計一級建築士_資格_第 = NewControl(Of NormalLabel)("Label_確認の特例_構造設計一級建築士_資格_第", "第")
        Me.TextBox_確認の特例_構造設計一級建築士_資格 = NewControl(Of NormalTextBox)("TextBox_確認の特例_構造設計一級建築士_資格")
        Me.Label_確認の特例_構造設計一級建築士_資格_号 = NewControl(Of NormalLabel)("Label_確認の特例_構造設計一級建築士_資格_号", "号")
        Me.Label_確認の特例_構造設計一級建築士_氏名 = NewControl(Of NormalLabel)("Label_確認の特例_構造設計一級建築士_氏名", "氏名")
        Me.TextBox_確認の特例_構造設計一級建築士_氏名 = NewControl(Of NormalTextBox)("TextBox_確認の特例_構造設計一級建築士_氏名")
        Me.Panel_確認の特例の適用の有無 = NewControl(Of Panel)("Panel_確認の特例の適用の有無")
        Me.Label_確認の特例_確認の特例の適用の有無 = NewControl(Of NormalLabel)("Label_確認の特例_確認の特例の適用の有無", "確認の特例の適用の有無")
        Me.RadioButton_確認の特例の適用の有無_有 = NewControl(Of NormalRadioButton)("RadioButton_確認の特例の適用の有無_有", "有")
        Me.RadioButton_確認の特例の適用の有無_無 = NewControl(Of NormalRadioButton)("RadioButton_確認の特例の適用の有無_無", "無")
        Me.Panel_確認の特例_建築物の区分 = NewControl(Of Panel)("Panel_確認の特例_建築物の区分")
        Me.Label_確認の特例_建築物の区分 = NewControl(Of NormalLabel)("Label_確認の特例_建築物の区分", "建築物の区分")
        Me.Label_確認の特例_建築物の区分1 = NewControl(Of NormalLabel)("Label_確認の特例_建築物の区分1", "建築基準法施行令第10条第")
        Me.ComboBox_確認の特例_建築物の区分 = NewControl(Of NormalComboBox)("ComboBox_確認の特例_建築物の区分")
        Me.Label_確認の特例_建築物の区分2 = NewControl(Of NormalLabel)("Label_確認の特例_建築物の区分2", "号に掲げる建築物")
        Me.Panel_確認の特例_当該認定形式の認定番号 = NewControl(Of Panel)("Panel_確認の特例_当該認定形式の認定番号")
        Me.Label_確認の特例_当該認定形式の認定番号 = NewControl(Of NormalLabel)("Label_確認の特例_当該認定形式の認定番号", "当該認定型式の認定番号")
        Me.Label_確認の特例_当該認定形式の認定番号1 = NewControl(Of NormalLabel)("Label_確認の特例_当該認定形式の認定番号1", "第")
        Me.TextBox_確認の特例_当該認定形式の認定番号 = NewControl(Of NormalTextBox)("TextBox_確認の特例_当該認定形式の認定番号")
        Me.Label_確認の特例_当該認定形式の認定番号2 = NewControl(Of NormalLabel)("Label_確認の特例_当該認定形式の認定番号2", "号")
        Me.Panel_適合する一連の規定の区分 = NewControl(Of Panel)("Panel_適合する一連の規定の区分")
        Me.Label_適合する一連の規定の区分 = NewControl(Of NormalLabel)("Label_適合する一連の規定の区分", "適合する一連の規定の区分")
        Me.RadioButton_適合する一連の規定の区分_イ = NewControl(Of NormalRadioButton)("RadioButton_適合する一連の規定の区分_イ", "イ")
        Me.RadioButton_適合する一連の規定の区分_ロ = NewControl(Of NormalRadioButton)("RadioButton_適合する一連の規定の区分_ロ", "ロ")
        Me.Label_適合する一連の規定の区分_DELキー注意 = NewControl(Of NormalLabel)("Label_適合する一連の規定の区分_DELキー注意", "※ DELキーで選択を解除します。")
        Me.Panel_確認の特例_当該認証形式の認定番号 = NewControl(Of Panel)("Panel_確認の特例_当該認証形式の認定番号")
        Me.Label_確認の特例_当該認証形式の認定番号 = NewControl(Of NormalLabel)("Label_確認の特例_当該認証形式の認定番号", "当該認証型式部材等の認証番号")
        Me.TextBox_確認の特例_当該認証形式部材の認証番号 = NewControl(Of NormalTextBox)("TextBox_確認の特例_当該認証形式部材の認証番号")
        '12．床面積
        Me.Label_床面積 = NewControl(Of NormalLabel)("Label_床面積", "　12．床面積")
        Me.Panel_床面積 = NewControl(Of Panel)("Panel_床面積")
        Me.DataGridView_床面積 = NewControl(Of NumberOfStoriesDataGridView)("DataGridView_床面積")
        Me.床面積_階種別 = New DataGridViewTextBoxColumn() With {.Name = "床面積_階種別", .HeaderText = "階", .ReadOnly = True, .Width = 20}
        Me.床面積_階番号 = New DataGridViewTextBoxColumn() With {.Name = "床面積_階番号", .HeaderText = "", .ReadOnly = True, .Width = 20}
        Me.床面積_統合階 = New DataGridViewTextBoxColumn() With {.Name = "床面積_統合階", .HeaderText = "統合階", .ReadOnly = True, .Width = 50}
        Me.床面積_統合 = New DataGridViewCheckBoxColumn() With {.Name = "床面積_統合", .HeaderText = "統合", .Width = 40}
        Me.床面積_階名ラベル = New DataGridViewTextBoxColumn() With {.Name = "床面積_階名ラベル", .HeaderText = "", .ReadOnly = True, .Width = 30}
        Me.床面積_階名 = New NormalDataGridView.CustomTextBoxColumnHiragana() With {.Name = "床面積_階名", .HeaderText = "階名", .Width = 80}
        Me.床面積_申請部分 = New NormalDataGridView.CustomTextBoxColumnDisable() With {.Name = "床面積_申請部分", .HeaderText = "申請部分", .Width = 100}
        Me.床面積_申請以外の部分 = New NormalDataGridView.CustomTextBoxColumnDisable() With {.Name = "床面積_申請以外の部分", .HeaderText = "申請以外の部分", .Width = 100}
        Me.床面積_合計 = New DataGridViewTextBoxColumn() With {.Name = "床面積_合計", .HeaderText = "合計", .ReadOnly = True, .Width = 100}
        Me.床面積_概要 = New DataGridViewButtonColumn() With {.Name = "床面積_概要", .HeaderText = "", .Text = "階概要", .UseColumnTextForButtonValue = True, .Width = 70}
        Me.床面積_状態 = New DataGridViewTextBoxColumn() With {.Name = "床面積_状態", .Visible = False}
        Me.床面積_ソート = New DataGridViewTextBoxColumn() With {.Name = "床面積_ソート", .Visible = False}
        Me.Button_階上移動 = NewControl(Of NormalButton)("Button_階上移動", "上へ")
        Me.Button_階下移動 = NewControl(Of NormalButton)("Button_階下移動", "下へ")
        Me.Button_階削除 = NewControl(Of NormalButton)("Button_階削除", "削除")
        Me.Button_床面積_第五面の内容を反映 = NewControl(Of NormalButton)("Button_床面積_第五面の内容を反映", "第五面の内容を反映")
        Me.Label_床面積_合計 = NewControl(Of NormalLabel)("Label_床面積_合計", "合計")
        Me.TextBox_床面積_申請部分_合計 = NewControl(Of NumberTextBox)("TextBox_床面積_申請部分_合計")
        Me.TextBox_床面積_申請以外の部分_合計 = NewControl(Of NumberTextBox)("TextBox_床面積_申請以外の部分_合計")
        Me.TextBox_床面積_合計 = NewControl(Of NumberTextBox)("TextBox_床面積_合計")
        '13～17．屋根、外壁、軒裏、居室の床の高さ、便所の種類
        Me.TableLayoutPanel_屋根_外壁_軒裏_別室の床の高さ_便所の種類 = NewControl(Of TableLayoutPanel)("TableLayoutPanel_屋根_外壁_軒裏_別室の床の高さ_便所の種類")
        Me.Label_屋根 = NewControl(Of NormalLabel)("Label_屋根", "　13．屋根")
        Me.Panel_屋根 = NewControl(Of Panel)("Panel_屋根")
        Me.TextBox_屋根 = NewControl(Of NormalTextBox)("TextBox_屋根")
        Me.Button_屋根_参照 = NewControl(Of NormalButton)("Button_屋根_参照", "参照")
        Me.Button_屋根_登録 = NewControl(Of NormalButton)("Button_屋根_登録", "登録")
        Me.Label_屋根_説明 = NewControl(Of Label)("Label_屋根_説明", "※ 超過した入力は印刷されないことがあります。")
        Me.Label_外壁 = NewControl(Of NormalLabel)("Label_外壁", "　14．外壁")
        Me.Panel_外壁 = NewControl(Of Panel)("Panel_外壁")
        Me.TextBox_外壁 = NewControl(Of NormalTextBox)("TextBox_外壁")
        Me.Button_外壁_参照 = NewControl(Of NormalButton)("Button_外壁_参照", "参照")
        Me.Button_外壁_登録 = NewControl(Of NormalButton)("Button_外壁_登録", "登録")
        Me.Label_外壁_説明 = NewControl(Of Label)("Label_外壁_説明", "※ 超過した入力は印刷されないことがあります。")
        Me.Label_軒裏 = NewControl(Of NormalLabel)("Label_軒裏", "　15．軒裏")
        Me.Panel_軒裏 = NewControl(Of Panel)("Panel_軒裏")
        Me.TextBox_軒裏 = NewControl(Of NormalTextBox)("TextBox_軒裏")
        Me.Button_軒裏_参照 = NewControl(Of NormalButton)("Button_軒裏_参照", "参照")
        Me.Button_軒裏_登録 = NewControl(Of NormalButton)("Button_軒裏_登録", "登録")
        Me.Label_別室の床の高さ = NewControl(Of NormalLabel)("Label_別室の床の高さ", "　16．居室の床の高さ")
        Me.Panel_居室の床の高さ = NewControl(Of Panel)("Panel_居室の床の高さ")
        Me.TextBox_居室の床の高さ = NewControl(Of NumberTextBox)("TextBox_居室の床の高さ")
        Me.Label_居室の床の高さ_単位 = NewControl(Of NormalLabel)("Label_居室の床の高さ_単位", "ｍ")
        Me.Label_便所の種類 = NewControl(Of NormalLabel)("Label_便所の種類", "　17．便所の種類")
        Me.ComboBox_便所の種類 = NewControl(Of NormalComboBox)("ComboBox_便所の種類")
        '18～20．その他必要な事項、備考、変更概要
        Me.Label_その他必要な事項 = NewControl(Of NormalLabel)("Label_その他必要な事項", "　18．その他必要な事項")
        Me.TextBox_その他必要な事項 = NewControl(Of NormalTextBox)("TextBox_その他必要な事項")
        Me.Label_その他必要な事項_説明 = NewControl(Of Label)("Label_その他必要な事項_説明", "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。")
        Me.Label_備考 = NewControl(Of NormalLabel)("Label_備考", "　19．備考")
        Me.TextBox_備考 = NewControl(Of NormalTextBox)("TextBox_備考")
        Me.Label_備考_説明 = NewControl(Of Label)("Label_備考_説明", "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。")
        Me.Label_変更概要 = NewControl(Of NormalLabel)("Label_変更概要", "　20．変更の概要")
        Me.TextBox_変更概要 = NewControl(Of NormalTextBox)("TextBox_変更概要")
        Me.Label_変更概要_説明 = NewControl(Of Label)("Label_変更概要_説明", "※ 最大3行、全角150文字まで。超過した入力は印刷されないことがあります。")
        Me.SuspendLayout()

        '入力欄の大きさ
        For Each box As TextBox In {Me.TextBox_用途_区分_1, Me.TextBox_用途_区分_2, Me.TextBox_用途_区分_3, Me.TextBox_用途_区分_4, Me.TextBox_用途_区分_5,
                                    Me.TextBox_用途_区分_6, Me.TextBox_用途_区分_7, Me.TextBox_用途_区分_8, Me.TextBox_用途_区分_9, Me.TextBox_用途_区分_10,
                                    Me.TextBox_番号_棟名, Me.TextBox_建築設備の種類, Me.TextBox_屋根, Me.TextBox_外壁, Me.TextBox_軒裏}
            box.Width = 360
        Next
        For Each box As TextBox In {Me.TextBox_その他必要な事項, Me.TextBox_備考, Me.TextBox_変更概要}
            box.Multiline = True
            box.Size = New Size(610, 45)
        Next
        For Each box As NumberTextBox In {Me.TextBox_階数_地階を除く階数, Me.TextBox_階数_地階の階数, Me.TextBox_階数_昇降機塔等の階の数, Me.TextBox_階数_地階の倉庫等の階の数,
                                          Me.TextBox_高さ_最高の高さ, Me.TextBox_高さ_最高の軒の高さ, Me.TextBox_居室の床の高さ,
                                          Me.TextBox_床面積_申請部分_合計, Me.TextBox_床面積_申請以外の部分_合計, Me.TextBox_床面積_合計}
            box.TextAlign = HorizontalAlignment.Right
            box.DecimalDigit = If(box.Name.StartsWith("TextBox_階数_"), 0, 2)
        Next
        For Each box As TextBox In {Me.TextBox_床面積_申請部分_合計, Me.TextBox_床面積_申請以外の部分_合計, Me.TextBox_床面積_合計}
            box.ReadOnly = True
        Next
        Me.Label_番号_表示.AutoSize = False
        Me.Label_番号_表示.Width = 40
        For Each code As Label In {Me.Label_用途_区分_1, Me.Label_用途_区分_2, Me.Label_用途_区分_3, Me.Label_用途_区分_4, Me.Label_用途_区分_5,
                                   Me.Label_用途_区分_6, Me.Label_用途_区分_7, Me.Label_用途_区分_8, Me.Label_用途_区分_9, Me.Label_用途_区分_10}
            code.AutoSize = False
            code.BorderStyle = BorderStyle.FixedSingle
            code.Size = New Size(60, 20)
        Next

        '1行に並べる入力欄
        PlaceRow(Me.Panel_番号, Me.Label_番号_表示, Me.TextBox_番号_棟名, Me.Button_棟コピー)
        PlaceRow(Me.Panel_区分_1, Me.Label_用途_区分_1_ヘッダ, Me.Label_用途_区分_1, Me.Button_用途区分選択_1, Me.TextBox_用途_区分_1)
        PlaceRow(Me.Panel_区分_2, Me.Label_用途_区分_2_ヘッダ, Me.Label_用途_区分_2, Me.Button_用途区分選択_2, Me.TextBox_用途_区分_2)
        PlaceRow(Me.Panel_区分_3, Me.Label_用途_区分_3_ヘッダ, Me.Label_用途_区分_3, Me.Button_用途区分選択_3, Me.TextBox_用途_区分_3)
        PlaceRow(Me.Panel_区分_4, Me.Label_用途_区分_4_ヘッダ, Me.Label_用途_区分_4, Me.Button_用途区分選択_4, Me.TextBox_用途_区分_4)
        PlaceRow(Me.Panel_区分_5, Me.Label_用途_区分_5_ヘッダ, Me.Label_用途_区分_5, Me.Button_用途区分選択_5, Me.TextBox_用途_区分_5)
        PlaceRow(Me.Panel_区分_6, Me.Label_用途_区分_6_ヘッダ, Me.Label_用途_区分_6, Me.Button_用途区分選択_6, Me.TextBox_用途_区分_6)
        PlaceRow(Me.Panel_区分_7, Me.Label_用途_区分_7_ヘッダ, Me.Label_用途_区分_7, Me.Button_用途区分選択_7, Me.TextBox_用途_区分_7)
        PlaceRow(Me.Panel_区分_8, Me.Label_用途_区分_8_ヘッダ, Me.Label_用途_区分_8, Me.Button_用途区分選択_8, Me.TextBox_用途_区分_8)
        PlaceRow(Me.Panel_区分_9, Me.Label_用途_区分_9_ヘッダ, Me.Label_用途_区分_9, Me.Button_用途区分選択_9, Me.TextBox_用途_区分_9)
        PlaceRow(Me.Panel_区分_10, Me.Label_用途_区分_10_ヘッダ, Me.Label_用途_区分_10, Me.Button_用途区分選択_10, Me.TextBox_用途_区分_10)
        PlaceRow(Me.Panel_工事種別, Me.CheckBox_工事種別_新築, Me.CheckBox_工事種別_増築, Me.CheckBox_工事種別_改築, Me.CheckBox_工事種別_移転,
                 Me.CheckBox_工事種別_用途変更, Me.CheckBox_工事種別_大規模の修繕, Me.CheckBox_工事種別_大規模の模様替)
        PlaceRow(Me.Panel_構造, Me.ComboBox_構造_主要, Me.Label_建築物の高さ等_構造_一部, Me.ComboBox_構造_一部)
        PlaceRow(Me.Panel_階数_地階を除く階数, Me.TextBox_階数_地階を除く階数, Me.Label_階数_地階を除く階数_単位)
        PlaceRow(Me.Panel_階数_地階の階数, Me.TextBox_階数_地階の階数, Me.Label_階数_地階の階数_単位)
        PlaceRow(Me.Panel_階数_昇降機塔等の階の数, Me.TextBox_階数_昇降機塔等の階の数, Me.Label_階数_昇降機塔等の階の数_単位)
        PlaceRow(Me.Panel_階数_地階の倉庫等の階の数, Me.TextBox_階数_地階の倉庫等の階の数, Me.Label_階数_地階の倉庫等の階の数_単位)
        PlaceRow(Me.Panel_階数_第五面を新規作成, Me.Button_階情報を新規作成, Me.Label_階数_注意事項)
        PlaceRow(Me.Panel_高さ_最高の高さ, Me.TextBox_高さ_最高の高さ, Me.Label_高さ_最高の高さ_単位)
        PlaceRow(Me.Panel_高さ_最高の軒の高さ, Me.TextBox_高さ_最高の軒の高さ, Me.Label_高さ_最高の軒の高さ_単位)
        PlaceRow(Me.Panel_建築設備の種類, Me.TextBox_建築設備の種類, Me.Button_建築設備の種類_参照, Me.Button_建築設備の種類_登録)
        PlaceRow(Me.Panel_確認の特例_審査の特例の適用の有無, Me.Label_確認の特例_審査の特例の適用の有無, Me.RadioButton_審査の特例の適用の有無_有, Me.RadioButton_審査の特例の適用の有無_無)
        PlaceRow(Me.Panel_確認の特例_審査の特例の区分, Me.Label_確認の特例_審査の特例の区分, Me.CheckBox_確認の特例_審査の特例の区分_1, Me.CheckBox_確認の特例_審査の特例の区分_2,
                 Me.Label_確認の特例_構造設計一級建築士, Me.Label_確認の特例_構造設計一級建築士_資格, Me.Label_確認の特例_構造設計一級建築士_資格_第, Me.TextBox_確認の特例_構造設計一級建築士_資格,
                 Me.Label_確認の特例_構造設計一級建築士_資格_号, Me.Label_確認の特例_構造設計一級建築士_氏名, Me.TextBox_確認の特例_構造設計一級建築士_氏名)
        PlaceRow(Me.Panel_確認の特例の適用の有無, Me.Label_確認の特例_確認の特例の適用の有無, Me.RadioButton_確認の特例の適用の有無_有, Me.RadioButton_確認の特例の適用の有無_無)
        PlaceRow(Me.Panel_確認の特例_建築物の区分, Me.Label_確認の特例_建築物の区分, Me.Label_確認の特例_建築物の区分1, Me.ComboBox_確認の特例_建築物の区分, Me.Label_確認の特例_建築物の区分2)
        PlaceRow(Me.Panel_確認の特例_当該認定形式の認定番号, Me.Label_確認の特例_当該認定形式の認定番号, Me.Label_確認の特例_当該認定形式の認定番号1, Me.TextBox_確認の特例_当該認定形式の認定番号, Me.Label_確認の特例_当該認定形式の認定番号2)
        PlaceRow(Me.Panel_適合する一連の規定の区分, Me.Label_適合する一連の規定の区分, Me.RadioButton_適合する一連の規定の区分_イ, Me.RadioButton_適合する一連の規定の区分_ロ, Me.Label_適合する一連の規定の区分_DELキー注意)
        PlaceRow(Me.Panel_確認の特例_当該認証形式の認定番号, Me.Label_確認の特例_当該認証形式の認定番号, Me.TextBox_確認の特例_当該認証形式部材の認証番号)
        PlaceRow(Me.Panel_屋根, Me.TextBox_屋根, Me.Button_屋根_参照, Me.Button_屋根_登録)
        PlaceRow(Me.Panel_外壁, Me.TextBox_外壁, Me.Button_外壁_参照, Me.Button_外壁_登録)
        PlaceRow(Me.Panel_軒裏, Me.TextBox_軒裏, Me.Button_軒裏_参照, Me.Button_軒裏_登録)
        PlaceRow(Me.Panel_居室の床の高さ, Me.TextBox_居室の床の高さ, Me.Label_居室の床の高さ_単位)
        '縦に並べるチェックボックス
        PlaceStack(Me.Panel_主要構造部, Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有しない場合, Me.CheckBox_主要構造部_耐火構造_防火上及び避難上支障がない主要構造部を有する場合,
                   Me.CheckBox_主要構造部_建築基準法施行令第108条の3第1項第1号イ及びロに掲げる基準に適合する構造, Me.CheckBox_主要構造部_準耐火構造,
                   Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_1, Me.CheckBox_主要構造部_準耐火構造と同等の準耐火性能を有する構造_ロ_2, Me.CheckBox_主要構造部_その他)
        PlaceStack(Me.Panel_建築基準法第21条及び第27条の規定の適用, Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の5第1号に掲げる基準に適合する構造,
                   Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条第1項ただし書に該当する建築物, Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第109条の7第1項第1号に掲げる基準に適合する構造,
                   Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法施行令第110条第1号に掲げる基準に適合する構造, Me.CheckBox_建築基準法第21条及び第27条の規定の適用_その他,
                   Me.CheckBox_建築基準法第21条及び第27条の規定の適用_建築基準法第21条又は第27条の規定の適用を受けない)
        PlaceStack(Me.Panel_防火地域又は準防火地域における対策の状況, Me.CheckBox_防火地域又は準防火地域における対策の状況_耐火建築物, Me.CheckBox_防火地域又は準防火地域における対策の状況_延焼防止建築物,
                   Me.CheckBox_防火地域又は準防火地域における対策の状況_準耐火建築物, Me.CheckBox_防火地域又は準防火地域における対策の状況_準延焼防止建築物,
                   Me.CheckBox_防火地域又は準防火地域における対策の状況_その他, Me.CheckBox_防火地域又は準防火地域における対策の状況_建築基準法第61条の規定の適用を受けない)

        '表（項目名と入力欄の組）
        PlaceTable(Me.TableLayoutPanel_番号, 1, Me.Panel_番号)
        PlaceTable(Me.TableLayoutPanel_用途, 1, Me.Panel_区分_1, Me.Panel_区分_2, Me.Panel_区分_3, Me.Panel_区分_4, Me.Panel_区分_5,
                   Me.Panel_区分_6, Me.Panel_区分_7, Me.Panel_区分_8, Me.Panel_区分_9, Me.Panel_区分_10)
        PlaceTable(Me.TableLayoutPanel_構造, 1, Me.Panel_構造)
        PlaceTable(Me.TableLayoutPanel_階数, 2, Me.Label_階数_地階を除く階数, Me.Panel_階数_地階を除く階数, Me.Label_階数_地階の階数, Me.Panel_階数_地階の階数,
                   Me.Label_階数_昇降機塔等の階の数, Me.Panel_階数_昇降機塔等の階の数, Me.Label_階数_地階の倉庫等の階の数, Me.Panel_階数_地階の倉庫等の階の数)
        Me.TableLayoutPanel_階数.Controls.Add(Me.Panel_階数_第五面を新規作成, 0, 4)
        Me.TableLayoutPanel_階数.SetColumnSpan(Me.Panel_階数_第五面を新規作成, 2)
        PlaceTable(Me.TableLayoutPanel_高さ, 2, Me.Label_高さ_最高の高さ, Me.Panel_高さ_最高の高さ, Me.Label_高さ_最高の軒の高さ, Me.Panel_高さ_最高の軒の高さ)
        PlaceTable(Me.TableLayoutPanel_確認の特例, 1, Me.Panel_確認の特例_審査の特例の適用の有無, Me.Panel_確認の特例_審査の特例の区分, Me.Panel_確認の特例の適用の有無,
                   Me.Panel_確認の特例_建築物の区分, Me.Panel_確認の特例_当該認定形式の認定番号, Me.Panel_適合する一連の規定の区分, Me.Panel_確認の特例_当該認証形式の認定番号)
        PlaceTable(Me.TableLayoutPanel_屋根_外壁_軒裏_別室の床の高さ_便所の種類, 2, Me.Label_屋根, Me.Panel_屋根, Nothing, Me.Label_屋根_説明,
                   Me.Label_外壁, Me.Panel_外壁, Nothing, Me.Label_外壁_説明, Me.Label_軒裏, Me.Panel_軒裏,
                   Me.Label_別室の床の高さ, Me.Panel_居室の床の高さ, Me.Label_便所の種類, Me.ComboBox_便所の種類)

        '床面積（階の表、操作ボタン、合計）
        With Me.DataGridView_床面積
            .Columns.AddRange(New DataGridViewColumn() {Me.床面積_階種別, Me.床面積_階番号, Me.床面積_統合階, Me.床面積_統合, Me.床面積_階名ラベル, Me.床面積_階名,
                                                       Me.床面積_申請部分, Me.床面積_申請以外の部分, Me.床面積_合計, Me.床面積_概要, Me.床面積_状態, Me.床面積_ソート})
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .RowHeadersVisible = False
            .Location = New Point(3, 3)
            .Size = New Size(614, 200)
        End With
        PlaceStack(Me.Panel_床面積, Me.DataGridView_床面積)
        Dim x As Integer = 3
        For Each ctrl As Control In {Me.Button_階上移動, Me.Button_階下移動, Me.Button_階削除, Me.Button_床面積_第五面の内容を反映}
            ctrl.Location = New Point(x, 209)
            Me.Panel_床面積.Controls.Add(ctrl)
            x += ctrl.Width + 6
        Next
        x = 3
        For Each ctrl As Control In {Me.Label_床面積_合計, Me.TextBox_床面積_申請部分_合計, Me.TextBox_床面積_申請以外の部分_合計, Me.TextBox_床面積_合計}
            ctrl.Location = New Point(x, 240)
            Me.Panel_床面積.Controls.Add(ctrl)
            x += ctrl.Width + 6
        Next
        Me.Panel_床面積.Size = New Size(620, 266)

        '見出しと並び順
        For Each title As NormalLabel In {Me.Label_番号, Me.Label_用途, Me.Label_工事種別, Me.Label_構造, Me.Label_主要構造部, Me.Label_建築基準法第21条及び第27条の規定の適用,
                                          Me.Label_防火地域又は準防火地域における対策の状況, Me.Label_階数, Me.Label_高さ, Me.Label_建築設備の種類, Me.Label_確認の特例, Me.Label_床面積,
                                          Me.Label_その他必要な事項, Me.Label_備考, Me.Label_変更概要, Me.Label_屋根, Me.Label_外壁, Me.Label_軒裏, Me.Label_別室の床の高さ, Me.Label_便所の種類}
            title.Style = NormalLabel.EnumStyle.Title
            title.AutoSize = False
            title.TextAlign = ContentAlignment.MiddleLeft
            title.Size = If(title.Parent Is Nothing, New Size(620, 24), New Size(150, 24))
        Next
        With Me.FlowLayoutPanel_棟概要
            .Controls.AddRange(New Control() {Me.Label_番号, Me.TableLayoutPanel_番号, Me.Label_用途, Me.TableLayoutPanel_用途, Me.Label_工事種別, Me.Panel_工事種別,
                                              Me.Label_構造, Me.TableLayoutPanel_構造, Me.Label_主要構造部, Me.Panel_主要構造部,
                                              Me.Label_建築基準法第21条及び第27条の規定の適用, Me.Panel_建築基準法第21条及び第27条の規定の適用,
                                              Me.Label_防火地域又は準防火地域における対策の状況, Me.Panel_防火地域又は準防火地域における対策の状況,
                                              Me.Label_階数, Me.TableLayoutPanel_階数, Me.Label_高さ, Me.TableLayoutPanel_高さ,
                                              Me.Label_建築設備の種類, Me.Panel_建築設備の種類, Me.Label_建築設備の種類_説明, Me.Label_確認の特例, Me.TableLayoutPanel_確認の特例,
                                              Me.Label_床面積, Me.Panel_床面積, Me.TableLayoutPanel_屋根_外壁_軒裏_別室の床の高さ_便所の種類,
                                              Me.Label_その他必要な事項, Me.TextBox_その他必要な事項, Me.Label_その他必要な事項_説明,
                                              Me.Label_備考, Me.TextBox_備考, Me.Label_備考_説明, Me.Label_変更概要, Me.TextBox_変更概要, Me.Label_変更概要_説明})
            .Dock = DockStyle.Fill
            .FlowDirection = FlowDirection.TopDown
            .WrapContents = False
            .AutoScroll = True
            .AutoSize = True
            .AutoSizeMode = AutoSizeMode.GrowAndShrink
        End With
        '
        '入力フォーム_棟概要
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.FlowLayoutPanel_棟概要)
        Me.Name = "入力フォーム_棟概要"
        Me.Size = New System.Drawing.Size(650, 600)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>名前（と表示文字列）を付けてコントロールを作成する</summary>
    Private Shared Function NewControl(Of TC As {Control, New})(ByVal name As String, Optional ByVal text As String = Nothing) As TC
        Dim ctrl As New TC With {.Name = name}
        If text IsNot Nothing Then ctrl.Text = text
        If TypeOf ctrl Is Label OrElse TypeOf ctrl Is CheckBox OrElse TypeOf ctrl Is RadioButton Then ctrl.AutoSize = True
        If TypeOf ctrl Is Button Then ctrl.Width = Math.Max(75, TextRenderer.MeasureText(text, ctrl.Font).Width + 16)
        Return ctrl
    End Function

    ''' <summary>コントロールを左から順に並べてパネルに入れる</summary>
    Private Shared Sub PlaceRow(ByVal panel As Panel, ByVal ParamArray controls() As Control)
        Dim x As Integer = 3
        For Each ctrl As Control In controls
            If ctrl.AutoSize AndAlso Not TypeOf ctrl Is TextBoxBase Then ctrl.Size = ctrl.PreferredSize
            ctrl.Location = New Point(x, 3)
            panel.Controls.Add(ctrl)
            x += ctrl.Width + 3
        Next
        panel.Size = New Size(Math.Max(x, 200), 29)
        panel.Margin = New Padding(0)
    End Sub

    ''' <summary>コントロールを上から順に並べてパネルに入れる</summary>
    Private Shared Sub PlaceStack(ByVal panel As Panel, ByVal ParamArray controls() As Control)
        Dim y As Integer = 3
        For Each ctrl As Control In controls
            If ctrl.AutoSize Then ctrl.Size = ctrl.PreferredSize
            ctrl.Location = New Point(3, y)
            panel.Controls.Add(ctrl)
            y += ctrl.Height + 3
        Next
        panel.Size = New Size(620, y)
    End Sub

    ''' <summary>コントロールを行ごとにcolumns個ずつ表に入れる（Nothingは空欄）</summary>
    Private Shared Sub PlaceTable(ByVal table As TableLayoutPanel, ByVal columns As Integer, ByVal ParamArray controls() As Control)
        table.ColumnCount = columns
        table.AutoSize = True
        table.AutoSizeMode = AutoSizeMode.GrowAndShrink
        table.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
        For i As Integer = 0 To controls.Length - 1
            If controls(i) IsNot Nothing Then table.Controls.Add(controls(i), i Mod columns, i \ columns)
        Next
    End Sub

End Class
