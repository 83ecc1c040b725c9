Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第4面))
        Me.Label220.Left = 1.508662!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label220.Text = "（"
        Me.Label220.Top = 13.60432!
        Me.Label220.Width = 0.146!
        '
        'Label221
        '
        Me.Label221.Height = 0.13!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 1.508662!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label221.Text = "（"
        Me.Label221.Top = 13.73432!
        Me.Label221.Width = 0.146!
        '
        'Label222
        '
        Me.Label222.Height = 0.13!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 1.508662!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label222.Text = "（"
        Me.Label222.Top = 13.86417!
        Me.Label222.Width = 0.146!
        '
        'Label223
        '
        Me.Label223.Height = 0.13!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 1.508662!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label223.Text = "（"
        Me.Label223.Top = 13.99431!
        Me.Label223.Width = 0.146!
        '
        'Label224
        '
        Me.Label224.Height = 0.13!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 1.508662!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label224.Text = "（"
        Me.Label224.Top = 14.12431!
        Me.Label224.Width = 0.146!
        '
        'Label225
        '
        Me.Label225.Height = 0.13!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 1.508826!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label225.Text = "（"
        Me.Label225.Top = 14.25431!
        Me.Label225.Width = 0.146!
        '
        'Label226
        '
        Me.Label226.Height = 0.13!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 2.476182!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label226.Text = "）"
        Me.Label226.Top = 13.07841!
        Me.Label226.Width = 0.2500001!
        '
        'Label227
        '
        Me.Label227.Height = 0.13!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 2.476182!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label227.Text = "）"
        Me.Label227.Top = 13.20841!
        Me.Label227.Width = 0.2500001!
        '
        'Label228
        '
        Me.Label228.Height = 0.13!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 2.476182!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label228.Text = "）"
        Me.Label228.Top = 13.33839!
        Me.Label228.Width = 0.2500001!
        '
        'Label229
        '
        Me.Label229.Height = 0.13!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 2.476182!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label229.Text = "）"
        Me.Label229.Top = 13.4744!
        Me.Label229.Width = 0.2500001!
        '
        'Label230
        '
        Me.Label230.Height = 0.13!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 2.476182!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label230.Text = "）"
        Me.Label230.Top = 13.60439!
        Me.Label230.Width = 0.2500001!
        '
        'Label231
        '
        Me.Label231.Height = 0.13!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 2.476182!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label231.Text = "）"
        Me.Label231.Top = 13.73438!
        Me.Label231.Width = 0.2500001!
        '
        'Label232
        '
        Me.Label232.Height = 0.13!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 2.476182!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label232.Text = "）"
        Me.Label232.Top = 13.86438!
        Me.Label232.Width = 0.2500001!
        '
        'Label233
        '
        Me.Label233.Height = 0.13!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 2.476182!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label233.Text = "）"
        Me.Label233.Top = 13.99437!
        Me.Label233.Width = 0.2500001!
        '
        'Label234
        '
        Me.Label234.Height = 0.13!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 2.476182!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label234.Text = "）"
        Me.Label234.Top = 14.12438!
        Me.Label234.Width = 0.2500001!
        '
        'Label235
        '
        Me.Label235.Height = 0.13!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 2.476182!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label235.Text = "）"
        Me.Label235.Top = 14.25437!
        Me.Label235.Width = 0.2500001!
        '
        'TextBox_床面積_階別_階_16_階名
        '
        Me.TextBox_床面積_階別_階_16_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_16_階名.DataField = "床面積/階別/階[16]/階名"
        Me.TextBox_床面積_階別_階_16_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_16_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_16_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_16_階名.Name = "TextBox_床面積_階別_階_16_階名"
        Me.TextBox_床面積_階別_階_16_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_16_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_16_階名.Top = 13.07841!
        Me.TextBox_床面積_階別_階_16_階名.Width = 0.6754565!
        '
        'Label236
        '
        Me.Label236.Height = 0.13!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 2.726182!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label236.Text = "("
        Me.Label236.Top = 13.07841!
        Me.Label236.Width = 0.146!
        '
        'Label237
        '
        Me.Label237.Height = 0.13!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 3.992182!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label237.Text = ")("
        Me.Label237.Top = 13.07841!
        Me.Label237.Width = 0.177!
        '
        'Label238
        '
        Me.Label238.Height = 0.13!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 5.305181!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label238.Text = ")("
        Me.Label238.Top = 13.07841!
        Me.Label238.Width = 0.1770001!
        '
        'Label239
        '
        Me.Label239.Height = 0.13!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 6.6063!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label239.Text = ")"
        Me.Label239.Top = 13.07842!
        Me.Label239.Width = 0.146!
        '
        'TextBox_床面積_階別_階_16_申請部分
        '
        Me.TextBox_床面積_階別_階_16_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_16_申請部分.DataField = "床面積/階別/階[16]/申請部分"
        Me.TextBox_床面積_階別_階_16_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_16_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_16_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_16_申請部分.Name = "TextBox_床面積_階別_階_16_申請部分"
        Me.TextBox_床面積_階別_階_16_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_16_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_16_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_16_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_16_申請部分.Top = 13.07841!
        Me.TextBox_床面積_階別_階_16_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_16_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_16_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_16_申請以外の部分.DataField = "床面積/階別/階[16]/申請以外の部分"
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_16_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Name = "TextBox_床面積_階別_階_16_申請以外の部分"
        Me.TextBox_床面積_階別_階_16_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_16_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Top = 13.07841!
        Me.TextBox_床面積_階別_階_16_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_16_合計
        '
        Me.TextBox_床面積_階別_階_16_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_16_合計.DataField = "床面積/階別/階[16]/合計"
        Me.TextBox_床面積_階別_階_16_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_16_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_16_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_16_合計.Name = "TextBox_床面積_階別_階_16_合計"
        Me.TextBox_床面積_階別_階_16_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_16_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_16_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_16_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_16_合計.Top = 13.07841!
        Me.TextBox_床面積_階別_階_16_合計.Width = 0.9780556!
        '
        'Label240
        '
        Me.Label240.Height = 0.13!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 2.726182!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label240.Text = "("
        Me.Label240.Top = 13.20841!
        Me.Label240.Width = 0.146!
        '
        'Label241
        '
        Me.Label241.Height = 0.13!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 3.992182!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label241.Text = ")("
        Me.Label241.Top = 13.20841!
        Me.Label241.Width = 0.177!
        '
        'Label242
        '
        Me.Label242.Height = 0.13!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 5.305181!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label242.Text = ")("
        Me.Label242.Top = 13.20841!
        Me.Label242.Width = 0.1770001!
        '
        'Label243
        '
        Me.Label243.Height = 0.13!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 6.6063!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label243.Text = ")"
        Me.Label243.Top = 13.20841!
        Me.Label243.Width = 0.146!
        '
        'Label244
        '
        Me.Label244.Height = 0.13!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 2.726182!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label244.Text = "("
        Me.Label244.Top = 13.33839!
        Me.Label244.Width = 0.146!
        '
        'Label245
        '
        Me.Label245.Height = 0.13!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 3.992182!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label245.Text = ")("
        Me.Label245.Top = 13.33839!
        Me.Label245.Width = 0.177!
        '
        'Label246
        '
        Me.Label246.Height = 0.13!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 5.305181!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label246.Text = ")("
        Me.Label246.Top = 13.33839!
        Me.Label246.Width = 0.1770001!
        '
        'Label247
        '
        Me.Label247.Height = 0.13!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 6.6063!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label247.Text = ")"
        Me.Label247.Top = 13.33841!
        Me.Label247.Width = 0.146!
        '
        'Label248
        '
        Me.Label248.Height = 0.13!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 2.726182!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label248.Text = "("
        Me.Label248.Top = 13.4744!
        Me.Label248.Width = 0.146!
        '
        'Label249
        '
        Me.Label249.Height = 0.13!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 3.992182!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label249.Text = ")("
        Me.Label249.Top = 13.4744!
        Me.Label249.Width = 0.177!
        '
        'Label250
        '
        Me.Label250.Height = 0.13!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 5.305181!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label250.Text = ")("
        Me.Label250.Top = 13.4744!
        Me.Label250.Width = 0.1770001!
        '
        'Label251
        '
        Me.Label251.Height = 0.13!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 6.6063!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label251.Text = ")"
        Me.Label251.Top = 13.47442!
        Me.Label251.Width = 0.146!
        '
        'Label252
        '
        Me.Label252.Height = 0.13!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 2.726182!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label252.Text = "("
        Me.Label252.Top = 13.60439!
        Me.Label252.Width = 0.146!
        '
        'Label253
        '
        Me.Label253.Height = 0.13!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 3.992182!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label253.Text = ")("
        Me.Label253.Top = 13.60439!
        Me.Label253.Width = 0.177!
        '
        'Label254
        '
        Me.Label254.Height = 0.13!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 5.305181!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label254.Text = ")("
        Me.Label254.Top = 13.60439!
        Me.Label254.Width = 0.1770001!
        '
        'Label255
        '
        Me.Label255.Height = 0.13!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 6.6063!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label255.Text = ")"
        Me.Label255.Top = 13.6044!
        Me.Label255.Width = 0.146!
        '
        'Label256
        '
        Me.Label256.Height = 0.13!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 2.726182!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label256.Text = "("
        Me.Label256.Top = 13.73438!
        Me.Label256.Width = 0.146!
        '
        'Label257
        '
        Me.Label257.Height = 0.13!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 3.992182!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label257.Text = ")("
        Me.Label257.Top = 13.73438!
        Me.Label257.Width = 0.177!
        '
        'Label258
        '
        Me.Label258.Height = 0.13!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 5.305181!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label258.Text = ")("
        Me.Label258.Top = 13.73438!
        Me.Label258.Width = 0.1770001!
        '
        'Label259
        '
        Me.Label259.Height = 0.13!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 6.6063!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label259.Text = ")"
        Me.Label259.Top = 13.7344!
        Me.Label259.Width = 0.146!
        '
        'Label260
        '
        Me.Label260.Height = 0.13!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 2.726182!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label260.Text = "("
        Me.Label260.Top = 13.86438!
        Me.Label260.Width = 0.146!
        '
        'Label261
        '
        Me.Label261.Height = 0.13!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 3.992182!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label261.Text = ")("
        Me.Label261.Top = 13.86438!
        Me.Label261.Width = 0.177!
        '
        'Label262
        '
        Me.Label262.Height = 0.13!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 5.305181!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label262.Text = ")("
        Me.Label262.Top = 13.86438!
        Me.Label262.Width = 0.1770001!
        '
        'Label263
        '
        Me.Label263.Height = 0.13!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 6.6063!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label263.Text = ")"
        Me.Label263.Top = 13.86439!
        Me.Label263.Width = 0.146!
        '
        'Label264
        '
        Me.Label264.Height = 0.13!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 2.726182!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label264.Text = "("
        Me.Label264.Top = 13.99437!
        Me.Label264.Width = 0.146!
        '
        'Label265
        '
        Me.Label265.Height = 0.13!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 3.992182!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label265.Text = ")("
        Me.Label265.Top = 13.99437!
        Me.Label265.Width = 0.177!
        '
        'Label266
        '
        Me.Label266.Height = 0.13!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 5.305181!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label266.Text = ")("
        Me.Label266.Top = 13.99437!
        Me.Label266.Width = 0.1770001!
        '
        'Label267
        '
        Me.Label267.Height = 0.13!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 6.6063!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label267.Text = ")"
        Me.Label267.Top = 13.99439!
        Me.Label267.Width = 0.146!
        '
        'Label268
        '
        Me.Label268.Height = 0.13!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 2.726182!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label268.Text = "("
        Me.Label268.Top = 14.12438!
        Me.Label268.Width = 0.146!
        '
        'Label269
        '
        Me.Label269.Height = 0.13!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 3.992182!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label269.Text = ")("
        Me.Label269.Top = 14.12438!
        Me.Label269.Width = 0.177!
        '
        'Label270
        '
        Me.Label270.Height = 0.13!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 5.305181!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label270.Text = ")("
        Me.Label270.Top = 14.12438!
        Me.Label270.Width = 0.1770001!
        '
        'Label271
        '
        Me.Label271.Height = 0.13!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 6.6063!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label271.Text = ")"
        Me.Label271.Top = 14.12439!
        Me.Label271.Width = 0.146!
        '
        'Label272
        '
        Me.Label272.Height = 0.13!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 2.726182!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label272.Text = "("
        Me.Label272.Top = 14.25437!
        Me.Label272.Width = 0.146!
        '
        'Label273
        '
        Me.Label273.Height = 0.13!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 3.992182!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label273.Text = ")("
        Me.Label273.Top = 14.25437!
        Me.Label273.Width = 0.177!
        '
        'Label274
        '
        Me.Label274.Height = 0.13!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 5.305181!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label274.Text = ")("
        Me.Label274.Top = 14.25437!
        Me.Label274.Width = 0.1770001!
        '
        'Label275
        '
        Me.Label275.Height = 0.13!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 6.6063!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label275.Text = ")"
        Me.Label275.Top = 14.25439!
        Me.Label275.Width = 0.146!
        '
        'TextBox_床面積_階別_階_17_階名
        '
        Me.TextBox_床面積_階別_階_17_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_17_階名.DataField = "床面積/階別/階[17]/階名"
        Me.TextBox_床面積_階別_階_17_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_17_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_17_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_17_階名.Name = "TextBox_床面積_階別_階_17_階名"
        Me.TextBox_床面積_階別_階_17_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_17_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_17_階名.Top = 13.20841!
        Me.TextBox_床面積_階別_階_17_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_18_階名
        '
        Me.TextBox_床面積_階別_階_18_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_18_階名.DataField = "床面積/階別/階[18]/階名"
        Me.TextBox_床面積_階別_階_18_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_18_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_18_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_18_階名.Name = "TextBox_床面積_階別_階_18_階名"
        Me.TextBox_床面積_階別_階_18_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_18_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_18_階名.Top = 13.33839!
        Me.TextBox_床面積_階別_階_18_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_19_階名
        '
        Me.TextBox_床面積_階別_階_19_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_19_階名.DataField = "床面積/階別/階[19]/階名"
        Me.TextBox_床面積_階別_階_19_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_19_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_19_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_19_階名.Name = "TextBox_床面積_階別_階_19_階名"
        Me.TextBox_床面積_階別_階_19_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_19_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_19_階名.Top = 13.4744!
        Me.TextBox_床面積_階別_階_19_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_20_階名
        '
        Me.TextBox_床面積_階別_階_20_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_20_階名.DataField = "床面積/階別/階[20]/階名"
        Me.TextBox_床面積_階別_階_20_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_20_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_20_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_20_階名.Name = "TextBox_床面積_階別_階_20_階名"
        Me.TextBox_床面積_階別_階_20_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_20_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_20_階名.Top = 13.60438!
        Me.TextBox_床面積_階別_階_20_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_21_階名
        '
        Me.TextBox_床面積_階別_階_21_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_21_階名.DataField = "床面積/階別/階[21]/階名"
        Me.TextBox_床面積_階別_階_21_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_21_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_21_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_21_階名.Name = "TextBox_床面積_階別_階_21_階名"
        Me.TextBox_床面積_階別_階_21_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_21_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_21_階名.Top = 13.73438!
        Me.TextBox_床面積_階別_階_21_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_22_階名
        '
        Me.TextBox_床面積_階別_階_22_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_22_階名.DataField = "床面積/階別/階[22]/階名"
        Me.TextBox_床面積_階別_階_22_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_22_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_22_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_22_階名.Name = "TextBox_床面積_階別_階_22_階名"
        Me.TextBox_床面積_階別_階_22_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_22_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_22_階名.Top = 13.86437!
        Me.TextBox_床面積_階別_階_22_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_23_階名
        '
        Me.TextBox_床面積_階別_階_23_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_23_階名.DataField = "床面積/階別/階[23]/階名"
        Me.TextBox_床面積_階別_階_23_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_23_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_23_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_23_階名.Name = "TextBox_床面積_階別_階_23_階名"
        Me.TextBox_床面積_階別_階_23_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_23_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_23_階名.Top = 13.99437!
        Me.TextBox_床面積_階別_階_23_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_24_階名
        '
        Me.TextBox_床面積_階別_階_24_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_24_階名.DataField = "床面積/階別/階[24]/階名"
        Me.TextBox_床面積_階別_階_24_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_24_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_24_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_24_階名.Name = "TextBox_床面積_階別_階_24_階名"
        Me.TextBox_床面積_階別_階_24_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_24_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_24_階名.Top = 14.12437!
        Me.TextBox_床面積_階別_階_24_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_25_階名
        '
        Me.TextBox_床面積_階別_階_25_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_25_階名.DataField = "床面積/階別/階[25]/階名"
        Me.TextBox_床面積_階別_階_25_階名.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_25_階名.Left = 1.654725!
        Me.TextBox_床面積_階別_階_25_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_25_階名.Name = "TextBox_床面積_階別_階_25_階名"
        Me.TextBox_床面積_階別_階_25_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_25_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_25_階名.Top = 14.25437!
        Me.TextBox_床面積_階別_階_25_階名.Width = 0.6754568!
        '
        'TextBox_床面積_階別_階_17_申請部分
        '
        Me.TextBox_床面積_階別_階_17_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_17_申請部分.DataField = "床面積/階別/階[17]/申請部分"
        Me.TextBox_床面積_階別_階_17_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_17_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_17_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_17_申請部分.Name = "TextBox_床面積_階別_階_17_申請部分"
        Me.TextBox_床面積_階別_階_17_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_17_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_17_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_17_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_17_申請部分.Top = 13.20841!
        Me.TextBox_床面積_階別_階_17_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_18_申請部分
        '
        Me.TextBox_床面積_階別_階_18_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_18_申請部分.DataField = "床面積/階別/階[18]/申請部分"
        Me.TextBox_床面積_階別_階_18_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_18_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_18_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_18_申請部分.Name = "TextBox_床面積_階別_階_18_申請部分"
        Me.TextBox_床面積_階別_階_18_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_18_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_18_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_18_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_18_申請部分.Top = 13.33839!
        Me.TextBox_床面積_階別_階_18_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_19_申請部分
        '
        Me.TextBox_床面積_階別_階_19_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_19_申請部分.DataField = "床面積/階別/階[19]/申請部分"
        Me.TextBox_床面積_階別_階_19_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_19_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_19_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_19_申請部分.Name = "TextBox_床面積_階別_階_19_申請部分"
        Me.TextBox_床面積_階別_階_19_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_19_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_19_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_19_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_19_申請部分.Top = 13.4744!
        Me.TextBox_床面積_階別_階_19_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_20_申請部分
        '
        Me.TextBox_床面積_階別_階_20_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_20_申請部分.DataField = "床面積/階別/階[20]/申請部分"
        Me.TextBox_床面積_階別_階_20_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_20_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_20_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_20_申請部分.Name = "TextBox_床面積_階別_階_20_申請部分"
        Me.TextBox_床面積_階別_階_20_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_20_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_20_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_20_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_20_申請部分.Top = 13.60439!
        Me.TextBox_床面積_階別_階_20_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_21_申請部分
        '
        Me.TextBox_床面積_階別_階_21_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_21_申請部分.DataField = "床面積/階別/階[21]/申請部分"
        Me.TextBox_床面積_階別_階_21_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_21_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_21_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_21_申請部分.Name = "TextBox_床面積_階別_階_21_申請部分"
        Me.TextBox_床面積_階別_階_21_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_21_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_21_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_21_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_21_申請部分.Top = 13.73438!
        Me.TextBox_床面積_階別_階_21_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_22_申請部分
        '
        Me.TextBox_床面積_階別_階_22_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_22_申請部分.DataField = "床面積/階別/階[22]/申請部分"
        Me.TextBox_床面積_階別_階_22_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_22_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_22_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_22_申請部分.Name = "TextBox_床面積_階別_階_22_申請部分"
        Me.TextBox_床面積_階別_階_22_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_22_申請部分.OutputFormat")

    End Sub

End Class
End Namespace
