' Lays out the applicant block of an ActiveReports section report, showing the main applicant and
' any other applicants as company-name, person-name and stamp rows. The constructor builds one
' RequesterControlsList from fixed layout values, the six designer row triples and any
' caller-supplied unmanaged sections. Each Detail.Format reads the XML data source and picks the
' header caption by application kind. It then tells the list how many applicants the record has,
' fills the texts of the active rows and finally calls SetLocations with the section height.
Imports GrapeCity.ActiveReports.Extensibility
Imports LorviNor
Imports GrapeCity.ActiveReports
Imports CommonConst.CasClass_WesternToEraji

Namespace Reports
Partial Public Class 中間_完了検査_申請者
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox_申請者_6_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_6_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_5_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_5_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_4_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_4_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_3_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_3_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_2_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_2_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label_申請者氏名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox_申請者_1_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox_申請者_1_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label_印_1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Built once in the constructor and reused for every Detail.Format, so each record overwrites
    ''' RequesterCount and the row texts set by the previous one.
    ''' </summary>
    Private _requesters As RequesterControlsList

    Public Sub New(ByRef unManageControls() As RequesterControlsList.UnManageSection)
        MyBase.New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        ' Layout constants passed unchanged to RequesterControlsList; the float values are in the
        ' report's coordinate units.
        Dim location = New RequesterControlsList.LocationDefine With {
         .HeaderMaxixmum = 0.591F,
         .HeaderOver40 = 0.821F,
         .HeaderOver20 = 3.019F,
         .HeaderMinimum = 4.477F,
         .BetweenHeadCompany = 0.3F,
         .StampXLocation = 7.4F,
         .OffsetSize = 10
         }
        _requesters = New RequesterControlsList(location)
        ' Registered so the list can handle the caption label along with the rows; Detail_Format
        ' changes only its text.
        _requesters.HeaderLabel = Me.Label_申請者氏名
        ' Rows are added in applicant order 1 to 6, and FirstOrDefault in Detail_Format walks the
        ' list in this order, so the first active row receives the main applicant.
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_1_会社名, Me.TextBox_申請者_1_氏名, Me.Label_印_1))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_2_会社名, Me.TextBox_申請者_2_氏名, Me.Label_印_2))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_3_会社名, Me.TextBox_申請者_3_氏名, Me.Label_印_3))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_4_会社名, Me.TextBox_申請者_4_氏名, Me.Label_印_4))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_5_会社名, Me.TextBox_申請者_5_氏名, Me.Label_印_5))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_6_会社名, Me.TextBox_申請者_6_氏名, Me.Label_印_6))

        ' Caller-supplied sections go after the six managed rows through the UnManageSection
        ' overload of Add.
        For Each control In unManageControls
            _requesters.Add(control)
        Next
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        ' The cast assumes the report is bound to an XMLDataSource; the field paths below are
        ' XPath expressions against it.
        Dim ds As GrapeCity.ActiveReports.Data.XMLDataSource = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' 申請区分で切り替え
        Dim kind = GlobalConst.Get申請区分(ds.Field("/申請書/基本情報/申請区分", False))
        ' Only kinds 1 and 2 set the caption; any other value leaves the label text as it already
        ' was.
        Select Case kind
            Case 1
                Label_申請者氏名.Text = "申請者氏名"
            Case 2
                Label_申請者氏名.Text = "通知者官職"
        End Select

        ' 表示する申請者の数（申請者本人＋「その他の申請者」の数）
        Dim requesterCount As Integer = CType(ds.Field("その他の申請者/申請者", True), System.Xml.XmlNodeList).Count + 1

        ' 表示する申請者数の分コントロール情報に通知する
        _requesters.RequesterCount = requesterCount

        ' とりあえず、申請者のテキストボックスに文字列を設定する（この時点ではまだ表示されていない）
        With _requesters.FirstOrDefault(Function(r) r.IsActive)
            ' Both fields come from the 申請者 node, and the row is chosen only after RequesterCount
            ' has been set for this record.
            .CompanyText = ModTools.NothingToEmpty(ds.Field("申請者/会社名", False))
            .NameText = ModTools.NothingToEmpty(ds.Field("申請者/氏名", False))
        End With

        ' 表示するコントロールを取得する
        Dim activeControls = _requesters.GetActiveControls

        ' その他の申請者のテキストボックスに文字列を設定する
        If requesterCount >= 2 Then
            ' Index 0 of activeControls holds the main applicant, so the 1-based XPath position
            ' 申請者[n] maps to activeControls(n). For example, two その他の申請者 nodes give requesterCount
            ' 3, and [1] and [2] fill indexes 1 and 2.
            With activeControls(1)
                .CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[1]/会社名", False))
                .NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[1]/氏名", False))
            End With
        End If
        If requesterCount >= 3 Then
            With activeControls(2)
                .CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[2]/会社名", False))
                .NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[2]/氏名", False))
            End With
        End If
        If requesterCount >= 4 Then
            With activeControls(3)
                .CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[3]/会社名", False))
                .NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[3]/氏名", False))
            End With
        End If
        If requesterCount >= 5 Then
            With activeControls(4)
                .CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[4]/会社名", False))
                .NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[4]/氏名", False))
            End With
        End If
        ' Only other applicants 1 to 5 are filled here. When more nodes exist, requesterCount is
        ' still passed in full, but applicants beyond the fifth get no text from this method.
        If requesterCount >= 6 Then
            With activeControls(5)
                .CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[5]/会社名", False))
                .NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[5]/氏名", False))
            End With
        End If

        ' すべてのコントロールの Y 座標を設定し、表示するコントロールをセットする
        Call _requesters.SetLocations(Me.Detail.Height)

    End Sub
End Class
End Namespace
