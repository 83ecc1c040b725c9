' Gives a read-only summary of an application for property listings. Identity and category values
' are read from the wrapped 申請書's 基本情報 at each access, so they follow its current state; name and
' address members return String.Empty here and are overridden by form-specific subclasses that
' know where those values live.
Option Strict On

Namespace Entity

Public Class 物件インデックス

    Private _base As 申請書
    ''' <summary>
    ''' base is kept as given and must be non-Nothing before any property is read.
    ''' </summary>
    Public Sub New(ByVal base As 申請書)
        _base = base
    End Sub

    Public Overridable ReadOnly Property 物件ID() As String
        Get
            Return _base.基本情報.物件ID
        End Get

    End Property


    Public Overridable ReadOnly Property 物件名() As String
        Get
            Return _base.基本情報.物件名
        End Get

    End Property


    Public Overridable ReadOnly Property 区分() As Nullable(Of Integer)
        Get
            Return _base.基本情報.区分
        End Get

    End Property


    Public Overridable ReadOnly Property 申請書ID() As String
        Get
            Return _base.基本情報.申請書ID
        End Get

    End Property

    Public Overridable ReadOnly Property 申請区分() As Nullable(Of Integer)
        Get
            Return _base.基本情報.申請区分
        End Get

    End Property

    Public Overridable ReadOnly Property 申請書種別() As Nullable(Of Integer)
        Get
            Return _base.基本情報.申請書種別
        End Get
    End Property


    ''' <summary>
    ''' Empty by default; a subclass that does not override a name or address member leaves that
    ''' value blank.
    ''' </summary>
    Public Overridable ReadOnly Property 代表者名() As String
        Get
            Return String.Empty
        End Get
    End Property


    Public Overridable ReadOnly Property 代理者名() As String
        Get
            Return String.Empty
        End Get
    End Property


    Public Overridable ReadOnly Property 設計者名() As String
        Get
            Return String.Empty
        End Get

    End Property

    Public Overridable ReadOnly Property 住所_都道府県() As String
        Get
            Return String.Empty
        End Get
    End Property

    Public Overridable ReadOnly Property 住所_市区郡() As String
        Get
            Return String.Empty
        End Get

    End Property

    Public Overridable ReadOnly Property 住所_区町村() As String
        Get
            Return String.Empty
        End Get

    End Property

    Public Overridable ReadOnly Property 住所_番地() As String
        Get
            Return String.Empty
        End Get

    End Property

End Class

End Namespace
