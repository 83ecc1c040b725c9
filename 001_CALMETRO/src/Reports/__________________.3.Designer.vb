Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 完了検査申請書_別紙_その他の設計者
    Inherits GrapeCity.ActiveReports.SectionReport

    'report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ActiveReports Designer
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    'Required by the ActiveReports Designer
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'Required by the ActiveReports Designer
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    'Required by the ActiveReports Designer
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(完了検査申請書_別紙_その他の設計者))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_作成又は確認した設計図書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_電話番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_所在地 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_郵便番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_事務所名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox155 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_資格_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築士事務所名_建設業許可 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_建築士事務所名_登録番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_資格_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox179 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築士事務所名_種別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.Label2, Me.Label4, Me.Label6, Me.Label7, Me.Label9, Me.Label10, Me.TextBox_作成又は確認した設計図書, Me.TextBox_電話番号, Me.TextBox_所在地, Me.TextBox_郵便番号, Me.TextBox_建築士事務所名_事務所名, Me.TextBox155, Me.TextBox_資格_建設業許可, Me.TextBox_資格_登録番号, Me.Label27, Me.TextBox_建築士事務所名_建設業許可, Me.TextBox_建築士事務所名_登録番号, Me.Label28, Me.TextBox_氏名, Me.Label29, Me.Label30, Me.Label31, Me.TextBox_資格_種別, Me.Label32, Me.Label209, Me.TextBox179, Me.Label210, Me.TextBox_建築士事務所名_種別, Me.Label211, Me.Label212, Me.Line3})
        Me.Detail.Height = 1.770901!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label3
        '
        Me.Label3.Height = 0.1759842!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.731!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label3.Text = "【ｲ.資　　格】"
        Me.Label3.Top = 0.111!
        Me.Label3.Width = 1.031!
        '
        'Label2
        '
        Me.Label2.Height = 0.1759842!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.7312913!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label2.Text = "【ﾛ.氏　　名】"
        Me.Label2.Top = 0.2662914!
        Me.Label2.Width = 1.031!
        '
        'Label4
        '
        Me.Label4.Height = 0.1759842!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.7312913!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label4.Text = "【ﾊ.建築士事務所名】"
        Me.Label4.Top = 0.4222913!
        Me.Label4.Width = 1.33189!
        '
        'Label6
        '
        Me.Label6.Height = 0.1759842!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7312913!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label6.Text = "【ﾆ.郵便番号】"
        Me.Label6.Top = 0.7342913!
        Me.Label6.Width = 1.031!
        '
        'Label7
        '
        Me.Label7.Height = 0.1759842!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7312913!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label7.Text = "【ﾎ.所 在 地】"
        Me.Label7.Top = 0.8902913!
        Me.Label7.Width = 1.031!
        '
        'Label9
        '
        Me.Label9.Height = 0.1759842!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7312913!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label9.Text = "【ﾍ.電話番号】"
        Me.Label9.Top = 1.139291!
        Me.Label9.Width = 1.031!
        '
        'Label10
        '
        Me.Label10.Height = 0.1759842!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.7312913!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label10.Text = "【ﾄ.作成した設計図書】"
        Me.Label10.Top = 1.295291!
        Me.Label10.Width = 1.883465!
        '
        'TextBox_作成又は確認した設計図書
        '
        Me.TextBox_作成又は確認した設計図書.CanGrow = False
        Me.TextBox_作成又は確認した設計図書.DataField = "作成した設計図書"
        Me.TextBox_作成又は確認した設計図書.Height = 0.254!
        Me.TextBox_作成又は確認した設計図書.Left = 2.521291!
        Me.TextBox_作成又は確認した設計図書.Name = "TextBox_作成又は確認した設計図書"
        Me.TextBox_作成又は確認した設計図書.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_作成又は確認した設計図書.Text = Nothing
        Me.TextBox_作成又は確認した設計図書.Top = 1.295291!
        Me.TextBox_作成又は確認した設計図書.Width = 5.349!
        '
        'TextBox_電話番号
        '
        Me.TextBox_電話番号.CanGrow = False
        Me.TextBox_電話番号.DataField = "電話番号"
        Me.TextBox_電話番号.Height = 0.16!
        Me.TextBox_電話番号.Left = 2.063181!
        Me.TextBox_電話番号.MultiLine = False
        Me.TextBox_電話番号.Name = "TextBox_電話番号"
        Me.TextBox_電話番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_電話番号.Text = Nothing
        Me.TextBox_電話番号.Top = 1.139291!
        Me.TextBox_電話番号.Width = 5.811!
        '
        'TextBox_所在地
        '
        Me.TextBox_所在地.CanGrow = False
        Me.TextBox_所在地.Height = 0.247!
        Me.TextBox_所在地.Left = 2.063181!
        Me.TextBox_所在地.Name = "TextBox_所在地"
        Me.TextBox_所在地.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_所在地.Text = Nothing
        Me.TextBox_所在地.Top = 0.8902913!
        Me.TextBox_所在地.Width = 5.811!
        '
        'TextBox_郵便番号
        '
        Me.TextBox_郵便番号.CanGrow = False
        Me.TextBox_郵便番号.DataField = "郵便番号"
        Me.TextBox_郵便番号.Height = 0.16!
        Me.TextBox_郵便番号.Left = 2.063181!
        Me.TextBox_郵便番号.MultiLine = False
        Me.TextBox_郵便番号.Name = "TextBox_郵便番号"
        Me.TextBox_郵便番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_郵便番号.Text = Nothing
        Me.TextBox_郵便番号.Top = 0.7342913!
        Me.TextBox_郵便番号.Width = 5.811!
        '
        'TextBox_建築士事務所名_事務所名
        '
        Me.TextBox_建築士事務所名_事務所名.CanGrow = False
        Me.TextBox_建築士事務所名_事務所名.DataField = "建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Height = 0.16!
        Me.TextBox_建築士事務所名_事務所名.Left = 2.063292!
        Me.TextBox_建築士事務所名_事務所名.MultiLine = False
        Me.TextBox_建築士事務所名_事務所名.Name = "TextBox_建築士事務所名_事務所名"
        Me.TextBox_建築士事務所名_事務所名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_事務所名.Text = Nothing
        Me.TextBox_建築士事務所名_事務所名.Top = 0.5782913!
        Me.TextBox_建築士事務所名_事務所名.Width = 5.811!
        '
        'TextBox155
        '
        Me.TextBox155.Height = 0.16!
        Me.TextBox155.Left = 2.062889!
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox155.Text = "（"
        Me.TextBox155.Top = 0.111!
        Me.TextBox155.Width = 0.2!
        '
        'TextBox_資格_建設業許可
        '
        Me.TextBox_資格_建設業許可.CanGrow = False
        Me.TextBox_資格_建設業許可.DataField = "資格_建設業許可"
        Me.TextBox_資格_建設業許可.Height = 0.16!
        Me.TextBox_資格_建設業許可.Left = 4.150291!
        Me.TextBox_資格_建設業許可.MultiLine = False
        Me.TextBox_資格_建設業許可.Name = "TextBox_資格_建設業許可"
        Me.TextBox_資格_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_資格_建設業許可.Text = Nothing
        Me.TextBox_資格_建設業許可.Top = 0.1112913!
        Me.TextBox_資格_建設業許可.Width = 0.865!
        '
        'TextBox_資格_登録番号
        '
        Me.TextBox_資格_登録番号.CanGrow = False
        Me.TextBox_資格_登録番号.DataField = "資格_登録番号"
        Me.TextBox_資格_登録番号.Height = 0.16!
        Me.TextBox_資格_登録番号.Left = 5.588292!
        Me.TextBox_資格_登録番号.MultiLine = False
        Me.TextBox_資格_登録番号.Name = "TextBox_資格_登録番号"
        Me.TextBox_資格_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_資格_登録番号.Text = Nothing
        Me.TextBox_資格_登録番号.Top = 0.1112913!
        Me.TextBox_資格_登録番号.Width = 1.344!
        '
        'Label27
        '
        Me.Label27.Height = 0.16!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 4.916583!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label27.Text = "知事登録第"
        Me.Label27.Top = 0.4226141!
        Me.Label27.Width = 0.666!
        '
        'TextBox_建築士事務所名_建設業許可
        '
        Me.TextBox_建築士事務所名_建設業許可.CanGrow = False
        Me.TextBox_建築士事務所名_建設業許可.DataField = "建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Height = 0.16!
        Me.TextBox_建築士事務所名_建設業許可.Left = 4.150583!
        Me.TextBox_建築士事務所名_建設業許可.MultiLine = False
        Me.TextBox_建築士事務所名_建設業許可.Name = "TextBox_建築士事務所名_建設業許可"
        Me.TextBox_建築士事務所名_建設業許可.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_建設業許可.Text = Nothing
        Me.TextBox_建築士事務所名_建設業許可.Top = 0.4226141!
        Me.TextBox_建築士事務所名_建設業許可.Width = 0.635!
        '
        'TextBox_建築士事務所名_登録番号
        '
        Me.TextBox_建築士事務所名_登録番号.CanGrow = False
        Me.TextBox_建築士事務所名_登録番号.DataField = "建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Height = 0.16!
        Me.TextBox_建築士事務所名_登録番号.Left = 5.588583!
        Me.TextBox_建築士事務所名_登録番号.MultiLine = False
        Me.TextBox_建築士事務所名_登録番号.Name = "TextBox_建築士事務所名_登録番号"
        Me.TextBox_建築士事務所名_登録番号.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_登録番号.Text = Nothing
        Me.TextBox_建築士事務所名_登録番号.Top = 0.4226141!
        Me.TextBox_建築士事務所名_登録番号.Width = 1.344!
        '
        'Label28
        '
        Me.Label28.Height = 0.16!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 6.932583!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label28.Text = "号"
        Me.Label28.Top = 0.4226141!
        Me.Label28.Width = 0.199!
        '
        'TextBox_氏名
        '
        Me.TextBox_氏名.CanGrow = False
        Me.TextBox_氏名.DataField = "氏名"
        Me.TextBox_氏名.Height = 0.16!
        Me.TextBox_氏名.Left = 2.059291!
        Me.TextBox_氏名.MultiLine = False
        Me.TextBox_氏名.Name = "TextBox_氏名"
        Me.TextBox_氏名.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_氏名.Text = Nothing
        Me.TextBox_氏名.Top = 0.2662914!
        Me.TextBox_氏名.Width = 5.811!
        '
        'Label29
        '
        Me.Label29.Height = 0.16!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 2.726291!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label29.Text = "）建築士"
        Me.Label29.Top = 0.1112913!
        Me.Label29.Width = 1.224!
        '
        'Label30
        '
        Me.Label30.Height = 0.16!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.932292!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label30.Text = "号"
        Me.Label30.Top = 0.1112913!
        Me.Label30.Width = 0.199!
        '
        'Label31
        '
        Me.Label31.Height = 0.16!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.171292!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: right; ddo-char-set: 128"
        Me.Label31.Text = "登録第"
        Me.Label31.Top = 0.1112913!
        Me.Label31.Width = 0.417!
        '
        'TextBox_資格_種別
        '
        Me.TextBox_資格_種別.CanGrow = False
        Me.TextBox_資格_種別.DataField = "資格_種別"
        Me.TextBox_資格_種別.Height = 0.16!
        Me.TextBox_資格_種別.Left = 2.259291!
        Me.TextBox_資格_種別.MultiLine = False
        Me.TextBox_資格_種別.Name = "TextBox_資格_種別"
        Me.TextBox_資格_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_資格_種別.Text = Nothing
        Me.TextBox_資格_種別.Top = 0.1112913!
        Me.TextBox_資格_種別.Width = 0.468!
        '
        'Label32
        '
        Me.Label32.Height = 0.16!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 3.950292!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label32.Text = "（"
        Me.Label32.Top = 0.1112913!
        Me.Label32.Width = 0.2!
        '
        'Label209
        '
        Me.Label209.Height = 0.16!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 5.010292!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label209.Text = "）"
        Me.Label209.Top = 0.1112913!
        Me.Label209.Width = 0.161!
        '
        'TextBox179
        '
        Me.TextBox179.Height = 0.16!
        Me.TextBox179.Left = 2.063181!
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.TextBox179.Text = "（"
        Me.TextBox179.Top = 0.4222913!
        Me.TextBox179.Width = 0.2!
        '
        'Label210
        '
        Me.Label210.Height = 0.16!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 2.726583!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label210.Text = "）建築士事務所"
        Me.Label210.Top = 0.4226141!
        Me.Label210.Width = 1.224!
        '
        'TextBox_建築士事務所名_種別
        '
        Me.TextBox_建築士事務所名_種別.CanGrow = False
        Me.TextBox_建築士事務所名_種別.DataField = "建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Height = 0.16!
        Me.TextBox_建築士事務所名_種別.Left = 2.259583!
        Me.TextBox_建築士事務所名_種別.MultiLine = False
        Me.TextBox_建築士事務所名_種別.Name = "TextBox_建築士事務所名_種別"
        Me.TextBox_建築士事務所名_種別.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; text-align: center; white-space: nowrap" & _
            "; ddo-char-set: 128"
        Me.TextBox_建築士事務所名_種別.Text = Nothing
        Me.TextBox_建築士事務所名_種別.Top = 0.4226141!
        Me.TextBox_建築士事務所名_種別.Width = 0.468!
        '
        'Label211
        '
        Me.Label211.Height = 0.16!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.950583!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label211.Text = "（"
        Me.Label211.Top = 0.4226141!
        Me.Label211.Width = 0.2!
        '
        'Label212
        '
        Me.Label212.Height = 0.16!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.785583!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label212.Text = "）"
        Me.Label212.Top = 0.4226141!
        Me.Label212.Width = 0.161!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.5909449!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.698032!
        Me.Line3.Width = 7.283461!
        Me.Line3.X1 = 0.5909449!
        Me.Line3.X2 = 7.874406!
        Me.Line3.Y1 = 1.698032!
        Me.Line3.Y2 = 1.698032!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.Label1})
        Me.PageHeader.Height = 0.5603675!
        Me.PageHeader.Name = "PageHeader"
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3937007!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape3.Top = 0!
        Me.Shape3.Visible = False
        Me.Shape3.Width = 0.5905511!
        '
        'Label1
        '
        Me.Label1.Height = 0.1759842!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.873622!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.22pt; text-align: right; ddo-char-set: 128"
        Me.Label1.Text = "別紙"
        Me.Label1.Top = 0.3937008!
        Me.Label1.Width = 1.0!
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
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Shape4.Top = 0!
        Me.Shape4.Visible = False
        Me.Shape4.Width = 0.3937007!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.Label5, Me.Label8})
        Me.GroupHeader1.Height = 0.4554626!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.5909449!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.05236222!
        Me.Line2.Width = 7.283463!
        Me.Line2.X1 = 0.5909449!
        Me.Line2.X2 = 7.874408!
        Me.Line2.Y1 = 0.05236222!
        Me.Line2.Y2 = 0.05236222!
        '
        'Label5
        '
        Me.Label5.Height = 0.1759842!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5905512!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ ゴシック; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label5.Text = "【3.設計者】"
        Me.Label5.Top = 0.1031496!
        Me.Label5.Width = 0.8051181!
        '
        'Label8
        '
        Me.Label8.Height = 0.1759842!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.5909449!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 8.4pt; ddo-char-set: 128"
        Me.Label8.Text = "（その他の設計者）"
        Me.Label8.Top = 0.2791339!
        Me.Label8.Width = 1.771!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        '完了検査申請書_別紙_その他の設計者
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_作成又は確認した設計図書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_電話番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_事務所名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_建設業許可, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_登録番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_資格_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築士事務所名_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_作成又は確認した設計図書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_電話番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_郵便番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_事務所名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox155 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_資格_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築士事務所名_建設業許可 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_建築士事務所名_登録番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_資格_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox179 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築士事務所名_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
End Namespace
