Namespace Reports
Partial Public Class 建築工事届_第3面
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''InitializeComponent() に必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager  = New System.Resources.ResourceManager(GetType(建築工事届_第3面))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_資金_民間資金 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_資金_独立行政法人住宅金融支援機構 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_資金_公営 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_資金_独立行政法人都市再生機構 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_建築工法_在来工法 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_建築工法_プレハブ工法 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_建築工法_枠組壁工法 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の種類_専用住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の種類_併用住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の種類_その他の住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の建て方_一戸建住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の建て方_長屋建住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の建て方_共同住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_利用関係_持家 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_利用関係_貸家 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_利用関係_給与住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_利用関係_分譲住宅 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_戸数_戸数1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_戸数_戸数2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_戸数_戸数3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_戸数_戸数4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
		Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_新設とその他の別_新設 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_その他 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_新設_新築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_新設_増築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_新設_改築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_その他_増築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_新設とその他の別_その他_改築_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_民間資金_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_独立行政法人都市再生機構_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_公営_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_資金_その他_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_建築工法_在来工法_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_建築工法_プレハブ工法_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_建築工法_枠組壁工法_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住宅の種類_専用住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住宅の種類_併用住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住宅の種類_その他の住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.TextBox_住宅の建て方_一戸建住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住宅の建て方_長屋建住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_住宅の建て方_共同住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_利用関係_持家_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_利用関係_貸家_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_利用関係_給与住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.TextBox_利用関係_分譲住宅_Check = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_番号,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_民間資金,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_独立行政法人住宅金融支援機構,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_公営,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_独立行政法人都市再生機構,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_その他,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_在来工法,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label23,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_プレハブ工法,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label24,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_枠組壁工法,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label26,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_専用住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label27,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_併用住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label28,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_その他の住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label29,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_一戸建住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label33,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_長屋建住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label34,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_共同住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label35,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label45,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label48,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_持家,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label49,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_貸家,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label52,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_給与住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label55,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label57,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_分譲住宅,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_戸数_戸数1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_戸数_戸数2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_戸数_戸数3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_戸数_戸数4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label53,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label54,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label56,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label58,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label65,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label66,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label67,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label68,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label69,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label70,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label71,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_新設,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_その他,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_新設_新築_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_新設_増築_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_新設_改築_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_その他_増築_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_新設とその他の別_その他_改築_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_民間資金_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_独立行政法人都市再生機構_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_公営_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_独立行政法人住宅金融支援機構_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_資金_その他_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_在来工法_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_プレハブ工法_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_建築工法_枠組壁工法_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_専用住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_併用住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の種類_その他の住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_一戸建住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_長屋建住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_住宅の建て方_共同住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_持家_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_貸家_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_給与住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.TextBox_利用関係_分譲住宅_Check,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.Label2, Me.Label3, Me.TextBox_番号, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label14, Me.Label15, Me.Label16, Me.Label13, Me.TextBox_資金_民間資金, Me.Label17, Me.TextBox_資金_独立行政法人住宅金融支援機構, Me.Label18, Me.TextBox_資金_公営, Me.Label19, Me.Label20, Me.TextBox_資金_独立行政法人都市再生機構, Me.TextBox_資金_その他, Me.Label21, Me.Label22, Me.TextBox_建築工法_在来工法, Me.Label23, Me.TextBox_建築工法_プレハブ工法, Me.Label24, Me.Label25, Me.TextBox_建築工法_枠組壁工法, Me.Label26, Me.TextBox_住宅の種類_専用住宅, Me.Label27, Me.TextBox_住宅の種類_併用住宅, Me.Label28, Me.TextBox_住宅の種類_その他の住宅, Me.Label29, Me.TextBox_住宅の建て方_一戸建住宅, Me.Label33, Me.TextBox_住宅の建て方_長屋建住宅, Me.Label34, Me.TextBox_住宅の建て方_共同住宅, Me.Label35, Me.Label45, Me.Label48, Me.TextBox_利用関係_持家, Me.Label49, Me.TextBox_利用関係_貸家, Me.Label52, Me.TextBox_利用関係_給与住宅, Me.Label55, Me.Label57, Me.TextBox_利用関係_分譲住宅, Me.TextBox_戸数_戸数1, Me.TextBox_戸数_戸数2, Me.TextBox_戸数_戸数3, Me.TextBox_戸数_戸数4, Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1, Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2, Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3, Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4, Me.Label53, Me.Label54, Me.Label56, Me.Label58, Me.Label65, Me.Label66, Me.Line2, Me.Label67, Me.Label68, Me.Label69, Me.Label70, Me.Label71, Me.TextBox_新設とその他の別_新設, Me.TextBox_新設とその他の別_その他, Me.TextBox_新設とその他の別_新設_新築_Check, Me.TextBox_新設とその他の別_新設_増築_Check, Me.TextBox_新設とその他の別_新設_改築_Check, Me.TextBox_新設とその他の別_その他_増築_Check, Me.TextBox_新設とその他の別_その他_改築_Check, Me.TextBox_資金_民間資金_Check, Me.TextBox_資金_独立行政法人都市再生機構_Check, Me.TextBox_資金_公営_Check, Me.TextBox_資金_独立行政法人住宅金融支援機構_Check, Me.TextBox_資金_その他_Check, Me.TextBox_建築工法_在来工法_Check, Me.TextBox_建築工法_プレハブ工法_Check, Me.TextBox_建築工法_枠組壁工法_Check, Me.TextBox_住宅の種類_専用住宅_Check, Me.TextBox_住宅の種類_併用住宅_Check, Me.TextBox_住宅の種類_その他の住宅_Check, Me.Label4, Me.TextBox_住宅の建て方_一戸建住宅_Check, Me.TextBox_住宅の建て方_長屋建住宅_Check, Me.TextBox_住宅の建て方_共同住宅_Check, Me.TextBox_利用関係_持家_Check, Me.TextBox_利用関係_貸家_Check, Me.TextBox_利用関係_給与住宅_Check, Me.TextBox_利用関係_分譲住宅_Check})
		Me.Detail.Height = 3.149606!
		Me.Detail.KeepTogether = true
		Me.Detail.Name = "Detail"
		'
		'Line1
		'
		Me.Line1.Height = 0!
		Me.Line1.Left = 0.5905512!
		Me.Line1.LineWeight = 1!
		Me.Line1.Name = "Line1"
		Me.Line1.Top = 0.261811!
		Me.Line1.Width = 7.283464!
		Me.Line1.X1 = 0.5905512!
		Me.Line1.X2 = 7.874016!
		Me.Line1.Y1 = 0.261811!
		Me.Line1.Y2 = 0.261811!
		'
		'Label1
		'
		Me.Label1.Height = 0.2!
		Me.Label1.HyperLink = Nothing
		Me.Label1.Left = 3.4585!
		Me.Label1.Name = "Label1"
		Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label1.Text = "（第三面）"
		Me.Label1.Top = 0!
		Me.Label1.Width = 1.344!
		'
		'Label2
		'
		Me.Label2.Height = 0.2!
		Me.Label2.HyperLink = Nothing
		Me.Label2.Left = 0.5905512!
		Me.Label2.Name = "Label2"
		Me.Label2.Style = "font-family: ＭＳ ゴシック; font-size: 9.5pt; font-weight: normal; text-align: le"& _ 
			"ft; ddo-char-set: 128"
		Me.Label2.Text = "【1.住宅部分の概要】"
		Me.Label2.Top = 0.3141733!
		Me.Label2.Width = 1.448!
		'
		'Label3
		'
		Me.Label3.Height = 0.2!
		Me.Label3.HyperLink = Nothing
		Me.Label3.Left = 0.6515749!
		Me.Label3.Name = "Label3"
		Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label3.Text = "【ｲ.番号】"
		Me.Label3.Top = 0.5141733!
		Me.Label3.Width = 0.8661417!
		'
		'TextBox_番号
		'
		Me.TextBox_番号.CanGrow = false
		Me.TextBox_番号.DataField = "表示番号"
		Me.TextBox_番号.Height = 0.2!
		Me.TextBox_番号.Left = 1.531496!
		Me.TextBox_番号.MultiLine = false
		Me.TextBox_番号.Name = "TextBox_番号"
		Me.TextBox_番号.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; white-space: nowrap; d"& _ 
			"do-char-set: 128"
		Me.TextBox_番号.Text = Nothing
		Me.TextBox_番号.Top = 0.5141733!
		Me.TextBox_番号.Width = 0.7874016!
		'
		'Label6
		'
		Me.Label6.Height = 0.2!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 0.6515749!
		Me.Label6.Name = "Label6"
		Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label6.Text = "【ﾛ.新設又はその他の別】"
		Me.Label6.Top = 0.7102363!
		Me.Label6.Width = 1.653543!
		'
		'Label7
		'
		Me.Label7.Height = 0.2!
		Me.Label7.HyperLink = Nothing
		Me.Label7.Left = 2.637795!
		Me.Label7.Name = "Label7"
		Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label7.Text = "新　設　（"
		Me.Label7.Top = 0.7102363!
		Me.Label7.Width = 0.7874016!
		'
		'Label8
		'
		Me.Label8.Height = 0.2!
		Me.Label8.HyperLink = Nothing
		Me.Label8.Left = 3.623622!
		Me.Label8.Name = "Label8"
		Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label8.Text = "新築"
		Me.Label8.Top = 0.7102363!
		Me.Label8.Width = 0.5905512!
		'
		'Label9
		'
		Me.Label9.Height = 0.2!
		Me.Label9.HyperLink = Nothing
		Me.Label9.Left = 4.428741!
		Me.Label9.Name = "Label9"
		Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label9.Text = "増築"
		Me.Label9.Top = 0.7102363!
		Me.Label9.Width = 0.5905512!
		'
		'Label10
		'
		Me.Label10.Height = 0.2!
		Me.Label10.HyperLink = Nothing
		Me.Label10.Left = 5.232284!
		Me.Label10.Name = "Label10"
		Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label10.Text = "改築"
		Me.Label10.Top = 0.7102363!
		Me.Label10.Width = 0.5905512!
		'
		'Label11
		'
		Me.Label11.Height = 0.2!
		Me.Label11.HyperLink = Nothing
		Me.Label11.Left = 5.837797!
		Me.Label11.Name = "Label11"
		Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label11.Text = "）"
		Me.Label11.Top = 0.7102363!
		Me.Label11.Width = 0.2!
		'
		'Label12
		'
		Me.Label12.Height = 0.2!
		Me.Label12.HyperLink = Nothing
		Me.Label12.Left = 2.637795!
		Me.Label12.Name = "Label12"
		Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label12.Text = "その他　（"
		Me.Label12.Top = 0.9102363!
		Me.Label12.Width = 0.7874016!
		'
		'Label14
		'
		Me.Label14.Height = 0.2!
		Me.Label14.HyperLink = Nothing
		Me.Label14.Left = 4.428741!
		Me.Label14.Name = "Label14"
		Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label14.Text = "増築"
		Me.Label14.Top = 0.9102361!
		Me.Label14.Width = 0.5905512!
		'
		'Label15
		'
		Me.Label15.Height = 0.2000001!
		Me.Label15.HyperLink = Nothing
		Me.Label15.Left = 5.232284!
		Me.Label15.Name = "Label15"
		Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label15.Text = "改築"
		Me.Label15.Top = 0.9102361!
		Me.Label15.Width = 0.5905512!
		'
		'Label16
		'
		Me.Label16.Height = 0.2!
		Me.Label16.HyperLink = Nothing
		Me.Label16.Left = 5.837797!
		Me.Label16.Name = "Label16"
		Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label16.Text = "）"
		Me.Label16.Top = 0.9102361!
		Me.Label16.Width = 0.2!
		'
		'Label13
		'
		Me.Label13.Height = 0.2!
		Me.Label13.HyperLink = Nothing
		Me.Label13.Left = 0.6515749!
		Me.Label13.Name = "Label13"
		Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label13.Text = "【ﾊ.新設住宅の資金】"
		Me.Label13.Top = 1.110236!
		Me.Label13.Width = 1.377953!
		'
		'TextBox_資金_民間資金
		'
		Me.TextBox_資金_民間資金.CanGrow = false
		Me.TextBox_資金_民間資金.Height = 0.2!
		Me.TextBox_資金_民間資金.Left = 2.311024!
		Me.TextBox_資金_民間資金.MultiLine = false
		Me.TextBox_資金_民間資金.Name = "TextBox_資金_民間資金"
		Me.TextBox_資金_民間資金.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_資金_民間資金.Text = "(1)"
		Me.TextBox_資金_民間資金.Top = 1.110236!
		Me.TextBox_資金_民間資金.Width = 0.323!
		'
		'Label17
		'
		Me.Label17.Height = 0.2000001!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 5.80708!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label17.Text = "住宅金融支援機構住宅"
		Me.Label17.Top = 1.110236!
		Me.Label17.Width = 1.496063!
		'
		'TextBox_資金_独立行政法人住宅金融支援機構
		'
		Me.TextBox_資金_独立行政法人住宅金融支援機構.CanGrow = false
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Height = 0.2000001!
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Left = 5.480309!
		Me.TextBox_資金_独立行政法人住宅金融支援機構.MultiLine = false
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Name = "TextBox_資金_独立行政法人住宅金融支援機構"
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Text = "(3)"
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Top = 1.110236!
		Me.TextBox_資金_独立行政法人住宅金融支援機構.Width = 0.323!
		'
		'Label18
		'
		Me.Label18.Height = 0.2!
		Me.Label18.HyperLink = Nothing
		Me.Label18.Left = 4.374009!
		Me.Label18.Name = "Label18"
		Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label18.Text = "公営住宅"
		Me.Label18.Top = 1.110236!
		Me.Label18.Width = 0.9448819!
		'
		'TextBox_資金_公営
		'
		Me.TextBox_資金_公営.CanGrow = false
		Me.TextBox_資金_公営.Height = 0.2!
		Me.TextBox_資金_公営.Left = 4.051178!
		Me.TextBox_資金_公営.MultiLine = false
		Me.TextBox_資金_公営.Name = "TextBox_資金_公営"
		Me.TextBox_資金_公営.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_資金_公営.Text = "(2)"
		Me.TextBox_資金_公営.Top = 1.110236!
		Me.TextBox_資金_公営.Width = 0.323!
		'
		'Label19
		'
		Me.Label19.Height = 0.2!
		Me.Label19.HyperLink = Nothing
		Me.Label19.Left = 2.634024!
		Me.Label19.Name = "Label19"
		Me.Label19.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label19.Text = "民間資金住宅"
		Me.Label19.Top = 1.110236!
		Me.Label19.Width = 1.259843!
		'
		'Label20
		'
		Me.Label20.Height = 0.2000001!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 2.634024!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label20.Text = "都市再生機構住宅"
		Me.Label20.Top = 1.31496!
		Me.Label20.Width = 1.259843!
		'
		'TextBox_資金_独立行政法人都市再生機構
		'
		Me.TextBox_資金_独立行政法人都市再生機構.CanGrow = false
		Me.TextBox_資金_独立行政法人都市再生機構.Height = 0.2000001!
		Me.TextBox_資金_独立行政法人都市再生機構.Left = 2.311025!
		Me.TextBox_資金_独立行政法人都市再生機構.MultiLine = false
		Me.TextBox_資金_独立行政法人都市再生機構.Name = "TextBox_資金_独立行政法人都市再生機構"
		Me.TextBox_資金_独立行政法人都市再生機構.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_資金_独立行政法人都市再生機構.Text = "(4)"
		Me.TextBox_資金_独立行政法人都市再生機構.Top = 1.31496!
		Me.TextBox_資金_独立行政法人都市再生機構.Width = 0.323!
		'
		'TextBox_資金_その他
		'
		Me.TextBox_資金_その他.CanGrow = false
		Me.TextBox_資金_その他.Height = 0.2!
		Me.TextBox_資金_その他.Left = 4.051178!
		Me.TextBox_資金_その他.MultiLine = false
		Me.TextBox_資金_その他.Name = "TextBox_資金_その他"
		Me.TextBox_資金_その他.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_資金_その他.Text = "(5)"
		Me.TextBox_資金_その他.Top = 1.314961!
		Me.TextBox_資金_その他.Width = 0.3228346!
		'
		'Label21
		'
		Me.Label21.Height = 0.2!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 4.374009!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label21.Text = "その他"
		Me.Label21.Top = 1.314961!
		Me.Label21.Width = 0.9448819!
		'
		'Label22
		'
		Me.Label22.Height = 0.2!
		Me.Label22.HyperLink = Nothing
		Me.Label22.Left = 0.6515749!
		Me.Label22.Name = "Label22"
		Me.Label22.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label22.Text = "【ﾆ.住宅の建築工法】"
		Me.Label22.Top = 1.510236!
		Me.Label22.Width = 1.377953!
		'
		'TextBox_建築工法_在来工法
		'
		Me.TextBox_建築工法_在来工法.CanGrow = false
		Me.TextBox_建築工法_在来工法.Height = 0.2!
		Me.TextBox_建築工法_在来工法.Left = 2.311024!
		Me.TextBox_建築工法_在来工法.MultiLine = false
		Me.TextBox_建築工法_在来工法.Name = "TextBox_建築工法_在来工法"
		Me.TextBox_建築工法_在来工法.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_建築工法_在来工法.Text = "(1)"
		Me.TextBox_建築工法_在来工法.Top = 1.510236!
		Me.TextBox_建築工法_在来工法.Width = 0.323!
		'
		'Label23
		'
		Me.Label23.Height = 0.2!
		Me.Label23.HyperLink = Nothing
		Me.Label23.Left = 2.634024!
		Me.Label23.Name = "Label23"
		Me.Label23.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label23.Text = "在来工法"
		Me.Label23.Top = 1.510236!
		Me.Label23.Width = 0.984252!
		'
		'TextBox_建築工法_プレハブ工法
		'
		Me.TextBox_建築工法_プレハブ工法.CanGrow = false
		Me.TextBox_建築工法_プレハブ工法.Height = 0.2!
		Me.TextBox_建築工法_プレハブ工法.Left = 3.768504!
		Me.TextBox_建築工法_プレハブ工法.MultiLine = false
		Me.TextBox_建築工法_プレハブ工法.Name = "TextBox_建築工法_プレハブ工法"
		Me.TextBox_建築工法_プレハブ工法.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_建築工法_プレハブ工法.Text = "(2)"
		Me.TextBox_建築工法_プレハブ工法.Top = 1.510236!
		Me.TextBox_建築工法_プレハブ工法.Width = 0.323!
		'
		'Label24
		'
		Me.Label24.Height = 0.2!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 4.099601!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label24.Text = "プレハブ工法"
		Me.Label24.Top = 1.510236!
		Me.Label24.Width = 0.984252!
		'
		'Label25
		'
		Me.Label25.Height = 0.2000001!
		Me.Label25.HyperLink = Nothing
		Me.Label25.Left = 5.570859!
		Me.Label25.Name = "Label25"
		Me.Label25.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label25.Text = "枠組壁工法"
		Me.Label25.Top = 1.510236!
		Me.Label25.Width = 0.984252!
		'
		'TextBox_建築工法_枠組壁工法
		'
		Me.TextBox_建築工法_枠組壁工法.CanGrow = false
		Me.TextBox_建築工法_枠組壁工法.Height = 0.2000001!
		Me.TextBox_建築工法_枠組壁工法.Left = 5.244087!
		Me.TextBox_建築工法_枠組壁工法.MultiLine = false
		Me.TextBox_建築工法_枠組壁工法.Name = "TextBox_建築工法_枠組壁工法"
		Me.TextBox_建築工法_枠組壁工法.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_建築工法_枠組壁工法.Text = "(3)"
		Me.TextBox_建築工法_枠組壁工法.Top = 1.510236!
		Me.TextBox_建築工法_枠組壁工法.Width = 0.323!
		'
		'Label26
		'
		Me.Label26.Height = 0.2!
		Me.Label26.HyperLink = Nothing
		Me.Label26.Left = 0.6515749!
		Me.Label26.Name = "Label26"
		Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label26.Text = "【ﾎ.住宅の種類】"
		Me.Label26.Top = 1.710236!
		Me.Label26.Width = 1.377953!
		'
		'TextBox_住宅の種類_専用住宅
		'
		Me.TextBox_住宅の種類_専用住宅.CanGrow = false
		Me.TextBox_住宅の種類_専用住宅.Height = 0.2!
		Me.TextBox_住宅の種類_専用住宅.Left = 2.311023!
		Me.TextBox_住宅の種類_専用住宅.MultiLine = false
		Me.TextBox_住宅の種類_専用住宅.Name = "TextBox_住宅の種類_専用住宅"
		Me.TextBox_住宅の種類_専用住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の種類_専用住宅.Text = "(1)"
		Me.TextBox_住宅の種類_専用住宅.Top = 1.710236!
		Me.TextBox_住宅の種類_専用住宅.Width = 0.323!
		'
		'Label27
		'
		Me.Label27.Height = 0.2!
		Me.Label27.HyperLink = Nothing
		Me.Label27.Left = 2.630315!
		Me.Label27.Name = "Label27"
		Me.Label27.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label27.Text = "専用住宅"
		Me.Label27.Top = 1.710236!
		Me.Label27.Width = 0.984252!
		'
		'TextBox_住宅の種類_併用住宅
		'
		Me.TextBox_住宅の種類_併用住宅.CanGrow = false
		Me.TextBox_住宅の種類_併用住宅.Height = 0.2!
		Me.TextBox_住宅の種類_併用住宅.Left = 3.768504!
		Me.TextBox_住宅の種類_併用住宅.MultiLine = false
		Me.TextBox_住宅の種類_併用住宅.Name = "TextBox_住宅の種類_併用住宅"
		Me.TextBox_住宅の種類_併用住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の種類_併用住宅.Text = "(2)"
		Me.TextBox_住宅の種類_併用住宅.Top = 1.712205!
		Me.TextBox_住宅の種類_併用住宅.Width = 0.323!
		'
		'Label28
		'
		Me.Label28.Height = 0.2!
		Me.Label28.HyperLink = Nothing
		Me.Label28.Left = 4.098419!
		Me.Label28.Name = "Label28"
		Me.Label28.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label28.Text = "併用住宅"
		Me.Label28.Top = 1.712205!
		Me.Label28.Width = 0.984252!
		'
		'TextBox_住宅の種類_その他の住宅
		'
		Me.TextBox_住宅の種類_その他の住宅.CanGrow = false
		Me.TextBox_住宅の種類_その他の住宅.Height = 0.2!
		Me.TextBox_住宅の種類_その他の住宅.Left = 5.244087!
		Me.TextBox_住宅の種類_その他の住宅.MultiLine = false
		Me.TextBox_住宅の種類_その他の住宅.Name = "TextBox_住宅の種類_その他の住宅"
		Me.TextBox_住宅の種類_その他の住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の種類_その他の住宅.Text = "(3)"
		Me.TextBox_住宅の種類_その他の住宅.Top = 1.712992!
		Me.TextBox_住宅の種類_その他の住宅.Width = 0.323!
		'
		'Label29
		'
		Me.Label29.Height = 0.2!
		Me.Label29.HyperLink = Nothing
		Me.Label29.Left = 5.570859!
		Me.Label29.Name = "Label29"
		Me.Label29.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label29.Text = "その他の住宅"
		Me.Label29.Top = 1.712992!
		Me.Label29.Width = 0.984252!
		'
		'TextBox_住宅の建て方_一戸建住宅
		'
		Me.TextBox_住宅の建て方_一戸建住宅.CanGrow = false
		Me.TextBox_住宅の建て方_一戸建住宅.Height = 0.2!
		Me.TextBox_住宅の建て方_一戸建住宅.Left = 2.311023!
		Me.TextBox_住宅の建て方_一戸建住宅.MultiLine = false
		Me.TextBox_住宅の建て方_一戸建住宅.Name = "TextBox_住宅の建て方_一戸建住宅"
		Me.TextBox_住宅の建て方_一戸建住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の建て方_一戸建住宅.Text = "(1)"
		Me.TextBox_住宅の建て方_一戸建住宅.Top = 1.909449!
		Me.TextBox_住宅の建て方_一戸建住宅.Width = 0.323!
		'
		'Label33
		'
		Me.Label33.Height = 0.2!
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 2.635599!
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label33.Text = "一戸建住宅"
		Me.Label33.Top = 1.909449!
		Me.Label33.Width = 0.984252!
		'
		'TextBox_住宅の建て方_長屋建住宅
		'
		Me.TextBox_住宅の建て方_長屋建住宅.CanGrow = false
		Me.TextBox_住宅の建て方_長屋建住宅.Height = 0.2!
		Me.TextBox_住宅の建て方_長屋建住宅.Left = 3.768504!
		Me.TextBox_住宅の建て方_長屋建住宅.MultiLine = false
		Me.TextBox_住宅の建て方_長屋建住宅.Name = "TextBox_住宅の建て方_長屋建住宅"
		Me.TextBox_住宅の建て方_長屋建住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の建て方_長屋建住宅.Text = "(2)"
		Me.TextBox_住宅の建て方_長屋建住宅.Top = 1.909449!
		Me.TextBox_住宅の建て方_長屋建住宅.Width = 0.323!
		'
		'Label34
		'
		Me.Label34.Height = 0.2!
		Me.Label34.HyperLink = Nothing
		Me.Label34.Left = 4.098419!
		Me.Label34.Name = "Label34"
		Me.Label34.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label34.Text = "長屋建住宅"
		Me.Label34.Top = 1.909449!
		Me.Label34.Width = 0.984252!
		'
		'TextBox_住宅の建て方_共同住宅
		'
		Me.TextBox_住宅の建て方_共同住宅.CanGrow = false
		Me.TextBox_住宅の建て方_共同住宅.Height = 0.2000001!
		Me.TextBox_住宅の建て方_共同住宅.Left = 5.244087!
		Me.TextBox_住宅の建て方_共同住宅.MultiLine = false
		Me.TextBox_住宅の建て方_共同住宅.Name = "TextBox_住宅の建て方_共同住宅"
		Me.TextBox_住宅の建て方_共同住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_住宅の建て方_共同住宅.Text = "(3)"
		Me.TextBox_住宅の建て方_共同住宅.Top = 1.909449!
		Me.TextBox_住宅の建て方_共同住宅.Width = 0.323!
		'
		'Label35
		'
		Me.Label35.Height = 0.2!
		Me.Label35.HyperLink = Nothing
		Me.Label35.Left = 5.570859!
		Me.Label35.Name = "Label35"
		Me.Label35.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label35.Text = "共同住宅"
		Me.Label35.Top = 1.909449!
		Me.Label35.Width = 0.984252!
		'
		'Label45
		'
		Me.Label45.Height = 0.2!
		Me.Label45.HyperLink = Nothing
		Me.Label45.Left = 0.6515749!
		Me.Label45.Name = "Label45"
		Me.Label45.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label45.Text = "【ﾄ.利用関係】"
		Me.Label45.Top = 2.106299!
		Me.Label45.Width = 1.220472!
		'
		'Label48
		'
		Me.Label48.Height = 0.2!
		Me.Label48.HyperLink = Nothing
		Me.Label48.Left = 1.881102!
		Me.Label48.Name = "Label48"
		Me.Label48.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; ddo-char-set: 128"
		Me.Label48.Text = "（"
		Me.Label48.Top = 2.501575!
		Me.Label48.Width = 0.1181102!
		'
		'TextBox_利用関係_持家
		'
		Me.TextBox_利用関係_持家.CanGrow = false
		Me.TextBox_利用関係_持家.Height = 0.2!
		Me.TextBox_利用関係_持家.Left = 2.051575!
		Me.TextBox_利用関係_持家.MultiLine = false
		Me.TextBox_利用関係_持家.Name = "TextBox_利用関係_持家"
		Me.TextBox_利用関係_持家.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_利用関係_持家.Text = "(1)"
		Me.TextBox_利用関係_持家.Top = 2.106299!
		Me.TextBox_利用関係_持家.Width = 0.323!
		'
		'Label49
		'
		Me.Label49.Height = 0.2!
		Me.Label49.HyperLink = Nothing
		Me.Label49.Left = 2.374575!
		Me.Label49.Name = "Label49"
		Me.Label49.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label49.Text = "持家"
		Me.Label49.Top = 2.106299!
		Me.Label49.Width = 0.7874016!
		'
		'TextBox_利用関係_貸家
		'
		Me.TextBox_利用関係_貸家.CanGrow = false
		Me.TextBox_利用関係_貸家.Height = 0.2!
		Me.TextBox_利用関係_貸家.Left = 3.484252!
		Me.TextBox_利用関係_貸家.MultiLine = false
		Me.TextBox_利用関係_貸家.Name = "TextBox_利用関係_貸家"
		Me.TextBox_利用関係_貸家.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_利用関係_貸家.Text = "(2)"
		Me.TextBox_利用関係_貸家.Top = 2.106299!
		Me.TextBox_利用関係_貸家.Width = 0.323!
		'
		'Label52
		'
		Me.Label52.Height = 0.2!
		Me.Label52.HyperLink = Nothing
		Me.Label52.Left = 3.807252!
		Me.Label52.Name = "Label52"
		Me.Label52.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label52.Text = "貸家"
		Me.Label52.Top = 2.106299!
		Me.Label52.Width = 0.7874016!
		'
		'TextBox_利用関係_給与住宅
		'
		Me.TextBox_利用関係_給与住宅.CanGrow = false
		Me.TextBox_利用関係_給与住宅.Height = 0.2!
		Me.TextBox_利用関係_給与住宅.Left = 4.916374!
		Me.TextBox_利用関係_給与住宅.MultiLine = false
		Me.TextBox_利用関係_給与住宅.Name = "TextBox_利用関係_給与住宅"
		Me.TextBox_利用関係_給与住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_利用関係_給与住宅.Text = "(3)"
		Me.TextBox_利用関係_給与住宅.Top = 2.1063!
		Me.TextBox_利用関係_給与住宅.Width = 0.323!
		'
		'Label55
		'
		Me.Label55.Height = 0.2!
		Me.Label55.HyperLink = Nothing
		Me.Label55.Left = 5.243539!
		Me.Label55.Name = "Label55"
		Me.Label55.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label55.Text = "給与住宅"
		Me.Label55.Top = 2.1063!
		Me.Label55.Width = 0.7874016!
		'
		'Label57
		'
		Me.Label57.Height = 0.2!
		Me.Label57.HyperLink = Nothing
		Me.Label57.Left = 6.682284!
		Me.Label57.Name = "Label57"
		Me.Label57.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label57.Text = "分譲住宅"
		Me.Label57.Top = 2.106299!
		Me.Label57.Width = 0.7874016!
		'
		'TextBox_利用関係_分譲住宅
		'
		Me.TextBox_利用関係_分譲住宅.CanGrow = false
		Me.TextBox_利用関係_分譲住宅.Height = 0.2!
		Me.TextBox_利用関係_分譲住宅.Left = 6.359055!
		Me.TextBox_利用関係_分譲住宅.MultiLine = false
		Me.TextBox_利用関係_分譲住宅.Name = "TextBox_利用関係_分譲住宅"
		Me.TextBox_利用関係_分譲住宅.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_利用関係_分譲住宅.Text = "(4)"
		Me.TextBox_利用関係_分譲住宅.Top = 2.106299!
		Me.TextBox_利用関係_分譲住宅.Width = 0.323!
		'
		'TextBox_戸数_戸数1
		'
		Me.TextBox_戸数_戸数1.CanGrow = false
		Me.TextBox_戸数_戸数1.DataField = "戸数/戸数1"
		Me.TextBox_戸数_戸数1.Height = 0.2!
		Me.TextBox_戸数_戸数1.Left = 1.986221!
		Me.TextBox_戸数_戸数1.MultiLine = false
		Me.TextBox_戸数_戸数1.Name = "TextBox_戸数_戸数1"
		Me.TextBox_戸数_戸数1.OutputFormat = resources.GetString("TextBox_戸数_戸数1.OutputFormat")
		Me.TextBox_戸数_戸数1.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_戸数_戸数1.Text = Nothing
		Me.TextBox_戸数_戸数1.Top = 2.305512!
		Me.TextBox_戸数_戸数1.Width = 1.181102!
		'
		'TextBox_戸数_戸数2
		'
		Me.TextBox_戸数_戸数2.CanGrow = false
		Me.TextBox_戸数_戸数2.DataField = "戸数/戸数2"
		Me.TextBox_戸数_戸数2.Height = 0.2!
		Me.TextBox_戸数_戸数2.Left = 3.412992!
		Me.TextBox_戸数_戸数2.MultiLine = false
		Me.TextBox_戸数_戸数2.Name = "TextBox_戸数_戸数2"
		Me.TextBox_戸数_戸数2.OutputFormat = resources.GetString("TextBox_戸数_戸数2.OutputFormat")
		Me.TextBox_戸数_戸数2.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_戸数_戸数2.Text = Nothing
		Me.TextBox_戸数_戸数2.Top = 2.305513!
		Me.TextBox_戸数_戸数2.Width = 1.181102!
		'
		'TextBox_戸数_戸数3
		'
		Me.TextBox_戸数_戸数3.CanGrow = false
		Me.TextBox_戸数_戸数3.DataField = "戸数/戸数3"
		Me.TextBox_戸数_戸数3.Height = 0.2!
		Me.TextBox_戸数_戸数3.Left = 4.85!
		Me.TextBox_戸数_戸数3.MultiLine = false
		Me.TextBox_戸数_戸数3.Name = "TextBox_戸数_戸数3"
		Me.TextBox_戸数_戸数3.OutputFormat = resources.GetString("TextBox_戸数_戸数3.OutputFormat")
		Me.TextBox_戸数_戸数3.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_戸数_戸数3.Text = Nothing
		Me.TextBox_戸数_戸数3.Top = 2.305512!
		Me.TextBox_戸数_戸数3.Width = 1.181102!
		'
		'TextBox_戸数_戸数4
		'
		Me.TextBox_戸数_戸数4.CanGrow = false
		Me.TextBox_戸数_戸数4.DataField = "戸数/戸数4"
		Me.TextBox_戸数_戸数4.Height = 0.2!
		Me.TextBox_戸数_戸数4.Left = 6.294488!
		Me.TextBox_戸数_戸数4.MultiLine = false
		Me.TextBox_戸数_戸数4.Name = "TextBox_戸数_戸数4"
		Me.TextBox_戸数_戸数4.OutputFormat = resources.GetString("TextBox_戸数_戸数4.OutputFormat")
		Me.TextBox_戸数_戸数4.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_戸数_戸数4.Text = Nothing
		Me.TextBox_戸数_戸数4.Top = 2.305512!
		Me.TextBox_戸数_戸数4.Width = 1.181102!
		'
		'TextBox_工事部分の床面積の合計_工事部分の床面積の合計1
		'
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.CanGrow = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.DataField = "工事部分の床面積の合計/工事部分の床面積の合計1"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Height = 0.2!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Left = 1.988583!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.MultiLine = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Name = "TextBox_工事部分の床面積の合計_工事部分の床面積の合計1"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.OutputFormat = resources.GetString("TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.OutputFormat")
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Text = Nothing
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Top = 2.501575!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1.Width = 1.181102!
		'
		'TextBox_工事部分の床面積の合計_工事部分の床面積の合計2
		'
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.CanGrow = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.DataField = "工事部分の床面積の合計/工事部分の床面積の合計2"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Height = 0.2!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Left = 3.412992!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.MultiLine = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Name = "TextBox_工事部分の床面積の合計_工事部分の床面積の合計2"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.OutputFormat = resources.GetString("TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.OutputFormat")
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Text = Nothing
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Top = 2.501575!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2.Width = 1.181102!
		'
		'TextBox_工事部分の床面積の合計_工事部分の床面積の合計3
		'
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.CanGrow = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.DataField = "工事部分の床面積の合計/工事部分の床面積の合計3"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Height = 0.2!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Left = 4.85!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.MultiLine = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Name = "TextBox_工事部分の床面積の合計_工事部分の床面積の合計3"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.OutputFormat = resources.GetString("TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.OutputFormat")
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Text = Nothing
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Top = 2.501574!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3.Width = 1.181102!
		'
		'TextBox_工事部分の床面積の合計_工事部分の床面積の合計4
		'
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.CanGrow = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.DataField = "工事部分の床面積の合計/工事部分の床面積の合計4"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Height = 0.2!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Left = 6.29252!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.MultiLine = false
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Name = "TextBox_工事部分の床面積の合計_工事部分の床面積の合計4"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.OutputFormat = resources.GetString("TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.OutputFormat")
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Text = Nothing
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Top = 2.501574!
		Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4.Width = 1.181102!
		'
		'Label53
		'
		Me.Label53.Height = 0.2!
		Me.Label53.HyperLink = Nothing
		Me.Label53.Left = 7.471261!
		Me.Label53.Name = "Label53"
		Me.Label53.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label53.Text = "）"
		Me.Label53.Top = 2.501575!
		Me.Label53.Width = 0.1181102!
		'
		'Label54
		'
		Me.Label54.Height = 0.2!
		Me.Label54.HyperLink = Nothing
		Me.Label54.Left = 6.046457!
		Me.Label54.Name = "Label54"
		Me.Label54.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label54.Text = ") ("
		Me.Label54.Top = 2.501575!
		Me.Label54.Width = 0.2362205!
		'
		'Label56
		'
		Me.Label56.Height = 0.2!
		Me.Label56.HyperLink = Nothing
		Me.Label56.Left = 4.605906!
		Me.Label56.Name = "Label56"
		Me.Label56.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label56.Text = ") ("
		Me.Label56.Top = 2.501575!
		Me.Label56.Width = 0.2362205!
		'
		'Label58
		'
		Me.Label58.Height = 0.2!
		Me.Label58.HyperLink = Nothing
		Me.Label58.Left = 3.173228!
		Me.Label58.Name = "Label58"
		Me.Label58.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label58.Text = ") ("
		Me.Label58.Top = 2.501574!
		Me.Label58.Width = 0.2362205!
		'
		'Label65
		'
		Me.Label65.Height = 0.2!
		Me.Label65.HyperLink = Nothing
		Me.Label65.Left = 0.651575!
		Me.Label65.Name = "Label65"
		Me.Label65.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label65.Text = "【ﾁ.住宅の戸数】"
		Me.Label65.Top = 2.305512!
		Me.Label65.Width = 1.220472!
		'
		'Label66
		'
		Me.Label66.Height = 0.2940945!
		Me.Label66.HyperLink = Nothing
		Me.Label66.Left = 0.651575!
		Me.Label66.Name = "Label66"
		Me.Label66.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label66.Text = "【ﾘ.工事部分の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　床面積の合計】"
		Me.Label66.Top = 2.501575!
		Me.Label66.Width = 1.220472!
		'
		'Line2
		'
		Me.Line2.Height = 0!
		Me.Line2.Left = 0.5905512!
		Me.Line2.LineWeight = 1!
		Me.Line2.Name = "Line2"
		Me.Line2.Top = 2.857481!
		Me.Line2.Width = 7.283464!
		Me.Line2.X1 = 0.5905512!
		Me.Line2.X2 = 7.874016!
		Me.Line2.Y1 = 2.857481!
		Me.Line2.Y2 = 2.857481!
		'
		'Label67
		'
		Me.Label67.Height = 0.2!
		Me.Label67.HyperLink = Nothing
		Me.Label67.Left = 1.881102!
		Me.Label67.Name = "Label67"
		Me.Label67.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: right; ddo-char-set: 128"
		Me.Label67.Text = "（"
		Me.Label67.Top = 2.305513!
		Me.Label67.Width = 0.1181102!
		'
		'Label68
		'
		Me.Label68.Height = 0.2!
		Me.Label68.HyperLink = Nothing
		Me.Label68.Left = 3.173228!
		Me.Label68.Name = "Label68"
		Me.Label68.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label68.Text = ") ("
		Me.Label68.Top = 2.305512!
		Me.Label68.Width = 0.2362205!
		'
		'Label69
		'
		Me.Label69.Height = 0.2!
		Me.Label69.HyperLink = Nothing
		Me.Label69.Left = 4.605906!
		Me.Label69.Name = "Label69"
		Me.Label69.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label69.Text = ") ("
		Me.Label69.Top = 2.305513!
		Me.Label69.Width = 0.2362205!
		'
		'Label70
		'
		Me.Label70.Height = 0.2!
		Me.Label70.HyperLink = Nothing
		Me.Label70.Left = 6.046457!
		Me.Label70.Name = "Label70"
		Me.Label70.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; ddo-char-set: 128"
		Me.Label70.Text = ") ("
		Me.Label70.Top = 2.305513!
		Me.Label70.Width = 0.2362205!
		'
		'Label71
		'
		Me.Label71.Height = 0.2!
		Me.Label71.HyperLink = Nothing
		Me.Label71.Left = 7.471261!
		Me.Label71.Name = "Label71"
		Me.Label71.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label71.Text = "）"
		Me.Label71.Top = 2.305513!
		Me.Label71.Width = 0.1181102!
		'
		'TextBox_新設とその他の別_新設
		'
		Me.TextBox_新設とその他の別_新設.CanGrow = false
		Me.TextBox_新設とその他の別_新設.Height = 0.2!
		Me.TextBox_新設とその他の別_新設.Left = 2.311024!
		Me.TextBox_新設とその他の別_新設.MultiLine = false
		Me.TextBox_新設とその他の別_新設.Name = "TextBox_新設とその他の別_新設"
		Me.TextBox_新設とその他の別_新設.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_新設とその他の別_新設.Text = "(1)"
		Me.TextBox_新設とその他の別_新設.Top = 0.7102363!
		Me.TextBox_新設とその他の別_新設.Width = 0.323!
		'
		'TextBox_新設とその他の別_その他
		'
		Me.TextBox_新設とその他の別_その他.CanGrow = false
		Me.TextBox_新設とその他の別_その他.Height = 0.2!
		Me.TextBox_新設とその他の別_その他.Left = 2.311024!
		Me.TextBox_新設とその他の別_その他.MultiLine = false
		Me.TextBox_新設とその他の別_その他.Name = "TextBox_新設とその他の別_その他"
		Me.TextBox_新設とその他の別_その他.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: center; white-space: nowrap"& _ 
			"; ddo-char-set: 128"
		Me.TextBox_新設とその他の別_その他.Text = "(2)"
		Me.TextBox_新設とその他の別_その他.Top = 0.9094489!
		Me.TextBox_新設とその他の別_その他.Width = 0.323!
		'
		'TextBox_新設とその他の別_新設_新築_Check
		'
		Me.TextBox_新設とその他の別_新設_新築_Check.CanGrow = false
		Me.TextBox_新設とその他の別_新設_新築_Check.Height = 0.2!
		Me.TextBox_新設とその他の別_新設_新築_Check.Left = 3.423622!
		Me.TextBox_新設とその他の別_新設_新築_Check.MultiLine = false
		Me.TextBox_新設とその他の別_新設_新築_Check.Name = "TextBox_新設とその他の別_新設_新築_Check"
		Me.TextBox_新設とその他の別_新設_新築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_新設とその他の別_新設_新築_Check.Text = "□"
		Me.TextBox_新設とその他の別_新設_新築_Check.Top = 0.7102363!
		Me.TextBox_新設とその他の別_新設_新築_Check.Width = 0.1968504!
		'
		'TextBox_新設とその他の別_新設_増築_Check
		'
		Me.TextBox_新設とその他の別_新設_増築_Check.CanGrow = false
		Me.TextBox_新設とその他の別_新設_増築_Check.Height = 0.2!
		Me.TextBox_新設とその他の別_新設_増築_Check.Left = 4.215597!
		Me.TextBox_新設とその他の別_新設_増築_Check.MultiLine = false
		Me.TextBox_新設とその他の別_新設_増築_Check.Name = "TextBox_新設とその他の別_新設_増築_Check"
		Me.TextBox_新設とその他の別_新設_増築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_新設とその他の別_新設_増築_Check.Text = "□"
		Me.TextBox_新設とその他の別_新設_増築_Check.Top = 0.7102363!
		Me.TextBox_新設とその他の別_新設_増築_Check.Width = 0.1968504!
		'
		'TextBox_新設とその他の別_新設_改築_Check
		'
		Me.TextBox_新設とその他の別_新設_改築_Check.CanGrow = false
		Me.TextBox_新設とその他の別_新設_改築_Check.Height = 0.2!
		Me.TextBox_新設とその他の別_新設_改築_Check.Left = 5.023461!
		Me.TextBox_新設とその他の別_新設_改築_Check.MultiLine = false
		Me.TextBox_新設とその他の別_新設_改築_Check.Name = "TextBox_新設とその他の別_新設_改築_Check"
		Me.TextBox_新設とその他の別_新設_改築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_新設とその他の別_新設_改築_Check.Text = "□"
		Me.TextBox_新設とその他の別_新設_改築_Check.Top = 0.7102363!
		Me.TextBox_新設とその他の別_新設_改築_Check.Width = 0.1968504!
		'
		'TextBox_新設とその他の別_その他_増築_Check
		'
		Me.TextBox_新設とその他の別_その他_増築_Check.CanGrow = false
		Me.TextBox_新設とその他の別_その他_増築_Check.Height = 0.2!
		Me.TextBox_新設とその他の別_その他_増築_Check.Left = 4.215597!
		Me.TextBox_新設とその他の別_その他_増築_Check.MultiLine = false
		Me.TextBox_新設とその他の別_その他_増築_Check.Name = "TextBox_新設とその他の別_その他_増築_Check"
		Me.TextBox_新設とその他の別_その他_増築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_新設とその他の別_その他_増築_Check.Text = "□"
		Me.TextBox_新設とその他の別_その他_増築_Check.Top = 0.9102361!
		Me.TextBox_新設とその他の別_その他_増築_Check.Width = 0.1968504!
		'
		'TextBox_新設とその他の別_その他_改築_Check
		'
		Me.TextBox_新設とその他の別_その他_改築_Check.CanGrow = false
		Me.TextBox_新設とその他の別_その他_改築_Check.Height = 0.2!
		Me.TextBox_新設とその他の別_その他_改築_Check.Left = 5.023461!
		Me.TextBox_新設とその他の別_その他_改築_Check.MultiLine = false
		Me.TextBox_新設とその他の別_その他_改築_Check.Name = "TextBox_新設とその他の別_その他_改築_Check"
		Me.TextBox_新設とその他の別_その他_改築_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_新設とその他の別_その他_改築_Check.Text = "□"
		Me.TextBox_新設とその他の別_その他_改築_Check.Top = 0.9102361!
		Me.TextBox_新設とその他の別_その他_改築_Check.Width = 0.1968504!
		'
		'TextBox_資金_民間資金_Check
		'
		Me.TextBox_資金_民間資金_Check.CanGrow = false
		Me.TextBox_資金_民間資金_Check.Height = 0.2!
		Me.TextBox_資金_民間資金_Check.Left = 2.151968!
		Me.TextBox_資金_民間資金_Check.MultiLine = false
		Me.TextBox_資金_民間資金_Check.Name = "TextBox_資金_民間資金_Check"
		Me.TextBox_資金_民間資金_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_資金_民間資金_Check.Text = "□"
		Me.TextBox_資金_民間資金_Check.Top = 1.110236!
		Me.TextBox_資金_民間資金_Check.Width = 0.1574803!
		'
		'TextBox_資金_独立行政法人都市再生機構_Check
		'
		Me.TextBox_資金_独立行政法人都市再生機構_Check.CanGrow = false
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Height = 0.2!
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Left = 2.151181!
		Me.TextBox_資金_独立行政法人都市再生機構_Check.MultiLine = false
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Name = "TextBox_資金_独立行政法人都市再生機構_Check"
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Text = "□"
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Top = 1.314961!
		Me.TextBox_資金_独立行政法人都市再生機構_Check.Width = 0.1574803!
		'
		'TextBox_資金_公営_Check
		'
		Me.TextBox_資金_公営_Check.CanGrow = false
		Me.TextBox_資金_公営_Check.Height = 0.2!
		Me.TextBox_資金_公営_Check.Left = 3.891733!
		Me.TextBox_資金_公営_Check.MultiLine = false
		Me.TextBox_資金_公営_Check.Name = "TextBox_資金_公営_Check"
		Me.TextBox_資金_公営_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_資金_公営_Check.Text = "□"
		Me.TextBox_資金_公営_Check.Top = 1.110236!
		Me.TextBox_資金_公営_Check.Width = 0.1574803!
		'
		'TextBox_資金_独立行政法人住宅金融支援機構_Check
		'
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.CanGrow = false
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Height = 0.2!
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Left = 5.322434!
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.MultiLine = false
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Name = "TextBox_資金_独立行政法人住宅金融支援機構_Check"
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Text = "□"
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Top = 1.110236!
		Me.TextBox_資金_独立行政法人住宅金融支援機構_Check.Width = 0.1574803!
		'
		'TextBox_資金_その他_Check
		'
		Me.TextBox_資金_その他_Check.CanGrow = false
		Me.TextBox_資金_その他_Check.Height = 0.2!
		Me.TextBox_資金_その他_Check.Left = 3.891732!
		Me.TextBox_資金_その他_Check.MultiLine = false
		Me.TextBox_資金_その他_Check.Name = "TextBox_資金_その他_Check"
		Me.TextBox_資金_その他_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_資金_その他_Check.Text = "□"
		Me.TextBox_資金_その他_Check.Top = 1.314961!
		Me.TextBox_資金_その他_Check.Width = 0.1574803!
		'
		'TextBox_建築工法_在来工法_Check
		'
		Me.TextBox_建築工法_在来工法_Check.CanGrow = false
		Me.TextBox_建築工法_在来工法_Check.Height = 0.2!
		Me.TextBox_建築工法_在来工法_Check.Left = 2.151181!
		Me.TextBox_建築工法_在来工法_Check.MultiLine = false
		Me.TextBox_建築工法_在来工法_Check.Name = "TextBox_建築工法_在来工法_Check"
		Me.TextBox_建築工法_在来工法_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_建築工法_在来工法_Check.Text = "□"
		Me.TextBox_建築工法_在来工法_Check.Top = 1.515354!
		Me.TextBox_建築工法_在来工法_Check.Width = 0.1574803!
		'
		'TextBox_建築工法_プレハブ工法_Check
		'
		Me.TextBox_建築工法_プレハブ工法_Check.CanGrow = false
		Me.TextBox_建築工法_プレハブ工法_Check.Height = 0.2!
		Me.TextBox_建築工法_プレハブ工法_Check.Left = 3.611811!
		Me.TextBox_建築工法_プレハブ工法_Check.MultiLine = false
		Me.TextBox_建築工法_プレハブ工法_Check.Name = "TextBox_建築工法_プレハブ工法_Check"
		Me.TextBox_建築工法_プレハブ工法_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_建築工法_プレハブ工法_Check.Text = "□"
		Me.TextBox_建築工法_プレハブ工法_Check.Top = 1.515354!
		Me.TextBox_建築工法_プレハブ工法_Check.Width = 0.1574803!
		'
		'TextBox_建築工法_枠組壁工法_Check
		'
		Me.TextBox_建築工法_枠組壁工法_Check.CanGrow = false
		Me.TextBox_建築工法_枠組壁工法_Check.Height = 0.2!
		Me.TextBox_建築工法_枠組壁工法_Check.Left = 5.08267!
		Me.TextBox_建築工法_枠組壁工法_Check.MultiLine = false
		Me.TextBox_建築工法_枠組壁工法_Check.Name = "TextBox_建築工法_枠組壁工法_Check"
		Me.TextBox_建築工法_枠組壁工法_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_建築工法_枠組壁工法_Check.Text = "□"
		Me.TextBox_建築工法_枠組壁工法_Check.Top = 1.510236!
		Me.TextBox_建築工法_枠組壁工法_Check.Width = 0.1574803!
		'
		'TextBox_住宅の種類_専用住宅_Check
		'
		Me.TextBox_住宅の種類_専用住宅_Check.CanGrow = false
		Me.TextBox_住宅の種類_専用住宅_Check.Height = 0.2!
		Me.TextBox_住宅の種類_専用住宅_Check.Left = 2.151181!
		Me.TextBox_住宅の種類_専用住宅_Check.MultiLine = false
		Me.TextBox_住宅の種類_専用住宅_Check.Name = "TextBox_住宅の種類_専用住宅_Check"
		Me.TextBox_住宅の種類_専用住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の種類_専用住宅_Check.Text = "□"
		Me.TextBox_住宅の種類_専用住宅_Check.Top = 1.710236!
		Me.TextBox_住宅の種類_専用住宅_Check.Width = 0.1574803!
		'
		'TextBox_住宅の種類_併用住宅_Check
		'
		Me.TextBox_住宅の種類_併用住宅_Check.CanGrow = false
		Me.TextBox_住宅の種類_併用住宅_Check.Height = 0.2!
		Me.TextBox_住宅の種類_併用住宅_Check.Left = 3.611418!
		Me.TextBox_住宅の種類_併用住宅_Check.MultiLine = false
		Me.TextBox_住宅の種類_併用住宅_Check.Name = "TextBox_住宅の種類_併用住宅_Check"
		Me.TextBox_住宅の種類_併用住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の種類_併用住宅_Check.Text = "□"
		Me.TextBox_住宅の種類_併用住宅_Check.Top = 1.706299!
		Me.TextBox_住宅の種類_併用住宅_Check.Width = 0.1574803!
		'
		'TextBox_住宅の種類_その他の住宅_Check
		'
		Me.TextBox_住宅の種類_その他の住宅_Check.CanGrow = false
		Me.TextBox_住宅の種類_その他の住宅_Check.Height = 0.2!
		Me.TextBox_住宅の種類_その他の住宅_Check.Left = 5.08267!
		Me.TextBox_住宅の種類_その他の住宅_Check.MultiLine = false
		Me.TextBox_住宅の種類_その他の住宅_Check.Name = "TextBox_住宅の種類_その他の住宅_Check"
		Me.TextBox_住宅の種類_その他の住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の種類_その他の住宅_Check.Text = "□"
		Me.TextBox_住宅の種類_その他の住宅_Check.Top = 1.713386!
		Me.TextBox_住宅の種類_その他の住宅_Check.Width = 0.1574803!
		'
		'Label4
		'
		Me.Label4.Height = 0.2!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0.6586615!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 9.5pt; text-align: left; ddo-char-set: 128"
		Me.Label4.Text = "【ﾍ.住宅の建て方】"
		Me.Label4.Top = 1.909449!
		Me.Label4.Width = 1.377953!
		'
		'TextBox_住宅の建て方_一戸建住宅_Check
		'
		Me.TextBox_住宅の建て方_一戸建住宅_Check.CanGrow = false
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Height = 0.2!
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Left = 2.151181!
		Me.TextBox_住宅の建て方_一戸建住宅_Check.MultiLine = false
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Name = "TextBox_住宅の建て方_一戸建住宅_Check"
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Text = "□"
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Top = 1.909449!
		Me.TextBox_住宅の建て方_一戸建住宅_Check.Width = 0.1574803!
		'
		'TextBox_住宅の建て方_長屋建住宅_Check
		'
		Me.TextBox_住宅の建て方_長屋建住宅_Check.CanGrow = false
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Height = 0.2!
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Left = 3.611417!
		Me.TextBox_住宅の建て方_長屋建住宅_Check.MultiLine = false
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Name = "TextBox_住宅の建て方_長屋建住宅_Check"
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Text = "□"
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Top = 1.909449!
		Me.TextBox_住宅の建て方_長屋建住宅_Check.Width = 0.1574803!
		'
		'TextBox_住宅の建て方_共同住宅_Check
		'
		Me.TextBox_住宅の建て方_共同住宅_Check.CanGrow = false
		Me.TextBox_住宅の建て方_共同住宅_Check.Height = 0.2!
		Me.TextBox_住宅の建て方_共同住宅_Check.Left = 5.08267!
		Me.TextBox_住宅の建て方_共同住宅_Check.MultiLine = false
		Me.TextBox_住宅の建て方_共同住宅_Check.Name = "TextBox_住宅の建て方_共同住宅_Check"
		Me.TextBox_住宅の建て方_共同住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_住宅の建て方_共同住宅_Check.Text = "□"
		Me.TextBox_住宅の建て方_共同住宅_Check.Top = 1.909449!
		Me.TextBox_住宅の建て方_共同住宅_Check.Width = 0.1574803!
		'
		'TextBox_利用関係_持家_Check
		'
		Me.TextBox_利用関係_持家_Check.CanGrow = false
		Me.TextBox_利用関係_持家_Check.Height = 0.2!
		Me.TextBox_利用関係_持家_Check.Left = 1.887795!
		Me.TextBox_利用関係_持家_Check.MultiLine = false
		Me.TextBox_利用関係_持家_Check.Name = "TextBox_利用関係_持家_Check"
		Me.TextBox_利用関係_持家_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_利用関係_持家_Check.Text = "□"
		Me.TextBox_利用関係_持家_Check.Top = 2.109055!
		Me.TextBox_利用関係_持家_Check.Width = 0.1574803!
		'
		'TextBox_利用関係_貸家_Check
		'
		Me.TextBox_利用関係_貸家_Check.CanGrow = false
		Me.TextBox_利用関係_貸家_Check.Height = 0.2!
		Me.TextBox_利用関係_貸家_Check.Left = 3.328512!
		Me.TextBox_利用関係_貸家_Check.MultiLine = false
		Me.TextBox_利用関係_貸家_Check.Name = "TextBox_利用関係_貸家_Check"
		Me.TextBox_利用関係_貸家_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_利用関係_貸家_Check.Text = "□"
		Me.TextBox_利用関係_貸家_Check.Top = 2.106299!
		Me.TextBox_利用関係_貸家_Check.Width = 0.1574803!
		'
		'TextBox_利用関係_給与住宅_Check
		'
		Me.TextBox_利用関係_給与住宅_Check.CanGrow = false
		Me.TextBox_利用関係_給与住宅_Check.Height = 0.2!
		Me.TextBox_利用関係_給与住宅_Check.Left = 4.757481!
		Me.TextBox_利用関係_給与住宅_Check.MultiLine = false
		Me.TextBox_利用関係_給与住宅_Check.Name = "TextBox_利用関係_給与住宅_Check"
		Me.TextBox_利用関係_給与住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_利用関係_給与住宅_Check.Text = "□"
		Me.TextBox_利用関係_給与住宅_Check.Top = 2.106299!
		Me.TextBox_利用関係_給与住宅_Check.Width = 0.1574803!
		'
		'TextBox_利用関係_分譲住宅_Check
		'
		Me.TextBox_利用関係_分譲住宅_Check.CanGrow = false
		Me.TextBox_利用関係_分譲住宅_Check.Height = 0.2!
		Me.TextBox_利用関係_分譲住宅_Check.Left = 6.192914!
		Me.TextBox_利用関係_分譲住宅_Check.MultiLine = false
		Me.TextBox_利用関係_分譲住宅_Check.Name = "TextBox_利用関係_分譲住宅_Check"
		Me.TextBox_利用関係_分譲住宅_Check.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; white-space: nowrap;"& _ 
			" ddo-char-set: 128"
		Me.TextBox_利用関係_分譲住宅_Check.Text = "□"
		Me.TextBox_利用関係_分譲住宅_Check.Top = 2.106299!
		Me.TextBox_利用関係_分譲住宅_Check.Width = 0.1574803!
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
		Me.Shape3.Visible = false
		Me.Shape3.Width = 0.5905511!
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
		Me.Shape4.Top = 0!
		Me.Shape4.Visible = false
		Me.Shape4.Width = 0.3937007!
		'
		'建築工事届_第3面
		'
		Me.MasterReport = false
		Me.PageSettings.DefaultPaperSize = false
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bl"& _ 
			"ack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_番号,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_民間資金,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_独立行政法人住宅金融支援機構,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_公営,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_独立行政法人都市再生機構,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_その他,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_在来工法,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_プレハブ工法,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_枠組壁工法,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_専用住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_併用住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_その他の住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_一戸建住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_長屋建住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_共同住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_持家,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_貸家,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_給与住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_分譲住宅,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_戸数_戸数1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_戸数_戸数2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_戸数_戸数3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_戸数_戸数4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_工事部分の床面積の合計_工事部分の床面積の合計4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_新設,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_その他,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_新設_新築_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_新設_増築_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_新設_改築_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_その他_増築_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_新設とその他の別_その他_改築_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_民間資金_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_独立行政法人都市再生機構_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_公営_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_独立行政法人住宅金融支援機構_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_資金_その他_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_在来工法_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_プレハブ工法_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_建築工法_枠組壁工法_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_専用住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_併用住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の種類_その他の住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_一戸建住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_長屋建住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_住宅の建て方_共同住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_持家_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_貸家_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_給与住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.TextBox_利用関係_分譲住宅_Check,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

End Class
End Namespace
