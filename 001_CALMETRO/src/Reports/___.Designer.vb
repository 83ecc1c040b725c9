Namespace Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 委任状
    Inherits GrapeCity.ActiveReports.SectionReport

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_建築物等の名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_敷地の地名地番 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任先_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任先_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_確認申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_中間検査申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_完了検査申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任先_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_1_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_1_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_1_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_1_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_検査機関名_委任状_記載内容 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_2_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_2_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_2_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_2_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_3_日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任者_委任者_3_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_3_住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任者_委任者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_委任者_3_印 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任する業務_仮使用認定申請 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任する業務_計画変更確認申請 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任する業務_工事施工者届 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_工事監理者届 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任する業務_軽微な変更説明書 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape_余白上 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape_余白下 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox_委任する業務_計画通知 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_特定工程工事終了通知 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_委任する業務_工事完了通知 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_委任する業務_仮使用認定申請_計画通知 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_委任する業務_計画変更通知 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(委任状))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任先_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任先_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_敷地の地名地番 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_建築物等の名称 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_確認申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_中間検査申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_完了検査申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_1_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_1_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_1_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_1_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_1_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_検査機関名_委任状_記載内容 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_2_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_2_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_2_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_2_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_2_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_3_日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任者_委任者_3_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_3_住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任者_委任者_3_氏名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label_委任者_3_印 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任する業務_仮使用認定申請 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任する業務_計画変更確認申請 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任する業務_工事施工者届 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_工事監理者届 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任する業務_軽微な変更説明書 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任先_住所 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape_余白上 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape_余白下 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox_委任する業務_計画通知 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_特定工程工事終了通知 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox_委任する業務_工事完了通知 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox_委任する業務_仮使用認定申請_計画通知 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label_委任する業務_計画変更通知 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_敷地の地名地番, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_建築物等の名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_確認申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_中間検査申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_完了検査申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_1_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_1_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_検査機関名_委任状_記載内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_2_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_2_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任者_委任者_3_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任者_3_印, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_仮使用認定申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任する業務_計画変更確認申請, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_工事施工者届, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_工事監理者届, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_軽微な変更説明書, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任先_住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_計画通知, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_特定工程工事終了通知, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_工事完了通知, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox_委任する業務_仮使用認定申請_計画通知, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_委任する業務_計画変更通知, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.TextBox_委任先_氏名, Me.Label10, Me.Label6, Me.TextBox_委任先_会社名, Me.TextBox_敷地の地名地番, Me.Line1, Me.Label1, Me.Label4, Me.Label5, Me.Label8, Me.Label9, Me.Label15, Me.TextBox_建築物等の名称, Me.TextBox_委任する業務_確認申請, Me.TextBox_委任する業務_中間検査申請, Me.TextBox_委任する業務_完了検査申請, Me.Label7, Me.Label12, Me.Label14, Me.TextBox_委任者_委任者_1_日付, Me.TextBox_委任者_委任者_1_住所, Me.Label_委任者_1_住所, Me.Label_委任者_1_氏名, Me.TextBox_委任者_委任者_1_氏名, Me.Label_委任者_1_印, Me.TextBox_検査機関名_委任状_記載内容, Me.TextBox_委任者_委任者_2_日付, Me.TextBox_委任者_委任者_2_住所, Me.Label_委任者_2_住所, Me.Label_委任者_2_氏名, Me.TextBox_委任者_委任者_2_氏名, Me.Label_委任者_2_印, Me.TextBox_委任者_委任者_3_日付, Me.TextBox_委任者_委任者_3_住所, Me.Label_委任者_3_住所, Me.Label_委任者_3_氏名, Me.TextBox_委任者_委任者_3_氏名, Me.Label_委任者_3_印, Me.TextBox_委任する業務_仮使用認定申請, Me.Label19, Me.Label_委任する業務_計画変更確認申請, Me.Label3, Me.Label13, Me.Label16, Me.Label18, Me.Label20, Me.TextBox_委任する業務_工事施工者届, Me.TextBox_委任する業務_工事監理者届, Me.Label21, Me.Label22, Me.TextBox_委任する業務_軽微な変更説明書, Me.Label23, Me.Label11, Me.TextBox_委任先_住所, Me.Shape_余白上, Me.Shape_余白下, Me.Line2, Me.TextBox_委任する業務_計画通知, Me.TextBox_委任する業務_特定工程工事終了通知, Me.TextBox_委任する業務_工事完了通知, Me.Label2, Me.Label24, Me.Label25, Me.TextBox_委任する業務_仮使用認定申請_計画通知, Me.Label26, Me.Label_委任する業務_計画変更通知, Me.Label28, Me.Label29})
        Me.Detail.Height = 11.61417!
        Me.Detail.Name = "Detail"
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.CharacterSpacing = 5.0!
        Me.Label17.Height = 2.144488!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.226!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label17.Text = ""
        Me.Label17.Top = 2.063386!
        Me.Label17.Width = 5.270082!
        '
        'TextBox_委任先_氏名
        '
        Me.TextBox_委任先_氏名.Border.BottomColor = System.Drawing.Color.LightGray
        Me.TextBox_委任先_氏名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.Border.TopColor = System.Drawing.Color.LightGray
        Me.TextBox_委任先_氏名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_氏名.CanGrow = False
        Me.TextBox_委任先_氏名.DataField = "委任先/氏名"
        Me.TextBox_委任先_氏名.Height = 0.472441!
        Me.TextBox_委任先_氏名.Left = 3.422047!
        Me.TextBox_委任先_氏名.Name = "TextBox_委任先_氏名"
        Me.TextBox_委任先_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任先_氏名.Text = Nothing
        Me.TextBox_委任先_氏名.Top = 5.996063!
        Me.TextBox_委任先_氏名.Width = 4.073953!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.LightGray
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.LightGray
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.CharacterSpacing = 7.0!
        Me.Label10.Height = 0.472441!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.225984!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label10.Text = "（氏名）"
        Me.Label10.Top = 5.996063!
        Me.Label10.Width = 1.196063!
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.LightGray
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.LightGray
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.CharacterSpacing = 4.0!
        Me.Label6.Height = 0.480315!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.225984!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label6.Text = "（会社名）"
        Me.Label6.Top = 5.518898!
        Me.Label6.Width = 1.196047!
        '
        'TextBox_委任先_会社名
        '
        Me.TextBox_委任先_会社名.Border.BottomColor = System.Drawing.Color.LightGray
        Me.TextBox_委任先_会社名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.Border.TopColor = System.Drawing.Color.LightGray
        Me.TextBox_委任先_会社名.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_会社名.CanGrow = False
        Me.TextBox_委任先_会社名.DataField = "委任先/会社名"
        Me.TextBox_委任先_会社名.Height = 0.480315!
        Me.TextBox_委任先_会社名.Left = 3.422047!
        Me.TextBox_委任先_会社名.Name = "TextBox_委任先_会社名"
        Me.TextBox_委任先_会社名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任先_会社名.Text = Nothing
        Me.TextBox_委任先_会社名.Top = 5.518898!
        Me.TextBox_委任先_会社名.Width = 4.074016!
        '
        'TextBox_敷地の地名地番
        '
        Me.TextBox_敷地の地名地番.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_敷地の地名地番.CanGrow = False
        Me.TextBox_敷地の地名地番.DataField = "敷地の地名地番"
        Me.TextBox_敷地の地名地番.Height = 0.8370082!
        Me.TextBox_敷地の地名地番.Left = 2.226109!
        Me.TextBox_敷地の地名地番.Name = "TextBox_敷地の地名地番"
        Me.TextBox_敷地の地名地番.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_敷地の地名地番.Text = Nothing
        Me.TextBox_敷地の地名地番.Top = 4.681495!
        Me.TextBox_敷地の地名地番.Width = 5.27!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 2.224016!
        Me.Line1.LineColor = System.Drawing.Color.LightGray
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 3.367717!
        Me.Line1.Width = 5.262204!
        Me.Line1.X1 = 2.224016!
        Me.Line1.X2 = 7.48622!
        Me.Line1.Y1 = 3.367717!
        Me.Line1.Y2 = 3.367717!
        '
        'Label1
        '
        Me.Label1.CharacterSpacing = 21.0!
        Me.Label1.Height = 0.283!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; ddo-char-set: 128"
        Me.Label1.Text = "委任状"
        Me.Label1.Top = 0.5511811!
        Me.Label1.Width = 8.240001!
        '
        'Label4
        '
        Me.Label4.Height = 0.2000001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; ddo-char-set: 128"
        Me.Label4.Text = "記"
        Me.Label4.Top = 1.83937!
        Me.Label4.Width = 8.24!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.CharacterSpacing = 5.0!
        Me.Label5.Height = 2.144488!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.8340001!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label5.Text = ""
        Me.Label5.Top = 2.063386!
        Me.Label5.Width = 1.392!
        '
        'Label8
        '
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.CharacterSpacing = 2.5!
        Me.Label8.Height = 0.4749999!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.8341256!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label8.Text = "建築物等の名称"
        Me.Label8.Top = 4.20669!
        Me.Label8.Width = 1.392!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.CharacterSpacing = 2.5!
        Me.Label9.Height = 0.8370082!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.8341098!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label9.Text = "敷地の地名地番"
        Me.Label9.Top = 4.681604!
        Me.Label9.Width = 1.392!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.CharacterSpacing = 12.0!
        Me.Label15.Height = 1.787008!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.8339838!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label15.Text = "委任先"
        Me.Label15.Top = 5.518895!
        Me.Label15.Width = 1.392!
        '
        'TextBox_建築物等の名称
        '
        Me.TextBox_建築物等の名称.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物等の名称.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物等の名称.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物等の名称.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_建築物等の名称.CanGrow = False
        Me.TextBox_建築物等の名称.DataField = "建築物等の名称"
        Me.TextBox_建築物等の名称.Height = 0.4749999!
        Me.TextBox_建築物等の名称.Left = 2.226125!
        Me.TextBox_建築物等の名称.Name = "TextBox_建築物等の名称"
        Me.TextBox_建築物等の名称.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_建築物等の名称.Text = Nothing
        Me.TextBox_建築物等の名称.Top = 4.20669!
        Me.TextBox_建築物等の名称.Width = 5.27!
        '
        'TextBox_委任する業務_確認申請
        '
        Me.TextBox_委任する業務_確認申請.CanGrow = False
        Me.TextBox_委任する業務_確認申請.Height = 0.2!
        Me.TextBox_委任する業務_確認申請.Left = 2.35315!
        Me.TextBox_委任する業務_確認申請.MultiLine = False
        Me.TextBox_委任する業務_確認申請.Name = "TextBox_委任する業務_確認申請"
        Me.TextBox_委任する業務_確認申請.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_確認申請.Text = "□"
        Me.TextBox_委任する業務_確認申請.Top = 2.180709!
        Me.TextBox_委任する業務_確認申請.Width = 0.2!
        '
        'TextBox_委任する業務_中間検査申請
        '
        Me.TextBox_委任する業務_中間検査申請.CanGrow = False
        Me.TextBox_委任する業務_中間検査申請.Height = 0.2!
        Me.TextBox_委任する業務_中間検査申請.Left = 2.35315!
        Me.TextBox_委任する業務_中間検査申請.MultiLine = False
        Me.TextBox_委任する業務_中間検査申請.Name = "TextBox_委任する業務_中間検査申請"
        Me.TextBox_委任する業務_中間検査申請.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_中間検査申請.Text = "□"
        Me.TextBox_委任する業務_中間検査申請.Top = 2.442126!
        Me.TextBox_委任する業務_中間検査申請.Width = 0.2!
        '
        'TextBox_委任する業務_完了検査申請
        '
        Me.TextBox_委任する業務_完了検査申請.CanGrow = False
        Me.TextBox_委任する業務_完了検査申請.Height = 0.2!
        Me.TextBox_委任する業務_完了検査申請.Left = 4.155511!
        Me.TextBox_委任する業務_完了検査申請.MultiLine = False
        Me.TextBox_委任する業務_完了検査申請.Name = "TextBox_委任する業務_完了検査申請"
        Me.TextBox_委任する業務_完了検査申請.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_完了検査申請.Text = "□"
        Me.TextBox_委任する業務_完了検査申請.Top = 2.442127!
        Me.TextBox_委任する業務_完了検査申請.Width = 0.2!
        '
        'Label7
        '
        Me.Label7.Height = 0.2000003!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.55315!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label7.Text = "確認申請"
        Me.Label7.Top = 2.180709!
        Me.Label7.Width = 0.7874016!
        '
        'Label12
        '
        Me.Label12.Height = 0.2000003!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.55315!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label12.Text = "中間検査申請"
        Me.Label12.Top = 2.442126!
        Me.Label12.Width = 1.425!
        '
        'Label14
        '
        Me.Label14.Height = 0.2000003!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.355512!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label14.Text = "完了検査申請"
        Me.Label14.Top = 2.442126!
        Me.Label14.Width = 1.425!
        '
        'TextBox_委任者_委任者_1_日付
        '
        Me.TextBox_委任者_委任者_1_日付.CanGrow = False
        Me.TextBox_委任者_委任者_1_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_1_日付.Left = 0.9059843!
        Me.TextBox_委任者_委任者_1_日付.MultiLine = False
        Me.TextBox_委任者_委任者_1_日付.Name = "TextBox_委任者_委任者_1_日付"
        Me.TextBox_委任者_委任者_1_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_1_日付.Text = Nothing
        Me.TextBox_委任者_委任者_1_日付.Top = 7.472583!
        Me.TextBox_委任者_委任者_1_日付.Visible = False
        Me.TextBox_委任者_委任者_1_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_1_住所
        '
        Me.TextBox_委任者_委任者_1_住所.CanGrow = False
        Me.TextBox_委任者_委任者_1_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_1_住所.Left = 2.070551!
        Me.TextBox_委任者_委任者_1_住所.Name = "TextBox_委任者_委任者_1_住所"
        Me.TextBox_委任者_委任者_1_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_1_住所.Text = Nothing
        Me.TextBox_委任者_委任者_1_住所.Top = 7.788583!
        Me.TextBox_委任者_委任者_1_住所.Visible = False
        Me.TextBox_委任者_委任者_1_住所.Width = 5.27559!
        '
        'Label_委任者_1_住所
        '
        Me.Label_委任者_1_住所.Height = 0.2000003!
        Me.Label_委任者_1_住所.HyperLink = Nothing
        Me.Label_委任者_1_住所.Left = 1.510708!
        Me.Label_委任者_1_住所.Name = "Label_委任者_1_住所"
        Me.Label_委任者_1_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_1_住所.Text = "住　所"
        Me.Label_委任者_1_住所.Top = 7.788724!
        Me.Label_委任者_1_住所.Visible = False
        Me.Label_委任者_1_住所.Width = 0.5600002!
        '
        'Label_委任者_1_氏名
        '
        Me.Label_委任者_1_氏名.Height = 0.2000003!
        Me.Label_委任者_1_氏名.HyperLink = Nothing
        Me.Label_委任者_1_氏名.Left = 1.510708!
        Me.Label_委任者_1_氏名.Name = "Label_委任者_1_氏名"
        Me.Label_委任者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_1_氏名.Text = "氏　名"
        Me.Label_委任者_1_氏名.Top = 8.263515!
        Me.Label_委任者_1_氏名.Visible = False
        Me.Label_委任者_1_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_1_氏名
        '
        Me.TextBox_委任者_委任者_1_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_1_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_1_氏名.Left = 2.070551!
        Me.TextBox_委任者_委任者_1_氏名.Name = "TextBox_委任者_委任者_1_氏名"
        Me.TextBox_委任者_委任者_1_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_1_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_1_氏名.Top = 8.263571!
        Me.TextBox_委任者_委任者_1_氏名.Visible = False
        Me.TextBox_委任者_委任者_1_氏名.Width = 5.27559!
        '
        'Label_委任者_1_印
        '
        Me.Label_委任者_1_印.Height = 0.2!
        Me.Label_委任者_1_印.HyperLink = Nothing
        Me.Label_委任者_1_印.Left = 7.176064!
        Me.Label_委任者_1_印.Name = "Label_委任者_1_印"
        Me.Label_委任者_1_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_1_印.Text = "印"
        Me.Label_委任者_1_印.Top = 8.538717!
        Me.Label_委任者_1_印.Visible = False
        Me.Label_委任者_1_印.Width = 0.2!
        '
        'TextBox_検査機関名_委任状_記載内容
        '
        Me.TextBox_検査機関名_委任状_記載内容.CanGrow = False
        Me.TextBox_検査機関名_委任状_記載内容.Height = 0.6692914!
        Me.TextBox_検査機関名_委任状_記載内容.Left = 1.25!
        Me.TextBox_検査機関名_委任状_記載内容.Name = "TextBox_検査機関名_委任状_記載内容"
        Me.TextBox_検査機関名_委任状_記載内容.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 3, 0, 0)
        Me.TextBox_検査機関名_委任状_記載内容.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: justify; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_検査機関名_委任状_記載内容.Text = "　私は下記の者を代理者と定め、サンプル確認検査機関に対する申請に関する手続き及び交付される文書の受領の権限を委任します。"
        Me.TextBox_検査機関名_委任状_記載内容.Top = 1.102362!
        Me.TextBox_検査機関名_委任状_記載内容.Width = 5.782!
        '
        'TextBox_委任者_委任者_2_日付
        '
        Me.TextBox_委任者_委任者_2_日付.CanGrow = False
        Me.TextBox_委任者_委任者_2_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_2_日付.Left = 0.9059843!
        Me.TextBox_委任者_委任者_2_日付.MultiLine = False
        Me.TextBox_委任者_委任者_2_日付.Name = "TextBox_委任者_委任者_2_日付"
        Me.TextBox_委任者_委任者_2_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_日付.Text = Nothing
        Me.TextBox_委任者_委任者_2_日付.Top = 8.808798!
        Me.TextBox_委任者_委任者_2_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_2_住所
        '
        Me.TextBox_委任者_委任者_2_住所.CanGrow = False
        Me.TextBox_委任者_委任者_2_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_2_住所.Left = 2.070551!
        Me.TextBox_委任者_委任者_2_住所.Name = "TextBox_委任者_委任者_2_住所"
        Me.TextBox_委任者_委任者_2_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_住所.Text = Nothing
        Me.TextBox_委任者_委任者_2_住所.Top = 9.122799!
        Me.TextBox_委任者_委任者_2_住所.Width = 5.27559!
        '
        'Label_委任者_2_住所
        '
        Me.Label_委任者_2_住所.Height = 0.2000003!
        Me.Label_委任者_2_住所.HyperLink = Nothing
        Me.Label_委任者_2_住所.Left = 1.510708!
        Me.Label_委任者_2_住所.Name = "Label_委任者_2_住所"
        Me.Label_委任者_2_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_2_住所.Text = "住　所"
        Me.Label_委任者_2_住所.Top = 9.122799!
        Me.Label_委任者_2_住所.Width = 0.5600002!
        '
        'Label_委任者_2_氏名
        '
        Me.Label_委任者_2_氏名.Height = 0.2000003!
        Me.Label_委任者_2_氏名.HyperLink = Nothing
        Me.Label_委任者_2_氏名.Left = 1.510708!
        Me.Label_委任者_2_氏名.Name = "Label_委任者_2_氏名"
        Me.Label_委任者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_2_氏名.Text = "氏　名"
        Me.Label_委任者_2_氏名.Top = 9.597799!
        Me.Label_委任者_2_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_2_氏名
        '
        Me.TextBox_委任者_委任者_2_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_2_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_2_氏名.Left = 2.070551!
        Me.TextBox_委任者_委任者_2_氏名.Name = "TextBox_委任者_委任者_2_氏名"
        Me.TextBox_委任者_委任者_2_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_2_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_2_氏名.Top = 9.597797!
        Me.TextBox_委任者_委任者_2_氏名.Width = 5.27559!
        '
        'Label_委任者_2_印
        '
        Me.Label_委任者_2_印.Height = 0.2!
        Me.Label_委任者_2_印.HyperLink = Nothing
        Me.Label_委任者_2_印.Left = 7.176064!
        Me.Label_委任者_2_印.Name = "Label_委任者_2_印"
        Me.Label_委任者_2_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_2_印.Text = "印"
        Me.Label_委任者_2_印.Top = 9.872972!
        Me.Label_委任者_2_印.Visible = False
        Me.Label_委任者_2_印.Width = 0.2!
        '
        'TextBox_委任者_委任者_3_日付
        '
        Me.TextBox_委任者_委任者_3_日付.CanGrow = False
        Me.TextBox_委任者_委任者_3_日付.Height = 0.2!
        Me.TextBox_委任者_委任者_3_日付.Left = 0.9059843!
        Me.TextBox_委任者_委任者_3_日付.MultiLine = False
        Me.TextBox_委任者_委任者_3_日付.Name = "TextBox_委任者_委任者_3_日付"
        Me.TextBox_委任者_委任者_3_日付.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_日付.Text = Nothing
        Me.TextBox_委任者_委任者_3_日付.Top = 10.14266!
        Me.TextBox_委任者_委任者_3_日付.Visible = False
        Me.TextBox_委任者_委任者_3_日付.Width = 2.221!
        '
        'TextBox_委任者_委任者_3_住所
        '
        Me.TextBox_委任者_委任者_3_住所.CanGrow = False
        Me.TextBox_委任者_委任者_3_住所.Height = 0.4749999!
        Me.TextBox_委任者_委任者_3_住所.Left = 2.070551!
        Me.TextBox_委任者_委任者_3_住所.Name = "TextBox_委任者_委任者_3_住所"
        Me.TextBox_委任者_委任者_3_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_住所.Text = Nothing
        Me.TextBox_委任者_委任者_3_住所.Top = 10.44666!
        Me.TextBox_委任者_委任者_3_住所.Visible = False
        Me.TextBox_委任者_委任者_3_住所.Width = 5.27559!
        '
        'Label_委任者_3_住所
        '
        Me.Label_委任者_3_住所.Height = 0.2000003!
        Me.Label_委任者_3_住所.HyperLink = Nothing
        Me.Label_委任者_3_住所.Left = 1.510708!
        Me.Label_委任者_3_住所.Name = "Label_委任者_3_住所"
        Me.Label_委任者_3_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_3_住所.Text = "住　所"
        Me.Label_委任者_3_住所.Top = 10.44666!
        Me.Label_委任者_3_住所.Visible = False
        Me.Label_委任者_3_住所.Width = 0.5600002!
        '
        'Label_委任者_3_氏名
        '
        Me.Label_委任者_3_氏名.Height = 0.2000003!
        Me.Label_委任者_3_氏名.HyperLink = Nothing
        Me.Label_委任者_3_氏名.Left = 1.510708!
        Me.Label_委任者_3_氏名.Name = "Label_委任者_3_氏名"
        Me.Label_委任者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_3_氏名.Text = "氏　名"
        Me.Label_委任者_3_氏名.Top = 10.92166!
        Me.Label_委任者_3_氏名.Visible = False
        Me.Label_委任者_3_氏名.Width = 0.5600002!
        '
        'TextBox_委任者_委任者_3_氏名
        '
        Me.TextBox_委任者_委任者_3_氏名.CanGrow = False
        Me.TextBox_委任者_委任者_3_氏名.Height = 0.4749999!
        Me.TextBox_委任者_委任者_3_氏名.Left = 2.070551!
        Me.TextBox_委任者_委任者_3_氏名.Name = "TextBox_委任者_委任者_3_氏名"
        Me.TextBox_委任者_委任者_3_氏名.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: top; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任者_委任者_3_氏名.Text = Nothing
        Me.TextBox_委任者_委任者_3_氏名.Top = 10.92166!
        Me.TextBox_委任者_委任者_3_氏名.Visible = False
        Me.TextBox_委任者_委任者_3_氏名.Width = 5.27559!
        '
        'Label_委任者_3_印
        '
        Me.Label_委任者_3_印.Height = 0.2!
        Me.Label_委任者_3_印.HyperLink = Nothing
        Me.Label_委任者_3_印.Left = 7.176064!
        Me.Label_委任者_3_印.Name = "Label_委任者_3_印"
        Me.Label_委任者_3_印.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任者_3_印.Text = "印"
        Me.Label_委任者_3_印.Top = 11.19659!
        Me.Label_委任者_3_印.Visible = False
        Me.Label_委任者_3_印.Width = 0.2!
        '
        'TextBox_委任する業務_仮使用認定申請
        '
        Me.TextBox_委任する業務_仮使用認定申請.CanGrow = False
        Me.TextBox_委任する業務_仮使用認定申請.Height = 0.2!
        Me.TextBox_委任する業務_仮使用認定申請.Left = 5.8063!
        Me.TextBox_委任する業務_仮使用認定申請.MultiLine = False
        Me.TextBox_委任する業務_仮使用認定申請.Name = "TextBox_委任する業務_仮使用認定申請"
        Me.TextBox_委任する業務_仮使用認定申請.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_仮使用認定申請.Text = "□"
        Me.TextBox_委任する業務_仮使用認定申請.Top = 2.442126!
        Me.TextBox_委任する業務_仮使用認定申請.Width = 0.2!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.006299!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label19.Text = "仮使用認定申請"
        Me.Label19.Top = 2.442126!
        Me.Label19.Width = 1.425197!
        '
        'Label_委任する業務_計画変更確認申請
        '
        Me.Label_委任する業務_計画変更確認申請.Height = 0.2000003!
        Me.Label_委任する業務_計画変更確認申請.HyperLink = Nothing
        Me.Label_委任する業務_計画変更確認申請.Left = 3.602362!
        Me.Label_委任する業務_計画変更確認申請.Name = "Label_委任する業務_計画変更確認申請"
        Me.Label_委任する業務_計画変更確認申請.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任する業務_計画変更確認申請.Text = "計画変更確認申請を含む"
        Me.Label_委任する業務_計画変更確認申請.Top = 2.180709!
        Me.Label_委任する業務_計画変更確認申請.Width = 1.692914!
        '
        'Label3
        '
        Me.Label3.Height = 0.2000003!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.372441!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label3.Text = "（"
        Me.Label3.Top = 2.180709!
        Me.Label3.Width = 0.2322835!
        '
        'Label13
        '
        Me.Label13.Height = 0.2000003!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.292914!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label13.Text = "）"
        Me.Label13.Top = 2.180709!
        Me.Label13.Width = 0.2322835!
        '
        'Label16
        '
        Me.Label16.CharacterSpacing = 2.5!
        Me.Label16.Height = 0.2000003!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.834252!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label16.Text = "委任する業務"
        Me.Label16.Top = 2.964174!
        Me.Label16.Width = 1.391732!
        '
        'Label18
        '
        Me.Label18.CharacterSpacing = 0.5!
        Me.Label18.Height = 0.2000003!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.8338583!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 7.5pt; text-align: center; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label18.Text = "（該当項目をチェック）"
        Me.Label18.Top = 3.168111!
        Me.Label18.Width = 1.391733!
        '
        'Label20
        '
        Me.Label20.Height = 0.2000003!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 2.353937!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label20.Text = "各種届出等"
        Me.Label20.Top = 3.451181!
        Me.Label20.Width = 0.9666854!
        '
        'TextBox_委任する業務_工事施工者届
        '
        Me.TextBox_委任する業務_工事施工者届.CanGrow = False
        Me.TextBox_委任する業務_工事施工者届.Height = 0.2!
        Me.TextBox_委任する業務_工事施工者届.Left = 2.491732!
        Me.TextBox_委任する業務_工事施工者届.MultiLine = False
        Me.TextBox_委任する業務_工事施工者届.Name = "TextBox_委任する業務_工事施工者届"
        Me.TextBox_委任する業務_工事施工者届.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_工事施工者届.Text = "□"
        Me.TextBox_委任する業務_工事施工者届.Top = 3.690158!
        Me.TextBox_委任する業務_工事施工者届.Width = 0.2!
        '
        'TextBox_委任する業務_工事監理者届
        '
        Me.TextBox_委任する業務_工事監理者届.CanGrow = False
        Me.TextBox_委任する業務_工事監理者届.Height = 0.2!
        Me.TextBox_委任する業務_工事監理者届.Left = 4.150393!
        Me.TextBox_委任する業務_工事監理者届.MultiLine = False
        Me.TextBox_委任する業務_工事監理者届.Name = "TextBox_委任する業務_工事監理者届"
        Me.TextBox_委任する業務_工事監理者届.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_工事監理者届.Text = "□"
        Me.TextBox_委任する業務_工事監理者届.Top = 3.690158!
        Me.TextBox_委任する業務_工事監理者届.Width = 0.2!
        '
        'Label21
        '
        Me.Label21.Height = 0.2000003!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 2.691732!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label21.Text = "工事施工者届"
        Me.Label21.Top = 3.690158!
        Me.Label21.Width = 1.338583!
        '
        'Label22
        '
        Me.Label22.Height = 0.2000003!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.350394!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label22.Text = "工事監理者届"
        Me.Label22.Top = 3.690158!
        Me.Label22.Width = 1.425!
        '
        'TextBox_委任する業務_軽微な変更説明書
        '
        Me.TextBox_委任する業務_軽微な変更説明書.CanGrow = False
        Me.TextBox_委任する業務_軽微な変更説明書.Height = 0.2!
        Me.TextBox_委任する業務_軽微な変更説明書.Left = 2.490944!
        Me.TextBox_委任する業務_軽微な変更説明書.MultiLine = False
        Me.TextBox_委任する業務_軽微な変更説明書.Name = "TextBox_委任する業務_軽微な変更説明書"
        Me.TextBox_委任する業務_軽微な変更説明書.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_軽微な変更説明書.Text = "□"
        Me.TextBox_委任する業務_軽微な変更説明書.Top = 3.938976!
        Me.TextBox_委任する業務_軽微な変更説明書.Width = 0.2!
        '
        'Label23
        '
        Me.Label23.Height = 0.2000003!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.690944!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label23.Text = "軽微な変更説明書（事前報告時）"
        Me.Label23.Top = 3.938976!
        Me.Label23.Width = 2.414567!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.LightGray
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.CharacterSpacing = 7.0!
        Me.Label11.Height = 0.8370082!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.225984!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 11pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label11.Text = "（住所）"
        Me.Label11.Top = 6.468895!
        Me.Label11.Width = 1.196047!
        '
        'TextBox_委任先_住所
        '
        Me.TextBox_委任先_住所.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.Border.TopColor = System.Drawing.Color.FromArgb(211, 211, 211)
        Me.TextBox_委任先_住所.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox_委任先_住所.CanGrow = False
        Me.TextBox_委任先_住所.DataField = "委任先/住所"
        Me.TextBox_委任先_住所.Height = 0.8370082!
        Me.TextBox_委任先_住所.Left = 3.42203!
        Me.TextBox_委任先_住所.Name = "TextBox_委任先_住所"
        Me.TextBox_委任先_住所.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.TextBox_委任先_住所.Text = Nothing
        Me.TextBox_委任先_住所.Top = 6.468896!
        Me.TextBox_委任先_住所.Width = 4.074016!
        '
        'Shape_余白上
        '
        Me.Shape_余白上.Height = 0.3937007!
        Me.Shape_余白上.Left = 0.0!
        Me.Shape_余白上.Name = "Shape_余白上"
        Me.Shape_余白上.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白上.Top = 0.0!
        Me.Shape_余白上.Visible = False
        Me.Shape_余白上.Width = 0.5905511!
        '
        'Shape_余白下
        '
        Me.Shape_余白下.Height = 0.3937007!
        Me.Shape_余白下.Left = 7.874016!
        Me.Shape_余白下.Name = "Shape_余白下"
        Me.Shape_余白下.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape_余白下.Top = 11.22047!
        Me.Shape_余白下.Visible = False
        Me.Shape_余白下.Width = 0.3937005!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 2.224016!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(211, 211, 211)
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.725984!
        Me.Line2.Width = 5.262204!
        Me.Line2.X1 = 2.224016!
        Me.Line2.X2 = 7.48622!
        Me.Line2.Y1 = 2.725984!
        Me.Line2.Y2 = 2.725984!
        '
        'TextBox_委任する業務_計画通知
        '
        Me.TextBox_委任する業務_計画通知.CanGrow = False
        Me.TextBox_委任する業務_計画通知.Height = 0.2!
        Me.TextBox_委任する業務_計画通知.Left = 2.348032!
        Me.TextBox_委任する業務_計画通知.MultiLine = False
        Me.TextBox_委任する業務_計画通知.Name = "TextBox_委任する業務_計画通知"
        Me.TextBox_委任する業務_計画通知.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_計画通知.Text = "□"
        Me.TextBox_委任する業務_計画通知.Top = 2.824803!
        Me.TextBox_委任する業務_計画通知.Width = 0.2!
        '
        'TextBox_委任する業務_特定工程工事終了通知
        '
        Me.TextBox_委任する業務_特定工程工事終了通知.CanGrow = False
        Me.TextBox_委任する業務_特定工程工事終了通知.Height = 0.2!
        Me.TextBox_委任する業務_特定工程工事終了通知.Left = 2.348032!
        Me.TextBox_委任する業務_特定工程工事終了通知.MultiLine = False
        Me.TextBox_委任する業務_特定工程工事終了通知.Name = "TextBox_委任する業務_特定工程工事終了通知"
        Me.TextBox_委任する業務_特定工程工事終了通知.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_特定工程工事終了通知.Text = "□"
        Me.TextBox_委任する業務_特定工程工事終了通知.Top = 3.08622!
        Me.TextBox_委任する業務_特定工程工事終了通知.Width = 0.2!
        '
        'TextBox_委任する業務_工事完了通知
        '
        Me.TextBox_委任する業務_工事完了通知.CanGrow = False
        Me.TextBox_委任する業務_工事完了通知.Height = 0.2!
        Me.TextBox_委任する業務_工事完了通知.Left = 4.150393!
        Me.TextBox_委任する業務_工事完了通知.MultiLine = False
        Me.TextBox_委任する業務_工事完了通知.Name = "TextBox_委任する業務_工事完了通知"
        Me.TextBox_委任する業務_工事完了通知.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_工事完了通知.Text = "□"
        Me.TextBox_委任する業務_工事完了通知.Top = 3.086221!
        Me.TextBox_委任する業務_工事完了通知.Width = 0.2!
        '
        'Label2
        '
        Me.Label2.Height = 0.2000003!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.548033!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label2.Text = "計画通知"
        Me.Label2.Top = 2.824803!
        Me.Label2.Width = 0.7874016!
        '
        'Label24
        '
        Me.Label24.Height = 0.2000003!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.548033!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label24.Text = "特定工程工事終了通知"
        Me.Label24.Top = 3.08622!
        Me.Label24.Width = 1.496063!
        '
        'Label25
        '
        Me.Label25.Height = 0.2000003!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 4.350395!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label25.Text = "工事完了通知"
        Me.Label25.Top = 3.086221!
        Me.Label25.Width = 1.425!
        '
        'TextBox_委任する業務_仮使用認定申請_計画通知
        '
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.CanGrow = False
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Height = 0.2!
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Left = 5.801182!
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.MultiLine = False
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Name = "TextBox_委任する業務_仮使用認定申請_計画通知"
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128"
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Text = "□"
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Top = 3.086221!
        Me.TextBox_委任する業務_仮使用認定申請_計画通知.Width = 0.2!
        '
        'Label26
        '
        Me.Label26.Height = 0.2!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.001182!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; vertical-align: middle; ddo-char-set: 128"
        Me.Label26.Text = "仮使用認定申請"
        Me.Label26.Top = 3.086221!
        Me.Label26.Width = 1.425197!
        '
        'Label_委任する業務_計画変更通知
        '
        Me.Label_委任する業務_計画変更通知.Height = 0.2!
        Me.Label_委任する業務_計画変更通知.HyperLink = Nothing
        Me.Label_委任する業務_計画変更通知.Left = 3.597245!
        Me.Label_委任する業務_計画変更通知.Name = "Label_委任する業務_計画変更通知"
        Me.Label_委任する業務_計画変更通知.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label_委任する業務_計画変更通知.Text = "計画変更通知を含む"
        Me.Label_委任する業務_計画変更通知.Top = 2.824803!
        Me.Label_委任する業務_計画変更通知.Width = 1.377953!
        '
        'Label28
        '
        Me.Label28.Height = 0.2000003!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.367324!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label28.Text = "（"
        Me.Label28.Top = 2.824803!
        Me.Label28.Width = 0.2322835!
        '
        'Label29
        '
        Me.Label29.Height = 0.2000003!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 4.992126!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 10.5pt; text-align: left; text-decoration: none; vertical-align: middle; ddo-char-set: 128"
        Me.Label29.Text = "）"
        Me.Label29.Top = 2.824803!
        Me.Label29.Width = 0.2322835!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        '委任状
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
        Me.PrintWidth = 8.240001!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_敷地の地名地番, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_建築物等の名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_確認申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_中間検査申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_完了検査申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_1_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_1_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_検査機関名_委任状_記載内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_2_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_2_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_日付, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任者_委任者_3_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任者_3_印, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_仮使用認定申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任する業務_計画変更確認申請, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_工事施工者届, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_工事監理者届, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_軽微な変更説明書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任先_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_計画通知, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_特定工程工事終了通知, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_工事完了通知, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox_委任する業務_仮使用認定申請_計画通知, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label_委任する業務_計画変更通知, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
