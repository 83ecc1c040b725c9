Namespace Reports
Partial Public Class 確認申請書_昇降機_第2面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextBox_設置者_氏名.Height = 0.247003!
        Me.TextBox_設置者_氏名.Left = 1.991732!
        Me.TextBox_設置者_氏名.Name = "TextBox_設置者_氏名"
        Me.TextBox_設置者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設置者_氏名.Text = Nothing
        Me.TextBox_設置者_氏名.Top = 0.6889764!
        Me.TextBox_設置者_氏名.Width = 5.882465!
        '
        'Line2
        '
        Me.Line2.Height = 0.0009999275!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.552942!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.552942!
        Me.Line2.Y2 = 1.553942!
        '
        'Label13
        '
        Me.Label13.Height = 0.1599894!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5937008!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label13.Text = "【4.工事施工者】"
        Me.Label13.Top = 9.872758!
        Me.Label13.Width = 1.085!
        '
        'Label20
        '
        Me.Label20.Height = 0.1599991!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0.7485198!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label20.Text = "【ﾍ.電話番号】"
        Me.Label20.Top = 2.814794!
        Me.Label20.Width = 0.855!
        '
        'Label21
        '
        Me.Label21.Height = 0.159999!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.7485198!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label21.Text = "【ﾛ.氏　　名】"
        Me.Label21.Top = 1.927794!
        Me.Label21.Width = 0.855!
        '
        'Label22
        '
        Me.Label22.Height = 0.1599991!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 0.7485198!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label22.Text = "【ﾊ.建築士事務所名】"
        Me.Label22.Top = 2.087796!
        Me.Label22.Width = 1.245!
        '
        'Label23
        '
        Me.Label23.Height = 0.1599991!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.7485198!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label23.Text = "【ﾆ.郵便番号】"
        Me.Label23.Top = 2.407799!
        Me.Label23.Width = 0.855!
        '
        'Label24
        '
        Me.Label24.Height = 0.1599991!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.7485198!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label24.Text = "【ﾎ.所 在 地】"
        Me.Label24.Top = 2.567796!
        Me.Label24.Width = 0.855!
        '
        'Label25
        '
        Me.Label25.Height = 0.159999!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.7485198!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label25.Text = "【ｲ.資　　格】"
        Me.Label25.Top = 1.767797!
        Me.Label25.Width = 0.855!
        '
        'TextBox_代理者_電話番号
        '
        Me.TextBox_代理者_電話番号.CanGrow = False
        Me.TextBox_代理者_電話番号.DataField = "代理者/電話番号"
        Me.TextBox_代理者_電話番号.Height = 0.1599991!
        Me.TextBox_代理者_電話番号.Left = 1.99252!
        Me.TextBox_代理者_電話番号.MultiLine = False
        Me.TextBox_代理者_電話番号.Name = "TextBox_代理者_電話番号"
        Me.TextBox_代理者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_電話番号.Text = Nothing
        Me.TextBox_代理者_電話番号.Top = 2.814794!
        Me.TextBox_代理者_電話番号.Width = 5.882481!
        '
        'TextBox_代理者_所在地
        '
        Me.TextBox_代理者_所在地.CanGrow = False
        Me.TextBox_代理者_所在地.Height = 0.247003!
        Me.TextBox_代理者_所在地.Left = 1.99352!
        Me.TextBox_代理者_所在地.Name = "TextBox_代理者_所在地"
        Me.TextBox_代理者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_代理者_所在地.Text = Nothing
        Me.TextBox_代理者_所在地.Top = 2.566796!
        Me.TextBox_代理者_所在地.Width = 5.880497!
        '
        'TextBox_代理者_郵便番号
        '
        Me.TextBox_代理者_郵便番号.CanGrow = False
        Me.TextBox_代理者_郵便番号.DataField = "代理者/郵便番号"
        Me.TextBox_代理者_郵便番号.Height = 0.1599991!
        Me.TextBox_代理者_郵便番号.Left = 1.99352!
        Me.TextBox_代理者_郵便番号.MultiLine = False
        Me.TextBox_代理者_郵便番号.Name = "TextBox_代理者_郵便番号"
        Me.TextBox_代理者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_郵便番号.Text = Nothing
        Me.TextBox_代理者_郵便番号.Top = 2.406796!
        Me.TextBox_代理者_郵便番号.Width = 5.880497!
        '
        'TextBox_代理者_建築士事務所名_事務所名
        '
        Me.TextBox_代理者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_事務所名.DataField = "代理者/建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_事務所名.Left = 1.99352!
        Me.TextBox_代理者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_事務所名.Name = "TextBox_代理者_建築士事務所名_事務所名"
        Me.TextBox_代理者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_事務所名.Top = 2.246798!
        Me.TextBox_代理者_建築士事務所名_事務所名.Width = 5.880497!
        '
        'Label33
        '
        Me.Label33.Height = 0.1599991!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.5925197!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label33.Text = "【2.代理者】"
        Me.Label33.Top = 1.607797!
        Me.Label33.Width = 0.805!
        '
        'Line7
        '
        Me.Line7.Height = 0.0009989738!
        Me.Line7.Left = 0.5905512!
        Me.Line7.LineWeight = 1!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.02494!
        Me.Line7.Width = 7.283464!
        Me.Line7.X1 = 0.5905512!
        Me.Line7.X2 = 7.874016!
        Me.Line7.Y1 = 3.02494!
        Me.Line7.Y2 = 3.025939!
        '
        'Label40
        '
        Me.Label40.Height = 0.1599998!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.7497005!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label40.Text = "【ﾄ.作成した設計図書】"
        Me.Label40.Top = 4.606023!
        Me.Label40.Width = 1.78!
        '
        'Label47
        '
        Me.Label47.Height = 0.1599991!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.5937008!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label47.Text = "【3.設計者】"
        Me.Label47.Top = 3.081026!
        Me.Label47.Width = 0.805!
        '
        'Line8
        '
        Me.Line8.Height = 0.001001358!
        Me.Line8.Left = 0.5905512!
        Me.Line8.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.910947!
        Me.Line8.Width = 7.283464!
        Me.Line8.X1 = 0.5905512!
        Me.Line8.X2 = 7.874016!
        Me.Line8.Y1 = 4.910947!
        Me.Line8.Y2 = 4.911948!
        '
        'Line9
        '
        Me.Line9.Height = 0.0001859665!
        Me.Line9.Left = 0.59063!
        Me.Line9.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 6.647768!
        Me.Line9.Width = 7.283465!
        Me.Line9.X1 = 0.59063!
        Me.Line9.X2 = 7.874095!
        Me.Line9.Y1 = 6.647768!
        Me.Line9.Y2 = 6.647954!
        '
        'Label62
        '
        Me.Label62.Height = 0.1599991!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0.6877009!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label62.Text = "（代表となる設計者）"
        Me.Label62.Top = 3.241024!
        Me.Label62.Width = 1.307!
        '
        'Label61
        '
        Me.Label61.Height = 0.1599989!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.6874017!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label61.Text = "（その他の設計者）"
        Me.Label61.Top = 4.973939!
        Me.Label61.Width = 1.307!
        '
        'Line10
        '
        Me.Line10.Height = 0.001000404!
        Me.Line10.Left = 0.5905512!
        Me.Line10.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 8.237829!
        Me.Line10.Width = 7.283464!
        Me.Line10.X1 = 0.5905512!
        Me.Line10.X2 = 7.874016!
        Me.Line10.Y1 = 8.237829!
        Me.Line10.Y2 = 8.23883!
        '
        'Line11
        '
        Me.Line11.Height = 0.0009994507!
        Me.Line11.Left = 0.5906185!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 9.815758!
        Me.Line11.Width = 7.283465!
        Me.Line11.X1 = 0.5906185!
        Me.Line11.X2 = 7.874084!
        Me.Line11.Y1 = 9.815758!
        Me.Line11.Y2 = 9.816757!
        '
        'TextBox_代理者_資格_建設業許可
        '
        Me.TextBox_代理者_資格_建設業許可.CanGrow = False
        Me.TextBox_代理者_資格_建設業許可.DataField = "代理者/資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_代理者_資格_建設業許可.Left = 4.08552!
        Me.TextBox_代理者_資格_建設業許可.MultiLine = False
        Me.TextBox_代理者_資格_建設業許可.Name = "TextBox_代理者_資格_建設業許可"
        Me.TextBox_代理者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_資格_建設業許可.Text = Nothing
        Me.TextBox_代理者_資格_建設業許可.Top = 1.766803!
        Me.TextBox_代理者_資格_建設業許可.Width = 0.8649998!
        '
        'TextBox_代理者_資格_登録番号
        '
        Me.TextBox_代理者_資格_登録番号.CanGrow = False
        Me.TextBox_代理者_資格_登録番号.DataField = "代理者/資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Height = 0.1599989!
        Me.TextBox_代理者_資格_登録番号.Left = 5.47652!
        Me.TextBox_代理者_資格_登録番号.MultiLine = False
        Me.TextBox_代理者_資格_登録番号.Name = "TextBox_代理者_資格_登録番号"
        Me.TextBox_代理者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_資格_登録番号.Text = Nothing
        Me.TextBox_代理者_資格_登録番号.Top = 1.766797!
        Me.TextBox_代理者_資格_登録番号.Width = 1.343!
        '
        'Label27
        '
        Me.Label27.Height = 0.1599998!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.82052!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label27.Text = "知事登録第"
        Me.Label27.Top = 2.086795!
        Me.Label27.Width = 0.6559992!
        '
        'TextBox_代理者_建築士事務所名_建設業許可
        '
        Me.TextBox_代理者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.DataField = "代理者/建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Left = 4.08552!
        Me.TextBox_代理者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.Name = "TextBox_代理者_建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_建設業許可.Top = 2.086795!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_代理者_建築士事務所名_登録番号
        '
        Me.TextBox_代理者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_登録番号.DataField = "代理者/建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_登録番号.Left = 5.47652!
        Me.TextBox_代理者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_登録番号.Name = "TextBox_代理者_建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_登録番号.Top = 2.086797!
        Me.TextBox_代理者_建築士事務所名_登録番号.Width = 1.343!
        '
        'Label28
        '
        Me.Label28.Height = 0.1599991!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.819521!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "号"
        Me.Label28.Top = 2.086797!
        Me.Label28.Width = 0.1989999!
        '
        'TextBox_代理者_氏名
        '
        Me.TextBox_代理者_氏名.CanGrow = False
        Me.TextBox_代理者_氏名.DataField = "代理者/氏名"
        Me.TextBox_代理者_氏名.Height = 0.1599991!
        Me.TextBox_代理者_氏名.Left = 1.99352!
        Me.TextBox_代理者_氏名.MultiLine = False
        Me.TextBox_代理者_氏名.Name = "TextBox_代理者_氏名"
        Me.TextBox_代理者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_氏名.Text = Nothing
        Me.TextBox_代理者_氏名.Top = 1.926797!
        Me.TextBox_代理者_氏名.Width = 5.880497!
        '
        'Label29
        '
        Me.Label29.Height = 0.1599991!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.66152!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "）建築士"
        Me.Label29.Top = 1.766803!
        Me.Label29.Width = 1.224!
        '
        'Label30
        '
        Me.Label30.Height = 0.1599991!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.819521!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "号"
        Me.Label30.Top = 1.766794!
        Me.Label30.Width = 0.1989999!
        '
        'Label31
        '
        Me.Label31.Height = 0.1599998!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.050519!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label31.Text = "登録第"
        Me.Label31.Top = 1.766803!
        Me.Label31.Width = 0.4260006!
        '
        'TextBox_代理者_資格_種別
        '
        Me.TextBox_代理者_資格_種別.CanGrow = False
        Me.TextBox_代理者_資格_種別.DataField = "代理者/資格_種別"
        Me.TextBox_代理者_資格_種別.Height = 0.1599991!
        Me.TextBox_代理者_資格_種別.Left = 2.19352!
        Me.TextBox_代理者_資格_種別.MultiLine = False
        Me.TextBox_代理者_資格_種別.Name = "TextBox_代理者_資格_種別"
        Me.TextBox_代理者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_資格_種別.Text = Nothing
        Me.TextBox_代理者_資格_種別.Top = 1.766794!
        Me.TextBox_代理者_資格_種別.Width = 0.4680002!
        '
        'Label32
        '
        Me.Label32.Height = 0.1599991!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.88552!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "（"
        Me.Label32.Top = 1.766803!
        Me.Label32.Width = 0.1999998!
        '
        'Label209
        '
        Me.Label209.Height = 0.1599991!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 4.95052!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label209.Text = "）"
        Me.Label209.Top = 1.766803!
        Me.Label209.Width = 0.0999999!
        '
        'Label210
        '
        Me.Label210.Height = 0.1599991!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.66152!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label210.Text = "）建築士事務所"
        Me.Label210.Top = 2.086802!
        Me.Label210.Width = 1.224!
        '
        'TextBox_代理者_建築士事務所名_種別
        '
        Me.TextBox_代理者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_種別.DataField = "代理者/建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_種別.Left = 2.19352!
        Me.TextBox_代理者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_種別.Name = "TextBox_代理者_建築士事務所名_種別"
        Me.TextBox_代理者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo" &
    "-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_種別.Top = 2.086802!
        Me.TextBox_代理者_建築士事務所名_種別.Width = 0.4679999!
        '
        'Label211
        '
        Me.Label211.Height = 0.1599991!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.88552!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label211.Text = "（"
        Me.Label211.Top = 2.086802!
        Me.Label211.Width = 0.1999998!
        '
        'Label212
        '
        Me.Label212.Height = 0.1599991!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.72052!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label212.Text = "）"
        Me.Label212.Top = 2.086795!
        Me.Label212.Width = 0.0999999!
        '
        'TextBox_設計者_作成又は確認した設計図書
        '
        Me.TextBox_設計者_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_設計者_作成又は確認した設計図書.DataField = "設計者/作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Height = 0.2433248!
        Me.TextBox_設計者_作成又は確認した設計図書.Left = 2.482701!
        Me.TextBox_設計者_作成又は確認した設計図書.Name = "TextBox_設計者_作成又は確認した設計図書"
        Me.TextBox_設計者_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_設計者_作成又は確認した設計図書.Top = 4.605024!
        Me.TextBox_設計者_作成又は確認した設計図書.Width = 5.389316!
        '
        'Label34
        '
        Me.Label34.Height = 0.1599989!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.7497005!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label34.Text = "【ﾍ.電話番号】"
        Me.Label34.Top = 4.446023!
        Me.Label34.Width = 0.855!
        '
        'Label35
        '
        Me.Label35.Height = 0.1599991!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.7497005!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label35.Text = "【ﾛ.氏　　名】"
        Me.Label35.Top = 3.561022!
        Me.Label35.Width = 0.855!
        '
        'Label36
        '
        Me.Label36.Height = 0.1599991!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.7497005!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label36.Text = "【ﾊ.建築士事務所名】"
        Me.Label36.Top = 3.721024!
        Me.Label36.Width = 1.245!
        '
        'Label37
        '
        Me.Label37.Height = 0.1599991!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.7497005!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label37.Text = "【ﾆ.郵便番号】"
        Me.Label37.Top = 4.041027!
        Me.Label37.Width = 0.855!
        '
        'Label38
        '
        Me.Label38.Height = 0.1599989!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.7487006!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label38.Text = "【ﾎ.所 在 地】"
        Me.Label38.Top = 4.200029!
        Me.Label38.Width = 0.855!
        '
        'Label39
        '
        Me.Label39.Height = 0.1599991!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.7497005!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label39.Text = "【ｲ.資　　格】"
        Me.Label39.Top = 3.401025!
        Me.Label39.Width = 0.855!
        '
        'TextBox_設計者_電話番号
        '
        Me.TextBox_設計者_電話番号.CanGrow = False
        Me.TextBox_設計者_電話番号.DataField = "設計者/電話番号"
        Me.TextBox_設計者_電話番号.Height = 0.1599989!
        Me.TextBox_設計者_電話番号.Left = 1.994701!
        Me.TextBox_設計者_電話番号.MultiLine = False
        Me.TextBox_設計者_電話番号.Name = "TextBox_設計者_電話番号"
        Me.TextBox_設計者_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_電話番号.Text = Nothing
        Me.TextBox_設計者_電話番号.Top = 4.446024!
        Me.TextBox_設計者_電話番号.Width = 5.879316!
        '
        'TextBox_設計者_所在地
        '
        Me.TextBox_設計者_所在地.CanGrow = False
        Me.TextBox_設計者_所在地.Height = 0.247003!
        Me.TextBox_設計者_所在地.Left = 1.994701!
        Me.TextBox_設計者_所在地.Name = "TextBox_設計者_所在地"
        Me.TextBox_設計者_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_設計者_所在地.Text = Nothing
        Me.TextBox_設計者_所在地.Top = 4.199023!
        Me.TextBox_設計者_所在地.Width = 5.879316!
        '
        'TextBox_設計者_郵便番号
        '
        Me.TextBox_設計者_郵便番号.CanGrow = False
        Me.TextBox_設計者_郵便番号.DataField = "設計者/郵便番号"
        Me.TextBox_設計者_郵便番号.Height = 0.1599989!
        Me.TextBox_設計者_郵便番号.Left = 1.994701!
        Me.TextBox_設計者_郵便番号.MultiLine = False
        Me.TextBox_設計者_郵便番号.Name = "TextBox_設計者_郵便番号"
        Me.TextBox_設計者_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_郵便番号.Text = Nothing
        Me.TextBox_設計者_郵便番号.Top = 4.04002!
        Me.TextBox_設計者_郵便番号.Width = 5.879316!
        '
        'TextBox_設計者_建築士事務所名_事務所名
        '
        Me.TextBox_設計者_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_事務所名.DataField = "設計者/建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_事務所名.Left = 1.994701!
        Me.TextBox_設計者_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_事務所名.Name = "TextBox_設計者_建築士事務所名_事務所名"
        Me.TextBox_設計者_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_事務所名.Top = 3.880022!
        Me.TextBox_設計者_建築士事務所名_事務所名.Width = 5.879316!
        '
        'Label48
        '
        Me.Label48.Height = 0.1599989!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0.7494016!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label48.Text = "【ﾄ.作成した設計図書】"
        Me.Label48.Top = 6.341942!
        Me.Label48.Width = 1.78!
        '
        'TextBox_その他の設計者_設計者_1_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.DataField = "その他の設計者/設計者[1]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Height = 0.2433248!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Left = 2.482402!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_1_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Top = 6.340943!
        Me.TextBox_その他の設計者_設計者_1_作成又は確認した設計図書.Width = 5.391796!
        '
        'Label50
        '
        Me.Label50.Height = 0.1599989!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 0.7494016!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label50.Text = "【ﾍ.電話番号】"
        Me.Label50.Top = 6.18194!
        Me.Label50.Width = 0.855!
        '
        'Label51
        '
        Me.Label51.Height = 0.1599989!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.7494016!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label51.Text = "【ﾛ.氏　　名】"
        Me.Label51.Top = 5.293939!
        Me.Label51.Width = 0.855!
        '
        'Label52
        '
        Me.Label52.Height = 0.1599989!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.7494016!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label52.Text = "【ﾊ.建築士事務所名】"
        Me.Label52.Top = 5.45394!
        Me.Label52.Width = 1.245!
        '
        'Label53
        '
        Me.Label53.Height = 0.1599989!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.7494016!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label53.Text = "【ﾆ.郵便番号】"
        Me.Label53.Top = 5.77394!
        Me.Label53.Width = 0.855!
        '
        'Label54
        '
        Me.Label54.Height = 0.1599989!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.7494016!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label54.Text = "【ﾎ.所 在 地】"
        Me.Label54.Top = 5.93394!
        Me.Label54.Width = 0.855!
        '
        'Label55
        '
        Me.Label55.Height = 0.1599989!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.7494016!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label55.Text = "【ｲ.資　　格】"
        Me.Label55.Top = 5.133941!
        Me.Label55.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_1_電話番号
        '
        Me.TextBox_その他の設計者_設計者_1_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.DataField = "その他の設計者/設計者[1]/電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Left = 1.993402!
        Me.TextBox_その他の設計者_設計者_1_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_電話番号.Name = "TextBox_その他の設計者_設計者_1_電話番号"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_電話番号.Top = 6.180941!
        Me.TextBox_その他の設計者_設計者_1_電話番号.Width = 5.881796!
        '
        'TextBox_その他の設計者_設計者_1_所在地
        '
        Me.TextBox_その他の設計者_設計者_1_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_所在地.Height = 0.247003!
        Me.TextBox_その他の設計者_設計者_1_所在地.Left = 1.993402!
        Me.TextBox_その他の設計者_設計者_1_所在地.Name = "TextBox_その他の設計者_設計者_1_所在地"
        Me.TextBox_その他の設計者_設計者_1_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_所在地.Top = 5.933935!
        Me.TextBox_その他の設計者_設計者_1_所在地.Width = 5.881796!
        '
        'TextBox_その他の設計者_設計者_1_郵便番号
        '
        Me.TextBox_その他の設計者_設計者_1_郵便番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.DataField = "その他の設計者/設計者[1]/郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Left = 1.993402!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Name = "TextBox_その他の設計者_設計者_1_郵便番号"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Top = 5.773937!
        Me.TextBox_その他の設計者_設計者_1_郵便番号.Width = 5.881796!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.DataField = "その他の設計者/設計者[1]/建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Left = 1.993402!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Name = "TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Top = 5.613938!
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_事務所名.Width = 5.881796!
        '
        'Label49
        '
        Me.Label49.Height = 0.1599989!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.7492126!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label49.Text = "【ﾄ.作成した設計図書】"
        Me.Label49.Top = 7.916767!
        Me.Label49.Width = 1.78!
        '
        'TextBox_その他の設計者_設計者_2_作成又は確認した設計図書
        '
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.DataField = "その他の設計者/設計者[2]/作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Height = 0.2433248!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Left = 2.480252!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Name = "TextBox_その他の設計者_設計者_2_作成又は確認した設計図書"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Top = 7.915766!
        Me.TextBox_その他の設計者_設計者_2_作成又は確認した設計図書.Width = 5.391796!
        '
        'Label63
        '
        Me.Label63.Height = 0.1599989!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.7492126!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label63.Text = "【ﾍ.電話番号】"
        Me.Label63.Top = 7.756766!
        Me.Label63.Width = 0.855!
        '
        'Label64
        '
        Me.Label64.Height = 0.1599989!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.7492126!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label64.Text = "【ﾛ.氏　　名】"
        Me.Label64.Top = 6.869767!
        Me.Label64.Width = 0.855!
        '
        'Label65
        '
        Me.Label65.Height = 0.1599989!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.7492126!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label65.Text = "【ﾊ.建築士事務所名】"
        Me.Label65.Top = 7.029766!
        Me.Label65.Width = 1.245!
        '
        'Label66
        '
        Me.Label66.Height = 0.1599989!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.7492126!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label66.Text = "【ﾆ.郵便番号】"
        Me.Label66.Top = 7.349769!
        Me.Label66.Width = 0.855!
        '
        'Label67
        '
        Me.Label67.Height = 0.1599989!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.7492126!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label67.Text = "【ﾎ.所 在 地】"
        Me.Label67.Top = 7.509767!
        Me.Label67.Width = 0.855!
        '
        'Label68
        '
        Me.Label68.Height = 0.1599989!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.7492126!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label68.Text = "【ｲ.資　　格】"
        Me.Label68.Top = 6.709766!
        Me.Label68.Width = 0.855!
        '
        'TextBox_その他の設計者_設計者_2_電話番号
        '
        Me.TextBox_その他の設計者_設計者_2_電話番号.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.DataField = "その他の設計者/設計者[2]/電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Height = 0.1599989!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Left = 1.992213!
        Me.TextBox_その他の設計者_設計者_2_電話番号.MultiLine = False
        Me.TextBox_その他の設計者_設計者_2_電話番号.Name = "TextBox_その他の設計者_設計者_2_電話番号"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_電話番号.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_電話番号.Top = 7.755766!
        Me.TextBox_その他の設計者_設計者_2_電話番号.Width = 5.879836!
        '
        'TextBox_その他の設計者_設計者_2_所在地
        '
        Me.TextBox_その他の設計者_設計者_2_所在地.CanGrow = False
        Me.TextBox_その他の設計者_設計者_2_所在地.Height = 0.247003!
        Me.TextBox_その他の設計者_設計者_2_所在地.Left = 1.992213!
        Me.TextBox_その他の設計者_設計者_2_所在地.Name = "TextBox_その他の設計者_設計者_2_所在地"
        Me.TextBox_その他の設計者_設計者_2_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_2_所在地.Text = Nothing
        Me.TextBox_その他の設計者_設計者_2_所在地.Top = 7.50877!
    End Sub

End Class
End Namespace
