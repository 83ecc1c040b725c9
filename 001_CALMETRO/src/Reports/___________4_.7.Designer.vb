Namespace Reports
Partial Public Class 確認申請書_建築物_第4面
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_第4面))
        '
        'TextBox_床面積_階別_階_22_申請部分
        '
        Me.TextBox_床面積_階別_階_22_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_22_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_22_申請部分.Top = 13.86438!
        Me.TextBox_床面積_階別_階_22_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_23_申請部分
        '
        Me.TextBox_床面積_階別_階_23_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_23_申請部分.DataField = "床面積/階別/階[23]/申請部分"
        Me.TextBox_床面積_階別_階_23_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_23_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_23_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_23_申請部分.Name = "TextBox_床面積_階別_階_23_申請部分"
        Me.TextBox_床面積_階別_階_23_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_23_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_23_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_23_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_23_申請部分.Top = 13.99437!
        Me.TextBox_床面積_階別_階_23_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_24_申請部分
        '
        Me.TextBox_床面積_階別_階_24_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_24_申請部分.DataField = "床面積/階別/階[24]/申請部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_24_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_24_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_24_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_24_申請部分.Name = "TextBox_床面積_階別_階_24_申請部分"
        Me.TextBox_床面積_階別_階_24_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_24_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_24_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_24_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_24_申請部分.Top = 14.12438!
        Me.TextBox_床面積_階別_階_24_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_25_申請部分
        '
        Me.TextBox_床面積_階別_階_25_申請部分.CanGrow = False
        Me.TextBox_床面積_階別_階_25_申請部分.DataField = "床面積/階別/階[25]/申請部分"
        Me.TextBox_床面積_階別_階_25_申請部分.Height = 0.1300001!
        Me.TextBox_床面積_階別_階_25_申請部分.Left = 2.874182!
        Me.TextBox_床面積_階別_階_25_申請部分.MultiLine = False
        Me.TextBox_床面積_階別_階_25_申請部分.Name = "TextBox_床面積_階別_階_25_申請部分"
        Me.TextBox_床面積_階別_階_25_申請部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_25_申請部分.OutputFormat")
        Me.TextBox_床面積_階別_階_25_申請部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_25_申請部分.Text = Nothing
        Me.TextBox_床面積_階別_階_25_申請部分.Top = 14.25437!
        Me.TextBox_床面積_階別_階_25_申請部分.Width = 1.105!
        '
        'TextBox_床面積_階別_階_17_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_17_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_17_申請以外の部分.DataField = "床面積/階別/階[17]/申請以外の部分"
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_17_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Name = "TextBox_床面積_階別_階_17_申請以外の部分"
        Me.TextBox_床面積_階別_階_17_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_17_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Top = 13.20841!
        Me.TextBox_床面積_階別_階_17_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_18_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_18_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_18_申請以外の部分.DataField = "床面積/階別/階[18]/申請以外の部分"
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_18_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Name = "TextBox_床面積_階別_階_18_申請以外の部分"
        Me.TextBox_床面積_階別_階_18_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_18_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Top = 13.33839!
        Me.TextBox_床面積_階別_階_18_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_19_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_19_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_19_申請以外の部分.DataField = "床面積/階別/階[19]/申請以外の部分"
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_19_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Name = "TextBox_床面積_階別_階_19_申請以外の部分"
        Me.TextBox_床面積_階別_階_19_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_19_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Top = 13.4744!
        Me.TextBox_床面積_階別_階_19_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_20_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_20_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_20_申請以外の部分.DataField = "床面積/階別/階[20]/申請以外の部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_20_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Name = "TextBox_床面積_階別_階_20_申請以外の部分"
        Me.TextBox_床面積_階別_階_20_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_20_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Top = 13.60438!
        Me.TextBox_床面積_階別_階_20_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_21_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_21_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_21_申請以外の部分.DataField = "床面積/階別/階[21]/申請以外の部分"
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_21_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Name = "TextBox_床面積_階別_階_21_申請以外の部分"
        Me.TextBox_床面積_階別_階_21_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_21_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Top = 13.73438!
        Me.TextBox_床面積_階別_階_21_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_22_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_22_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_22_申請以外の部分.DataField = "床面積/階別/階[22]/申請以外の部分"
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_22_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Name = "TextBox_床面積_階別_階_22_申請以外の部分"
        Me.TextBox_床面積_階別_階_22_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_22_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Top = 13.86437!
        Me.TextBox_床面積_階別_階_22_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_23_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_23_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_23_申請以外の部分.DataField = "床面積/階別/階[23]/申請以外の部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_23_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Name = "TextBox_床面積_階別_階_23_申請以外の部分"
        Me.TextBox_床面積_階別_階_23_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_23_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Top = 13.99437!
        Me.TextBox_床面積_階別_階_23_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_24_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_24_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_24_申請以外の部分.DataField = "床面積/階別/階[24]/申請以外の部分"
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_24_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Name = "TextBox_床面積_階別_階_24_申請以外の部分"
        Me.TextBox_床面積_階別_階_24_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_24_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Top = 14.12438!
        Me.TextBox_床面積_階別_階_24_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_25_申請以外の部分
        '
        Me.TextBox_床面積_階別_階_25_申請以外の部分.CanGrow = False
        Me.TextBox_床面積_階別_階_25_申請以外の部分.DataField = "床面積/階別/階[25]/申請以外の部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Height = 0.13!
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Left = 4.169181!
        Me.TextBox_床面積_階別_階_25_申請以外の部分.MultiLine = False
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Name = "TextBox_床面積_階別_階_25_申請以外の部分"
        Me.TextBox_床面積_階別_階_25_申請以外の部分.OutputFormat = resources.GetString("TextBox_床面積_階別_階_25_申請以外の部分.OutputFormat")
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Text = Nothing
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Top = 14.25437!
        Me.TextBox_床面積_階別_階_25_申請以外の部分.Width = 1.135999!
        '
        'TextBox_床面積_階別_階_17_合計
        '
        Me.TextBox_床面積_階別_階_17_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_17_合計.DataField = "床面積/階別/階[17]/合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_17_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_17_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_17_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_17_合計.Name = "TextBox_床面積_階別_階_17_合計"
        Me.TextBox_床面積_階別_階_17_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_17_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_17_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_17_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_17_合計.Top = 13.20841!
        Me.TextBox_床面積_階別_階_17_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_18_合計
        '
        Me.TextBox_床面積_階別_階_18_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_18_合計.DataField = "床面積/階別/階[18]/合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_18_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_18_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_18_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_18_合計.Name = "TextBox_床面積_階別_階_18_合計"
        Me.TextBox_床面積_階別_階_18_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_18_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_18_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_18_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_18_合計.Top = 13.33839!
        Me.TextBox_床面積_階別_階_18_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_19_合計
        '
        Me.TextBox_床面積_階別_階_19_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_19_合計.DataField = "床面積/階別/階[19]/合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_19_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_19_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_19_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_19_合計.Name = "TextBox_床面積_階別_階_19_合計"
        Me.TextBox_床面積_階別_階_19_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_19_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_19_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_19_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_19_合計.Top = 13.4744!
        Me.TextBox_床面積_階別_階_19_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_20_合計
        '
        Me.TextBox_床面積_階別_階_20_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_20_合計.DataField = "床面積/階別/階[20]/合計"
        Me.TextBox_床面積_階別_階_20_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_20_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_20_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_20_合計.Name = "TextBox_床面積_階別_階_20_合計"
        Me.TextBox_床面積_階別_階_20_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_20_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_20_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_20_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_20_合計.Top = 13.60439!
        Me.TextBox_床面積_階別_階_20_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_21_合計
        '
        Me.TextBox_床面積_階別_階_21_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_21_合計.DataField = "床面積/階別/階[21]/合計"
        Me.TextBox_床面積_階別_階_21_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_21_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_21_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_21_合計.Name = "TextBox_床面積_階別_階_21_合計"
        Me.TextBox_床面積_階別_階_21_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_21_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_21_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_21_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_21_合計.Top = 13.73438!
        Me.TextBox_床面積_階別_階_21_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_22_合計
        '
        Me.TextBox_床面積_階別_階_22_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_22_合計.DataField = "床面積/階別/階[22]/合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_22_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_22_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_22_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_22_合計.Name = "TextBox_床面積_階別_階_22_合計"
        Me.TextBox_床面積_階別_階_22_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_22_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_22_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_22_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_22_合計.Top = 13.86437!
        Me.TextBox_床面積_階別_階_22_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_23_合計
        '
        Me.TextBox_床面積_階別_階_23_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_23_合計.DataField = "床面積/階別/階[23]/合計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox_床面積_階別_階_23_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_23_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_23_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_23_合計.Name = "TextBox_床面積_階別_階_23_合計"
        Me.TextBox_床面積_階別_階_23_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_23_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_23_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_23_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_23_合計.Top = 13.99437!
        Me.TextBox_床面積_階別_階_23_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_24_合計
        '
        Me.TextBox_床面積_階別_階_24_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_24_合計.DataField = "床面積/階別/階[24]/合計"
        Me.TextBox_床面積_階別_階_24_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_24_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_24_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_24_合計.Name = "TextBox_床面積_階別_階_24_合計"
        Me.TextBox_床面積_階別_階_24_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_24_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_24_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_24_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_24_合計.Top = 14.12438!
        Me.TextBox_床面積_階別_階_24_合計.Width = 0.9780556!
        '
        'TextBox_床面積_階別_階_25_合計
        '
        Me.TextBox_床面積_階別_階_25_合計.CanGrow = False
        Me.TextBox_床面積_階別_階_25_合計.DataField = "床面積/階別/階[25]/合計"
        Me.TextBox_床面積_階別_階_25_合計.Height = 0.13!
        Me.TextBox_床面積_階別_階_25_合計.Left = 5.482182!
        Me.TextBox_床面積_階別_階_25_合計.MultiLine = False
        Me.TextBox_床面積_階別_階_25_合計.Name = "TextBox_床面積_階別_階_25_合計"
        Me.TextBox_床面積_階別_階_25_合計.OutputFormat = resources.GetString("TextBox_床面積_階別_階_25_合計.OutputFormat")
        Me.TextBox_床面積_階別_階_25_合計.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: right; white-space: nowrap; dd" & _
            "o-char-set: 128"
        Me.TextBox_床面積_階別_階_25_合計.Text = Nothing
        Me.TextBox_床面積_階別_階_25_合計.Top = 14.25437!
        Me.TextBox_床面積_階別_階_25_合計.Width = 0.9780556!
        '
        'Label276
        '
        Me.Label276.Height = 0.13!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 2.331182!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label276.Text = "階"
        Me.Label276.Top = 13.07841!
        Me.Label276.Width = 0.146!
        '
        'Label277
        '
        Me.Label277.Height = 0.13!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 2.331182!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label277.Text = "階"
        Me.Label277.Top = 13.20841!
        Me.Label277.Width = 0.146!
        '
        'Label278
        '
        Me.Label278.Height = 0.13!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 2.331182!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label278.Text = "階"
        Me.Label278.Top = 13.33839!
        Me.Label278.Width = 0.146!
        '
        'Label279
        '
        Me.Label279.Height = 0.13!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 2.331182!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label279.Text = "階"
        Me.Label279.Top = 13.4744!
        Me.Label279.Width = 0.146!
        '
        'Label280
        '
        Me.Label280.Height = 0.13!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 2.331182!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label280.Text = "階"
        Me.Label280.Top = 13.60439!
        Me.Label280.Width = 0.146!
        '
        'Label281
        '
        Me.Label281.Height = 0.13!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 2.331182!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label281.Text = "階"
        Me.Label281.Top = 13.73438!
        Me.Label281.Width = 0.146!
        '
        'Label282
        '
        Me.Label282.Height = 0.13!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 2.331182!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label282.Text = "階"
        Me.Label282.Top = 13.86438!
        Me.Label282.Width = 0.146!
        '
        'Label283
        '
        Me.Label283.Height = 0.13!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 2.331182!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label283.Text = "階"
        Me.Label283.Top = 13.99437!
        Me.Label283.Width = 0.146!
        '
        'Label284
        '
        Me.Label284.Height = 0.13!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 2.331182!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label284.Text = "階"
        Me.Label284.Top = 14.12438!
        Me.Label284.Width = 0.146!
        '
        'Label285
        '
        Me.Label285.Height = 0.13!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 2.331182!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label285.Text = "階"
        Me.Label285.Top = 14.25437!
        Me.Label285.Width = 0.146!
        '
        'Label286
        '
        Me.Label286.Height = 0.13!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 6.46018!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label286.Text = "㎡"
        Me.Label286.Top = 13.07835!
        Me.Label286.Width = 0.146!
        '
        'Label287
        '
        Me.Label287.Height = 0.13!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 6.46018!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label287.Text = "㎡"
        Me.Label287.Top = 13.20834!
        Me.Label287.Width = 0.146!
        '
        'Label288
        '
        Me.Label288.Height = 0.13!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 6.46018!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label288.Text = "㎡"
        Me.Label288.Top = 13.33833!
        Me.Label288.Width = 0.146!
        '
        'Label289
        '
        Me.Label289.Height = 0.13!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 6.46018!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label289.Text = "㎡"
        Me.Label289.Top = 13.47433!
        Me.Label289.Width = 0.146!
        '
        'Label290
        '
        Me.Label290.Height = 0.13!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 6.46018!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label290.Text = "㎡"
        Me.Label290.Top = 13.60432!
        Me.Label290.Width = 0.146!
        '
        'Label291
        '
        Me.Label291.Height = 0.13!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 6.46018!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label291.Text = "㎡"
        Me.Label291.Top = 13.73432!
        Me.Label291.Width = 0.146!
        '
        'Label292
        '
        Me.Label292.Height = 0.13!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 6.46018!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label292.Text = "㎡"
        Me.Label292.Top = 13.86431!
        Me.Label292.Width = 0.146!
        '
        'Label293
        '
        Me.Label293.Height = 0.13!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 6.46018!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label293.Text = "㎡"
        Me.Label293.Top = 13.99431!
        Me.Label293.Width = 0.146!
        '
        'Label294
        '
        Me.Label294.Height = 0.13!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 6.46018!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label294.Text = "㎡"
        Me.Label294.Top = 14.12431!
        Me.Label294.Width = 0.146!
        '
        'Label295
        '
        Me.Label295.Height = 0.13!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 6.46018!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label295.Text = "㎡"
        Me.Label295.Top = 14.25431!
        Me.Label295.Width = 0.146!
        '
        'Label296
        '
        Me.Label296.Height = 0.1460005!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 0.7660865!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label296.Text = "【ﾛ.適用があるときは、特例の区分】"
        Me.Label296.Top = 8.265713!
        Me.Label296.Width = 1.889764!
        '
        'TextBox_確認の特例_審査の特例の区分_1
        '
        Me.TextBox_確認の特例_審査の特例の区分_1.CanGrow = False
        Me.TextBox_確認の特例_審査の特例の区分_1.Height = 0.146!
        Me.TextBox_確認の特例_審査の特例の区分_1.Left = 2.75!
        Me.TextBox_確認の特例_審査の特例の区分_1.MultiLine = False
        Me.TextBox_確認の特例_審査の特例の区分_1.Name = "TextBox_確認の特例_審査の特例の区分_1"
        Me.TextBox_確認の特例_審査の特例の区分_1.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の特例_審査の特例の区分_1.Text = "□"
        Me.TextBox_確認の特例_審査の特例の区分_1.Top = 8.265749!
        Me.TextBox_確認の特例_審査の特例の区分_1.Width = 0.146!
        '
        'Label297
        '
        Me.Label297.Height = 0.146!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 2.895999!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label297.Text = "建築基準法第６条の３第１項第１号に掲げる確認審査又は同法第18条第５項第１号に掲げ" & _
            "る審査"
        Me.Label297.Top = 8.265749!
        Me.Label297.Width = 4.72441!
        '
        'TextBox_確認の特例_審査の特例の区分_2
        '
        Me.TextBox_確認の特例_審査の特例の区分_2.CanGrow = False
        Me.TextBox_確認の特例_審査の特例の区分_2.Height = 0.146!
        Me.TextBox_確認の特例_審査の特例の区分_2.Left = 2.75!
        Me.TextBox_確認の特例_審査の特例の区分_2.MultiLine = False
        Me.TextBox_確認の特例_審査の特例の区分_2.Name = "TextBox_確認の特例_審査の特例の区分_2"
        Me.TextBox_確認の特例_審査の特例の区分_2.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_確認の特例_審査の特例の区分_2.Text = "□"
        Me.TextBox_確認の特例_審査の特例の区分_2.Top = 8.430709!
        Me.TextBox_確認の特例_審査の特例の区分_2.Width = 0.146!
        '
        'Label298
        '
        Me.Label298.Height = 0.146!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 2.895999!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label298.Text = "建築基準法第６条の３第１項第２号に掲げる確認審査又は同法第18条第５項第２号に掲げ" & _
            "る審査"
        Me.Label298.Top = 8.430709!
        Me.Label298.Width = 4.72441!
        '
        'Label299
        '
        Me.Label299.Height = 0.146!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 2.681496!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 128"
        Me.Label299.Text = "（構造設計を行つた構造設計一級建築士又は構造関係規定に適合することを確認した構造" & _
            "設計一級建築士）"
        Me.Label299.Top = 8.605513!
        Me.Label299.Width = 5.171991!
        '
        'Label300
        '
        Me.Label300.Height = 0.146063!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 2.767717!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 1"
        Me.Label300.Text = "(1) 氏名"
        Me.Label300.Top = 8.764567!
        Me.Label300.Width = 0.5905512!
        '
        'Label301
        '
        Me.Label301.Height = 0.146063!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 2.767717!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 1"
        Me.Label301.Text = "(2) 資格"
        Me.Label301.Top = 8.924567!
        Me.Label301.Width = 0.5905512!
        '
        'TextBox_確認の特例_構造設計一級建築士_氏名
        '
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.CanGrow = False
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.DataField = "確認の特例/構造設計一級建築士_氏名"
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Height = 0.146063!
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Left = 3.378796!
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.MultiLine = False
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Name = "TextBox_確認の特例_構造設計一級建築士_氏名"
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Text = Nothing
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Top = 8.764603!
        Me.TextBox_確認の特例_構造設計一級建築士_氏名.Width = 4.606299!
        '
        'TextBox_確認の特例_構造設計一級建築士_資格
        '
        Me.TextBox_確認の特例_構造設計一級建築士_資格.CanGrow = False
        Me.TextBox_確認の特例_構造設計一級建築士_資格.DataField = "確認の特例/構造設計一級建築士_資格"
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Height = 0.146063!
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Left = 4.691788!
        Me.TextBox_確認の特例_構造設計一級建築士_資格.MultiLine = False
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Name = "TextBox_確認の特例_構造設計一級建築士_資格"
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; text-align: center; white-space: nowrap;" & _
            " ddo-char-set: 1"
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Text = Nothing
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Top = 8.924445!
        Me.TextBox_確認の特例_構造設計一級建築士_資格.Width = 1.133858!
        '
        'Label302
        '
        Me.Label302.Height = 0.146063!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 3.378284!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 1"
        Me.Label302.Text = "構造設計一級建築士交付第"
        Me.Label302.Top = 8.924567!
        Me.Label302.Width = 1.314961!
        '
        'Label303
        '
        Me.Label303.Height = 0.146063!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 5.821709!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "font-family: ＭＳ 明朝; font-size: 7.665pt; ddo-char-set: 1"
        Me.Label303.Text = "号"
        Me.Label303.Top = 8.924445!
        Me.Label303.Width = 0.2400002!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4})
        Me.PageFooter.Height = 0.3937007!
        Me.PageFooter.Name = "PageFooter"
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3937007!
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        '確認申請書_建築物_第4面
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
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl" & _
            "ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_区分2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_区分1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_区分3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_区分4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_用途_区分5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造_主要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_構造_一部, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_階数_地階を除く階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_階数_地階の階数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_階数_昇降機塔等の階の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_階数_地階の倉庫等の階の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_高さ_最高の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_高さ_最高の軒の高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築設備の種類, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_床面積_階別_階_1_階名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_屋根, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_外壁, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
End Namespace
