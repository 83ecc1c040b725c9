Namespace Reports
Partial Public Class 確認申請書_工作物2_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Plus for ActiveReports に必要です。
    'Plus for ActiveReports を使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_工作物2_第2面))
        Me.Label64.Height = 0.1599991!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.6783465!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "【ﾛ.氏　　名】"
        Me.Label64.Top = 6.980392!
        Me.Label64.Width = 0.855!
        '
        'Label65
        '
        Me.Label65.Height = 0.1599991!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.6783465!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "【ﾊ.建築士事務所名】"
        Me.Label65.Top = 7.140393!
        Me.Label65.Width = 1.245!
        '
        'Label66
        '
        Me.Label66.Height = 0.1599991!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.6783465!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = "【ﾆ.郵便番号】"
        Me.Label66.Top = 7.460393!
        Me.Label66.Width = 0.855!
        '
        'Label67
        '
        Me.Label67.Height = 0.1599991!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.6783465!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "【ﾎ.所 在 地】"
        Me.Label67.Top = 7.620394!
        Me.Label67.Width = 0.855!
        '
        'Label68
        '
        Me.Label68.Height = 0.159999!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.6783465!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label68.Text = "【ｲ.資　　格】"
        Me.Label68.Top = 6.820394!
        Me.Label68.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_2_電話番号
        '
        Me.TextBox_その他の設計者_設計者_2_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.DataField = "その他の設計者/設計者[2]/電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Left = 2.011811!
        Me.TextBox_その他の設計者_設計者_2_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.Name = "TextBox_その他の設計者_設計者_2_電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_電話番号.Top = 7.87839!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_2_所在地
        '
        Me.TextBox_その他の設計者_設計者_2_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Height = 0.258!
        Me.TextBox_その他の設計者_設計者_2_所在地.Left = 2.011811!
        Me.TextBox_その他の設計者_設計者_2_所在地.Name = "TextBox_その他の設計者_設計者_2_所在地"
        Me.TextBox_その他の設計者_設計者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_所在地.Top = 7.620394!
        Me.TextBox_その他の設計者_設計者_2_所在地.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_2_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_2_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.DataField = "その他の設計者/設計者[2]/郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Left = 2.011811!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Name = "TextBox_その他の設計者_設計者_2_郵便番号"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Top = 7.460398!
        Me.TextBox_その他の設計者_設計者_2_郵便番号.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[2]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Left = 2.011811!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Top = 7.300399!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_事務所名.Width = 5.884828!
        '
        'Label76
        '
        Me.Label76.Height = 0.1599991!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.6783465!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label76.Text = "【ﾄ.作成した設計図書】"
        Me.Label76.Top = 9.668316!
        Me.Label76.Width = 1.78!
        '
        'TextBox_その他の設計者_設計者_3_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.DataField = "その他の設計者/設計者[3]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Height = 0.264173!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Left = 2.562929!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_3_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Top = 9.668316!
        Me.TextBox_その他の設計者_設計者_3_作成又は確認した設計図書.Width = 5.337796!
        '
        'Label77
        '
        Me.Label77.Height = 0.159999!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.6783465!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label77.Text = "【ﾍ.電話番号】"
        Me.Label77.Top = 9.508315!
        Me.Label77.Width = 0.855!
        '
        'Label78
        '
        Me.Label78.Height = 0.1599991!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.6783465!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label78.Text = "【ﾛ.氏　　名】"
        Me.Label78.Top = 8.610315!
        Me.Label78.Width = 0.855!
        '
        'Label79
        '
        Me.Label79.Height = 0.1599991!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.6783465!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label79.Text = "【ﾊ.建築士事務所名】"
        Me.Label79.Top = 8.770314!
        Me.Label79.Width = 1.245!
        '
        'Label80
        '
        Me.Label80.Height = 0.1599991!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.6783465!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label80.Text = "【ﾆ.郵便番号】"
        Me.Label80.Top = 9.090316!
        Me.Label80.Width = 0.855!
        '
        'Label81
        '
        Me.Label81.Height = 0.1599991!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 0.6783465!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label81.Text = "【ﾎ.所 在 地】"
        Me.Label81.Top = 9.250316!
        Me.Label81.Width = 0.855!
        '
        'Label82
        '
        Me.Label82.Height = 0.159999!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.6783465!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label82.Text = "【ｲ.資　　格】"
        Me.Label82.Top = 8.450315!
        Me.Label82.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_3_電話番号
        '
        Me.TextBox_その他の設計者_設計者_3_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.DataField = "その他の設計者/設計者[3]/電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Left = 2.011929!
        Me.TextBox_その他の設計者_設計者_3_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_電話番号.Name = "TextBox_その他の設計者_設計者_3_電話番号"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_電話番号.Top = 9.508312!
        Me.TextBox_その他の設計者_設計者_3_電話番号.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_3_所在地
        '
        Me.TextBox_その他の設計者_設計者_3_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_所在地.Height = 0.258!
        Me.TextBox_その他の設計者_設計者_3_所在地.Left = 2.011929!
        Me.TextBox_その他の設計者_設計者_3_所在地.Name = "TextBox_その他の設計者_設計者_3_所在地"
        Me.TextBox_その他の設計者_設計者_3_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_所在地.Top = 9.250314!
        Me.TextBox_その他の設計者_設計者_3_所在地.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_3_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_3_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.DataField = "その他の設計者/設計者[3]/郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Left = 2.011929!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Name = "TextBox_その他の設計者_設計者_3_郵便番号"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Top = 9.090321!
        Me.TextBox_その他の設計者_設計者_3_郵便番号.Width = 5.884828!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[3]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Left = 2.011929!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Top = 8.930321!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_事務所名.Width = 5.884828!
        '
        'Label196
        '
        Me.Label196.Height = 0.159999!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 0.6783465!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label196.Text = "【ﾎ.電話番号】"
        Me.Label196.Top = 11.09886!
        Me.Label196.Width = 0.855!
        '
        'Label197
        '
        Me.Label197.Height = 0.1599991!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.6783465!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label197.Text = "【ｲ.氏　　名】"
        Me.Label197.Top = 10.20086!
        Me.Label197.Width = 0.855!
        '
        'Label198
        '
        Me.Label198.Height = 0.1599991!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 0.6783465!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label198.Text = "【ﾛ.営業所名】"
        Me.Label198.Top = 10.36086!
        Me.Label198.Width = 0.855!
        '
        'Label199
        '
        Me.Label199.Height = 0.1599991!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 0.6783465!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label199.Text = "【ﾊ.郵便番号】"
        Me.Label199.Top = 10.68086!
        Me.Label199.Width = 0.855!
        '
        'Label200
        '
        Me.Label200.Height = 0.1599991!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 0.6783465!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label200.Text = "【ﾆ.所 在 地】"
        Me.Label200.Top = 10.84086!
        Me.Label200.Width = 0.855!
        '
        'TextBox_工事施工者_電話番号
        '
        Me.TextBox_工事施工者_電話番号.CanGrow = False
        Me.TextBox_工事施工者_電話番号.DataField = "工事施工者/電話番号"
        Me.TextBox_工事施工者_電話番号.Height = 0.1599991!
        Me.TextBox_工事施工者_電話番号.Left = 2.011811!
        Me.TextBox_工事施工者_電話番号.MultiLine = False
        Me.TextBox_工事施工者_電話番号.Name = "TextBox_工事施工者_電話番号"
        Me.TextBox_工事施工者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_電話番号.Text = Nothing
        Me.TextBox_工事施工者_電話番号.Top = 11.09871!
        Me.TextBox_工事施工者_電話番号.Width = 5.884828!
        '
        'TextBox_工事施工者_所在地
        '
        Me.TextBox_工事施工者_所在地.CanGrow = False
        Me.TextBox_工事施工者_所在地.DataField = "工事施工者/所在地"
        Me.TextBox_工事施工者_所在地.Height = 0.258!
        Me.TextBox_工事施工者_所在地.Left = 2.011811!
        Me.TextBox_工事施工者_所在地.Name = "TextBox_工事施工者_所在地"
        Me.TextBox_工事施工者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_工事施工者_所在地.Text = Nothing
        Me.TextBox_工事施工者_所在地.Top = 10.84071!
        Me.TextBox_工事施工者_所在地.Width = 5.884828!
        '
        'TextBox_工事施工者_郵便番号
        '
        Me.TextBox_工事施工者_郵便番号.CanGrow = False
        Me.TextBox_工事施工者_郵便番号.DataField = "工事施工者/郵便番号"
        Me.TextBox_工事施工者_郵便番号.Height = 0.1599991!
        Me.TextBox_工事施工者_郵便番号.Left = 2.011811!
        Me.TextBox_工事施工者_郵便番号.MultiLine = False
        Me.TextBox_工事施工者_郵便番号.Name = "TextBox_工事施工者_郵便番号"
        Me.TextBox_工事施工者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_郵便番号.Text = Nothing
        Me.TextBox_工事施工者_郵便番号.Top = 10.6807!
        Me.TextBox_工事施工者_郵便番号.Width = 5.884828!
        '
        'TextBox_工事施工者_営業所名_営業所名
        '
        Me.TextBox_工事施工者_営業所名_営業所名.CanGrow = False
        Me.TextBox_工事施工者_営業所名_営業所名.DataField = "工事施工者/営業所名_営業所名"
        Me.TextBox_工事施工者_営業所名_営業所名.Height = 0.1599991!
        Me.TextBox_工事施工者_営業所名_営業所名.Left = 2.011811!
        Me.TextBox_工事施工者_営業所名_営業所名.MultiLine = False
        Me.TextBox_工事施工者_営業所名_営業所名.Name = "TextBox_工事施工者_営業所名_営業所名"
        Me.TextBox_工事施工者_営業所名_営業所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_営業所名.Text = Nothing
        Me.TextBox_工事施工者_営業所名_営業所名.Top = 10.52071!
        Me.TextBox_工事施工者_営業所名_営業所名.Width = 5.884828!
        '
        'Label202
        '
        Me.Label202.Height = 0.1599998!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 4.730812!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label202.Text = "第"
        Me.Label202.Top = 10.36071!
        Me.Label202.Width = 0.1459999!
        '
        'TextBox_工事施工者_営業所名_建設業許可
        '
        Me.TextBox_工事施工者_営業所名_建設業許可.CanGrow = False
        Me.TextBox_工事施工者_営業所名_建設業許可.DataField = "工事施工者/営業所名_建設業許可"
        Me.TextBox_工事施工者_営業所名_建設業許可.Height = 0.1599991!
        Me.TextBox_工事施工者_営業所名_建設業許可.Left = 3.064811!
        Me.TextBox_工事施工者_営業所名_建設業許可.MultiLine = False
        Me.TextBox_工事施工者_営業所名_建設業許可.Name = "TextBox_工事施工者_営業所名_建設業許可"
        Me.TextBox_工事施工者_営業所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_建設業許可.Text = Nothing
        Me.TextBox_工事施工者_営業所名_建設業許可.Top = 10.36071!
        Me.TextBox_工事施工者_営業所名_建設業許可.Width = 0.958!
        '
        'TextBox_工事施工者_営業所名_登録番号
        '
        Me.TextBox_工事施工者_営業所名_登録番号.CanGrow = False
        Me.TextBox_工事施工者_営業所名_登録番号.DataField = "工事施工者/営業所名_登録番号"
        Me.TextBox_工事施工者_営業所名_登録番号.Height = 0.1599989!
        Me.TextBox_工事施工者_営業所名_登録番号.Left = 4.876812!
        Me.TextBox_工事施工者_営業所名_登録番号.MultiLine = False
        Me.TextBox_工事施工者_営業所名_登録番号.Name = "TextBox_工事施工者_営業所名_登録番号"
        Me.TextBox_工事施工者_営業所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_工事施工者_営業所名_登録番号.Text = Nothing
        Me.TextBox_工事施工者_営業所名_登録番号.Top = 10.36071!
        Me.TextBox_工事施工者_営業所名_登録番号.Width = 1.414!
        '
        'Label203
        '
        Me.Label203.Height = 0.1599991!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 6.290812!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label203.Text = "号"
        Me.Label203.Top = 10.36071!
        Me.Label203.Width = 0.1989999!
        '
        'TextBox_工事施工者_氏名
        '
        Me.TextBox_工事施工者_氏名.CanGrow = False
        Me.TextBox_工事施工者_氏名.DataField = "工事施工者/氏名"
        Me.TextBox_工事施工者_氏名.Height = 0.1599991!
        Me.TextBox_工事施工者_氏名.Left = 2.011811!
        Me.TextBox_工事施工者_氏名.MultiLine = False
        Me.TextBox_工事施工者_氏名.Name = "TextBox_工事施工者_氏名"
        Me.TextBox_工事施工者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工事施工者_氏名.Text = Nothing
        Me.TextBox_工事施工者_氏名.Top = 10.20071!
        Me.TextBox_工事施工者_氏名.Width = 5.884828!
        '
        'Label241
        '
        Me.Label241.Height = 0.1599991!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 2.108811!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label241.Text = "建設業の許可"
        Me.Label241.Top = 10.36071!
        Me.Label241.Width = 0.735!
        '
        'Label242
        '
        Me.Label242.Height = 0.1599991!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 2.854811!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label242.Text = "（"
        Me.Label242.Top = 10.36072!
        Me.Label242.Width = 0.2!
        '
        'Label243
        '
        Me.Label243.Height = 0.1599991!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.027812!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label243.Text = "）"
        Me.Label243.Top = 10.36071!
        Me.Label243.Width = 0.1!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5905512!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 11.35228!
        Me.Line3.Width = 7.285828!
        Me.Line3.X1 = 0.5905512!
        Me.Line3.X2 = 7.876379!
        Me.Line3.Y1 = 11.35228!
        Me.Line3.Y2 = 11.35228!
        '
        'Label2
        '
        Me.Label2.Height = 0.1599896!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.5940945!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label2.Text = "【5.敷地の位置】"
        Me.Label2.Top = 11.43141!
        Me.Label2.Width = 1.085!
        '
        'Label9
        '
        Me.Label9.Height = 0.1599991!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.6783465!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ｲ.地名地番】"
        Me.Label9.Top = 11.59141!
        Me.Label9.Width = 0.855!
        '
        'Label10
        '
        Me.Label10.Height = 0.1599991!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.6783465!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "【ﾛ.住居表示】"
        Me.Label10.Top = 11.84941!
        Me.Label10.Width = 0.855!
        '
        'Label11
        '
        Me.Label11.Height = 0.1599896!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5940945!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label11.Text = "【6.工作物の概要】"
        Me.Label11.Top = 12.57945!
        Me.Label11.Width = 1.201!
        '
        'Label12
        '
        Me.Label12.Height = 0.159999!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.6783463!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【ﾍ.その他必要な事項】"
        Me.Label12.Top = 13.79464!
        Me.Label12.Width = 1.404!
        '
        'Label14
        '
        Me.Label14.Height = 0.1599991!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.6783465!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label14.Text = "【ｲ.用　　途】"
        Me.Label14.Top = 12.73945!
        Me.Label14.Width = 0.855!
        '
        'Label15
        '
        Me.Label15.Height = 0.1599991!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.6783463!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label15.Text = "【ﾛ.高　　さ】"
        Me.Label15.Top = 12.99764!
        Me.Label15.Width = 0.855!
        '
        'Label17
        '
        Me.Label17.Height = 0.1599991!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.6783463!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label17.Text = "【ﾊ.工事種別】"
        Me.Label17.Top = 13.15464!
        Me.Label17.Width = 0.855!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.590551!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 14.01447!
        Me.Line4.Width = 7.285828!
        Me.Line4.X1 = 0.590551!
        Me.Line4.X2 = 7.876379!
        Me.Line4.Y1 = 14.01447!
        Me.Line4.Y2 = 14.01447!
        '
        'Label18
        '
        Me.Label18.Height = 0.1599896!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.5940943!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label18.Text = "【7.工事着手予定年月日】"
        Me.Label18.Top = 14.07449!
        Me.Label18.Width = 1.619!
        '
        'Label19
        '
        Me.Label19.Height = 0.1599896!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.5940943!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label19.Text = "【8.工事完了予定年月日】"
        Me.Label19.Top = 14.33866!
        Me.Label19.Width = 1.619!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.590551!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 14.28547!
        Me.Line5.Width = 7.285828!
        Me.Line5.X1 = 0.590551!
        Me.Line5.X2 = 7.876379!
        Me.Line5.Y1 = 14.28547!
        Me.Line5.Y2 = 14.28547!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.590551!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 14.55647!
        Me.Line11.Width = 7.285828!
        Me.Line11.X1 = 0.590551!
        Me.Line11.X2 = 7.876379!
        Me.Line11.Y1 = 14.55647!
        Me.Line11.Y2 = 14.55647!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.5904571!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 15.32542!
        Me.Line12.Width = 7.285828!
        Me.Line12.X1 = 0.5904571!
        Me.Line12.X2 = 7.876285!
        Me.Line12.Y1 = 15.32542!
        Me.Line12.Y2 = 15.32542!
        '
        'Label108
        '
        Me.Label108.Height = 0.16!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.6083081!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set" &
    ": 128"
        Me.Label108.Text = "【11.備　　考】"
        Me.Label108.Top = 16.46764!
        Me.Label108.Width = 1.229!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.5937412!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 17.62638!
        Me.Line20.Width = 7.285829!
        Me.Line20.X1 = 0.5937412!
        Me.Line20.X2 = 7.87957!
        Me.Line20.Y1 = 17.62638!
        Me.Line20.Y2 = 17.62638!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 1.073228!
        Me.TextBox_備考.Left = 1.533465!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 16.46764!
        Me.TextBox_備考.Width = 6.335474!
        '
        'TextBox_敷地の位置_地名地番
        '
        Me.TextBox_敷地の位置_地名地番.CanGrow = False
        Me.TextBox_敷地の位置_地名地番.Height = 0.258!
        Me.TextBox_敷地の位置_地名地番.Left = 1.990945!
        Me.TextBox_敷地の位置_地名地番.Name = "TextBox_敷地の位置_地名地番"
        Me.TextBox_敷地の位置_地名地番.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の位置_地名地番.Text = Nothing
        Me.TextBox_敷地の位置_地名地番.Top = 11.59126!
        Me.TextBox_敷地の位置_地名地番.Width = 5.885434!
        '
        'TextBox_敷地の位置_住居表示
        '
        Me.TextBox_敷地の位置_住居表示.CanGrow = False
        Me.TextBox_敷地の位置_住居表示.Height = 0.258!
        Me.TextBox_敷地の位置_住居表示.Left = 1.990945!
        Me.TextBox_敷地の位置_住居表示.Name = "TextBox_敷地の位置_住居表示"
        Me.TextBox_敷地の位置_住居表示.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の位置_住居表示.Text = Nothing
        Me.TextBox_敷地の位置_住居表示.Top = 11.84926!
        Me.TextBox_敷地の位置_住居表示.Width = 5.885434!
        '
        'Label89
        '
        Me.Label89.Height = 0.1599894!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 1.401181!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label89.Text = "（区分"
        Me.Label89.Top = 12.73929!
        Me.Label89.Width = 0.3850396!
        '
        'TextBox_工作物の概要_用途区分コード
        '
        Me.TextBox_工作物の概要_用途区分コード.CanGrow = False
        Me.TextBox_工作物の概要_用途区分コード.DataField = "工作物の概要/用途区分コード"
        Me.TextBox_工作物の概要_用途区分コード.Height = 0.1599894!
        Me.TextBox_工作物の概要_用途区分コード.Left = 1.733858!
        Me.TextBox_工作物の概要_用途区分コード.MultiLine = False
        Me.TextBox_工作物の概要_用途区分コード.Name = "TextBox_工作物の概要_用途区分コード"
        Me.TextBox_工作物の概要_用途区分コード.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowra" &
    "p; ddo-char-set: 128"
        Me.TextBox_工作物の概要_用途区分コード.Text = Nothing
        Me.TextBox_工作物の概要_用途区分コード.Top = 12.73929!
        Me.TextBox_工作物の概要_用途区分コード.Width = 0.3552516!
        '
        'Label90
        '
        Me.Label90.Height = 0.1599894!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 2.068504!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label90.Text = "）"
        Me.Label90.Top = 12.73929!
        Me.Label90.Width = 0.1079998!
        '
        'TextBox_工作物の概要_高さ
        '
        Me.TextBox_工作物の概要_高さ.CanGrow = False
        Me.TextBox_工作物の概要_高さ.DataField = "工作物の概要/高さ"
        Me.TextBox_工作物の概要_高さ.Height = 0.1599989!
        Me.TextBox_工作物の概要_高さ.Left = 1.472835!
        Me.TextBox_工作物の概要_高さ.MultiLine = False
        Me.TextBox_工作物の概要_高さ.Name = "TextBox_工作物の概要_高さ"
        Me.TextBox_工作物の概要_高さ.OutputFormat = resources.GetString("TextBox_工作物の概要_高さ.OutputFormat")
        Me.TextBox_工作物の概要_高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap" &
    "; ddo-char-set: 128"
        Me.TextBox_工作物の概要_高さ.Text = Nothing
        Me.TextBox_工作物の概要_高さ.Top = 12.99764!
        Me.TextBox_工作物の概要_高さ.Width = 1.463!
        '
        'Label91
        '
        Me.Label91.Height = 0.16!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 1.587008!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label91.Text = "新築"
        Me.Label91.Top = 13.15473!
        Me.Label91.Width = 0.2919996!
        '
        'TextBox_工作物の概要_工事種別_新築
        '
        Me.TextBox_工作物の概要_工事種別_新築.CanGrow = False
        Me.TextBox_工作物の概要_工事種別_新築.Height = 0.16!
        Me.TextBox_工作物の概要_工事種別_新築.Left = 1.472835!
        Me.TextBox_工作物の概要_工事種別_新築.MultiLine = False
        Me.TextBox_工作物の概要_工事種別_新築.Name = "TextBox_工作物の概要_工事種別_新築"
        Me.TextBox_工作物の概要_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_工事種別_新築.Text = "□"
        Me.TextBox_工作物の概要_工事種別_新築.Top = 13.15464!
        Me.TextBox_工作物の概要_工事種別_新築.Width = 0.1980001!
        '
        'TextBox_工作物の概要_工事種別_増築
        '
        Me.TextBox_工作物の概要_工事種別_増築.CanGrow = False
        Me.TextBox_工作物の概要_工事種別_増築.Height = 0.16!
        Me.TextBox_工作物の概要_工事種別_増築.Left = 1.950835!
        Me.TextBox_工作物の概要_工事種別_増築.MultiLine = False
        Me.TextBox_工作物の概要_工事種別_増築.Name = "TextBox_工作物の概要_工事種別_増築"
        Me.TextBox_工作物の概要_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_工事種別_増築.Text = "□"
        Me.TextBox_工作物の概要_工事種別_増築.Top = 13.15464!
        Me.TextBox_工作物の概要_工事種別_増築.Width = 0.1980001!
        '
        'Label92
        '
        Me.Label92.Height = 0.16!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 2.077166!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label92.Text = "増築"
        Me.Label92.Top = 13.15473!
        Me.Label92.Width = 0.2919995!
        '
        'TextBox_工作物の概要_工事種別_改築
        '
        Me.TextBox_工作物の概要_工事種別_改築.CanGrow = False
        Me.TextBox_工作物の概要_工事種別_改築.Height = 0.16!
        Me.TextBox_工作物の概要_工事種別_改築.Left = 2.440835!
        Me.TextBox_工作物の概要_工事種別_改築.MultiLine = False
        Me.TextBox_工作物の概要_工事種別_改築.Name = "TextBox_工作物の概要_工事種別_改築"
        Me.TextBox_工作物の概要_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_工事種別_改築.Text = "□"
        Me.TextBox_工作物の概要_工事種別_改築.Top = 13.15464!
        Me.TextBox_工作物の概要_工事種別_改築.Width = 0.1980001!
        '
        'Label96
        '
        Me.Label96.Height = 0.16!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.566929!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label96.Text = "改築"
        Me.Label96.Top = 13.15473!
        Me.Label96.Width = 0.2919995!
        '
        'TextBox_工作物の概要_工事種別_その他
        '
        Me.TextBox_工作物の概要_工事種別_その他.CanGrow = False
        Me.TextBox_工作物の概要_工事種別_その他.Height = 0.16!
        Me.TextBox_工作物の概要_工事種別_その他.Left = 2.930834!
        Me.TextBox_工作物の概要_工事種別_その他.MultiLine = False
        Me.TextBox_工作物の概要_工事種別_その他.Name = "TextBox_工作物の概要_工事種別_その他"
        Me.TextBox_工作物の概要_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_工事種別_その他.Text = "□"
        Me.TextBox_工作物の概要_工事種別_その他.Top = 13.15464!
        Me.TextBox_工作物の概要_工事種別_その他.Width = 0.1980001!
        '
        'Label97
        '
        Me.Label97.Height = 0.16!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.057087!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label97.Text = "その他（"
        Me.Label97.Top = 13.15473!
        Me.Label97.Width = 0.5530016!
        '
        'TextBox_工作物の概要_工事種別_工事種別_その他
        '
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.CanGrow = False
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.DataField = "工作物の概要/工事種別_その他"
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Height = 0.1599998!
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Left = 3.610236!
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.MultiLine = False
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Name = "TextBox_工作物の概要_工事種別_工事種別_その他"
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Text = Nothing
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Top = 13.15464!
        Me.TextBox_工作物の概要_工事種別_工事種別_その他.Width = 4.228347!
        '
        'Label98
        '
        Me.Label98.Height = 0.16!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 7.838583!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label98.Text = ")"
        Me.Label98.Top = 13.15473!
        Me.Label98.Width = 0.1460004!
        '
        'TextBox_工作物の概要_その他必要な事項
        '
        Me.TextBox_工作物の概要_その他必要な事項.CanGrow = False
        Me.TextBox_工作物の概要_その他必要な事項.DataField = "工作物の概要/その他必要な事項"
        Me.TextBox_工作物の概要_その他必要な事項.Height = 0.1599991!
        Me.TextBox_工作物の概要_その他必要な事項.Left = 1.89252!
        Me.TextBox_工作物の概要_その他必要な事項.MultiLine = False
        Me.TextBox_工作物の概要_その他必要な事項.Name = "TextBox_工作物の概要_その他必要な事項"
        Me.TextBox_工作物の概要_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"

    End Sub

End Class
End Namespace
