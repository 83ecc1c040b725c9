' Holds one application's basic data, its power of attorney and three index views, each of which
' gets this object and reads its fields at access time. Subclasses replace the views in their
' constructors, and 物件ID forwards to 基本情報, so 基本情報 must not be Nothing when 物件ID is used.
Option Strict On

Namespace Entity

Public Class 申請書

    Protected _基本情報 As New 申請書_基本情報
    Public Property 基本情報() As 申請書_基本情報
        Get
            Return _基本情報
        End Get
        Set(ByVal value As 申請書_基本情報)
            _基本情報 = value
        End Set
    End Property

    Protected _委任状 As New 委任状()
    Public Property 委任状() As 委任状
        Get
            Return _委任状
        End Get
        Set(ByVal value As 委任状)
            _委任状 = value
        End Set
    End Property

    ''' <summary>
    ''' Me is passed while field initializers run, before any subclass constructor body, so a
    ''' generic view exists even for subclasses that later replace it.
    ''' </summary>
    Protected _物件インデックス As New 物件インデックス(Me)
    Public Property 物件インデックス() As 物件インデックス
        Get
            Return _物件インデックス
        End Get
        Set(ByVal value As 物件インデックス)
            _物件インデックス = value
        End Set
    End Property

    Protected _申請書インデックス As New 申請書インデックス(Me)
    Public Property 申請書インデックス() As 申請書インデックス
        Get
            Return _申請書インデックス
        End Get
        Set(ByVal value As 申請書インデックス)
            _申請書インデックス = value
        End Set
    End Property

    Protected _検査予定インデックス As New 検査予定インデックス(Me)
    Public Property 検査予定インデックス() As 検査予定インデックス
        Get
            Return _検査予定インデックス
        End Get
        Set(ByVal value As 検査予定インデックス)
            _検査予定インデックス = value
        End Set
    End Property

    Public  Property 物件ID As String
        Get
            Return 基本情報.物件ID
        End Get
        Set(ByVal Value As String)
            基本情報.物件ID = Value
        End Set
    End Property

End Class

End Namespace
