Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 確認申請書_建築物_別紙_その他の工事監理者
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents TextBox_工事と照合する設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label254 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label201 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label191 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label204 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(確認申請書_建築物_別紙_その他の工事監理者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_工事と照合する設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label253 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label254 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label201 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label182 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.TextBox_工事と照合する設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.TextBox_工事と照合する設計図書, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_建築士事務所名_事務所名, Me.TextBox_資格_建設業許可, Me.TextBox_資格_登録番号, Me.TextBox_建築士事務所名_建設業許可, Me.TextBox_建築士事務所名_登録番号, Me.TextBox_氏名, Me.TextBox_資格_種別, Me.TextBox_建築士事務所名_種別, Me.Label148, Me.Label149, Me.Label150, Me.Label151, Me.Label152, Me.Label153, Me.Label154, Me.Label253, Me.Label254, Me.Label201, Me.Label191, Me.Label194, Me.Label204, Me.Label205, Me.Label182, Me.Label195, Me.Label193, Me.Label192, Me.Label190})
        Me.Detail.Height = 1.602355!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Line2
        '
        Me.Line2.Height = 0.00006306171!
        Me.Line2.Left = 0.5905512!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.537339!
        Me.Line2.Width = 7.283464!
        Me.Line2.X1 = 0.5905512!
        Me.Line2.X2 = 7.874016!
        Me.Line2.Y1 = 1.537402!
        Me.Line2.Y2 = 1.537339!
        '
        'TextBox_工事と照合する設計図書
        '
        Me.TextBox_工事と照合する設計図書.CanGrow = False
        Me.TextBox_工事と照合する設計図書.DataField = "工事と照合する設計図書"
        Me.TextBox_工事と照合する設計図書.Height = 0.253937!
        Me.TextBox_工事と照合する設計図書.Left = 2.736614!
        Me.TextBox_工事と照合する設計図書.Name = "TextBox_工事と照合する設計図書"
        Me.TextBox_工事と照合する設計図書.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_工事と照合する設計図書.Text = Nothing
        Me.TextBox_工事と照合する設計図書.Top = 1.206693!
        Me.TextBox_工事と照合する設計図書.Width = 5.137008!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.1599998!
        Me.TextBox_電話番号.Left = 2.274803!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.04685!
        Me.TextBox_電話番号.Width = 5.599213!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.253937!
        Me.TextBox_所在地.Left = 2.274803!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.7870079!
        Me.TextBox_所在地.Width = 5.599213!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.1599998!
        Me.TextBox_郵便番号.Left = 2.27441!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.6393701!
        Me.TextBox_郵便番号.Width = 5.599213!
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_建築士事務所名_事務所名.DataField = "建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Height = 0.1598425!
        Me.TextBox_建築士事務所名_事務所名.Left = 2.274803!
        Me.TextBox_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_建築士事務所名_事務所名.Top = 0.4795276!
        Me.TextBox_建築士事務所名_事務所名.Width = 5.599213!
        '
        'TextBox_資格_建設業許可
        '
        Me.TextBox_資格_建設業許可.CanGrow = False
        Me.TextBox_資格_建設業許可.DataField = "資格_建設業許可"
        Me.TextBox_資格_建設業許可.Height = 0.1599998!
        Me.TextBox_資格_建設業許可.Left = 4.36641!
        Me.TextBox_資格_建設業許可.MultiLine = False
        Me.TextBox_資格_建設業許可.Name = "TextBox_資格_建設業許可"
        Me.TextBox_資格_建設業許可.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_建設業許可.Text = Nothing
        Me.TextBox_資格_建設業許可.Top = 0.0!
        Me.TextBox_資格_建設業許可.Width = 0.865!
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.CanGrow = False
        Me.TextBox_資格_登録番号.DataField = "資格_登録番号"
        Me.TextBox_資格_登録番号.Height = 0.1599998!
        Me.TextBox_資格_登録番号.Left = 5.80941!
        Me.TextBox_資格_登録番号.MultiLine = False
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_登録番号.Text = Nothing
        Me.TextBox_資格_登録番号.Top = 0.0!
        Me.TextBox_資格_登録番号.Width = 1.223!
        '
        'TextBox_建築士事務所名_建設業許可
        '
        Me.TextBox_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_建築士事務所名_建設業許可.DataField = "建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Height = 0.1599998!
        Me.TextBox_建築士事務所名_建設業許可.Left = 4.366409!
        Me.TextBox_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_建築士事務所名_建設業許可.Name = "TextBox_建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_建築士事務所名_建設業許可.Top = 0.3199997!
        Me.TextBox_建築士事務所名_建設業許可.Width = 0.6350007!
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_建築士事務所名_登録番号.DataField = "建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Height = 0.1599998!
        Me.TextBox_建築士事務所名_登録番号.Left = 5.80941!
        Me.TextBox_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_建築士事務所名_登録番号.Top = 0.3199997!
        Me.TextBox_建築士事務所名_登録番号.Width = 1.222999!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.1599998!
        Me.TextBox_氏名.Left = 2.27441!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.1598425!
        Me.TextBox_氏名.Width = 5.599213!
        '
        'TextBox_資格_種別
        '
        Me.TextBox_資格_種別.CanGrow = False
        Me.TextBox_資格_種別.DataField = "資格_種別"
        Me.TextBox_資格_種別.Height = 0.1599998!
        Me.TextBox_資格_種別.Left = 2.47441!
        Me.TextBox_資格_種別.MultiLine = False
        Me.TextBox_資格_種別.Name = "TextBox_資格_種別"
        Me.TextBox_資格_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_資格_種別.Text = Nothing
        Me.TextBox_資格_種別.Top = 0.0!
        Me.TextBox_資格_種別.Width = 0.4680002!
        '
        'TextBox_建築士事務所名_種別
        '
        Me.TextBox_建築士事務所名_種別.CanGrow = False
        Me.TextBox_建築士事務所名_種別.DataField = "建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Height = 0.1599998!
        Me.TextBox_建築士事務所名_種別.Left = 2.47441!
        Me.TextBox_建築士事務所名_種別.MultiLine = False
        Me.TextBox_建築士事務所名_種別.Name = "TextBox_建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Style = "font-size: 8.4pt; text-align: center; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_種別.Text = Nothing
        Me.TextBox_建築士事務所名_種別.Top = 0.3199997!
        Me.TextBox_建築士事務所名_種別.Width = 0.468!
        '
        'Label148
        '
        Me.Label148.Height = 0.1599998!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.9562992!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label148.Text = "【ﾄ.工事と照合する設計図書】"
        Me.Label148.Top = 1.207001!
        Me.Label148.Width = 1.78!
        '
        'Label149
        '
        Me.Label149.Height = 0.1599998!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.9562992!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label149.Text = "【ﾍ.電話番号】"
        Me.Label149.Top = 1.046999!
        Me.Label149.Width = 0.855!
        '
        'Label150
        '
        Me.Label150.Height = 0.1599998!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 0.9562992!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label150.Text = "【ﾛ.氏　　名】"
        Me.Label150.Top = 0.1599998!
        Me.Label150.Width = 0.855!
        '
        'Label151
        '
        Me.Label151.Height = 0.1599998!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 0.9562992!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label151.Text = "【ﾊ.建築士事務所名】"
        Me.Label151.Top = 0.3199997!
        Me.Label151.Width = 1.307!
        '
        'Label152
        '
        Me.Label152.Height = 0.1599998!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0.9562992!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label152.Text = "【ﾆ.郵便番号】"
        Me.Label152.Top = 0.6399994!
        Me.Label152.Width = 0.855!
        '
        'Label153
        '
        Me.Label153.Height = 0.1599998!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 0.9562992!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label153.Text = "【ﾎ.所 在 地】"
        Me.Label153.Top = 0.7999992!
        Me.Label153.Width = 0.855!
        '
        'Label154
        '
        Me.Label154.Height = 0.1599998!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.9562992!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label154.Text = "【ｲ.資　　格】"
        Me.Label154.Top = 0.0!
        Me.Label154.Width = 0.855!
        '
        'Label253
        '
        Me.Label253.Height = 0.1599998!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 2.27441!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label253.Text = "（"
        Me.Label253.Top = 0.0!
        Me.Label253.Width = 0.2000003!
        '
        'Label254
        '
        Me.Label254.Height = 0.1599998!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 2.27441!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label254.Text = "（"
        Me.Label254.Top = 0.3199997!
        Me.Label254.Width = 0.2000003!
        '
        'Label201
        '
        Me.Label201.Height = 0.1599998!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 2.94241!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label201.Text = "）建築士事務所"
        Me.Label201.Top = 0.3199997!
        Me.Label201.Width = 1.224!
        '
        'Label191
        '
        Me.Label191.Height = 0.1599998!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 2.94241!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label191.Text = "）建築士"
        Me.Label191.Top = 0.0!
        Me.Label191.Width = 1.224!
        '
        'Label194
        '
        Me.Label194.Height = 0.1599998!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.16641!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label194.Text = "（"
        Me.Label194.Top = 0.0!
        Me.Label194.Width = 0.2!
        '
        'Label204
        '
        Me.Label204.Height = 0.1599998!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 4.166409!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label204.Text = "（"
        Me.Label204.Top = 0.3199997!
        Me.Label204.Width = 0.2!
        '
        'Label205
        '
        Me.Label205.Height = 0.1599998!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 5.00141!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label205.Text = "）"
        Me.Label205.Top = 0.3199997!
        Me.Label205.Width = 0.1420012!
        '
        'Label182
        '
        Me.Label182.Height = 0.1599998!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 5.143412!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label182.Text = "知事登録第"
        Me.Label182.Top = 0.3199997!
        Me.Label182.Width = 0.6659985!
        '
        'Label195
        '
        Me.Label195.Height = 0.1599998!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 5.23141!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label195.Text = "）"
        Me.Label195.Top = 0.0!
        Me.Label195.Width = 0.1610003!
        '
        'Label193
        '
        Me.Label193.Height = 0.1599998!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 5.39241!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label193.Text = "登録第"
        Me.Label193.Top = 0.0!
        Me.Label193.Width = 0.4169993!
        '
        'Label192
        '
        Me.Label192.Height = 0.1599998!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 7.03241!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label192.Text = "号"
        Me.Label192.Top = 0.0!
        Me.Label192.Width = 0.1989999!
        '
        'Label190
        '
        Me.Label190.Height = 0.1599998!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 7.032409!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label190.Text = "号"
        Me.Label190.Top = 0.3199997!
        Me.Label190.Width = 0.1989999!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label11})
        Me.PageHeader.Height = 0.5707841!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0.0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label11
        '
        Me.Label11.Height = 0.1641732!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.874016!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label11.Text = "別紙"
        Me.Label11.Top = 0.3937008!
        Me.Label11.Width = 1.0!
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
        Me.Shape4.Left = 7.874016!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape4.Top = 0.0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line3, Me.Label12, Me.Label13})
        Me.GroupHeader1.Height = 0.4251968!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.5901575!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.05508671!
        Me.Line3.Width = 7.283464!
        Me.Line3.X1 = 0.5901575!
        Me.Line3.X2 = 7.873622!
        Me.Line3.Y1 = 0.05508671!
        Me.Line3.Y2 = 0.05508671!
        '
        'Label12
        '
        Me.Label12.Height = 0.1598425!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5901575!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label12.Text = "【5.工事監理者】"
        Me.Label12.Top = 0.1070866!
        Me.Label12.Width = 1.657087!
        '
        'Label13
        '
        Me.Label13.Height = 0.1598425!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.8940945!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8.4pt; ddo-char-set: 128"
        Me.Label13.Text = "（その他の工事監理者）"
        Me.Label13.Top = 0.2653543!
        Me.Label13.Width = 1.770866!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '確認申請書_建築物_別紙_その他の工事監理者
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.267717!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; font-size: 10.5pt; ddo-char-set: 186", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox_工事と照合する設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
