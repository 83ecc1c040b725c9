' Fills an ActiveReports applicant block from an XML data source, using up to six slots that each
' hold a company box, a name box and a stamp label. The constructor registers the slots in order
' with a RequesterControlsList and fixed layout values. The second constructor then appends
' unmanaged sections after them. On each Detail format the header wording follows the application
' category, the applicants fill the active slots by position, and the list finally lays the slots
' out against the section height.
Namespace Reports
Partial Public Class 仮使用認定申請書_申請者

    Private _requesters As RequesterControlsList

    Public Sub New()
        InitializeComponent()

        Dim defs As New RequesterControlsList.LocationDefine With
            {.HeaderMaxixmum = 0.591F, .HeaderOver40 = 0.821F, .HeaderOver20 = 3.019F,
             .HeaderMinimum = 4.477F, .BetweenHeadCompany = 0.3F, .StampXLocation = 7.4F,
             .OffsetSize = 10}
        _requesters = New RequesterControlsList(defs)

        _requesters.HeaderLabel = Label_申請者氏名

        ' Slots are added 1 to 6 in order, and the Format handler relies on that order when it
        ' takes the first active slot and indexes the active controls by applicant position.
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_1_会社名, TextBox_申請者_1_氏名, Label_印_1))
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_2_会社名, TextBox_申請者_2_氏名, Label_印_2))
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_3_会社名, TextBox_申請者_3_氏名, Label_印_3))
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_4_会社名, TextBox_申請者_4_氏名, Label_印_4))
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_5_会社名, TextBox_申請者_5_氏名, Label_印_5))
        _requesters.Add(New RequesterControlsList.ManageSection(TextBox_申請者_6_会社名, TextBox_申請者_6_氏名, Label_印_6))

    End Sub

    ''' <summary>
    ''' 他のサブレポートと組み合わせられる時に使用されます。
    ''' こちらのコンストラクタのが呼び出された場合、呼び出し元のセクションはフォーマットが実行されません。
    ''' </summary>
    ''' <param name="unManageControls"></param>
    Public Sub New(ByRef unManageControls As RequesterControlsList.UnManageSection())
        ' Me.New() must run first because it creates _requesters, and the Add below would
        ' otherwise hit Nothing; it also puts the six managed slots ahead of the unmanaged ones.
        Me.New()
        'unmanage 指定されたセルは処理が実行されません。
        For Each c In unManageControls
            _requesters.Add(c)
        Next
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim src = CType(Me.DataSource, GrapeCity.ActiveReports.Data.XMLDataSource)

        ' Only categories 1 and 2 change the header, and any other value leaves the label text as
        ' designed.
        Select Case GlobalConst.Get申請区分(src.Field("/申請書/基本情報/申請区分", False))
            Case 1
                Me.Label_申請者氏名.Text = "申請者氏名"
            Case 2
                Me.Label_申請者氏名.Text = "申請者官職"
        End Select


        ' Counts the other-applicant nodes and adds one for the main applicant, so two 申請者 nodes
        ' give 3.
        Dim requesterCount = CType(src.Field("その他の申請者/申請者", True), System.Xml.XmlNodeList).Count + 1

        ' Assigned before IsActive and GetActiveControls are read below.
        _requesters.RequesterCount = requesterCount  '//要素数選択可能数を更新

        Dim FirstRequester = _requesters.FirstOrDefault(Function(r) r.IsActive) '制御下に存在するもっとも番号が若いセル
        FirstRequester.CompanyText = ModTools.NothingToEmpty(src.Field("申請者/会社名", False)) '#1 
        FirstRequester.NameText = ModTools.NothingToEmpty(src.Field("申請者/氏名", False))

        Dim controls = _requesters.GetActiveControls()
        '#2
        If requesterCount >= 2 Then
            ' Active slot k takes 申請者[k], and since XPath positions start at 1, index 0 stays with
            ' the main applicant; a count of 4 fills slots 1 to 3.
            Dim current = controls(1)
            current.CompanyText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[1]/会社名", False))
            current.NameText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[1]/氏名", False))
        End If
        '#3
        If requesterCount >= 3 Then
            Dim current = controls(2)
            current.CompanyText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[2]/会社名", False))
            current.NameText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[2]/氏名", False))
        End If
        '#4
        If requesterCount >= 4 Then
            Dim current = controls(3)
            current.CompanyText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[3]/会社名", False))
            current.NameText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[3]/氏名", False))

        End If
        '#5
        If requesterCount >= 5 Then
            Dim current = controls(4)
            current.CompanyText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[4]/会社名", False))
            current.NameText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[4]/氏名", False))

        End If
        '#6
        If requesterCount >= 6 Then
            Dim current = controls(5)
            current.CompanyText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[5]/会社名", False))
            current.NameText = ModTools.NothingToEmpty(src.Field("その他の申請者/申請者[5]/氏名", False))

        End If

        ' Runs last, after every text is set, using the current Detail height.
        _requesters.SetLocations(Me.Detail.Height)

    End Sub

End Class
End Namespace
