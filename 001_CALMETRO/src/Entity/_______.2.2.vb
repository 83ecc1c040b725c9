' Groups the vicinity map and site plan of an application, each described by a file name and a
' nullable temporary-file flag.
Option Strict On

Namespace Entity

Public Class 見取図_配置図

    ''' <summary>
    ''' 付近見取図
    ''' </summary>
    Private _付近見取図 As 見取図_配置図_概要
    Public Property 付近見取図() As 見取図_配置図_概要
        Get
            Return _付近見取図
        End Get
        Set(ByVal value As 見取図_配置図_概要)
            _付近見取図 = value
        End Set
    End Property

    ''' <summary>
    ''' 配置図
    ''' </summary>
    Private _配置図 As 見取図_配置図_概要
    Public Property 配置図() As 見取図_配置図_概要
        Get
            Return _配置図
        End Get
        Set(ByVal value As 見取図_配置図_概要)
            _配置図 = value
        End Set
    End Property

    ''' <summary>
    ''' Both parts are created here, so ファイル名 can be read without a Nothing check unless a setter
    ''' stores Nothing.
    ''' </summary>
    Public Sub New()
        _付近見取図 = New 見取図_配置図_概要
        _配置図 = New 見取図_配置図_概要
    End Sub


End Class

Public Class 見取図_配置図_概要

    ''' <summary>
    ''' ファイル名
    ''' </summary>
    Public Property ファイル名() As String = String.Empty

    ''' <summary>
    ''' 一時ファイルフラグ
    ''' </summary>
    Public Property 一時ファイルフラグ() As Nullable(Of Boolean)


End Class


End Namespace
