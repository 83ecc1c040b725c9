' Keeps one process-wide set of property search criteria and the selected property ID, shared by
' every caller through GetInstance. The private constructor calls Clear, so the single instance
' starts with the same values Clear restores. Callers reset the criteria by calling Clear, since
' no second instance can be created.
Option Strict On

Namespace Entity

Public Class 物件検索

    Private Shared _物件検索instance As New 物件検索()
    Public Shared Function GetInstance() As 物件検索
        Return _物件検索instance
    End Function

    Private Sub New()
        Clear()
    End Sub

    ''' <summary>
    ''' Resets both flags to False, every text criterion to String.Empty and 都道府県 to 0; 物件ID is left
    ''' as it is, so a chosen property survives a reset of the criteria and stays Nothing until
    ''' first assigned.
    ''' </summary>
    Public Sub Clear()
        _検索フラグ = False
        _物件名 = String.Empty
        _建築主名 = String.Empty
        _代理者名 = String.Empty
        _設計者名 = String.Empty
        _都道府県 = 0
        _市区郡 = String.Empty
        _画面選択 = False
    End Sub

    Private _検索フラグ As Boolean
    Public Property 検索フラグ() As Boolean
        Get
            Return _検索フラグ
        End Get
        Set(ByVal value As Boolean)
            _検索フラグ = value
        End Set
    End Property

    Private _物件名 As String
    Public Property 物件名() As String
        Get
            Return _物件名
        End Get
        Set(ByVal value As String)
            _物件名 = value
        End Set
    End Property

    Private _建築主名 As String
    Public Property 建築主名() As String
        Get
            Return _建築主名
        End Get
        Set(ByVal value As String)
            _建築主名 = value
        End Set
    End Property

    Private _代理者名 As String
    Public Property 代理者名() As String
        Get
            Return _代理者名
        End Get
        Set(ByVal value As String)
            _代理者名 = value
        End Set
    End Property

    Private _設計者名 As String
    Public Property 設計者名() As String
        Get
            Return _設計者名
        End Get
        Set(ByVal value As String)
            _設計者名 = value
        End Set
    End Property

    '都道府県コード値
    Private _都道府県 As Integer
    ''' <summary>
    ''' Holds an Integer code rather than a name; 0 is the value Clear writes.
    ''' </summary>
    Public Property 都道府県() As Integer
        Get
            Return _都道府県
        End Get
        Set(ByVal value As Integer)
            _都道府県 = value
        End Set
    End Property

    Private _市区郡 As String
    Public Property 市区郡() As String
        Get
            Return _市区郡
        End Get
        Set(ByVal value As String)
            _市区郡 = value
        End Set
    End Property

    Private _画面選択 As Boolean
    Public Property 画面選択() As Boolean
        Get
            Return _画面選択
        End Get
        Set(ByVal value As Boolean)
            _画面選択 = value
        End Set
    End Property

    '選択した物件ID
    Private _物件ID As String
    Public Property 物件ID() As String
        Get
            Return _物件ID
        End Get
        Set(ByVal value As String)
            _物件ID = value
        End Set
    End Property


End Class


End Namespace
