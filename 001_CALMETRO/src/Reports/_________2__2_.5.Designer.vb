Namespace Reports
Partial Public Class 確認申請書_工作物2_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.Label74.Top = 5.236309!
        Me.Label74.Width = 0.1250006!
        Me.Label75.Height = 0.1599991!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.680119!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label75.Text = "）建築士事務所"
        Me.Label75.Top = 5.556299!
        Me.Label75.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.DataField = "その他の設計者/設計者[1]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Left = 2.212119!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Top = 5.556299!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Width = 0.468!
        '
        'Label83
        '
        Me.Label83.Height = 0.1599991!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 3.904119!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label83.Text = "（"
        Me.Label83.Top = 5.556299!
        Me.Label83.Width = 0.2!
        '
        'Label84
        '
        Me.Label84.Height = 0.1599991!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 4.755119!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label84.Text = "）"
        Me.Label84.Top = 5.556299!
        Me.Label84.Width = 0.1!
        '
        'TextBox_その他の設計者_設計者_2_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.DataField = "その他の設計者/設計者[2]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Left = 4.103811!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_2_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Top = 6.820401!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.DataField = "その他の設計者/設計者[2]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Left = 5.510811!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Name = "TextBox_その他の設計者_設計者_2_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Top = 6.820401!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Width = 1.414!
        '
        'Label85
        '
        Me.Label85.Height = 0.1599998!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.854813!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label85.Text = "知事登録第"
        Me.Label85.Top = 7.140387!
        Me.Label85.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[2]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Left = 4.103811!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Top = 7.140387!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Width = 0.6590004!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Left = 5.510812!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Top = 7.140387!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Width = 1.414!
        '
        'Label86
        '
        Me.Label86.Height = 0.1599991!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.924811!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label86.Text = "号"
        Me.Label86.Top = 7.140393!
        Me.Label86.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_2_氏名
        '
        Me.TextBox_その他の設計者_設計者_2_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_氏名.DataField = "その他の設計者/設計者[2]/氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_氏名.Left = 2.011811!
        Me.TextBox_その他の設計者_設計者_2_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_氏名.Name = "TextBox_その他の設計者_設計者_2_氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_氏名.Top = 6.980402!
        Me.TextBox_その他の設計者_設計者_2_氏名.Width = 5.884828!
        '
        'Label87
        '
        Me.Label87.Height = 0.1599991!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 2.679812!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label87.Text = "）建築士"
        Me.Label87.Top = 6.820401!
        Me.Label87.Width = 1.224!
        '
        'Label88
        '
        Me.Label88.Height = 0.1599991!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 6.924811!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label88.Text = "号"
        Me.Label88.Top = 6.820401!
        Me.Label88.Width = 0.1989999!
        '
        'Label117
        '
        Me.Label117.Height = 0.1599998!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 5.093811!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label117.Text = "登録第"
        Me.Label117.Top = 6.820401!
        Me.Label117.Width = 0.4169993!
        '
        'TextBox_その他の設計者_設計者_2_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.DataField = "その他の設計者/設計者[2]/資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Left = 2.211811!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Name = "TextBox_その他の設計者_設計者_2_資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Top = 6.820394!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Width = 0.4680002!
        '
        'Label118
        '
        Me.Label118.Height = 0.1599991!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 3.903811!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label118.Text = "（"
        Me.Label118.Top = 6.820401!
        Me.Label118.Width = 0.2!
        '
        'Label119
        '
        Me.Label119.Height = 0.1599991!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.968811!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label119.Text = "）"
        Me.Label119.Top = 6.820401!
        Me.Label119.Width = 0.1250006!
        '
        'Label120
        '
        Me.Label120.Height = 0.1599991!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 2.679811!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label120.Text = "）建築士事務所"
        Me.Label120.Top = 7.140393!
        Me.Label120.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.DataField = "その他の設計者/設計者[2]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Left = 2.211811!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Top = 7.140393!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Width = 0.468!
        '
        'Label121
        '
        Me.Label121.Height = 0.1599991!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 3.903811!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label121.Text = "（"
        Me.Label121.Top = 7.140393!
        Me.Label121.Width = 0.2!
        '
        'Label122
        '
        Me.Label122.Height = 0.1599991!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.754812!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label122.Text = "）"
        Me.Label122.Top = 7.140387!
        Me.Label122.Width = 0.1!
        '
        'TextBox_その他の設計者_設計者_3_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.DataField = "その他の設計者/設計者[3]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Left = 4.10393!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_3_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Top = 8.450321!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Width = 0.865!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 5.51093!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 8.450321!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 1.414!
        '
        'Label123
        '
        Me.Label123.Height = 0.1599998!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 4.862929!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label123.Text = "知事登録第"
        Me.Label123.Top = 8.770306!
        Me.Label123.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Left = 4.10393!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Top = 8.770306!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Width = 0.6590004!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 5.518929!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 8.770306!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 1.414!
        '
        'Label124
        '
        Me.Label124.Height = 0.1599991!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 6.912686!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label124.Text = "号"
        Me.Label124.Top = 8.770308!
        Me.Label124.Width = 0.1989999!
        '
        'TextBox_その他の設計者_設計者_3_氏名
        '
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 2.011929!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 8.610321!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 5.884828!
        '
        'Label125
        '
        Me.Label125.Height = 0.1599991!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 2.67993!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label125.Text = "）建築士"
        Me.Label125.Top = 8.450321!
        Me.Label125.Width = 1.224!
        '
        'Label126
        '
        Me.Label126.Height = 0.1599991!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 6.912686!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label126.Text = "号"
        Me.Label126.Top = 8.450315!
        Me.Label126.Width = 0.1989999!
        '
        'Label127
        '
        Me.Label127.Height = 0.1599998!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 5.09393!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label127.Text = "登録第"
        Me.Label127.Top = 8.450321!
        Me.Label127.Width = 0.4169993!
        '
        'TextBox_その他の設計者_設計者_3_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 2.21193!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 8.450313!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 0.4680002!
        '
        'Label128
        '
        Me.Label128.Height = 0.1599991!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.90393!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label128.Text = "（"
        Me.Label128.Top = 8.450321!
        Me.Label128.Width = 0.2!
        '
        'Label129
        '
        Me.Label129.Height = 0.1599991!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.968929!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label129.Text = "）"
        Me.Label129.Top = 8.450321!
        Me.Label129.Width = 0.1250006!
        '
        'Label130
        '
        Me.Label130.Height = 0.1599991!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.679929!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label130.Text = "）建築士事務所"
        Me.Label130.Top = 8.770313!
        Me.Label130.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 2.211929!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 8.770313!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 0.468!
        '
        'Label131
        '
        Me.Label131.Height = 0.1599991!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 3.903929!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label131.Text = "（"
        Me.Label131.Top = 8.770313!
        Me.Label131.Width = 0.2!
        '
        'Label132
        '
        Me.Label132.Height = 0.1599991!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.762929!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label132.Text = "）"
        Me.Label132.Top = 8.770306!
        Me.Label132.Width = 0.1!
        '
        'TextBox_工作物の概要_用途名称
        '
        Me.TextBox_工作物の概要_用途名称.CanGrow = False
        Me.TextBox_工作物の概要_用途名称.DataField = "工作物の概要/用途名称"
        Me.TextBox_工作物の概要_用途名称.Height = 0.258!
        Me.TextBox_工作物の概要_用途名称.Left = 2.176378!
        Me.TextBox_工作物の概要_用途名称.Name = "TextBox_工作物の概要_用途名称"
        Me.TextBox_工作物の概要_用途名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-c" & _
            "har-set: 128"
        Me.TextBox_工作物の概要_用途名称.Text = Nothing
        Me.TextBox_工作物の概要_用途名称.Top = 12.73945!
        Me.TextBox_工作物の概要_用途名称.Width = 5.720079!
        '
        'Label95
        '
        Me.Label95.Height = 0.1599991!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 1.991551!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label95.Text = "（"
        Me.Label95.Top = 1.83811!
        Me.Label95.Width = 0.2!
        '
        'Label106
        '
        Me.Label106.Height = 0.1599991!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 1.991551!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label106.Text = "（"
        Me.Label106.Top = 2.15811!
        Me.Label106.Width = 0.2!
        '
        'Label116
        '
        Me.Label116.Height = 0.1599991!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.995096!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = "（"
        Me.Label116.Top = 3.482134!
        Me.Label116.Width = 0.2!
        '
        'Label133
        '
        Me.Label133.Height = 0.1599991!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 1.995096!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label133.Text = "（"
        Me.Label133.Top = 3.802135!
        Me.Label133.Width = 0.2!
        '
        'Label134
        '
        Me.Label134.Height = 0.1599991!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 2.01212!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label134.Text = "（"
        Me.Label134.Top = 5.236309!
        Me.Label134.Width = 0.2!
        '
        'Label135
        '
        Me.Label135.Height = 0.1599991!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 2.012119!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label135.Text = "（"
        Me.Label135.Top = 5.556309!
        Me.Label135.Width = 0.2!
        '
        'Label138
        '
        Me.Label138.Height = 0.1599991!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 2.011811!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label138.Text = "（"
        Me.Label138.Top = 6.820401!
        Me.Label138.Width = 0.2!
        '
        'Label140
        '
        Me.Label140.Height = 0.1599991!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 2.011811!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label140.Text = "（"
        Me.Label140.Top = 7.140403!
        Me.Label140.Width = 0.2!
        '
        'Label141
        '
        Me.Label141.Height = 0.1599991!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 2.01193!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label141.Text = "（"
        Me.Label141.Top = 8.450321!
        Me.Label141.Width = 0.2!
        '
        'Label142
        '
        Me.Label142.Height = 0.1599991!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 2.011929!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label142.Text = "（"
        Me.Label142.Top = 8.77032!
        Me.Label142.Width = 0.2!
        '
        'Label143
        '
        Me.Label143.Height = 0.16!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 1.739599!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label143.Text = "申請部分"
        Me.Label143.Top = 13.32023!
        Me.Label143.Width = 1.43!
        '
        'Label144
        '
        Me.Label144.Height = 0.16!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.348598!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label144.Text = "申請以外の部分"
        Me.Label144.Top = 13.32023!
        Me.Label144.Width = 1.557!
        '
        'Label146
        '
        Me.Label146.Height = 0.16!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 5.097599!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label146.Text = "合計"
        Me.Label146.Top = 13.32023!
        Me.Label146.Width = 1.486!
        '
        'Label147
        '
        Me.Label147.Height = 0.1599991!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 0.6783465!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label147.Text = "【ﾊ.用途地域】"
        Me.Label147.Top = 12.10741!
        Me.Label147.Width = 0.855!
        '
        'Label148
        '
        Me.Label148.Height = 0.1599991!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.6783465!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label148.Text = "【ﾆ.その他の区域又は地区】"
        Me.Label148.Top = 12.26741!
        Me.Label148.Width = 1.793!
        '
        'TextBox_敷地の位置_用途地域
        '
        Me.TextBox_敷地の位置_用途地域.CanGrow = False
        Me.TextBox_敷地の位置_用途地域.DataField = "敷地の位置/用途地域"
        Me.TextBox_敷地の位置_用途地域.Height = 0.1599991!
        Me.TextBox_敷地の位置_用途地域.Left = 1.990945!
        Me.TextBox_敷地の位置_用途地域.MultiLine = False
        Me.TextBox_敷地の位置_用途地域.Name = "TextBox_敷地の位置_用途地域"
        Me.TextBox_敷地の位置_用途地域.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_用途地域.Text = Nothing
        Me.TextBox_敷地の位置_用途地域.Top = 12.10726!
        Me.TextBox_敷地の位置_用途地域.Width = 5.885434!
        '
        'TextBox_敷地の位置_その他の区域又は地区
        '
        Me.TextBox_敷地の位置_その他の区域又は地区.CanGrow = False
        Me.TextBox_敷地の位置_その他の区域又は地区.DataField = "敷地の位置/その他の区域又は地区"
        Me.TextBox_敷地の位置_その他の区域又は地区.Height = 0.1599989!
        Me.TextBox_敷地の位置_その他の区域又は地区.Left = 2.140158!
        Me.TextBox_敷地の位置_その他の区域又は地区.MultiLine = False
        Me.TextBox_敷地の位置_その他の区域又は地区.Name = "TextBox_敷地の位置_その他の区域又は地区"
        Me.TextBox_敷地の位置_その他の区域又は地区.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_敷地の位置_その他の区域又は地区.Text = Nothing
        Me.TextBox_敷地の位置_その他の区域又は地区.Top = 12.26724!
        Me.TextBox_敷地の位置_その他の区域又は地区.Width = 5.73937!
        '
        'TextBox_許可等_許可等_2
        '
        Me.TextBox_許可等_許可等_2.CanGrow = False
        Me.TextBox_許可等_許可等_2.Height = 0.3608707!
        Me.TextBox_許可等_許可等_2.Left = 0.7459692!
        Me.TextBox_許可等_許可等_2.Name = "TextBox_許可等_許可等_2"
        Me.TextBox_許可等_許可等_2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_許可等_許可等_2.Text = Nothing
        Me.TextBox_許可等_許可等_2.Top = 15.97591!
        Me.TextBox_許可等_許可等_2.Width = 7.123135!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3})
        Me.PageHeader.Height = 0.3937008!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937008!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.876379!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        '確認申請書_工作物2_第2面
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.27008!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_築造主_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_代理者_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_設計者_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_その他の設計者_設計者_2_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
