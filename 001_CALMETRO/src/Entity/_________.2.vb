Namespace Entity
    ''' <summary>
    ''' Index view over any 申請書. The base answers from 基本情報 or with blank values, and form
    ''' subclasses override the Overridable members with page data.
    ''' </summary>
    Public Class 申請書インデックス

        Private _base As 申請書

        ''' <summary>
        ''' The base is stored unchecked. Every getter dereferences _base.基本情報, so a Nothing base
        ''' fails on the first read, not here.
        ''' </summary>
        Public Sub New(ByVal base As 申請書)
            _base = base
        End Sub

        ''' <summary>
        ''' 物件ID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 物件ID As String
            Get
                Return _base.基本情報.物件ID
            End Get
        End Property

        ''' <summary>
        ''' 物件名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 物件名 As String
            Get
                Return _base.基本情報.物件名
            End Get
        End Property

        ''' <summary>
        ''' 区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 区分 As Integer?
            Get
                ' Passes Nothing through when no category is set.
                Return _base.基本情報.区分
            End Get
        End Property

        ''' <summary>
        ''' 代表者名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 代表者名 As String
            Get
                ' Always String.Empty at this level. The form subclasses return the owner's or
                ' installer's 氏名 instead.
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' 申請書ID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 申請書ID As String
            Get
                Return _base.基本情報.申請書ID
            End Get
        End Property

        ''' <summary>
        ''' 申請区分
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 申請区分 As Integer?
            Get
                Return _base.基本情報.申請区分
            End Get
        End Property

        ''' <summary>
        ''' 申請書種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 申請書種別 As Integer?
            Get
                Return _base.基本情報.申請書種別
            End Get
        End Property

        ''' <summary>
        ''' 申請日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 申請日 As Date?
            Get
                ' Always Nothing here. Form subclasses read it from 第一面.申請日.
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' 備考
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 備考 As String
            Get
                ' Always empty unless a subclass overrides it.
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' 作成日
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overridable ReadOnly Property 作成日 As Date?
            Get
                Return _base.基本情報.作成日
            End Get
        End Property

    End Class

End Namespace
