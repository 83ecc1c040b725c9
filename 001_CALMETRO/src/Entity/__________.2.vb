' Presents an application's inspection-schedule view. Identity, category and 作成日 are read from the
' wrapped 申請書's 基本情報 at each access, schedule and date members return Nothing unless a
' form-specific subclass overrides them, and two writable values are stored on the view object
' itself.
Option Strict On

Namespace Entity

Public Class 検査予定インデックス

    Private _base As 申請書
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
    ''' オリジナルより計画変更４号項目を追加
    ''' </summary>
    Private _特定工程工事終了予定年月日チェック As String
    ''' <summary>
    ''' Stored on this view, not on the application, so the value is lost if the owning 申請書 receives
    ''' a new 検査予定インデックス.
    ''' </summary>
    Public Property 特定工程工事終了予定年月日チェック() As String
        Get
            Return _特定工程工事終了予定年月日チェック
        End Get
        Set(ByVal value As String)
            _特定工程工事終了予定年月日チェック = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing, not an empty list, when no subclass supplies one, so readers must check for
    ''' Nothing.
    ''' </summary>
    Public Overridable ReadOnly Property 特定工程工事終了予定年月日() As List(Of 特定工程工事終了予定年月日)
        Get
            Return Nothing
        End Get

    End Property

    Public Overridable ReadOnly Property 工事完了予定年月日() As Nullable(Of Date)
        Get
            Return Nothing
        End Get

    End Property

    Private _表示期限日 As Nullable(Of Date)
    Public Property 表示期限日() As Nullable(Of Date)
        Get
            Return _表示期限日
        End Get
        Set(ByVal value As Nullable(Of Date))
            _表示期限日 = value
        End Set
    End Property

    Public Overridable ReadOnly Property 申請日() As Nullable(Of Date)
        Get
            Return Nothing
        End Get

    End Property

    ''' <summary>
    ''' Unlike 申請日, read from 基本情報, so it has a value without any subclass.
    ''' </summary>
    Public Overridable ReadOnly Property 作成日() As Nullable(Of Date)
        Get
            Return _base.基本情報.作成日
        End Get

    End Property

End Class

End Namespace
