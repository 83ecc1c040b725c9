Namespace Entity
''' <summary>
''' The temporary-use approval application wrapped as a 申請書, with its listing indexes.
''' </summary>
Public Class 申請書_仮使用認定申請書
    Inherits 申請書
    ''' <summary>
    ''' The form object is created along with the application, so the index getters can read through
    ''' it from construction on.
    ''' </summary>
    Public Property 仮使用認定申請書 As New 仮使用認定申請書

    ''' <summary>
    ''' Both indexes receive this object and read the form's fields live each time, so they follow
    ''' later edits instead of holding copied values.
    ''' </summary>
    Public Sub New()
        _物件インデックス = New 物件インデックス_申請書_仮使用認定申請書(Me)
        _申請書インデックス = New 申請書インデックス_申請書_仮使用認定申請書(Me)
    End Sub

    Public Class 物件インデックス_申請書_仮使用認定申請書
        Inherits 物件インデックス

        ''' <summary>
        ''' The back reference has the derived type so the getters can reach 仮使用認定申請書; the base
        ''' constructor receives the same object.
        ''' </summary>
        Dim _base As 申請書_仮使用認定申請書
        Public Sub New(ByVal base As 申請書_仮使用認定申請書)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>申請物件の代表者名</summary>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                ' The property index and the application index both take the representative from
                ' this 第二面 name.
                Return _base.仮使用認定申請書.第二面.建築主_設置者又は築造主.氏名
            End Get
        End Property

        ''' <summary>申請物件の代理者名</summary>
        Public Overrides ReadOnly Property 代理者名 As String
            Get
                Return _base.仮使用認定申請書.第二面.代理者.氏名
            End Get
        End Property

        ''' <summary>申請物件の都道府県</summary>
        Public Overrides ReadOnly Property 住所_都道府県 As String
            Get
                ' All four address parts come from the site location (敷地の位置) on 第二面, not from a
                ' person's address.
                Return _base.仮使用認定申請書.第二面.敷地の位置.地名地番.都道府県
            End Get
        End Property

        ''' <summary>申請物件の市区郡</summary>
        Public Overrides ReadOnly Property 住所_市区郡 As String
            Get
                Return _base.仮使用認定申請書.第二面.敷地の位置.地名地番.市区郡
            End Get
        End Property

        ''' <summary>申請物件の区町村</summary>
        Public Overrides ReadOnly Property 住所_区町村 As String
            Get
                Return _base.仮使用認定申請書.第二面.敷地の位置.地名地番.区町村
            End Get
        End Property

        ''' <summary>申請物件の番地</summary>
        Public Overrides ReadOnly Property 住所_番地 As String
            Get
                Return _base.仮使用認定申請書.第二面.敷地の位置.地名地番.番地
            End Get
        End Property
    End Class

    Public Class 申請書インデックス_申請書_仮使用認定申請書
        Inherits 申請書インデックス
        Dim _base As 申請書_仮使用認定申請書
        Public Sub New(ByVal base As 申請書_仮使用認定申請書)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>申請書の代表者名</summary>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                Return _base.仮使用認定申請書.第二面.建築主_設置者又は築造主.氏名
            End Get
        End Property

        ''' <summary>申請書の申請日</summary>
        Public Overrides ReadOnly Property 申請日 As Nullable(Of Date)
            Get
                ' The application date is the only value read from 第一面.
                Return _base.仮使用認定申請書.第一面.申請日
            End Get
        End Property
    End Class

End Class
End Namespace
