Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'モジュールから直接コードを削除したり実行したりしないでください。コード エディタを使用して変更してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第4面))
        ' 
        ' Label115
        ' 
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label115.Text = "("
        Me.Label115.Top = 12.29365F
        Me.Label115.Width = 0.146F
        ' 
        ' Label116
        ' 
        Me.Label116.Height = 0.13F
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 3.992182F
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label116.Text = ")("
        Me.Label116.Top = 12.29365F
        Me.Label116.Width = 0.177F
        ' 
        ' Label117
        ' 
        Me.Label117.Height = 0.13F
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 5.305181F
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label117.Text = ")("
        Me.Label117.Top = 12.29365F
        Me.Label117.Width = 0.1770001F
        ' 
        ' Label118
        ' 
        Me.Label118.Height = 0.13F
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 6.6063F
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label118.Text = ")"
        Me.Label118.Top = 12.29367F
        Me.Label118.Width = 0.146F
        ' 
        ' Label119
        ' 
        Me.Label119.Height = 0.13F
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.726182F
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label119.Text = "("
        Me.Label119.Top = 12.4236F
        Me.Label119.Width = 0.146F
        ' 
        ' Label120
        ' 
        Me.Label120.Height = 0.13F
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.992182F
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label120.Text = ")("
        Me.Label120.Top = 12.4236F
        Me.Label120.Width = 0.177F
        ' 
        ' Label121
        ' 
        Me.Label121.Height = 0.13F
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 5.305181F
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label121.Text = ")("
        Me.Label121.Top = 12.4236F
        Me.Label121.Width = 0.1770001F
        ' 
        ' Label122
        ' 
        Me.Label122.Height = 0.13F
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 6.6063F
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label122.Text = ")"
        Me.Label122.Top = 12.42361F
        Me.Label122.Width = 0.146F
        ' 
        ' Label123
        ' 
        Me.Label123.Height = 0.13F
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 2.726182F
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label123.Text = "("
        Me.Label123.Top = 12.5536F
        Me.Label123.Width = 0.146F
        ' 
        ' Label124
        ' 
        Me.Label124.Height = 0.13F
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.992182F
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label124.Text = ")("
        Me.Label124.Top = 12.5536F
        Me.Label124.Width = 0.177F
        ' 
        ' Label125
        ' 
        Me.Label125.Height = 0.13F
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 5.305181F
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label125.Text = ")("
        Me.Label125.Top = 12.5536F
        Me.Label125.Width = 0.1770001F
        ' 
        ' Label126
        ' 
        Me.Label126.Height = 0.13F
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 6.6063F
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label126.Text = ")"
        Me.Label126.Top = 12.55361F
        Me.Label126.Width = 0.146F
        ' 
        ' Label127
        ' 
        Me.Label127.Height = 0.13F
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 2.726182F
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label127.Text = "("
        Me.Label127.Top = 12.6836F
        Me.Label127.Width = 0.146F
        ' 
        ' Label128
        ' 
        Me.Label128.Height = 0.13F
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.992182F
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label128.Text = ")("
        Me.Label128.Top = 12.6836F
        Me.Label128.Width = 0.177F
        ' 
        ' Label129
        ' 
        Me.Label129.Height = 0.13F
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 5.305181F
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label129.Text = ")("
        Me.Label129.Top = 12.6836F
        Me.Label129.Width = 0.1770001F
        ' 
        ' Label130
        ' 
        Me.Label130.Height = 0.13F
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 6.6063F
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label130.Text = ")"
        Me.Label130.Top = 12.68361F
        Me.Label130.Width = 0.146F
        ' 
        ' Label131
        ' 
        Me.Label131.Height = 0.13F
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 2.726182F
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label131.Text = "("
        Me.Label131.Top = 12.8136F
        Me.Label131.Width = 0.146F
        ' 
        ' Label132
        ' 
        Me.Label132.Height = 0.13F
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 3.992182F
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label132.Text = ")("
        Me.Label132.Top = 12.8136F
        Me.Label132.Width = 0.177F
        ' 
        ' Label133
        ' 
        Me.Label133.Height = 0.13F
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 5.305181F
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label133.Text = ")("
        Me.Label133.Top = 12.8136F
        Me.Label133.Width = 0.1770001F
        ' 
        ' Label134
        ' 
        Me.Label134.Height = 0.13F
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 6.6063F
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label134.Text = ")"
        Me.Label134.Top = 12.81361F
        Me.Label134.Width = 0.146F
        ' 
        ' Label135
        ' 
        Me.Label135.Height = 0.13F
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 2.726182F
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label135.Text = "("
        Me.Label135.Top = 12.9436F
        Me.Label135.Width = 0.146F
        ' 
        ' Label136
        ' 
        Me.Label136.Height = 0.13F
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 3.992182F
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label136.Text = ")("
        Me.Label136.Top = 12.9436F
        Me.Label136.Width = 0.177F
        ' 
        ' Label137
        ' 
        Me.Label137.Height = 0.13F
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 5.305181F
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label137.Text = ")("
        Me.Label137.Top = 12.9436F
        Me.Label137.Width = 0.1770001F
        ' 
        ' Label138
        ' 
        Me.Label138.Height = 0.13F
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 6.6063F
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label138.Text = ")"
        Me.Label138.Top = 12.94361F
        Me.Label138.Width = 0.146F
        ' 
        ' Label139
        ' 
        Me.Label139.Height = 0.13F
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.726182F
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label139.Text = "("
        Me.Label139.Top = 14.37678F
        Me.Label139.Width = 0.146F
        ' 
        ' Label140
        ' 
        Me.Label140.Height = 0.13F
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 3.992182F
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label140.Text = ")("
        Me.Label140.Top = 14.37678F
        Me.Label140.Width = 0.177F
        ' 
        ' Label141
        ' 
        Me.Label141.Height = 0.13F
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 5.305181F
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label141.Text = ")("
        Me.Label141.Top = 14.37678F
        Me.Label141.Width = 0.1770001F
        ' 
        ' Label142
        ' 
        Me.Label142.Height = 0.13F
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 6.6063F
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label142.Text = ")"
        Me.Label142.Top = 14.37679F
        Me.Label142.Width = 0.146F
        ' 
        ' TextBox_番号
        ' 
        Me.TextBox_番号.CanGrow = False
        Me.TextBox_番号.DataField = "番号"
        Me.TextBox_番号.Height = 0.146F
        Me.TextBox_番号.Left = 1.604386F
        Me.TextBox_番号.MultiLine = False
        Me.TextBox_番号.Name = "TextBox_番号"
        Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_番号.Text = Nothing
        Me.TextBox_番号.Top = 0.389F
        Me.TextBox_番号.Width = 0.4259999F
        ' 
        ' TextBox_床面積_階別_階_2_階名
        ' 
        Me.TextBox_床面積_階別_階_2_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_2_階名.DataField = "床面積/階別/階[2]/階名"
        Me.TextBox_床面積_階別_階_2_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_2_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_2_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_2_階名.Name = "TextBox_床面積_階別_階_2_階名"
        Me.TextBox_床面積_階別_階_2_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_2_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_2_階名.Top = 11.24379F
        Me.TextBox_床面積_階別_階_2_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_3_階名
        ' 
        Me.TextBox_床面積_階別_階_3_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_3_階名.DataField = "床面積/階別/階[3]/階名"
        Me.TextBox_床面積_階別_階_3_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_3_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_3_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_3_階名.Name = "TextBox_床面積_階別_階_3_階名"
        Me.TextBox_床面積_階別_階_3_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_3_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_3_階名.Top = 11.37377F
        Me.TextBox_床面積_階別_階_3_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_4_階名
        ' 
        Me.TextBox_床面積_階別_階_4_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_4_階名.DataField = "床面積/階別/階[4]/階名"
        Me.TextBox_床面積_階別_階_4_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_4_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_4_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_4_階名.Name = "TextBox_床面積_階別_階_4_階名"
        Me.TextBox_床面積_階別_階_4_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_4_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_4_階名.Top = 11.51368F
        Me.TextBox_床面積_階別_階_4_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_5_階名
        ' 
        Me.TextBox_床面積_階別_階_5_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_5_階名.DataField = "床面積/階別/階[5]/階名"
        Me.TextBox_床面積_階別_階_5_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_5_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_5_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_5_階名.Name = "TextBox_床面積_階別_階_5_階名"
        Me.TextBox_床面積_階別_階_5_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_5_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_5_階名.Top = 11.64366F
        Me.TextBox_床面積_階別_階_5_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_6_階名
        ' 
        Me.TextBox_床面積_階別_階_6_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_6_階名.DataField = "床面積/階別/階[6]/階名"
        Me.TextBox_床面積_階別_階_6_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_6_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_6_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_6_階名.Name = "TextBox_床面積_階別_階_6_階名"
        Me.TextBox_床面積_階別_階_6_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_6_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_6_階名.Top = 11.77366F
        Me.TextBox_床面積_階別_階_6_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_7_階名
        ' 
        Me.TextBox_床面積_階別_階_7_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_7_階名.DataField = "床面積/階別/階[7]/階名"
        Me.TextBox_床面積_階別_階_7_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_7_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_7_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_7_階名.Name = "TextBox_床面積_階別_階_7_階名"
        Me.TextBox_床面積_階別_階_7_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_7_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_7_階名.Top = 11.90365F
        Me.TextBox_床面積_階別_階_7_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_8_階名
        ' 
        Me.TextBox_床面積_階別_階_8_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_8_階名.DataField = "床面積/階別/階[8]/階名"
        Me.TextBox_床面積_階別_階_8_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_8_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_8_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_8_階名.Name = "TextBox_床面積_階別_階_8_階名"
        Me.TextBox_床面積_階別_階_8_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_8_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_8_階名.Top = 12.03365F
        Me.TextBox_床面積_階別_階_8_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_9_階名
        ' 
        Me.TextBox_床面積_階別_階_9_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_9_階名.DataField = "床面積/階別/階[9]/階名"
        Me.TextBox_床面積_階別_階_9_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_9_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_9_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_9_階名.Name = "TextBox_床面積_階別_階_9_階名"
        Me.TextBox_床面積_階別_階_9_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_9_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_9_階名.Top = 12.16365F
        Me.TextBox_床面積_階別_階_9_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_10_階名
        ' 
        Me.TextBox_床面積_階別_階_10_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_10_階名.DataField = "床面積/階別/階[10]/階名"
        Me.TextBox_床面積_階別_階_10_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_10_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_10_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_10_階名.Name = "TextBox_床面積_階別_階_10_階名"
        Me.TextBox_床面積_階別_階_10_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_10_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_10_階名.Top = 12.29365F
        Me.TextBox_床面積_階別_階_10_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_11_階名
        ' 
        Me.TextBox_床面積_階別_階_11_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_11_階名.DataField = "床面積/階別/階[11]/階名"
        Me.TextBox_床面積_階別_階_11_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_11_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_11_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_11_階名.Name = "TextBox_床面積_階別_階_11_階名"
        Me.TextBox_床面積_階別_階_11_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_11_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_11_階名.Top = 12.4236F
        Me.TextBox_床面積_階別_階_11_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_12_階名
        ' 
        Me.TextBox_床面積_階別_階_12_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_12_階名.DataField = "床面積/階別/階[12]/階名"
        Me.TextBox_床面積_階別_階_12_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_12_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_12_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_12_階名.Name = "TextBox_床面積_階別_階_12_階名"
        Me.TextBox_床面積_階別_階_12_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_12_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_12_階名.Top = 12.5536F
        Me.TextBox_床面積_階別_階_12_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_13_階名
        ' 
        Me.TextBox_床面積_階別_階_13_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_13_階名.DataField = "床面積/階別/階[13]/階名"
        Me.TextBox_床面積_階別_階_13_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_13_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_13_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_13_階名.Name = "TextBox_床面積_階別_階_13_階名"
        Me.TextBox_床面積_階別_階_13_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_13_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_13_階名.Top = 12.6836F
        Me.TextBox_床面積_階別_階_13_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_14_階名
        ' 
        Me.TextBox_床面積_階別_階_14_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_14_階名.DataField = "床面積/階別/階[14]/階名"
        Me.TextBox_床面積_階別_階_14_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_14_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_14_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_14_階名.Name = "TextBox_床面積_階別_階_14_階名"
        Me.TextBox_床面積_階別_階_14_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_14_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_14_階名.Top = 12.81359F
        Me.TextBox_床面積_階別_階_14_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_15_階名
        ' 
        Me.TextBox_床面積_階別_階_15_階名.CanGrow = False
        Me.TextBox_床面積_階別_階_15_階名.DataField = "床面積/階別/階[15]/階名"
        Me.TextBox_床面積_階別_階_15_階名.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_15_階名.Left = 1.654725F
        Me.TextBox_床面積_階別_階_15_階名.MultiLine = False
        Me.TextBox_床面積_階別_階_15_階名.Name = "TextBox_床面積_階別_階_15_階名"
        Me.TextBox_床面積_階別_階_15_階名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_15_階名.Text = Nothing
        Me.TextBox_床面積_階別_階_15_階名.Top = 12.94359F
        Me.TextBox_床面積_階別_階_15_階名.Width = 0.6754568F
        ' 
        ' TextBox_床面積_階別_階_2_申請部分
        ' 
        Me.TextBox_床面積_階別_階_2_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_2_申請部分.DataField = "床面積/階別/階[2]/申請部分"
        Me.TextBox_床面積_階別_階_2_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_2_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_2_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_2_申請部分.Name = "TextBox_床面積_階別_階_2_申請部分"
        Me.TextBox_床面積_階別_階_2_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_2_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_2_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_2_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_2_申請部分.Top = 11.24379F
        Me.TextBox_床面積_階別_階_2_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_3_申請部分
        ' 
        Me.TextBox_床面積_階別_階_3_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_3_申請部分.DataField = "床面積/階別/階[3]/申請部分"
        Me.TextBox_床面積_階別_階_3_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_3_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_3_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_3_申請部分.Name = "TextBox_床面積_階別_階_3_申請部分"
        Me.TextBox_床面積_階別_階_3_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_3_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_3_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_3_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_3_申請部分.Top = 11.37378F
        Me.TextBox_床面積_階別_階_3_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_4_申請部分
        ' 
        Me.TextBox_床面積_階別_階_4_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_4_申請部分.DataField = "床面積/階別/階[4]/申請部分"
        Me.TextBox_床面積_階別_階_4_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_4_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_4_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_4_申請部分.Name = "TextBox_床面積_階別_階_4_申請部分"
        Me.TextBox_床面積_階別_階_4_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_4_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_4_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_4_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_4_申請部分.Top = 11.51368F
        Me.TextBox_床面積_階別_階_4_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_5_申請部分
        ' 
        Me.TextBox_床面積_階別_階_5_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_5_申請部分.DataField = "床面積/階別/階[5]/申請部分"
        Me.TextBox_床面積_階別_階_5_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_5_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_5_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_5_申請部分.Name = "TextBox_床面積_階別_階_5_申請部分"
        Me.TextBox_床面積_階別_階_5_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_5_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_5_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_5_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_5_申請部分.Top = 11.64367F
        Me.TextBox_床面積_階別_階_5_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_6_申請部分
        ' 
        Me.TextBox_床面積_階別_階_6_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_6_申請部分.DataField = "床面積/階別/階[6]/申請部分"
        Me.TextBox_床面積_階別_階_6_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_6_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_6_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_6_申請部分.Name = "TextBox_床面積_階別_階_6_申請部分"
        Me.TextBox_床面積_階別_階_6_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_6_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_6_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_6_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_6_申請部分.Top = 11.77366F
        Me.TextBox_床面積_階別_階_6_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_7_申請部分
        ' 
        Me.TextBox_床面積_階別_階_7_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_7_申請部分.DataField = "床面積/階別/階[7]/申請部分"
        Me.TextBox_床面積_階別_階_7_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_7_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_7_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_7_申請部分.Name = "TextBox_床面積_階別_階_7_申請部分"
        Me.TextBox_床面積_階別_階_7_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_7_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_7_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_7_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_7_申請部分.Top = 11.90366F
        Me.TextBox_床面積_階別_階_7_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_8_申請部分
        ' 
        Me.TextBox_床面積_階別_階_8_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_8_申請部分.DataField = "床面積/階別/階[8]/申請部分"
        Me.TextBox_床面積_階別_階_8_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_8_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_8_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_8_申請部分.Name = "TextBox_床面積_階別_階_8_申請部分"
        Me.TextBox_床面積_階別_階_8_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_8_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_8_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_8_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_8_申請部分.Top = 12.03365F
        Me.TextBox_床面積_階別_階_8_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_9_申請部分
        ' 
        Me.TextBox_床面積_階別_階_9_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_9_申請部分.DataField = "床面積/階別/階[9]/申請部分"
        Me.TextBox_床面積_階別_階_9_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_9_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_9_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_9_申請部分.Name = "TextBox_床面積_階別_階_9_申請部分"
        Me.TextBox_床面積_階別_階_9_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_9_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_9_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_9_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_9_申請部分.Top = 12.16366F
        Me.TextBox_床面積_階別_階_9_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_10_申請部分
        ' 
        Me.TextBox_床面積_階別_階_10_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_10_申請部分.DataField = "床面積/階別/階[10]/申請部分"
        Me.TextBox_床面積_階別_階_10_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_10_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_10_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_10_申請部分.Name = "TextBox_床面積_階別_階_10_申請部分"
        Me.TextBox_床面積_階別_階_10_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_10_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_10_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_10_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_10_申請部分.Top = 12.29365F
        Me.TextBox_床面積_階別_階_10_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_11_申請部分
        ' 
        Me.TextBox_床面積_階別_階_11_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_11_申請部分.DataField = "床面積/階別/階[11]/申請部分"
        Me.TextBox_床面積_階別_階_11_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_11_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_11_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_11_申請部分.Name = "TextBox_床面積_階別_階_11_申請部分"
        Me.TextBox_床面積_階別_階_11_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_11_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_11_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_11_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_11_申請部分.Top = 12.4236F
        Me.TextBox_床面積_階別_階_11_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_12_申請部分
        ' 
        Me.TextBox_床面積_階別_階_12_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_12_申請部分.DataField = "床面積/階別/階[12]/申請部分"
        Me.TextBox_床面積_階別_階_12_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_12_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_12_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_12_申請部分.Name = "TextBox_床面積_階別_階_12_申請部分"
        Me.TextBox_床面積_階別_階_12_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_12_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_12_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_12_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_12_申請部分.Top = 12.5536F
        Me.TextBox_床面積_階別_階_12_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_13_申請部分
        ' 
        Me.TextBox_床面積_階別_階_13_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_13_申請部分.DataField = "床面積/階別/階[13]/申請部分"
        Me.TextBox_床面積_階別_階_13_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_13_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_13_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_13_申請部分.Name = "TextBox_床面積_階別_階_13_申請部分"
        Me.TextBox_床面積_階別_階_13_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_13_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_13_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_13_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_13_申請部分.Top = 12.6836F
        Me.TextBox_床面積_階別_階_13_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_14_申請部分
        ' 
        Me.TextBox_床面積_階別_階_14_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_14_申請部分.DataField = "床面積/階別/階[14]/申請部分"
        Me.TextBox_床面積_階別_階_14_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_14_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_14_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_14_申請部分.Name = "TextBox_床面積_階別_階_14_申請部分"
        Me.TextBox_床面積_階別_階_14_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_14_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_14_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_14_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_14_申請部分.Top = 12.8136F
        Me.TextBox_床面積_階別_階_14_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_15_申請部分
        ' 
        Me.TextBox_床面積_階別_階_15_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_15_申請部分.DataField = "床面積/階別/階[15]/申請部分"
        Me.TextBox_床面積_階別_階_15_申請部分.Height = 0.1300001F
        Me.TextBox_床面積_階別_階_15_申請部分.Left = 2.874182F
        Me.TextBox_床面積_階別_階_15_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_15_申請部分.Name = "TextBox_床面積_階別_階_15_申請部分"
        Me.TextBox_床面積_階別_階_15_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_15_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_15_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_15_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_15_申請部分.Top = 12.9436F
        Me.TextBox_床面積_階別_階_15_申請部分.Width = 1.105F
        ' 
        ' TextBox_床面積_階別_階_2_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_2_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_2_申請以外の部分.DataField = "床面積/階別/階[2]/申請以外の部分"
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_2_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Name = "TextBox_床面積_階別_階_2_申請以外の部分"
        Me.TextBox_床面積_階別_階_2_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_2_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Top = 11.24379F
        Me.TextBox_床面積_階別_階_2_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_3_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_3_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_3_申請以外の部分.DataField = "床面積/階別/階[3]/申請以外の部分"
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_3_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Name = "TextBox_床面積_階別_階_3_申請以外の部分"
        Me.TextBox_床面積_階別_階_3_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_3_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Top = 11.37377F
        Me.TextBox_床面積_階別_階_3_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_4_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_4_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_4_申請以外の部分.DataField = "床面積/階別/階[4]/申請以外の部分"
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_4_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Name = "TextBox_床面積_階別_階_4_申請以外の部分"
        Me.TextBox_床面積_階別_階_4_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_4_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Top = 11.51368F
        Me.TextBox_床面積_階別_階_4_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_5_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_5_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_5_申請以外の部分.DataField = "床面積/階別/階[5]/申請以外の部分"
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_5_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Name = "TextBox_床面積_階別_階_5_申請以外の部分"
        Me.TextBox_床面積_階別_階_5_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_5_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Top = 11.64366F
        Me.TextBox_床面積_階別_階_5_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_6_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_6_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_6_申請以外の部分.DataField = "床面積/階別/階[6]/申請以外の部分"
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_6_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Name = "TextBox_床面積_階別_階_6_申請以外の部分"
        Me.TextBox_床面積_階別_階_6_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_6_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Top = 11.77366F
        Me.TextBox_床面積_階別_階_6_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_7_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_7_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_7_申請以外の部分.DataField = "床面積/階別/階[7]/申請以外の部分"
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_7_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Name = "TextBox_床面積_階別_階_7_申請以外の部分"
        Me.TextBox_床面積_階別_階_7_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_7_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Top = 11.90365F
        Me.TextBox_床面積_階別_階_7_申請以外の部分.Width = 1.135999F
        ' 
        ' TextBox_床面積_階別_階_8_申請以外の部分
        ' 
        Me.TextBox_床面積_階別_階_8_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_8_申請以外の部分.DataField = "床面積/階別/階[8]/申請以外の部分"
        Me.TextBox_床面積_階別_階_8_申請以外の部分.Height = 0.13F
        Me.TextBox_床面積_階別_階_8_申請以外の部分.Left = 4.169181F
        Me.TextBox_床面積_階別_階_8_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_8_申請以外の部分.Name = "TextBox_床面積_階別_階_8_申請以外の部分"
        Me.TextBox_床面積_階別_階_8_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_8_申請以外の部分.OutputFormat")
    End Sub

End Class
End Namespace
