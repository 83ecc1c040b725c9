' Application type for the 工作物2 confirmation form: it owns the form data and a 築造計画概要書, and
' replaces the three index views inherited from 申請書 with nested subclasses. Those subclasses read
' names and the site address from 第二面 and the application date from 第一面 at each access, so
' replacing 確認申請書_工作物2 through its setter shows up in every view.
Option Strict On

Namespace Entity

Public Class 申請書_確認申請書_工作物2
    Inherits 申請書

    Private _確認申請書_工作物2 As New 確認申請書_工作物2()
    Private _築造計画概要書 As New 築造計画概要書

    Public Property 確認申請書_工作物2() As 確認申請書_工作物2
        Get
            Return _確認申請書_工作物2
        End Get
        Set(ByVal value As 確認申請書_工作物2)
            _確認申請書_工作物2 = value
        End Set
    End Property

    Public Property 築造計画概要書() As 築造計画概要書
        Get
            Return _築造計画概要書
        End Get
        Set(ByVal value As 築造計画概要書)
            _築造計画概要書 = value
        End Set
    End Property

    Public Sub New()

        ' The base class's field initializers have already built generic views; assigning here
        ' overrides them, so this type's views are the ones callers see.
        MyBase.物件インデックス = New 物件インデックス_確認申請書_工作物2(Me)
        MyBase.申請書インデックス = New 申請書インデックス_確認申請書_工作物2(Me)
        MyBase.検査予定インデックス = New 検査予定インデックス_確認申請書_工作物2(Me)

    End Sub

    Public Class 物件インデックス_確認申請書_工作物2
        Inherits 物件インデックス

        ''' <summary>
        ''' Typed reference to the same object given to MyBase.New, needed because 確認申請書_工作物2 exists
        ''' only on this subclass; the base keeps its own reference for the 基本情報 members.
        ''' </summary>
        Private _base As 申請書_確認申請書_工作物2

        Public Sub New(ByVal base As 申請書_確認申請書_工作物2)
            MyBase.New(base)
            _base = base
        End Sub


        ''' <summary>
        ''' The 築造主 on 第二面 serves as the representative name.
        ''' </summary>
        Public Overrides ReadOnly Property 代表者名() As String
            Get
                Return _base.確認申請書_工作物2.第二面.築造主.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 代理者名() As String
            Get
                Return _base.確認申請書_工作物2.第二面.代理者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 設計者名() As String
            Get
                Return _base.確認申請書_工作物2.第二面.設計者.氏名
            End Get
        End Property


        ''' <summary>
        ''' Address parts come from 敷地の位置.地名地番 rather than from any person's address.
        ''' </summary>
        Public Overrides ReadOnly Property 住所_都道府県() As String
            Get
                Return _base.確認申請書_工作物2.第二面.敷地の位置.地名地番.都道府県
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_市区郡() As String
            Get
                Return _base.確認申請書_工作物2.第二面.敷地の位置.地名地番.市区郡
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_区町村() As String
            Get
                Return _base.確認申請書_工作物2.第二面.敷地の位置.地名地番.区町村
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_番地() As String
            Get
                Return _base.確認申請書_工作物2.第二面.敷地の位置.地名地番.番地
            End Get
        End Property
    End Class



    Public Class 申請書インデックス_確認申請書_工作物2
        Inherits 申請書インデックス

        Private _base As 申請書_確認申請書_工作物2

        Public Sub New(ByVal base As 申請書_確認申請書_工作物2)
            MyBase.New(base)
            _base = base
        End Sub

        Public Overrides ReadOnly Property 代表者名() As String
            Get
                Return _base.確認申請書_工作物2.第二面.築造主.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 申請日() As Nullable(Of Date)
            Get
                Return _base.確認申請書_工作物2.第一面.申請日
            End Get
        End Property

    End Class

    Public Class 検査予定インデックス_確認申請書_工作物2
        Inherits 検査予定インデックス

        Private _base As 申請書_確認申請書_工作物2

        Public Sub New(ByVal base As 申請書_確認申請書_工作物2)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>
        ''' Overrides the base's Nothing with the list held on 第二面; 工事完了予定年月日 below does the same
        ''' for the completion date.
        ''' </summary>
        Public Overrides ReadOnly Property 特定工程工事終了予定年月日() As List(Of 特定工程工事終了予定年月日)
            Get
                Return _base.確認申請書_工作物2.第二面.特定工程工事終了予定年月日
            End Get
        End Property

        Public Overrides ReadOnly Property 工事完了予定年月日() As Date?
            Get
                Return _base.確認申請書_工作物2.第二面.工事完了予定年月日
            End Get
        End Property

    End Class


End Class

End Namespace
