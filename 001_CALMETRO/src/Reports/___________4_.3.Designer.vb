Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Designer で必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第4面))
        Me.TextBox_屋根.Left = 1.825827!
        Me.TextBox_屋根.Name = "TextBox_屋根"
        Me.TextBox_屋根.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_屋根.Text = Nothing
        Me.TextBox_屋根.Top = 14.6267!
        Me.TextBox_屋根.Width = 5.994!
        '
        'TextBox_外壁
        '
        Me.TextBox_外壁.CanGrow = False
        Me.TextBox_外壁.DataField = "外壁"
        Me.TextBox_外壁.Height = 0.4527559!
        Me.TextBox_外壁.Left = 1.825629!
        Me.TextBox_外壁.Name = "TextBox_外壁"
        Me.TextBox_外壁.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_外壁.Text = Nothing
        Me.TextBox_外壁.Top = 15.19122!
        Me.TextBox_外壁.Width = 5.994!
        '
        'TextBox_軒裏
        '
        Me.TextBox_軒裏.CanGrow = False
        Me.TextBox_軒裏.DataField = "軒裏"
        Me.TextBox_軒裏.Height = 0.146!
        Me.TextBox_軒裏.Left = 1.825827!
        Me.TextBox_軒裏.MultiLine = False
        Me.TextBox_軒裏.Name = "TextBox_軒裏"
        Me.TextBox_軒裏.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_軒裏.Text = Nothing
        Me.TextBox_軒裏.Top = 15.74888!
        Me.TextBox_軒裏.Width = 6.049213!
        '
        'TextBox_居室の床の高さ
        '
        Me.TextBox_居室の床の高さ.CanGrow = False
        Me.TextBox_居室の床の高さ.DataField = "居室の床の高さ"
        Me.TextBox_居室の床の高さ.Height = 0.146!
        Me.TextBox_居室の床の高さ.Left = 1.825827!
        Me.TextBox_居室の床の高さ.MultiLine = False
        Me.TextBox_居室の床の高さ.Name = "TextBox_居室の床の高さ"
        Me.TextBox_居室の床の高さ.OutputFormat = resources.GetString("TextBox_居室の床の高さ.OutputFormat")
        Me.TextBox_居室の床の高さ.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space: nowra" & _
            "p; ddo-char-set: 128"
        Me.TextBox_居室の床の高さ.Text = Nothing
        Me.TextBox_居室の床の高さ.Top = 16.00121!
        Me.TextBox_居室の床の高さ.Width = 1.331103!
        '
        'TextBox_便所の種類
        '
        Me.TextBox_便所の種類.CanGrow = False
        Me.TextBox_便所の種類.DataField = "便所の種類"
        Me.TextBox_便所の種類.Height = 0.146!
        Me.TextBox_便所の種類.Left = 1.825433!
        Me.TextBox_便所の種類.MultiLine = False
        Me.TextBox_便所の種類.Name = "TextBox_便所の種類"
        Me.TextBox_便所の種類.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_便所の種類.Text = Nothing
        Me.TextBox_便所の種類.Top = 16.26078!
        Me.TextBox_便所の種類.Width = 6.049213!
        '
        'TextBox_その他必要な事項
        '
        Me.TextBox_その他必要な事項.CanGrow = False
        Me.TextBox_その他必要な事項.DataField = "その他必要な事項"
        Me.TextBox_その他必要な事項.Height = 0.3551181!
        Me.TextBox_その他必要な事項.Left = 1.825827!
        Me.TextBox_その他必要な事項.Name = "TextBox_その他必要な事項"
        Me.TextBox_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他必要な事項.Text = Nothing
        Me.TextBox_その他必要な事項.Top = 16.52202!
        Me.TextBox_その他必要な事項.Width = 5.994095!
        '
        'TextBox_用途_概要1
        '
        Me.TextBox_用途_概要1.CanGrow = False
        Me.TextBox_用途_概要1.DataField = "用途/概要1"
        Me.TextBox_用途_概要1.Height = 0.146!
        Me.TextBox_用途_概要1.Left = 2.280371!
        Me.TextBox_用途_概要1.MultiLine = False
        Me.TextBox_用途_概要1.Name = "TextBox_用途_概要1"
        Me.TextBox_用途_概要1.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_概要1.Text = Nothing
        Me.TextBox_用途_概要1.Top = 0.6400236!
        Me.TextBox_用途_概要1.Width = 5.594095!
        '
        'TextBox_用途_概要2
        '
        Me.TextBox_用途_概要2.CanGrow = False
        Me.TextBox_用途_概要2.DataField = "用途/概要2"
        Me.TextBox_用途_概要2.Height = 0.146!
        Me.TextBox_用途_概要2.Left = 2.280371!
        Me.TextBox_用途_概要2.MultiLine = False
        Me.TextBox_用途_概要2.Name = "TextBox_用途_概要2"
        Me.TextBox_用途_概要2.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_概要2.Text = Nothing
        Me.TextBox_用途_概要2.Top = 0.7860236!
        Me.TextBox_用途_概要2.Width = 5.594095!
        '
        'TextBox_用途_概要3
        '
        Me.TextBox_用途_概要3.CanGrow = False
        Me.TextBox_用途_概要3.DataField = "用途/概要3"
        Me.TextBox_用途_概要3.Height = 0.146!
        Me.TextBox_用途_概要3.Left = 2.280371!
        Me.TextBox_用途_概要3.MultiLine = False
        Me.TextBox_用途_概要3.Name = "TextBox_用途_概要3"
        Me.TextBox_用途_概要3.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_概要3.Text = Nothing
        Me.TextBox_用途_概要3.Top = 0.9320235!
        Me.TextBox_用途_概要3.Width = 5.594095!
        '
        'TextBox_用途_概要4
        '
        Me.TextBox_用途_概要4.CanGrow = False
        Me.TextBox_用途_概要4.DataField = "用途/概要4"
        Me.TextBox_用途_概要4.Height = 0.146!
        Me.TextBox_用途_概要4.Left = 2.280371!
        Me.TextBox_用途_概要4.MultiLine = False
        Me.TextBox_用途_概要4.Name = "TextBox_用途_概要4"
        Me.TextBox_用途_概要4.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_概要4.Text = Nothing
        Me.TextBox_用途_概要4.Top = 1.078023!
        Me.TextBox_用途_概要4.Width = 5.594095!
        '
        'TextBox_用途_概要5
        '
        Me.TextBox_用途_概要5.CanGrow = False
        Me.TextBox_用途_概要5.DataField = "用途/概要5"
        Me.TextBox_用途_概要5.Height = 0.146!
        Me.TextBox_用途_概要5.Left = 2.280371!
        Me.TextBox_用途_概要5.MultiLine = False
        Me.TextBox_用途_概要5.Name = "TextBox_用途_概要5"
        Me.TextBox_用途_概要5.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_用途_概要5.Text = Nothing
        Me.TextBox_用途_概要5.Top = 1.220079!
        Me.TextBox_用途_概要5.Width = 5.594095!
        '
        'TextBox_工事種別_新築
        '
        Me.TextBox_工事種別_新築.CanGrow = False
        Me.TextBox_工事種別_新築.Height = 0.146!
        Me.TextBox_工事種別_新築.Left = 1.603944!
        Me.TextBox_工事種別_新築.MultiLine = False
        Me.TextBox_工事種別_新築.Name = "TextBox_工事種別_新築"
        Me.TextBox_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_新築.Text = "□"
        Me.TextBox_工事種別_新築.Top = 2.204662!
        Me.TextBox_工事種別_新築.Width = 0.1650003!
        '
        'TextBox_工事種別_増築
        '
        Me.TextBox_工事種別_増築.CanGrow = False
        Me.TextBox_工事種別_増築.Height = 0.146!
        Me.TextBox_工事種別_増築.Left = 2.164946!
        Me.TextBox_工事種別_増築.MultiLine = False
        Me.TextBox_工事種別_増築.Name = "TextBox_工事種別_増築"
        Me.TextBox_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_増築.Text = "□"
        Me.TextBox_工事種別_増築.Top = 2.203662!
        Me.TextBox_工事種別_増築.Width = 0.1650001!
        '
        'TextBox93
        '
        Me.TextBox93.Height = 0.146!
        Me.TextBox93.Left = 2.329946!
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox93.Text = "増築"
        Me.TextBox93.Top = 2.203662!
        Me.TextBox93.Width = 0.3970001!
        '
        'TextBox_工事種別_改築
        '
        Me.TextBox_工事種別_改築.CanGrow = False
        Me.TextBox_工事種別_改築.Height = 0.146!
        Me.TextBox_工事種別_改築.Left = 2.726946!
        Me.TextBox_工事種別_改築.MultiLine = False
        Me.TextBox_工事種別_改築.Name = "TextBox_工事種別_改築"
        Me.TextBox_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_改築.Text = "□"
        Me.TextBox_工事種別_改築.Top = 2.204662!
        Me.TextBox_工事種別_改築.Width = 0.1650003!
        '
        'TextBox95
        '
        Me.TextBox95.Height = 0.146!
        Me.TextBox95.Left = 2.891947!
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox95.Text = "改築"
        Me.TextBox95.Top = 2.204662!
        Me.TextBox95.Width = 0.4120002!
        '
        'TextBox_工事種別_移転
        '
        Me.TextBox_工事種別_移転.CanGrow = False
        Me.TextBox_工事種別_移転.Height = 0.146!
        Me.TextBox_工事種別_移転.Left = 3.303945!
        Me.TextBox_工事種別_移転.MultiLine = False
        Me.TextBox_工事種別_移転.Name = "TextBox_工事種別_移転"
        Me.TextBox_工事種別_移転.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_移転.Text = "□"
        Me.TextBox_工事種別_移転.Top = 2.203662!
        Me.TextBox_工事種別_移転.Width = 0.1650003!
        '
        'TextBox98
        '
        Me.TextBox98.Height = 0.146!
        Me.TextBox98.Left = 3.468947!
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox98.Text = "移転"
        Me.TextBox98.Top = 2.203662!
        Me.TextBox98.Width = 0.412!
        '
        'TextBox_工事種別_用途変更
        '
        Me.TextBox_工事種別_用途変更.CanGrow = False
        Me.TextBox_工事種別_用途変更.Height = 0.146!
        Me.TextBox_工事種別_用途変更.Left = 3.880947!
        Me.TextBox_工事種別_用途変更.MultiLine = False
        Me.TextBox_工事種別_用途変更.Name = "TextBox_工事種別_用途変更"
        Me.TextBox_工事種別_用途変更.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_用途変更.Text = "□"
        Me.TextBox_工事種別_用途変更.Top = 2.203662!
        Me.TextBox_工事種別_用途変更.Width = 0.1650003!
        '
        'TextBox100
        '
        Me.TextBox100.Height = 0.146!
        Me.TextBox100.Left = 4.045947!
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox100.Text = "用途変更"
        Me.TextBox100.Top = 2.203662!
        Me.TextBox100.Width = 0.7390001!
        '
        'TextBox_工事種別_大規模の修繕
        '
        Me.TextBox_工事種別_大規模の修繕.CanGrow = False
        Me.TextBox_工事種別_大規模の修繕.Height = 0.146!
        Me.TextBox_工事種別_大規模の修繕.Left = 4.784948!
        Me.TextBox_工事種別_大規模の修繕.MultiLine = False
        Me.TextBox_工事種別_大規模の修繕.Name = "TextBox_工事種別_大規模の修繕"
        Me.TextBox_工事種別_大規模の修繕.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_大規模の修繕.Text = "□"
        Me.TextBox_工事種別_大規模の修繕.Top = 2.203662!
        Me.TextBox_工事種別_大規模の修繕.Width = 0.1650003!
        '
        'TextBox102
        '
        Me.TextBox102.Height = 0.146!
        Me.TextBox102.Left = 4.949948!
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox102.Text = "大規模の修繕"
        Me.TextBox102.Top = 2.203662!
        Me.TextBox102.Width = 0.967!
        '
        'TextBox_工事種別_大規模の模様替
        '
        Me.TextBox_工事種別_大規模の模様替.CanGrow = False
        Me.TextBox_工事種別_大規模の模様替.Height = 0.146!
        Me.TextBox_工事種別_大規模の模様替.Left = 5.916948!
        Me.TextBox_工事種別_大規模の模様替.MultiLine = False
        Me.TextBox_工事種別_大規模の模様替.Name = "TextBox_工事種別_大規模の模様替"
        Me.TextBox_工事種別_大規模の模様替.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事種別_大規模の模様替.Text = "□"
        Me.TextBox_工事種別_大規模の模様替.Top = 2.203662!
        Me.TextBox_工事種別_大規模の模様替.Width = 0.1649971!
        '
        'Label186
        '
        Me.Label186.Height = 0.146!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 6.081944!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label186.Text = "大規模の模様替"
        Me.Label186.Top = 2.203662!
        Me.Label186.Width = 1.072!
        '
        'TextBox_確認の特例_建築物の区分
        '
        Me.TextBox_確認の特例_建築物の区分.CanGrow = False
        Me.TextBox_確認の特例_建築物の区分.DataField = "確認の特例/建築物の区分"
        Me.TextBox_確認の特例_建築物の区分.Height = 0.1459999!
        Me.TextBox_確認の特例_建築物の区分.Left = 4.690376!
        Me.TextBox_確認の特例_建築物の区分.MultiLine = False
        Me.TextBox_確認の特例_建築物の区分.Name = "TextBox_確認の特例_建築物の区分"
        Me.TextBox_確認の特例_建築物の区分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_確認の特例_建築物の区分.Text = Nothing
        Me.TextBox_確認の特例_建築物の区分.Top = 9.283318!
        Me.TextBox_確認の特例_建築物の区分.Width = 1.135433!
        '
        'TextBox_確認の特例_当該認定型式の認定番号の区分
        '
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.CanGrow = False
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.DataField = "確認の特例/当該認定型式の認定番号の区分"
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Height = 0.1459999!
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Left = 4.685709!
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.MultiLine = False
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Name = "TextBox_確認の特例_当該認定型式の認定番号の区分"
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Text = Nothing
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Top = 9.448951!
        Me.TextBox_確認の特例_当該認定型式の認定番号の区分.Width = 1.70315!
        '
        'TextBox_確認の特例_確認の特例の適用の有無_有
        '
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.CanGrow = False
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Height = 0.146!
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Left = 4.552371!
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.MultiLine = False
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Name = "TextBox_確認の特例_確認の特例の適用の有無_有"
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Text = "□"
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Top = 9.112206!
        Me.TextBox_確認の特例_確認の特例の適用の有無_有.Width = 0.146!
        '
        'Label191
        '
        Me.Label191.Height = 0.146!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 4.698371!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label191.Text = "有"
        Me.Label191.Top = 9.112206!
        Me.Label191.Width = 0.146!
        '
        'TextBox_確認の特例_確認の特例の適用の有無_無
        '
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.CanGrow = False
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Height = 0.146!
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Left = 5.102369!
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.MultiLine = False
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Name = "TextBox_確認の特例_確認の特例の適用の有無_無"
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Text = "□"
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Top = 9.112206!
        Me.TextBox_確認の特例_確認の特例の適用の有無_無.Width = 0.146!
        '
        'Label192
        '
        Me.Label192.Height = 0.146!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 5.248368!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label192.Text = "無"
        Me.Label192.Top = 9.112206!
        Me.Label192.Width = 0.146!
        '
        'TextBox_確認の特例_当該認証型式部材の認証番号
        '
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.CanGrow = False
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.DataField = "確認の特例/当該認証型式部材の認証番号"
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Height = 0.1459999!
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Left = 4.551581!
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.MultiLine = False
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Name = "TextBox_確認の特例_当該認証型式部材の認証番号"
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: left; white-space: nowrap;" & _
            " ddo-char-set: 128"
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Text = Nothing
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Top = 9.95826!
        Me.TextBox_確認の特例_当該認証型式部材の認証番号.Width = 1.70315!
        '
        'Label194
        '
        Me.Label194.Height = 0.13!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.726182!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label194.Text = "("
        Me.Label194.Top = 10.9838!
        Me.Label194.Width = 0.146!
        '
        'Label195
        '
        Me.Label195.Height = 0.13!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 3.992182!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label195.Text = ")("
        Me.Label195.Top = 10.9838!
        Me.Label195.Width = 0.177!
        '
        'Label196
        '
        Me.Label196.Height = 0.13!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 5.305181!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label196.Text = ")("
        Me.Label196.Top = 10.9838!
        Me.Label196.Width = 0.1770001!
        '
        'Label197
        '
        Me.Label197.Height = 0.13!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 6.6063!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label197.Text = ")"
        Me.Label197.Top = 10.98382!
        Me.Label197.Width = 0.146!
        '
        'TextBox109
        '
        Me.TextBox109.Height = 0.1300001!
        Me.TextBox109.Left = 2.874182!
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox109.Text = "申請部分"
        Me.TextBox109.Top = 10.9838!
        Me.TextBox109.Width = 1.105!
        '
        'TextBox110
        '
        Me.TextBox110.Height = 0.13!
        Me.TextBox110.Left = 4.169181!
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox110.Text = "申請以外の部分"
        Me.TextBox110.Top = 10.9838!
        Me.TextBox110.Width = 1.135999!
        '
        'TextBox111
        '
        Me.TextBox111.Height = 0.13!
        Me.TextBox111.Left = 5.482182!
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.TextBox111.Text = "合計"
        Me.TextBox111.Top = 10.9838!
        Me.TextBox111.Width = 1.123999!
        '
        'Label79
        '
        Me.Label79.Height = 0.13!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 2.726182!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label79.Text = "("
        Me.Label79.Top = 11.11379!
        Me.Label79.Width = 0.146!
        '
        'Label80
        '
        Me.Label80.Height = 0.13!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.992182!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label80.Text = ")("
        Me.Label80.Top = 11.11379!
        Me.Label80.Width = 0.177!
        '
        'Label81
        '
        Me.Label81.Height = 0.13!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 5.305181!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label81.Text = ")("
        Me.Label81.Top = 11.11379!
        Me.Label81.Width = 0.1770001!
        '
        'Label82
        '
        Me.Label82.Height = 0.13!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.6063!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label82.Text = ")"
        Me.Label82.Top = 11.11381!
        Me.Label82.Width = 0.146!
        '
        'TextBox_床面積_階別_階_1_申請部分
        '
        Me.TextBox_床面積_階別_階_1_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_1_申請部分.DataField = "床面積/階別/階[1]/申請部分"
        Me.TextBox_床面積_階別_階_1_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_1_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_1_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_1_申請部分.Name = "TextBox_床面積_階別_階_1_申請部分"
        Me.TextBox_床面積_階別_階_1_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_1_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_1_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_1_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_1_申請部分.Top = 11.11379!
        Me.TextBox_床面積_階別_階_1_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_1_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_1_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_1_申請以外の部分.DataField = "床面積/階別/階[1]/申請以外の部分"
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_1_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Name = "TextBox_床面積_階別_階_1_申請以外の部分"
        Me.TextBox_床面積_階別_階_1_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_1_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Top = 11.11379!
        Me.TextBox_床面積_階別_階_1_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_1_合計
        '
        Me.TextBox_床面積_階別_階_1_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_1_合計.DataField = "床面積/階別/階[1]/合計"
        Me.TextBox_床面積_階別_階_1_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_1_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_1_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_1_合計.Name = "TextBox_床面積_階別_階_1_合計"
        Me.TextBox_床面積_階別_階_1_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_1_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_1_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_1_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_1_合計.Top = 11.11379!
        Me.TextBox_床面積_階別_階_1_合計.Width = 0.9780554!
        '
        'Label83
        '
        Me.Label83.Height = 0.13!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.726182!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label83.Text = "("
        Me.Label83.Top = 11.24379!
        Me.Label83.Width = 0.146!
        '
        'Label84
        '
        Me.Label84.Height = 0.13!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 3.992182!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label84.Text = ")("
        Me.Label84.Top = 11.24379!
        Me.Label84.Width = 0.177!
        '
        'Label85
        '
        Me.Label85.Height = 0.13!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.305181!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label85.Text = ")("
        Me.Label85.Top = 11.24379!
        Me.Label85.Width = 0.1770001!
        '
        'Label86
        '
        Me.Label86.Height = 0.13!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.6063!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label86.Text = ")"
        Me.Label86.Top = 11.2438!
        Me.Label86.Width = 0.146!
        '
        'Label87
        '
        Me.Label87.Height = 0.13!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 2.726182!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label87.Text = "("
        Me.Label87.Top = 11.37378!
        Me.Label87.Width = 0.146!
        '
        'Label88
        '
        Me.Label88.Height = 0.13!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 3.992182!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label88.Text = ")("
        Me.Label88.Top = 11.37378!
        Me.Label88.Width = 0.177!
        '
        'Label89
        '
        Me.Label89.Height = 0.13!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.305181!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label89.Text = ")("
        Me.Label89.Top = 11.37378!
        Me.Label89.Width = 0.1770001!
        '
        'Label90
        '
        Me.Label90.Height = 0.13!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.6063!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label90.Text = ")"
        Me.Label90.Top = 11.37379!
        Me.Label90.Width = 0.146!
        '
        'Label91
        '
        Me.Label91.Height = 0.13!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 2.726182!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label91.Text = "("
        Me.Label91.Top = 11.51368!
        Me.Label91.Width = 0.146!
        '
        'Label92
        '
        Me.Label92.Height = 0.13!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 3.992182!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label92.Text = ")("
        Me.Label92.Top = 11.51368!
        Me.Label92.Width = 0.177!
        '
        'Label93
        '
        Me.Label93.Height = 0.13!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 5.305181!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label93.Text = ")("
        Me.Label93.Top = 11.51368!
        Me.Label93.Width = 0.1770001!
        '
        'Label94
        '
        Me.Label94.Height = 0.13!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 6.6063!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label94.Text = ")"
        Me.Label94.Top = 11.51369!
        Me.Label94.Width = 0.146!
        '
        'Label95
        '
        Me.Label95.Height = 0.13!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.726182!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label95.Text = "("
        Me.Label95.Top = 11.64367!
        Me.Label95.Width = 0.146!
        '
        'Label96
        '
        Me.Label96.Height = 0.13!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 3.992182!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label96.Text = ")("
        Me.Label96.Top = 11.64367!
        Me.Label96.Width = 0.177!
        '
        'Label97
        '
        Me.Label97.Height = 0.13!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 5.305181!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label97.Text = ")("
        Me.Label97.Top = 11.64367!
        Me.Label97.Width = 0.1770001!
        '
        'Label98
        '
        Me.Label98.Height = 0.13!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 6.6063!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label98.Text = ")"
        Me.Label98.Top = 11.64368!
        Me.Label98.Width = 0.146!
        '
        'Label99
        '
        Me.Label99.Height = 0.13!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 2.726182!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label99.Text = "("
        Me.Label99.Top = 11.77366!
        Me.Label99.Width = 0.146!
        '
        'Label100
        '
        Me.Label100.Height = 0.13!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 3.992182!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label100.Text = ")("
        Me.Label100.Top = 11.77366!
        Me.Label100.Width = 0.177!
        '
        'Label101
        '
        Me.Label101.Height = 0.13!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.305181!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label101.Text = ")("
        Me.Label101.Top = 11.77366!
        Me.Label101.Width = 0.1770001!
        '
        'Label102
        '
        Me.Label102.Height = 0.13!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 6.6063!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label102.Text = ")"
        Me.Label102.Top = 11.77368!
        Me.Label102.Width = 0.146!
        '
        'Label103
        '
        Me.Label103.Height = 0.13!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 2.726182!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label103.Text = "("
        Me.Label103.Top = 11.90366!
        Me.Label103.Width = 0.146!
        '
        'Label104
        '
        Me.Label104.Height = 0.13!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 3.992182!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label104.Text = ")("
        Me.Label104.Top = 11.90366!
        Me.Label104.Width = 0.177!
        '
        'Label105
        '
        Me.Label105.Height = 0.13!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 5.305181!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label105.Text = ")("
        Me.Label105.Top = 11.90366!
        Me.Label105.Width = 0.1770001!
        '
        'Label106
        '
        Me.Label106.Height = 0.13!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 6.6063!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label106.Text = ")"
        Me.Label106.Top = 11.90367!
        Me.Label106.Width = 0.146!
        '
        'Label107
        '
        Me.Label107.Height = 0.13!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.726182!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label107.Text = "("
        Me.Label107.Top = 12.03365!
        Me.Label107.Width = 0.146!
        '
        'Label108
        '
        Me.Label108.Height = 0.13!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 3.992182!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label108.Text = ")("
        Me.Label108.Top = 12.03365!
        Me.Label108.Width = 0.177!
        '
        'Label109
        '
        Me.Label109.Height = 0.13!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 5.305181!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label109.Text = ")("
        Me.Label109.Top = 12.03365!
        Me.Label109.Width = 0.1770001!
        '
        'Label110
        '
        Me.Label110.Height = 0.13!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 6.6063!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label110.Text = ")"
        Me.Label110.Top = 12.03367!
        Me.Label110.Width = 0.146!
        '
        'Label111
        '
        Me.Label111.Height = 0.13!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.726182!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label111.Text = "("
        Me.Label111.Top = 12.16366!
        Me.Label111.Width = 0.146!
        '
        'Label112
        '
        Me.Label112.Height = 0.13!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 3.992182!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label112.Text = ")("
        Me.Label112.Top = 12.16366!
        Me.Label112.Width = 0.177!
        '
        'Label113
        '
        Me.Label113.Height = 0.13!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.305181!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label113.Text = ")("
        Me.Label113.Top = 12.16366!
        Me.Label113.Width = 0.1770001!
        '
        'Label114
        '
        Me.Label114.Height = 0.13!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 6.6063!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label114.Text = ")"
        Me.Label114.Top = 12.16367!
        Me.Label114.Width = 0.146!
        '
        'Label115
        '
        Me.Label115.Height = 0.13!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 2.726182!
    End Sub

End Class
End Namespace
