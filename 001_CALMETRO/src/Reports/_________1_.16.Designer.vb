Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports DZ = CALMETRO.My.Resources

Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ:
    '  以下のプロシージャは、コンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.DataField = "その他の設計者/設計者[1]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Left = 2.045276!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Top = 7.288578!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.Width = 0.468!
        '
        'TextBox_その他の設計者_設計者_1_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.DataField = "その他の設計者/設計者[1]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_1_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Top = 6.968585!
        Me.TextBox_その他の設計者_設計者_1_資格_建設業許可.Width = 0.6270003!
        '
        'TextBox_その他の設計者_設計者_1_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.DataField = "その他の設計者/設計者[1]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Left = 5.320274!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Name = "TextBox_その他の設計者_設計者_1_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Top = 6.968585!
        Me.TextBox_その他の設計者_設計者_1_資格_登録番号.Width = 1.429002!
        '
        'Label60
        '
        Me.Label60.Height = 0.1599998!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 4.664276!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label60.Text = "知事登録第"
        Me.Label60.Top = 7.288578!
        Me.Label60.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[1]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Top = 7.288578!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_建設業許可.Width = 0.6269999!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[1]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Left = 5.320274!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Top = 7.288578!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_登録番号.Width = 1.429002!
        '
        'Label69
        '
        Me.Label69.Height = 0.1599991!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.749275!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label69.Text = "号"
        Me.Label69.Top = 7.288578!
        Me.Label69.Width = 0.1989999!
        '
        'Label70
        '
        Me.Label70.Height = 0.1599991!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 6.749275!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label70.Text = "号"
        Me.Label70.Top = 6.968585!
        Me.Label70.Width = 0.1989999!
        '
        'Label71
        '
        Me.Label71.Height = 0.1599999!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.664276!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label71.Text = "登録第"
        Me.Label71.Top = 6.968585!
        Me.Label71.Width = 0.6559987!
        '
        'Label72
        '
        Me.Label72.Height = 0.1599991!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 3.737277!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label72.Text = "（"
        Me.Label72.Top = 6.968585!
        Me.Label72.Width = 0.2!
        '
        'Label73
        '
        Me.Label73.Height = 0.1599991!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.564275!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label73.Text = "）"
        Me.Label73.Top = 6.968585!
        Me.Label73.Width = 0.1!
        '
        'Label74
        '
        Me.Label74.Height = 0.1599991!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.737277!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label74.Text = "（"
        Me.Label74.Top = 7.288578!
        Me.Label74.Width = 0.2!
        '
        'Label75
        '
        Me.Label75.Height = 0.1599991!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.564275!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label75.Text = "）"
        Me.Label75.Top = 7.288578!
        Me.Label75.Width = 0.1!
        '
        'TextBox_その他の設計者_設計者_2_氏名
        '
        Me.TextBox_その他の設計者_設計者_2_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_氏名.DataField = "その他の設計者/設計者[2]/氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_氏名.Left = 1.845276!
        Me.TextBox_その他の設計者_設計者_2_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_氏名.Name = "TextBox_その他の設計者_設計者_2_氏名"
        Me.TextBox_その他の設計者_設計者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_氏名.Top = 8.684488!
        Me.TextBox_その他の設計者_設計者_2_氏名.Width = 6.020079!
        '
        'Label83
        '
        Me.Label83.Height = 0.1599991!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 2.513278!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label83.Text = "）建築士"
        Me.Label83.Top = 8.524488!
        Me.Label83.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_2_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_2_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.DataField = "その他の設計者/設計者[2]/資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Left = 2.045277!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Name = "TextBox_その他の設計者_設計者_2_資格_種別"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Top = 8.524488!
        Me.TextBox_その他の設計者_設計者_2_資格_種別.Width = 0.4680002!
        '
        'Label84
        '
        Me.Label84.Height = 0.1599991!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 2.513278!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label84.Text = "）建築士事務所"
        Me.Label84.Top = 8.844481!
        Me.Label84.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.DataField = "その他の設計者/設計者[2]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Left = 2.045277!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Top = 8.844481!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_種別.Width = 0.468!
        '
        'TextBox_その他の設計者_設計者_2_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.DataField = "その他の設計者/設計者[2]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_2_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Top = 8.524488!
        Me.TextBox_その他の設計者_設計者_2_資格_建設業許可.Width = 0.6270003!
        '
        'TextBox_その他の設計者_設計者_2_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.DataField = "その他の設計者/設計者[2]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Left = 5.320275!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Name = "TextBox_その他の設計者_設計者_2_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Top = 8.524488!
        Me.TextBox_その他の設計者_設計者_2_資格_登録番号.Width = 1.429002!
        '
        'Label85
        '
        Me.Label85.Height = 0.1599998!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.664276!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label85.Text = "知事登録第"
        Me.Label85.Top = 8.844481!
        Me.Label85.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[2]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Top = 8.844481!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_建設業許可.Width = 0.6269999!
        '
        'TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[2]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Left = 5.320275!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Top = 8.844481!
        Me.TextBox_その他の設計者_設計者_2_建築士事務所名_登録番号.Width = 1.429002!
        '
        'Label86
        '
        Me.Label86.Height = 0.1599991!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 6.749277!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label86.Text = "号"
        Me.Label86.Top = 8.844481!
        Me.Label86.Width = 0.1989999!
        '
        'Label87
        '
        Me.Label87.Height = 0.1599991!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 6.749277!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label87.Text = "号"
        Me.Label87.Top = 8.524488!
        Me.Label87.Width = 0.1989999!
        '
        'Label88
        '
        Me.Label88.Height = 0.1599999!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 4.664276!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label88.Text = "登録第"
        Me.Label88.Top = 8.524488!
        Me.Label88.Width = 0.6559987!
        '
        'Label99
        '
        Me.Label99.Height = 0.1599991!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 3.737278!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label99.Text = "（"
        Me.Label99.Top = 8.524488!
        Me.Label99.Width = 0.2!
        '
        'Label100
        '
        Me.Label100.Height = 0.1599991!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 4.564276!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label100.Text = "）"
        Me.Label100.Top = 8.524488!
        Me.Label100.Width = 0.1!
        '
        'Label101
        '
        Me.Label101.Height = 0.1599991!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 3.737278!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label101.Text = "（"
        Me.Label101.Top = 8.844481!
        Me.Label101.Width = 0.2!
        '
        'Label102
        '
        Me.Label102.Height = 0.1599991!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 4.564276!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label102.Text = "）"
        Me.Label102.Top = 8.844481!
        Me.Label102.Width = 0.1!
        '
        'TextBox_その他の設計者_設計者_3_氏名
        '
        Me.TextBox_その他の設計者_設計者_3_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_氏名.DataField = "その他の設計者/設計者[3]/氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_氏名.Left = 1.845275!
        Me.TextBox_その他の設計者_設計者_3_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_氏名.Name = "TextBox_その他の設計者_設計者_3_氏名"
        Me.TextBox_その他の設計者_設計者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_3_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_氏名.Top = 10.2656!
        Me.TextBox_その他の設計者_設計者_3_氏名.Width = 6.02008!
        '
        'Label106
        '
        Me.Label106.Height = 0.1599991!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.513277!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label106.Text = "）建築士"
        Me.Label106.Top = 10.10559!
        Me.Label106.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_3_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_3_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.DataField = "その他の設計者/設計者[3]/資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Left = 2.045276!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Name = "TextBox_その他の設計者_設計者_3_資格_種別"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Top = 10.10559!
        Me.TextBox_その他の設計者_設計者_3_資格_種別.Width = 0.4680002!
        '
        'Label107
        '
        Me.Label107.Height = 0.1599991!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.513277!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label107.Text = "）建築士事務所"
        Me.Label107.Top = 10.42559!
        Me.Label107.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.DataField = "その他の設計者/設計者[3]/建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Left = 2.045276!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_種別"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Top = 10.42559!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_種別.Width = 0.468!
        '
        'TextBox_その他の設計者_設計者_3_資格_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.DataField = "その他の設計者/設計者[3]/資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Name = "TextBox_その他の設計者_設計者_3_資格_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Top = 10.10559!
        Me.TextBox_その他の設計者_設計者_3_資格_建設業許可.Width = 0.6270003!
        '
        'TextBox_その他の設計者_設計者_3_資格_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.DataField = "その他の設計者/設計者[3]/資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Left = 5.320275!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Name = "TextBox_その他の設計者_設計者_3_資格_登録番号"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Top = 10.10559!
        Me.TextBox_その他の設計者_設計者_3_資格_登録番号.Width = 1.429002!
        '
        'Label109
        '
        Me.Label109.Height = 0.1599998!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 4.664276!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label109.Text = "知事登録第"
        Me.Label109.Top = 10.42559!
        Me.Label109.Width = 0.6559992!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.DataField = "その他の設計者/設計者[3]/建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Left = 3.937276!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Top = 10.42559!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_建設業許可.Width = 0.6269999!
        '
        'TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号
        '
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.DataField = "その他の設計者/設計者[3]/建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Left = 5.320275!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Name = "TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Top = 10.42559!
        Me.TextBox_その他の設計者_設計者_3_建築士事務所名_登録番号.Width = 1.429002!
        '
        'Label110
        '
        Me.Label110.Height = 0.1599991!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 6.749276!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label110.Text = "号"
        Me.Label110.Top = 10.42559!
        Me.Label110.Width = 0.1989999!
        '
        'Label111
        '
        Me.Label111.Height = 0.1599991!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 6.749276!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label111.Text = "号"
        Me.Label111.Top = 10.10559!
        Me.Label111.Width = 0.1989999!
        '
        'Label112
        '
        Me.Label112.Height = 0.1599999!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 4.664276!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label112.Text = "登録第"
        Me.Label112.Top = 10.10559!
        Me.Label112.Width = 0.6559987!
        '
        'Label113
        '
        Me.Label113.Height = 0.1599991!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 3.737277!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label113.Text = "（"
        Me.Label113.Top = 10.10559!
        Me.Label113.Width = 0.2!
        '
        'Label114
        '
        Me.Label114.Height = 0.1599991!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 4.564276!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label114.Text = "）"
        Me.Label114.Top = 10.10559!
        Me.Label114.Width = 0.1!
        '
        'Label115
        '
        Me.Label115.Height = 0.1599991!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 3.737277!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label115.Text = "（"
        Me.Label115.Top = 10.42559!
        Me.Label115.Width = 0.2!
        '
        'Label116
        '
        Me.Label116.Height = 0.1599991!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 4.564276!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label116.Text = "）"
        Me.Label116.Top = 10.42559!
        Me.Label116.Width = 0.1!
        '
        'Label117
        '
        Me.Label117.Height = 0.16!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 2.076007!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label117.Text = "（"
        Me.Label117.Top = 15.08849!
        Me.Label117.Width = 0.17!
        '
        'TextBox_工作物の概要_2_工作物の数_申請部分
        '
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.CanGrow = False
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.DataField = "工作物の概要/工作物の数_申請部分"
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Height = 0.1599989!
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Left = 2.246007!
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.MultiLine = False
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Name = "TextBox_工作物の概要_2_工作物の数_申請部分"
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Text = Nothing
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Top = 15.08849!
        Me.TextBox_工作物の概要_2_工作物の数_申請部分.Width = 1.377!
        '
        'Label177
        '
        Me.Label177.Height = 0.1599894!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.623008!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label177.Text = "）"
        Me.Label177.Top = 15.08849!
        Me.Label177.Width = 0.1079998!
        '
        'Label178
        '
        Me.Label178.Height = 0.1599894!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 3.731007!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label178.Text = "（"
        Me.Label178.Top = 15.08849!
        Me.Label178.Width = 0.1699998!
        '
        'TextBox_工作物の概要_2_工作物の数_申請以外の部分
        '
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.CanGrow = False
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.DataField = "工作物の概要/工作物の数_申請以外の部分"
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Height = 0.1599998!
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Left = 3.901008!
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.MultiLine = False
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Name = "TextBox_工作物の概要_2_工作物の数_申請以外の部分"
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Text = Nothing
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Top = 15.08849!
        Me.TextBox_工作物の概要_2_工作物の数_申請以外の部分.Width = 1.372!
        '
        'Label179
        '
        Me.Label179.Height = 0.1599894!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 5.273007!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label179.Text = "）"
        Me.Label179.Top = 15.08849!
        Me.Label179.Width = 0.1079998!
        '
        'Label180
        '
        Me.Label180.Height = 0.1599894!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 5.381007!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label180.Text = "（"
        Me.Label180.Top = 15.08849!
        Me.Label180.Width = 0.1699998!
        '
        'TextBox_工作物の概要_2_工作物の数_合計
        '
        Me.TextBox_工作物の概要_2_工作物の数_合計.CanGrow = False
        Me.TextBox_工作物の概要_2_工作物の数_合計.DataField = "工作物の概要/工作物の数_合計"
        Me.TextBox_工作物の概要_2_工作物の数_合計.Height = 0.1599979!
        Me.TextBox_工作物の概要_2_工作物の数_合計.Left = 5.551007!
        Me.TextBox_工作物の概要_2_工作物の数_合計.MultiLine = False
        Me.TextBox_工作物の概要_2_工作物の数_合計.Name = "TextBox_工作物の概要_2_工作物の数_合計"
        Me.TextBox_工作物の概要_2_工作物の数_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char" & _
            "-set: 128"
        Me.TextBox_工作物の概要_2_工作物の数_合計.Text = Nothing
        Me.TextBox_工作物の概要_2_工作物の数_合計.Top = 15.08849!
        Me.TextBox_工作物の概要_2_工作物の数_合計.Width = 1.52!
        '
        'TextBox_工作物の概要_2_用途名称
        '
        Me.TextBox_工作物の概要_2_用途名称.CanGrow = False
        Me.TextBox_工作物の概要_2_用途名称.DataField = "工作物の概要/用途名称"
        Me.TextBox_工作物の概要_2_用途名称.Height = 0.2370031!
        Me.TextBox_工作物の概要_2_用途名称.Left = 2.364975!
        Me.TextBox_工作物の概要_2_用途名称.Name = "TextBox_工作物の概要_2_用途名称"
        Me.TextBox_工作物の概要_2_用途名称.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; white-space: nowrap; ddo-char-s" & _
            "et: 128"
        Me.TextBox_工作物の概要_2_用途名称.Text = Nothing
        Me.TextBox_工作物の概要_2_用途名称.Top = 14.205!
        Me.TextBox_工作物の概要_2_用途名称.Width = 5.518898!
        '
        'TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式
        '
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.CanGrow = False
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.DataField = "TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式"
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Height = 0.19!
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Left = 0.5905512!
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.MultiLine = False
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Name = "TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式"
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Style = "font-family: ＭＳ 明朝; font-size: 9.765pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Text = "規則別記第十二号様式（第三条、第三条の三、第十一条の三関係）（Ａ４）"
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Top = 0.0!
        Me.TextBox_検査機関名_確認申請書_工作物2_築造計画概要書様式.Width = 5.52!
        '
        'TextBox_検査機関名_機関名
        '
        Me.TextBox_検査機関名_機関名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_検査機関名_機関名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_検査機関名_機関名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_検査機関名_機関名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_検査機関名_機関名.CanGrow = False
        Me.TextBox_検査機関名_機関名.Height = 0.35!
        Me.TextBox_検査機関名_機関名.Left = 3.943!
        Me.TextBox_検査機関名_機関名.LineSpacing = 9.0!
        Me.TextBox_検査機関名_機関名.MultiLine = False
        Me.TextBox_検査機関名_機関名.Name = "TextBox_検査機関名_機関名"
        Me.TextBox_検査機関名_機関名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; vertical-align: middle; whit" & _
            "e-space: nowrap; ddo-char-set: 128"
        Me.TextBox_検査機関名_機関名.Text = "見本検査株式会社"
        Me.TextBox_検査機関名_機関名.Top = 0.4159999!
        Me.TextBox_検査機関名_機関名.Width = 1.797!
        '
        'TextBox_検査機関名_確認済証接頭語
        '
        Me.TextBox_検査機関名_確認済証接頭語.Height = 0.35!
        Me.TextBox_検査機関名_確認済証接頭語.Left = 5.975591!
        Me.TextBox_検査機関名_確認済証接頭語.Name = "TextBox_検査機関名_確認済証接頭語"
        Me.TextBox_検査機関名_確認済証接頭語.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: left; vertical-align: middle; ddo-ch" & _
            "ar-set: 128"
        Me.TextBox_検査機関名_確認済証接頭語.Text = "MHK"
        Me.TextBox_検査機関名_確認済証接頭語.Top = 1.116142!
        Me.TextBox_検査機関名_確認済証接頭語.Width = 0.4122046!
        '
        'Label119
        '
        Me.Label119.Height = 0.1599979!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 5.551006!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label119.Text = "合計"
        Me.Label119.Top = 14.76849!
        Me.Label119.Width = 1.52!
        '
        'Label121
        '
        Me.Label121.Height = 0.1599989!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.246006!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label121.Text = "申請部分"
        Me.Label121.Top = 14.76849!
        Me.Label121.Width = 1.377!
        '
        'Label144
        '
        Me.Label144.Height = 0.1599998!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.901007!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; ddo-char-set: 128"
        Me.Label144.Text = "申請以外の部分"
        Me.Label144.Top = 14.76849!
        Me.Label144.Width = 1.372!
        '
        'Label166
        '
        Me.Label166.Height = 0.1599991!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 1.845276!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label166.Text = "（"
        Me.Label166.Top = 3.61701!
        Me.Label166.Width = 0.2!
        '
        'Label167
        '
        Me.Label167.Height = 0.1599991!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 1.845276!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label167.Text = "（"
        Me.Label167.Top = 3.937009!
        Me.Label167.Width = 0.2!
        '
        'Label168
        '
        Me.Label168.Height = 0.1599991!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 1.845276!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label168.Text = "（"
        Me.Label168.Top = 5.239845!
        Me.Label168.Width = 0.2!
        '
        'Label169
        '
        Me.Label169.Height = 0.1599991!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 1.845276!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label169.Text = "（"
        Me.Label169.Top = 5.559845!
        Me.Label169.Width = 0.2!
        '
        'Label170
        '
        Me.Label170.Height = 0.1599991!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 1.845276!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label170.Text = "（"
        Me.Label170.Top = 6.968585!

    End Sub

End Class
End Namespace
