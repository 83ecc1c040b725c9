' Fills the applicant section of a report from an XML data source and positions the applicant
' controls through a RequesterControlsList. The constructors register six managed
' company/name/seal slots and, optionally, extra unmanaged controls in the `_requesters` field. On
' each Detail format, the code retitles the header label by application category. It then tells
' the list how many applicants exist and writes the text into the active slots. Finally it asks
' the list to lay the slots out against the detail height.
Imports GrapeCity.ActiveReports.Data

Namespace Reports
Partial Public Class 確認申請書_申請者
    ''' <summary>
    ''' Built in the constructor and reused on every Detail format, so slot state carries over
    ''' between formats.
    ''' </summary>
    Private _requesters As RequesterControlsList

    ''' <summary>
    ''' 定型レポートを生成します
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()

        Dim requesterLocation As New RequesterControlsList.LocationDefine
        With requesterLocation
            .HeaderMaxixmum = 0.591F
            .HeaderOver40 = 0.821F
            .HeaderOver20 = 3.019F
            .HeaderMinimum = 4.477F
            .BetweenHeadCompany = 0.3F
            .StampXLocation = 7.4F
            .OffsetSize = 10
        End With
        _requesters = New RequesterControlsList(requesterLocation)
        ' Detail_Format later retitles this label.
        _requesters.HeaderLabel = Me.Label_申請者氏名

        'ManageSectionの順序はタブ順になっている。上から1,2... ReportDesignerでは1,2となっており、
        '入力中にタブで移動した場合、3,4の順になってしまう為必要です。
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_1_会社名, Me.TextBox_申請者_1_氏名, Me.Label_印_1))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_2_会社名, Me.TextBox_申請者_2_氏名, Me.Label_印_2))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_3_会社名, Me.TextBox_申請者_3_氏名, Me.Label_印_3))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_4_会社名, Me.TextBox_申請者_4_氏名, Me.Label_印_4))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_5_会社名, Me.TextBox_申請者_5_氏名, Me.Label_印_5))
        _requesters.Add(New RequesterControlsList.ManageSection(Me.TextBox_申請者_6_会社名, Me.TextBox_申請者_6_氏名, Me.Label_印_6))

    End Sub

    ''' <summary>
    ''' Each extra control is appended after the six managed sections, in array order.
    ''' </summary>
    Public Sub New(ByRef unManageControls As RequesterControlsList.UnManageSection())
        ' Must run first so `_requesters` exists and holds the six managed slots before the extras
        ' are added.
        Me.New()
        For Each c In unManageControls
            _requesters.Add(c)
        Next
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim ds As XMLDataSource = DirectCast(Me.DataSource, XMLDataSource)

        ' Only categories 1 and 2 change the label; any other value leaves the text unchanged.
        Dim applicationKbn = GlobalConst.Get申請区分(ds.Field("/申請書/基本情報/申請区分", False))
        Select Case applicationKbn
            Case 1 : Me.Label_申請者氏名.Text = "申請者氏名"
            Case 2 : Me.Label_申請者氏名.Text = "通知者官職"
        End Select

        ' The main applicant is not under その他の申請者, hence the +1. For example, two 申請者 nodes there
        ' give a count of 3.
        Dim requesterCount = DirectCast(ds.Field("その他の申請者/申請者", True), System.Xml.XmlNodeList).Count + 1
        _requesters.RequesterCount = requesterCount

        'Nodeの順番が必ず、[1]とは限らない
        With _requesters.FirstOrDefault(Function(r) r.IsActive)
            ' This needs at least one active slot, because FirstOrDefault returns Nothing
            ' otherwise.
            .CompanyText = ModTools.NothingToEmpty(ds.Field("申請者/会社名", False))
            .NameText = ModTools.NothingToEmpty(ds.Field("申請者/氏名", False))
        End With

        ' Active index n takes XPath node [n], since index 0 already holds the main applicant. A
        ' count of 4 fills indices 1 to 3, and later slots are not written here.
        With _requesters.GetActiveControls
            If requesterCount >= 2 Then
                .ElementAtOrDefault(1).CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[1]/会社名", False))
                .ElementAtOrDefault(1).NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[1]/氏名", False))
            End If
            If requesterCount >= 3 Then
                .ElementAtOrDefault(2).CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[2]/会社名", False))
                .ElementAtOrDefault(2).NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[2]/氏名", False))
            End If
            If requesterCount >= 4 Then
                .ElementAtOrDefault(3).CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[3]/会社名", False))
                .ElementAtOrDefault(3).NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[3]/氏名", False))
            End If
            If requesterCount >= 5 Then
                .ElementAtOrDefault(4).CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[4]/会社名", False))
                .ElementAtOrDefault(4).NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[4]/氏名", False))
            End If
            ' Six is the highest count handled, so a count of 7 or more still fills only indices 1
            ' to 5.
            If requesterCount >= 6 Then
                .ElementAtOrDefault(5).CompanyText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[5]/会社名", False))
                .ElementAtOrDefault(5).NameText = ModTools.NothingToEmpty(ds.Field("その他の申請者/申請者[5]/氏名", False))
            End If
        End With

        'ロケーション設定
        _requesters.SetLocations(Me.Detail.Height)

    End Sub

End Class
End Namespace
