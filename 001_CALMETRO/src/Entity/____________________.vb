' Application type for the confirmation form covering building equipment other than elevators. It
' owns that form's data and, in its constructor, replaces the three index views inherited from 申請書
' with nested subclasses that read from the form at each access: names and the address from 第二面,
' the application date from 第一面. Unlike the 工作物2 variant, the address is that of the building
' where the equipment is installed.
Option Strict On

Namespace Entity

Public Class 申請書_確認申請書_昇降機以外の建築設備
    Inherits 申請書

    Private _確認申請書_昇降機以外の建築設備 As New 確認申請書_昇降機以外の建築設備

    Public Property 確認申請書_昇降機以外の建築設備() As 確認申請書_昇降機以外の建築設備
        Get
            Return _確認申請書_昇降機以外の建築設備
        End Get
        Set(ByVal value As 確認申請書_昇降機以外の建築設備)
            _確認申請書_昇降機以外の建築設備 = value
        End Set
    End Property

    Public Sub New()
        ' Runs after 申請書's field initializers created generic views, so these assignments decide
        ' which views callers get.
        MyBase.物件インデックス = New 物件インデックス_確認申請書_昇降機以外の建築設備(Me)
        MyBase.申請書インデックス = New 申請書インデックス_確認申請書_昇降機以外の建築設備(Me)
        MyBase.検査予定インデックス = New 検査予定インデックス_確認申請書_昇降機以外の建築設備(Me)
    End Sub

    Public Class 物件インデックス_確認申請書_昇降機以外の建築設備
        Inherits 物件インデックス

        ''' <summary>
        ''' Same object as the base's reference, typed so that the form-specific property is
        ''' reachable.
        ''' </summary>
        Private _base As 申請書_確認申請書_昇降機以外の建築設備
        Public Sub New(ByVal base As 申請書_確認申請書_昇降機以外の建築設備)
            MyBase.New(base)
            _base = base
        End Sub

        Public Overrides ReadOnly Property 代表者名() As String
            Get
                ' The 設置者 on 第二面 is reported as the representative name.
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 代理者名() As String
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.代理者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 設計者名() As String
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設計者.氏名
            End Get
        End Property


        Public Overrides ReadOnly Property 住所_都道府県() As String
            Get
                ' Address parts come from 設置する建築物's 所在地 fields.
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_都道府県
            End Get

        End Property
        Public Overrides ReadOnly Property 住所_市区郡() As String
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_市区郡
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_区町村() As String
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_区町村
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_番地() As String
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置する建築物.所在地_番地
            End Get
        End Property


    End Class

    Public Class 申請書インデックス_確認申請書_昇降機以外の建築設備
        Inherits 申請書インデックス

        Private _base As 申請書_確認申請書_昇降機以外の建築設備

        Public Sub New(ByVal base As 申請書_確認申請書_昇降機以外の建築設備)
            MyBase.New(base)
            _base = base
        End Sub


        Public Overrides ReadOnly Property 代表者名() As String
            Get
                ' Reads the same 設置者 name as the property view, so both listings show one
                ' representative.
                Return _base.確認申請書_昇降機以外の建築設備.第二面.設置者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 申請日() As Nullable(Of Date)
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第一面.申請日
            End Get
        End Property

    End Class

    Public Class 検査予定インデックス_確認申請書_昇降機以外の建築設備
        Inherits 検査予定インデックス

        Private _base As 申請書_確認申請書_昇降機以外の建築設備

        Public Sub New(ByVal base As 申請書_確認申請書_昇降機以外の建築設備)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>
        ''' Replaces the base's Nothing with 第二面's list; 工事完了予定年月日 likewise returns 第二面's completion
        ''' date.
        ''' </summary>
        Public Overrides ReadOnly Property 特定工程工事終了予定年月日() As List(Of 特定工程工事終了予定年月日)
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日
            End Get
        End Property

        Public Overrides ReadOnly Property 工事完了予定年月日() As Date?
            Get
                Return _base.確認申請書_昇降機以外の建築設備.第二面.工事完了予定年月日
            End Get
        End Property


    End Class

End Class

End Namespace
