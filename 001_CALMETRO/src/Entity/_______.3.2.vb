Option Strict On

Namespace Entity

''' <summary>
''' Choices for creating a property or form. The codes are plain Integer and default to 0, while the
''' index views expose them as Nullable.
''' </summary>
Public Class 物件申請書作成

    Public Property 新規フラグ() As Boolean

    Public Property 物件ID() As String

    Public Property 物件名() As String

    ''' <summary>
    ''' 申請区分
    ''' </summary>
    Public Property 申請区分() As Integer

    ''' <summary>
    ''' 区分値
    ''' </summary>
    Public Property 区分() As Integer

    ''' <summary>
    ''' 申請書種別
    ''' </summary>
    Public Property 申請書種別() As Integer

End Class

End Namespace
