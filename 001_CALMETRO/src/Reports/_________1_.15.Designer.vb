Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Namespace Reports
Partial Public Class 築造計画概要書_第1面
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_設計者_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_設計者_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_その他の設計者_設計者_1_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(築造計画概要書_第1面))
        Me.TextBox_代理者_資格_登録番号.Top = 3.61701!
        Me.TextBox_代理者_資格_登録番号.Width = 1.429002!
        '
        'Label29
        '
        Me.Label29.Height = 0.1599998!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.664277!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label29.Text = "知事登録第"
        Me.Label29.Top = 3.937002!
        Me.Label29.Width = 0.6559992!
        '
        'TextBox_代理者_建築士事務所名_建設業許可
        '
        Me.TextBox_代理者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.DataField = "代理者/建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Left = 3.937276!
        Me.TextBox_代理者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_建設業許可.Name = "TextBox_代理者_建築士事務所名_建設業許可"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_建設業許可.Top = 3.937002!
        Me.TextBox_代理者_建築士事務所名_建設業許可.Width = 0.6269999!
        '
        'TextBox_代理者_建築士事務所名_登録番号
        '
        Me.TextBox_代理者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_代理者_建築士事務所名_登録番号.DataField = "代理者/建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_代理者_建築士事務所名_登録番号.Left = 5.320275!
        Me.TextBox_代理者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_代理者_建築士事務所名_登録番号.Name = "TextBox_代理者_建築士事務所名_登録番号"
        Me.TextBox_代理者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_代理者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_代理者_建築士事務所名_登録番号.Top = 3.937002!
        Me.TextBox_代理者_建築士事務所名_登録番号.Width = 1.429002!
        '
        'Label30
        '
        Me.Label30.Height = 0.1599991!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.749277!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "号"
        Me.Label30.Top = 3.937002!
        Me.Label30.Width = 0.1989999!
        '
        'Label31
        '
        Me.Label31.Height = 0.1599991!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 6.749277!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label31.Text = "号"
        Me.Label31.Top = 3.61701!
        Me.Label31.Width = 0.1989999!
        '
        'Label32
        '
        Me.Label32.Height = 0.1599999!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.664277!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label32.Text = "登録第"
        Me.Label32.Top = 3.61701!
        Me.Label32.Width = 0.6559987!
        '
        'Label128
        '
        Me.Label128.Height = 0.1599991!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.737277!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label128.Text = "（"
        Me.Label128.Top = 3.61701!
        Me.Label128.Width = 0.2!
        '
        'Label129
        '
        Me.Label129.Height = 0.1599991!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.564276!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label129.Text = "）"
        Me.Label129.Top = 3.61701!
        Me.Label129.Width = 0.1!
        '
        'Label130
        '
        Me.Label130.Height = 0.1599991!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 3.737277!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label130.Text = "（"
        Me.Label130.Top = 3.937002!
        Me.Label130.Width = 0.2!
        '
        'Label131
        '
        Me.Label131.Height = 0.1599991!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.564276!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label131.Text = "）"
        Me.Label131.Top = 3.937002!
        Me.Label131.Width = 0.1!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.600504!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 13.98773!
        Me.Line1.Width = 7.283465!
        Me.Line1.X1 = 0.600504!
        Me.Line1.X2 = 7.883969!
        Me.Line1.Y1 = 13.98773!
        Me.Line1.Y2 = 13.98773!
        '
        'Label132
        '
        Me.Label132.Height = 0.1599896!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.613!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label132.Text = "【6.工作物の概要】"
        Me.Label132.Top = 14.045!
        Me.Label132.Width = 1.33!
        '
        'Label133
        '
        Me.Label133.Height = 0.159999!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 0.7165497!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label133.Text = "【ﾍ.その他必要な事項】"
        Me.Label133.Top = 15.24849!
        Me.Label133.Width = 1.404!
        '
        'Label134
        '
        Me.Label134.Height = 0.1599991!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 0.7165431!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label134.Text = "【ｲ.用　　途】"
        Me.Label134.Top = 14.205!
        Me.Label134.Width = 0.855!
        '
        'Label135
        '
        Me.Label135.Height = 0.1599991!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 0.7165497!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label135.Text = "【ﾛ.高　　さ】"
        Me.Label135.Top = 14.44499!
        Me.Label135.Width = 0.855!
        '
        'Label140
        '
        Me.Label140.Height = 0.1599991!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 0.7165497!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label140.Text = "【ﾊ.工事種別】"
        Me.Label140.Top = 14.60849!
        Me.Label140.Width = 0.855!
        '
        'Label143
        '
        Me.Label143.Height = 0.1599894!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 1.550008!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label143.Text = "（区分"
        Me.Label143.Top = 14.205!
        Me.Label143.Width = 0.3789998!
        '
        'TextBox_工作物の概要_2_用途区分コード
        '
        Me.TextBox_工作物の概要_2_用途区分コード.CanGrow = False
        Me.TextBox_工作物の概要_2_用途区分コード.DataField = "工作物の概要/用途区分コード"
        Me.TextBox_工作物の概要_2_用途区分コード.Height = 0.1599894!
        Me.TextBox_工作物の概要_2_用途区分コード.Left = 1.929008!
        Me.TextBox_工作物の概要_2_用途区分コード.MultiLine = False
        Me.TextBox_工作物の概要_2_用途区分コード.Name = "TextBox_工作物の概要_2_用途区分コード"
        Me.TextBox_工作物の概要_2_用途区分コード.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_用途区分コード.Text = Nothing
        Me.TextBox_工作物の概要_2_用途区分コード.Top = 14.205!
        Me.TextBox_工作物の概要_2_用途区分コード.Width = 0.3280869!
        '
        'TextBox_工作物の概要_2_高さ
        '
        Me.TextBox_工作物の概要_2_高さ.CanGrow = False
        Me.TextBox_工作物の概要_2_高さ.DataField = "工作物の概要/高さ"
        Me.TextBox_工作物の概要_2_高さ.Height = 0.1599989!
        Me.TextBox_工作物の概要_2_高さ.Left = 1.613007!
        Me.TextBox_工作物の概要_2_高さ.MultiLine = False
        Me.TextBox_工作物の概要_2_高さ.Name = "TextBox_工作物の概要_2_高さ"
        Me.TextBox_工作物の概要_2_高さ.OutputFormat = resources.GetString("TextBox_工作物の概要_2_高さ.OutputFormat")
        Me.TextBox_工作物の概要_2_高さ.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_高さ.Text = Nothing
        Me.TextBox_工作物の概要_2_高さ.Top = 14.44192!
        Me.TextBox_工作物の概要_2_高さ.Width = 1.353!
        '
        'Label146
        '
        Me.Label146.Height = 0.16!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 1.736235!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label146.Text = "新築"
        Me.Label146.Top = 14.60845!
        Me.Label146.Width = 0.2919996!
        '
        'TextBox_工作物の概要_2_工事種別_新築
        '
        Me.TextBox_工作物の概要_2_工事種別_新築.CanGrow = False
        Me.TextBox_工作物の概要_2_工事種別_新築.Height = 0.16!
        Me.TextBox_工作物の概要_2_工事種別_新築.Left = 1.610116!
        Me.TextBox_工作物の概要_2_工事種別_新築.MultiLine = False
        Me.TextBox_工作物の概要_2_工事種別_新築.Name = "TextBox_工作物の概要_2_工事種別_新築"
        Me.TextBox_工作物の概要_2_工事種別_新築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_工事種別_新築.Text = "□"
        Me.TextBox_工作物の概要_2_工事種別_新築.Top = 14.60845!
        Me.TextBox_工作物の概要_2_工事種別_新築.Width = 0.1980001!
        '
        'TextBox_工作物の概要_2_工事種別_増築
        '
        Me.TextBox_工作物の概要_2_工事種別_増築.CanGrow = False
        Me.TextBox_工作物の概要_2_工事種別_増築.Height = 0.16!
        Me.TextBox_工作物の概要_2_工事種別_増築.Left = 2.100116!
        Me.TextBox_工作物の概要_2_工事種別_増築.MultiLine = False
        Me.TextBox_工作物の概要_2_工事種別_増築.Name = "TextBox_工作物の概要_2_工事種別_増築"
        Me.TextBox_工作物の概要_2_工事種別_増築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_工事種別_増築.Text = "□"
        Me.TextBox_工作物の概要_2_工事種別_増築.Top = 14.60845!
        Me.TextBox_工作物の概要_2_工事種別_増築.Width = 0.1980001!
        '
        'Label147
        '
        Me.Label147.Height = 0.16!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 2.226393!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label147.Text = "増築"
        Me.Label147.Top = 14.60845!
        Me.Label147.Width = 0.2919995!
        '
        'TextBox_工作物の概要_2_工事種別_改築
        '
        Me.TextBox_工作物の概要_2_工事種別_改築.CanGrow = False
        Me.TextBox_工作物の概要_2_工事種別_改築.Height = 0.16!
        Me.TextBox_工作物の概要_2_工事種別_改築.Left = 2.590116!
        Me.TextBox_工作物の概要_2_工事種別_改築.MultiLine = False
        Me.TextBox_工作物の概要_2_工事種別_改築.Name = "TextBox_工作物の概要_2_工事種別_改築"
        Me.TextBox_工作物の概要_2_工事種別_改築.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_工事種別_改築.Text = "□"
        Me.TextBox_工作物の概要_2_工事種別_改築.Top = 14.60845!
        Me.TextBox_工作物の概要_2_工事種別_改築.Width = 0.1980001!
        '
        'Label148
        '
        Me.Label148.Height = 0.16!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 2.716156!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label148.Text = "改築"
        Me.Label148.Top = 14.60845!
        Me.Label148.Width = 0.2919995!
        '
        'TextBox_工作物の概要_2_工事種別_その他
        '
        Me.TextBox_工作物の概要_2_工事種別_その他.CanGrow = False
        Me.TextBox_工作物の概要_2_工事種別_その他.Height = 0.16!
        Me.TextBox_工作物の概要_2_工事種別_その他.Left = 3.080116!
        Me.TextBox_工作物の概要_2_工事種別_その他.MultiLine = False
        Me.TextBox_工作物の概要_2_工事種別_その他.Name = "TextBox_工作物の概要_2_工事種別_その他"
        Me.TextBox_工作物の概要_2_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_工事種別_その他.Text = "□"
        Me.TextBox_工作物の概要_2_工事種別_その他.Top = 14.60845!
        Me.TextBox_工作物の概要_2_工事種別_その他.Width = 0.1980001!
        '
        'Label149
        '
        Me.Label149.Height = 0.16!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 3.206314!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label149.Text = "その他（"
        Me.Label149.Top = 14.60845!
        Me.Label149.Width = 0.5530016!
        '
        'TextBox_工作物の概要_2_工事種別_工事種別_その他
        '
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.CanGrow = False
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.DataField = "工作物の概要/工事種別_その他"
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Height = 0.1600008!
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Left = 3.769306!
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.MultiLine = False
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Name = "TextBox_工作物の概要_2_工事種別_工事種別_その他"
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Text = Nothing
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Top = 14.60845!
        Me.TextBox_工作物の概要_2_工事種別_工事種別_その他.Width = 4.051181!
        '
        'Label150
        '
        Me.Label150.Height = 0.16!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 7.810506!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label150.Text = ")"
        Me.Label150.Top = 14.60827!
        Me.Label150.Width = 0.1460004!
        '
        'TextBox_工作物の概要_2_その他必要な事項
        '
        Me.TextBox_工作物の概要_2_その他必要な事項.CanGrow = False
        Me.TextBox_工作物の概要_2_その他必要な事項.DataField = "工作物の概要/その他必要な事項"
        Me.TextBox_工作物の概要_2_その他必要な事項.Height = 0.1599991!
        Me.TextBox_工作物の概要_2_その他必要な事項.Left = 1.971668!
        Me.TextBox_工作物の概要_2_その他必要な事項.MultiLine = False
        Me.TextBox_工作物の概要_2_その他必要な事項.Name = "TextBox_工作物の概要_2_その他必要な事項"
        Me.TextBox_工作物の概要_2_その他必要な事項.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_その他必要な事項.Text = Nothing
        Me.TextBox_工作物の概要_2_その他必要な事項.Top = 15.24861!
        Me.TextBox_工作物の概要_2_その他必要な事項.Width = 5.912205!
        '
        'Label151
        '
        Me.Label151.Height = 0.1599894!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 2.257094!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label151.Text = "）"
        Me.Label151.Top = 14.205!
        Me.Label151.Width = 0.1079998!
        '
        'Label138
        '
        Me.Label138.Height = 0.16!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 2.076006!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label138.Text = "（"
        Me.Label138.Top = 14.76849!
        Me.Label138.Width = 0.17!
        '
        'Label141
        '
        Me.Label141.Height = 0.1599894!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 3.623007!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label141.Text = "）"
        Me.Label141.Top = 14.76849!
        Me.Label141.Width = 0.1079998!
        '
        'Label142
        '
        Me.Label142.Height = 0.1599894!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 3.731006!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label142.Text = "（"
        Me.Label142.Top = 14.76849!
        Me.Label142.Width = 0.1699998!
        '
        'Label153
        '
        Me.Label153.Height = 0.1599894!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 5.273005!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label153.Text = "）"
        Me.Label153.Top = 14.76849!
        Me.Label153.Width = 0.1079998!
        '
        'Label154
        '
        Me.Label154.Height = 0.1599894!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 5.381006!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label154.Text = "（"
        Me.Label154.Top = 14.76849!
        Me.Label154.Width = 0.1699998!
        '
        'Label155
        '
        Me.Label155.Height = 0.1599894!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 7.07126!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label155.Text = "）"
        Me.Label155.Top = 14.76851!
        Me.Label155.Width = 0.1079998!
        '
        'Label158
        '
        Me.Label158.Height = 0.1599991!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 0.7165497!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label158.Text = "【ﾆ.築造面積】"
        Me.Label158.Top = 14.92849!
        Me.Label158.Width = 0.855!
        '
        'Label160
        '
        Me.Label160.Height = 0.1599894!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 2.076006!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label160.Text = "（"
        Me.Label160.Top = 14.92849!
        Me.Label160.Width = 0.1699998!
        '
        'TextBox_工作物の概要_2_築造面積_申請部分
        '
        Me.TextBox_工作物の概要_2_築造面積_申請部分.CanGrow = False
        Me.TextBox_工作物の概要_2_築造面積_申請部分.DataField = "工作物の概要/築造面積_申請部分"
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Height = 0.1599998!
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Left = 2.246006!
        Me.TextBox_工作物の概要_2_築造面積_申請部分.MultiLine = False
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Name = "TextBox_工作物の概要_2_築造面積_申請部分"
        Me.TextBox_工作物の概要_2_築造面積_申請部分.OutputFormat = resources.GetString("TextBox_工作物の概要_2_築造面積_申請部分.OutputFormat")
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Text = Nothing
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Top = 14.92849!
        Me.TextBox_工作物の概要_2_築造面積_申請部分.Width = 1.377!
        '
        'Label161
        '
        Me.Label161.Height = 0.1599894!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 3.623007!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label161.Text = "）"
        Me.Label161.Top = 14.92849!
        Me.Label161.Width = 0.1079998!
        '
        'Label162
        '
        Me.Label162.Height = 0.1599894!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 3.731006!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label162.Text = "（"
        Me.Label162.Top = 14.92849!
        Me.Label162.Width = 0.1699998!
        '
        'TextBox_工作物の概要_2_築造面積_申請以外の部分
        '
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.CanGrow = False
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.DataField = "工作物の概要/築造面積_申請以外の部分"
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Height = 0.1599998!
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Left = 3.901007!
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.MultiLine = False
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Name = "TextBox_工作物の概要_2_築造面積_申請以外の部分"
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.OutputFormat = resources.GetString("TextBox_工作物の概要_2_築造面積_申請以外の部分.OutputFormat")
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Text = Nothing
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Top = 14.92849!
        Me.TextBox_工作物の概要_2_築造面積_申請以外の部分.Width = 1.372!
        '
        'Label163
        '
        Me.Label163.Height = 0.1599894!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 5.273005!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label163.Text = "）"
        Me.Label163.Top = 14.92849!
        Me.Label163.Width = 0.1079998!
        '
        'Label164
        '
        Me.Label164.Height = 0.1599894!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 5.381006!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label164.Text = "（"
        Me.Label164.Top = 14.92849!
        Me.Label164.Width = 0.1699998!
        '
        'TextBox_工作物の概要_2_築造面積_合計
        '
        Me.TextBox_工作物の概要_2_築造面積_合計.CanGrow = False
        Me.TextBox_工作物の概要_2_築造面積_合計.DataField = "工作物の概要/築造面積_合計"
        Me.TextBox_工作物の概要_2_築造面積_合計.Height = 0.1599998!
        Me.TextBox_工作物の概要_2_築造面積_合計.Left = 5.551006!
        Me.TextBox_工作物の概要_2_築造面積_合計.MultiLine = False
        Me.TextBox_工作物の概要_2_築造面積_合計.Name = "TextBox_工作物の概要_2_築造面積_合計"
        Me.TextBox_工作物の概要_2_築造面積_合計.OutputFormat = resources.GetString("TextBox_工作物の概要_2_築造面積_合計.OutputFormat")
        Me.TextBox_工作物の概要_2_築造面積_合計.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_工作物の概要_2_築造面積_合計.Text = Nothing
        Me.TextBox_工作物の概要_2_築造面積_合計.Top = 14.92849!
        Me.TextBox_工作物の概要_2_築造面積_合計.Width = 1.52!
        '
        'Label165
        '
        Me.Label165.Height = 0.1599894!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 7.07126!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label165.Text = "）"
        Me.Label165.Top = 14.92835!
        Me.Label165.Width = 0.1079998!
        '
        'Label175
        '
        Me.Label175.Height = 0.1599991!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.7165497!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label175.Text = "【ﾎ.工作物の数】"
        Me.Label175.Top = 15.08949!
        Me.Label175.Width = 0.993!
        '
        'Label176
        '
        Me.Label176.Height = 0.16!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.6259987!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; font-weight: normal; ddo-char-set: 128"
        Me.Label176.Text = "【11.備　考】"
        Me.Label176.Top = 17.95688!
        Me.Label176.Width = 1.229!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.6259985!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 19.00845!
        Me.Line15.Width = 7.283465!
        Me.Line15.X1 = 0.6259985!
        Me.Line15.X2 = 7.909464!
        Me.Line15.Y1 = 19.00845!
        Me.Line15.Y2 = 19.00845!
        '
        'TextBox_備考
        '
        Me.TextBox_備考.CanGrow = False
        Me.TextBox_備考.Height = 0.823!
        Me.TextBox_備考.Left = 0.8208808!
        Me.TextBox_備考.Name = "TextBox_備考"
        Me.TextBox_備考.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox_備考.Text = Nothing
        Me.TextBox_備考.Top = 18.11672!
        Me.TextBox_備考.Width = 6.333858!
        '
        'TextBox_設計者_氏名
        '
        Me.TextBox_設計者_氏名.CanGrow = False
        Me.TextBox_設計者_氏名.DataField = "設計者/氏名"
        Me.TextBox_設計者_氏名.Height = 0.1599991!
        Me.TextBox_設計者_氏名.Left = 1.845276!
        Me.TextBox_設計者_氏名.MultiLine = False
        Me.TextBox_設計者_氏名.Name = "TextBox_設計者_氏名"
        Me.TextBox_設計者_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_氏名.Text = Nothing
        Me.TextBox_設計者_氏名.Top = 5.399839!
        Me.TextBox_設計者_氏名.Width = 6.020475!
        '
        'Label1
        '
        Me.Label1.Height = 0.1599991!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.513277!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label1.Text = "）建築士"
        Me.Label1.Top = 5.239838!
        Me.Label1.Width = 1.224!
        '
        'TextBox_設計者_資格_種別
        '
        Me.TextBox_設計者_資格_種別.CanGrow = False
        Me.TextBox_設計者_資格_種別.DataField = "設計者/資格_種別"
        Me.TextBox_設計者_資格_種別.Height = 0.1599991!
        Me.TextBox_設計者_資格_種別.Left = 2.045277!
        Me.TextBox_設計者_資格_種別.MultiLine = False
        Me.TextBox_設計者_資格_種別.Name = "TextBox_設計者_資格_種別"
        Me.TextBox_設計者_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_種別.Text = Nothing
        Me.TextBox_設計者_資格_種別.Top = 5.239838!
        Me.TextBox_設計者_資格_種別.Width = 0.4680002!
        '
        'Label26
        '
        Me.Label26.Height = 0.1599991!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.513277!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label26.Text = "）建築士事務所"
        Me.Label26.Top = 5.559829!
        Me.Label26.Width = 1.224!
        '
        'TextBox_設計者_建築士事務所名_種別
        '
        Me.TextBox_設計者_建築士事務所名_種別.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_種別.DataField = "設計者/建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_種別.Left = 2.045277!
        Me.TextBox_設計者_建築士事務所名_種別.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_種別.Name = "TextBox_設計者_建築士事務所名_種別"
        Me.TextBox_設計者_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_種別.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_種別.Top = 5.559829!
        Me.TextBox_設計者_建築士事務所名_種別.Width = 0.468!
        '
        'TextBox_設計者_資格_建設業許可
        '
        Me.TextBox_設計者_資格_建設業許可.CanGrow = False
        Me.TextBox_設計者_資格_建設業許可.DataField = "設計者/資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Height = 0.1599989!
        Me.TextBox_設計者_資格_建設業許可.Left = 3.937277!
        Me.TextBox_設計者_資格_建設業許可.MultiLine = False
        Me.TextBox_設計者_資格_建設業許可.Name = "TextBox_設計者_資格_建設業許可"
        Me.TextBox_設計者_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_建設業許可.Text = Nothing
        Me.TextBox_設計者_資格_建設業許可.Top = 5.239838!
        Me.TextBox_設計者_資格_建設業許可.Width = 0.6270003!
        '
        'TextBox_設計者_資格_登録番号
        '
        Me.TextBox_設計者_資格_登録番号.CanGrow = False
        Me.TextBox_設計者_資格_登録番号.DataField = "設計者/資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Height = 0.1599989!
        Me.TextBox_設計者_資格_登録番号.Left = 5.320275!
        Me.TextBox_設計者_資格_登録番号.MultiLine = False
        Me.TextBox_設計者_資格_登録番号.Name = "TextBox_設計者_資格_登録番号"
        Me.TextBox_設計者_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_資格_登録番号.Text = Nothing
        Me.TextBox_設計者_資格_登録番号.Top = 5.239838!
        Me.TextBox_設計者_資格_登録番号.Width = 1.429002!
        '
        'Label41
        '
        Me.Label41.Height = 0.1599998!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.664276!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label41.Text = "知事登録第"
        Me.Label41.Top = 5.559829!
        Me.Label41.Width = 0.6559992!
        '
        'TextBox_設計者_建築士事務所名_建設業許可
        '
        Me.TextBox_設計者_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.DataField = "設計者/建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Left = 3.937277!
        Me.TextBox_設計者_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_建設業許可.Name = "TextBox_設計者_建築士事務所名_建設業許可"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_建設業許可.Top = 5.559829!
        Me.TextBox_設計者_建築士事務所名_建設業許可.Width = 0.6269999!
        '
        'TextBox_設計者_建築士事務所名_登録番号
        '
        Me.TextBox_設計者_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_設計者_建築士事務所名_登録番号.DataField = "設計者/建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Height = 0.1599991!
        Me.TextBox_設計者_建築士事務所名_登録番号.Left = 5.320275!
        Me.TextBox_設計者_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_設計者_建築士事務所名_登録番号.Name = "TextBox_設計者_建築士事務所名_登録番号"
        Me.TextBox_設計者_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_設計者_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_設計者_建築士事務所名_登録番号.Top = 5.559829!
        Me.TextBox_設計者_建築士事務所名_登録番号.Width = 1.429002!
        '
        'Label42
        '
        Me.Label42.Height = 0.1599991!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.749276!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label42.Text = "号"
        Me.Label42.Top = 5.559829!
        Me.Label42.Width = 0.1989999!
        '
        'Label43
        '
        Me.Label43.Height = 0.1599991!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 6.749276!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label43.Text = "号"
        Me.Label43.Top = 5.239838!
        Me.Label43.Width = 0.1989999!
        '
        'Label44
        '
        Me.Label44.Height = 0.1599999!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.664277!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label44.Text = "登録第"
        Me.Label44.Top = 5.239838!
        Me.Label44.Width = 0.6559987!
        '
        'Label45
        '
        Me.Label45.Height = 0.1599991!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 3.737277!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label45.Text = "（"
        Me.Label45.Top = 5.239838!
        Me.Label45.Width = 0.2!
        '
        'Label46
        '
        Me.Label46.Height = 0.1599991!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.564279!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label46.Text = "）"
        Me.Label46.Top = 5.239838!
        Me.Label46.Width = 0.1!
        '
        'Label56
        '
        Me.Label56.Height = 0.1599991!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 3.737277!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label56.Text = "（"
        Me.Label56.Top = 5.559829!
        Me.Label56.Width = 0.2!
        '
        'Label57
        '
        Me.Label57.Height = 0.1599991!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.564279!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label57.Text = "）"
        Me.Label57.Top = 5.559829!
        Me.Label57.Width = 0.1!
        '
        'TextBox_その他の設計者_設計者_1_氏名
        '
        Me.TextBox_その他の設計者_設計者_1_氏名.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_氏名.DataField = "その他の設計者/設計者[1]/氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_氏名.Left = 1.845275!
        Me.TextBox_その他の設計者_設計者_1_氏名.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_氏名.Name = "TextBox_その他の設計者_設計者_1_氏名"
        Me.TextBox_その他の設計者_設計者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_氏名.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_氏名.Top = 7.128583!
        Me.TextBox_その他の設計者_設計者_1_氏名.Width = 6.028347!
        '
        'Label58
        '
        Me.Label58.Height = 0.1599991!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 2.513277!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label58.Text = "）建築士"
        Me.Label58.Top = 6.968585!
        Me.Label58.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_1_資格_種別
        '
        Me.TextBox_その他の設計者_設計者_1_資格_種別.CanGrow = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.DataField = "その他の設計者/設計者[1]/資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Height = 0.1599991!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Left = 2.045276!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.MultiLine = False
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Name = "TextBox_その他の設計者_設計者_1_資格_種別"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Text = Nothing
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Top = 6.968585!
        Me.TextBox_その他の設計者_設計者_1_資格_種別.Width = 0.4680002!
        '
        'Label59
        '
        Me.Label59.Height = 0.1599991!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 2.513277!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label59.Text = "）建築士事務所"
        Me.Label59.Top = 7.288578!
        Me.Label59.Width = 1.224!
        '
        'TextBox_その他の設計者_設計者_1_建築士事務所名_種別
        '
        Me.TextBox_その他の設計者_設計者_1_建築士事務所名_種別.CanGrow = False
    End Sub
End Class
End Namespace
