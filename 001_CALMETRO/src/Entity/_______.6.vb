' Wraps an elevator confirmation form and exposes it through three index objects built in the
' constructor, each holding this instance and reading form fields on every access. Unlike the
' building form, nearly every value comes from page two: the 設置者 as representative, the agent, the
' designer, the 設置する建築物または工作物 location fields and the scheduled dates. Only the application date
' comes from page one.
Namespace Entity


''' <summary>
'''申請書_昇降機
'''</summary>
Public Class 申請書_確認申請書_昇降機
    Inherits 申請書

    ''' <summary>
    '''確認申請書_昇降機
    '''</summary>
    Public Property 確認申請書_昇降機 As New 確認申請書_昇降機

    ''' <summary>
    ''' Fills the index fields inherited from 申請書. Me can be passed early since the indexes only
    ''' dereference it inside their getters.
    ''' </summary>
    Public Sub New()
        _物件インデックス = New 物件インデックス_確認申請書_昇降機(Me)
        _申請書インデックス = New 申請書インデックス_確認申請書_昇降機(Me)
        _検査予定インデックス = New 検査予定インデックス_確認申請書_昇降機(Me)
    End Sub

#Region "インデックス"
    Public Class 物件インデックス_確認申請書_昇降機
        Inherits 物件インデックス

        Private _base As 申請書_確認申請書_昇降機

        Public Sub New(ByVal base As 申請書_確認申請書_昇降機)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"
        ' 代表者名
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                ' Here the 設置者, not a 建築主, counts as the representative. The chain throws if any
                ' replaced part along it is Nothing.
                Return _base.確認申請書_昇降機.第二面.設置者.氏名
            End Get
        End Property

        '代理者→代理者.氏名
        Public Overrides ReadOnly Property 代理者名 As String
            Get
                Return _base.確認申請書_昇降機.第二面.代理者.氏名
            End Get
        End Property

        '設計者→設計者.氏名
        Public Overrides ReadOnly Property 設計者名 As String
            Get
                Return _base.確認申請書_昇降機.第二面.設計者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_都道府県 As String
            Get
                ' The address parts are the 所在地 fields of the structure on page two; there is no
                ' separate lot-address section.
                Return _base.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_都道府県
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_市区郡 As String
            Get
                Return _base.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_市区郡
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_区町村 As String
            Get
                Return _base.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_区町村
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_番地 As String
            Get
                Return _base.確認申請書_昇降機.第二面.設置する建築物または工作物.所在地_番地
            End Get
        End Property
#End Region


    End Class


    Public Class 申請書インデックス_確認申請書_昇降機
        Inherits 申請書インデックス

        Private _base As 申請書_確認申請書_昇降機

        Public Sub New(ByVal base As 申請書_確認申請書_昇降機)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"
        ''' <summary>
        ''' Overrides the base String.Empty and Nothing defaults with the 設置者 name and page one's
        ''' date.
        ''' </summary>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                Return _base.確認申請書_昇降機.第二面.設置者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 申請日 As Date?
            Get
                Return _base.確認申請書_昇降機.第一面.申請日
            End Get
        End Property
#End Region

    End Class

    Public Class 検査予定インデックス_確認申請書_昇降機
        Inherits 検査予定インデックス

        Private _base As 申請書_確認申請書_昇降機

        Public Sub New(ByVal base As 申請書_確認申請書_昇降機)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"

        Public Overrides ReadOnly Property 特定工程工事終了予定年月日 As List(Of 特定工程工事終了予定年月日)
            Get
                ' Returns page two's own list, so changes made through it alter the form.
                Return _base.確認申請書_昇降機.第二面.特定工程工事終了予定年月日
            End Get
        End Property

        Public Overrides ReadOnly Property 工事完了予定年月日 As Date?
            Get
                Return _base.確認申請書_昇降機.第二面.工事完了予定年月日
            End Get
        End Property

#End Region


    End Class


#End Region
End Class
End Namespace
