' Lays out the requester block of a section report, in which each entry is a company box, a name
' box and a stamp label placed beside one shared header label. The list stores the entries and
' pushes the shared X position, font and active count into them. SetLocations then picks a
' horizontal offset from the longest entry, spreads the active entries evenly down the detail
' height, and calls each entry's SetLocation. Entries must be added through this list's Add,
' because MaxLenB and SetLocation read the location definition through the Container
' back-reference. UnManageSection entries are always active and keep their own vertical positions;
' only their horizontal positions and the header beside them are moved.
Imports System.Collections.ObjectModel
Imports Models = GrapeCity.ActiveReports.SectionReportModel

Namespace Reports
''' <summary>建築主等欄の複数のコントロールをリスト化したクラス</summary>
Public Class RequesterControlsList
    Inherits Collection(Of ManageSection)

    ''' <summary>位置定義</summary>
    Private _locationDefine As LocationDefine

    ''' <summary>欄の表示項目コントロール</summary>
    Private _headerLabel As Models.Label
    ''' <inheritdoc/>
    Public Property HeaderLabel As Models.Label
        Get
            Return _headerLabel
        End Get
        Set(ByVal value As Models.Label)
            _headerLabel = value
        End Set
    End Property

    ''' <summary>建築主等の表示数</summary>
    Private _requesterCount As Integer
    ''' <inheritdoc/>
    Public Property RequesterCount As Integer
        Get
            Return _requesterCount
        End Get
        Set(ByVal value As Integer)
            ' The count is applied from the end of the list backwards and skips UnManageSection
            ' entries. Example: value 2 activates the last two managed entries. No entry is ever
            ' set inactive here, so entries beyond the count keep whatever state they already had.
            _requesterCount = value
            Dim index As Integer = 1
            For Each rcl As ManageSection In Me.Reverse.Where(Function(e As ManageSection) Not TypeOf e Is UnManageSection)
                If index <= value Then rcl.IsActive = True
                index += 1
            Next
        End Set
    End Property

    ''' <summary>X位置</summary>
    Private _xLocation As Single
    ''' <inheritdoc/>
    Public Property XLocation As Single
        Get
            Return _xLocation
        End Get
        Set(ByVal value As Single)
            _xLocation = value
            ' Only the stored X value of each entry is changed here; the boxes move when
            ' SetLocation runs.
            For Each rcl As ManageSection In Me
                rcl.XLocation = _xLocation
            Next
        End Set
    End Property

    ''' <summary>フォント</summary>
    Private _font As Drawing.Font
    ''' <inheritdoc/>
    Public Property Font As Drawing.Font
        Get
            Return _font
        End Get
        Set(ByVal value As Drawing.Font)
            _font = value
            For Each rcl As ManageSection In Me
                rcl.Font = value
            Next
        End Set
    End Property

    ''' <summary>コンストラクタ</summary>
    Public Sub New(ByVal locationDefine As LocationDefine)
        _locationDefine = locationDefine
    End Sub

    ''' <inheritdoc/>
    Public Overloads Sub Add(ByVal item As ManageSection)
        ' Sets the back-reference that MaxLenB and SetLocation need. Items added through a base
        ' Collection reference do not get it.
        MyBase.Add(item)
        item.Container = Me
    End Sub

    ''' <summary>各コントロールの位置を設定する</summary>
    Public Sub SetLocations(ByVal detailHeight As Single)
        Dim offset As Single = 0
        Dim xParam As Single = _headerLabel.Width
        Dim list = Me.ToList()
        ' MaxLenB includes the name padding, so a short name can still push the list into a wider
        ' band.
        Dim maxLen As Integer = list.Select(Function(e) e.MaxLenB).Max()

        '一番大きい値でオフセットの値を変えてやる
        With _locationDefine
            ' Example: a maxLen of 50 picks HeaderOver40, adds the header-to-company gap and
            ' applies the header label's font to every entry. Above 70 there is no gap and the
            ' entries keep their current font.
            Select Case maxLen
                Case Is > 70
                    offset = .HeaderMaxixmum
                Case Is > 40
                    offset = .HeaderOver40
                    xParam += .BetweenHeadCompany
                    Font = HeaderLabel.Font
                Case Is > 20
                    offset = .HeaderOver20
                    xParam += .BetweenHeadCompany
                    Font = HeaderLabel.Font
                Case Else
                    offset = .HeaderMinimum
                    xParam += .BetweenHeadCompany
                    Font = HeaderLabel.Font
            End Select
        End With

        '全てのlocationにオフセットの値を反映してやる
        xParam += offset
        ' Sets every entry's X to the header width plus the gap, if one applies, plus the band
        ' offset.
        XLocation = xParam

        'マージンをきめる
        Dim yMargin As Single = detailHeight / (RequesterCount + 1)

        '欄にマージンを設定してやる
        _headerLabel.Location = New Drawing.PointF(offset, yMargin)

        ' Example: detailHeight 3 with RequesterCount 2 gives a margin of 1. Active entries then
        ' take Y values of 1, 2 and so on in list order, and UnManageSection entries also use up a
        ' step.
        Dim idx As Integer = 1

        For Each rcl As ManageSection In list.Where(Function(r) r.IsActive)
            rcl.YLocation = yMargin * idx

            ' true only for the widest band, which keeps the stamp labels at their current X
            ' positions.
            rcl.SetLocation((maxLen > 70))

            idx += 1
        Next
    End Sub

    ''' <summary>操作可能なコントロールセットを取得する</summary>
    ''' <returns>警告を含む操作可能なコントロールセット</returns>
    Public Function GetActiveControls() As IEnumerable(Of ManageSection)
        ' UnManageSection entries are left out even though they are always active.
        Return Me.Where(Function(r) r.IsActive AndAlso Not (TypeOf r Is UnManageSection))
    End Function

    ''' <summary>スタンプなしのレイアウトと警告表示用レイアウトでの共通部分セットを分離するためのクラス</summary>
    Public Class ManageSection

        ''' <summary>コンテナ</summary>
        Private _container As RequesterControlsList
        ''' <inheritdoc/>
        Public Property Container As RequesterControlsList
            Get
                Return _container
            End Get
            Set(ByVal value As RequesterControlsList)
                _container = value
            End Set
        End Property

        ''' <summary>社名</summary>
        Protected _companyTextBox As Models.TextBox
        ''' <inheritdoc/>
        Public Property CompanyText As String
            Get
                Return _companyTextBox.Text
            End Get
            Set(ByVal value As String)
                _companyTextBox.Text = value
            End Set
        End Property

        ''' <summary>氏名</summary>
        Protected _nameTextBox As Models.TextBox
        ''' <inheritdoc/>
        Public Property NameText As String
            Get
                Return _nameTextBox.Text
            End Get
            Set(ByVal value As String)
                _nameTextBox.Text = value
            End Set
        End Property

        ''' <summary>各項目中常に表示される部分を考慮した文字列長の最大値[B]</summary>
        Public ReadOnly Property MaxLenB As Integer
            Get
                ' The name's width includes OffsetSize because SetLocation pads the name by that
                ' many spaces. This reads the container, so the entry must have been added to a
                ' list first.
                Return Math.Max(ByteCount(_companyTextBox.Text), ByteCount(_nameTextBox.Text) + _container._locationDefine.OffsetSize)
            End Get
        End Property

        ''' <summary>フォント</summary>
        Private _font As Drawing.Font
        ''' <inheritdoc/>
        Public Property Font As Drawing.Font
            Get
                Return _font
            End Get
            Set(ByVal value As Drawing.Font)
                _font = value
                _companyTextBox.Font = value
                _nameTextBox.Font = value
            End Set
        End Property

        ''' <summary>表示非表示</summary>
        Private _isActive As Boolean = False
        ''' <inheritdoc/>
        Public Property IsActive As Boolean
            Get
                Return _isActive
            End Get
            Set(ByVal value As Boolean)
                ' Activating an entry shows its text boxes and hides its stamp label. Deactivating
                ' only records the flag and leaves visibility unchanged.
                If value Then
                    _companyTextBox.Visible = True
                    _nameTextBox.Visible = True
                    _stampLabel.Visible = False
                End If
                _isActive = value
            End Set
        End Property

        Protected _stampLabel As Models.Label

        ''' <summary>X位置</summary>
        Private _xLocation As Single
        ''' <inheritdoc/>
        Public Property XLocation As Single
            Get
                Return _xLocation
            End Get
            Set(ByVal value As Single)
                _xLocation = value
            End Set
        End Property

        ''' <summary>Y位置</summary>
        Private _yLocation As Single
        ''' <inheritdoc/>
        Public Property YLocation As Single
            Get
                Return _yLocation
            End Get
            Set(ByVal value As Single)
                _yLocation = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New(ByRef company As Models.TextBox, ByRef name As Models.TextBox, ByRef stamp As Models.Label)
            _companyTextBox = company
            _nameTextBox = name
            _stampLabel = stamp
        End Sub

        ''' <summary>属性に従い位置設定</summary>
        ''' <param name="isMaximumSize">大きいオフセットを持っているかどうか</param>
        Public Overridable Sub SetLocation(ByVal isMaximumSize As Boolean)
            ' The name box is placed directly under the company box at the same X position.
            _companyTextBox.Location = New Drawing.PointF(XLocation, YLocation)

            With _nameTextBox
                .Location = New Drawing.PointF(XLocation, YLocation + _companyTextBox.Height)
                If .Text Is Nothing Then .Text = String.Empty
                ' Names up to 90 by ByteCount are padded by OffsetSize leading spaces, so calling
                ' this again adds more padding.
                If ByteCount(.Text) <= 90 Then .Text = .Text.PadLeft(.Text.Length + _container._locationDefine.OffsetSize)
            End With

            With _stampLabel
                ' The stamp is aligned with the name row, and it moves to the configured stamp X
                ' position unless the widest band is in use.
                .Location = New Drawing.PointF(If(isMaximumSize, .Location.X, _container._locationDefine.StampXLocation), YLocation + _companyTextBox.Height)
            End With
        End Sub

    End Class

    ''' <summary>非操作モードレイアウトセット</summary>
    Public Class UnManageSection
        Inherits ManageSection

        ''' <summary>欄の名称</summary>
        Private _headerLabel As Models.Label
        ''' <inheritdoc/>
        Public Property HeaderLabel As Models.Label
            Get
                Return _headerLabel
            End Get
            Set(ByVal value As Models.Label)
                _headerLabel = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New(ByRef header As Models.Label,
                       ByRef company As Models.TextBox,
                       ByRef name As Models.TextBox,
                       ByRef stamp As Models.Label)
            MyBase.New(company, name, stamp)
            _headerLabel = header
            ' Always active from construction, which shows its boxes and hides its stamp.
            IsActive = True
        End Sub

        ''' <inheritdoc/>
        Public Overrides Sub SetLocation(ByVal isMaximumSize As Boolean)
            ' Only X changes here; the existing Y positions from the designer are kept.
            With _companyTextBox
                .Location = New Drawing.PointF(XLocation, .Location.Y)
            End With

            With _nameTextBox
                .Location = New Drawing.PointF(XLocation, .Location.Y)
                If .Text Is Nothing Then .Text = String.Empty
                If ByteCount(.Text) <= 90 Then .Text = .Text.PadLeft(.Text.Length + Container._locationDefine.OffsetSize)
            End With

            With _stampLabel
                .Location = New Drawing.PointF(If(isMaximumSize, .Location.X, Container._locationDefine.StampXLocation), .Location.Y)
            End With

            With _headerLabel
                ' The header sits to the left of the company box by its own width, plus the gap
                ' outside the widest band, and mirrors the gap that SetLocations adds to X.
                .Location = New Drawing.PointF(XLocation - .Width - If(isMaximumSize, 0, Container._locationDefine.BetweenHeadCompany), .Location.Y)
            End With
        End Sub

    End Class

    ''' <summary>位置定義を管理するクラス</summary>
    Public Class LocationDefine

        ''' <summary>ヘッダ部の最大幅</summary>
        Private _headerMaxixmum As Single
        ''' <inheritdoc/>
        Public Property HeaderMaxixmum As Single
            Get
                Return _headerMaxixmum
            End Get
            Set(ByVal value As Single)
                _headerMaxixmum = value
            End Set
        End Property

        ''' <summary>ヘッダ部40[B]オーバーの場合の幅</summary>
        Private _headerOver40 As Single
        ''' <inheritdoc/>
        Public Property HeaderOver40 As Single
            Get
                Return _headerOver40
            End Get
            Set(ByVal value As Single)
                _headerOver40 = value
            End Set
        End Property

        ''' <summary>ヘッダ部20[B]オーバーの場合の幅</summary>
        Private _headerOver20 As Single
        ''' <inheritdoc/>
        Public Property HeaderOver20 As Single
            Get
                Return _headerOver20
            End Get
            Set(ByVal value As Single)
                _headerOver20 = value
            End Set
        End Property

        ''' <summary>ヘッダ部最少の幅</summary>
        Private _headerMinimum As Single
        ''' <inheritdoc/>
        Public Property HeaderMinimum As Single
            Get
                Return _headerMinimum
            End Get
            Set(ByVal value As Single)
                _headerMinimum = value
            End Set
        End Property

        ''' <summary>ヘッダ首位記述部と建築主業務部分の間隔幅</summary>
        Private _betweenHeadCompany As Single
        ''' <inheritdoc/>
        Public Property BetweenHeadCompany As Single
            Get
                Return _betweenHeadCompany
            End Get
            Set(ByVal value As Single)
                _betweenHeadCompany = value
            End Set
        End Property

        ''' <summary>押印欄X位置</summary>
        Private _stampXLocation As Single
        ''' <inheritdoc/>
        Public Property StampXLocation As Single
            Get
                Return _stampXLocation
            End Get
            Set(ByVal value As Single)
                _stampXLocation = value
            End Set
        End Property

        ''' <summary>社名＋氏名の最大値基準に対する現在値の差分[B]</summary>
        Private _offsetSize As Integer
        ''' <inheritdoc/>
        Public Property OffsetSize As Integer
            Get
                ' Used both as a number of leading pad spaces and as a width in the same ByteCount
                ' units as MaxLenB.
                Return _offsetSize
            End Get
            Set(ByVal value As Integer)
                _offsetSize = value
            End Set
        End Property

    End Class

End Class
End Namespace
