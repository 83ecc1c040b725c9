' Adapts an interim inspection application to the 申請書 base by supplying index objects that read
' straight from its 中間検査申請書. The constructor builds a property index and an application index, and
' each keeps a back-reference to this instance. Every getter therefore walks the live form and
' reflects later edits or a replaced 中間検査申請書. Names come from 第二面, address parts from 第三面's
' construction site, the date from 第一面 and 備考 from 第三面's 特定工程.
Namespace Entity
Public Class 申請書_中間検査申請書
    Inherits 申請書
    ''' <summary>
    ''' Initialized with New, so the getters find a form even before anything is loaded. The indexes
    ''' read through this property each time, so they see any new form assigned here.
    ''' </summary>
    Public Property 中間検査申請書 As New 中間検査申請書
    Public Sub New()
        ' Passing Me rather than a copy is what keeps the indexes in step with the form.
        _物件インデックス = New 物件インデックス_申請書_中間検査申請書(Me)
        _申請書インデックス = New 申請書インデックス_申請書_中間検査申請書(Me)
    End Sub
    Public Class 物件インデックス_申請書_中間検査申請書
        Inherits 物件インデックス

        ''' <summary>
        ''' Held with its concrete type so the getters can reach 中間検査申請書.
        ''' </summary>
        Dim _base As 申請書_中間検査申請書
        Public Sub New(ByVal base As 申請書_中間検査申請書)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>
        ''' 申請物件の代表者名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                ' Each hop is a plain property read; if a caller sets 第二面 or 建築主_設置者又は築造主 to
                ' Nothing, this throws NullReferenceException.
                Return _base.中間検査申請書.第二面.建築主_設置者又は築造主.氏名
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の代理者名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 代理者名 As String
            Get
                Return _base.中間検査申請書.第二面.代理者.氏名
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の設計者名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 設計者名 As String
            Get
                Return _base.中間検査申請書.第二面.設計者.氏名
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の都道府県
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 住所_都道府県 As String
            Get
                ' Address parts come from the construction site on 第三面, not from any party's
                ' address on 第二面.
                Return _base.中間検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.都道府県
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の市区郡
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 住所_市区郡 As String
            Get
                Return _base.中間検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.市区郡
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の区町村
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 住所_区町村 As String
            Get
                Return _base.中間検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.区町村
            End Get
        End Property

        ''' <summary>
        ''' 申請物件の番地
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 住所_番地 As String
            Get
                Return _base.中間検査申請書.第三面.建築場所_設置場所又は築造場所.地名地番.番地
            End Get
        End Property

    End Class

    Public Class 申請書インデックス_申請書_中間検査申請書
        Inherits 申請書インデックス
        Dim _base As 申請書_中間検査申請書
        Public Sub New(ByVal base As 申請書_中間検査申請書)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>
        ''' 申請書の代表者名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                Return _base.中間検査申請書.第二面.建築主_設置者又は築造主.氏名
            End Get
        End Property

        ''' <summary>
        ''' 申請書の申請日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 申請日 As Nullable(Of Date)
            Get
                Return _base.中間検査申請書.第一面.申請日
            End Get
        End Property

        ''' <summary>
        ''' 申請書の備考
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 備考 As String
            Get
                ' The application index's 備考 carries the 特定工程 entry from 第三面 rather than a free
                ' remarks field.
                Return _base.中間検査申請書.第三面.特定工程.特定工程
            End Get
        End Property

    End Class

End Class
End Namespace
