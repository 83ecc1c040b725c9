' Wraps a confirmation application for a structure together with its 築造計画概要書 and registers three
' index objects against it. Each index keeps a back-reference to this instance and reads 確認申請書_工作物
' on demand. The property index takes names from 第二面 and the address from 第二面's 敷地の位置. The
' application index takes the 築造主 name and the 第一面 date, and the inspection-schedule index returns
' the interim and completion dates.
Namespace Entity
Public Class 申請書_確認申請書_工作物
    Inherits 申請書
    ''' <summary>
    ''' 確認申請書
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 確認申請書_工作物 As New 確認申請書_工作物
    ''' <summary>
    ''' 築造計画概要書
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property 築造計画概要書 As New 築造計画概要書
    ''' <summary>
    ''' Besides the property and application indexes, builds a 検査予定インデックス so the planned 特定工程 and
    ''' completion dates can be read from this form.
    ''' </summary>
    Public Sub New()
        _物件インデックス = New 物件インデックス_確認申請書_工作物(Me)
        _申請書インデックス = New 申請書インデックス_確認申請書_工作物(Me)
        _検査予定インデックス = New 検査予定インデックス_確認申請書_工作物(Me)
    End Sub

    Public Class 物件インデックス_確認申請書_工作物
        Inherits 物件インデックス

        Dim _base As 申請書_確認申請書_工作物
        Public Sub New(ByVal base As 申請書_確認申請書_工作物)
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
                ' The representative is the 築造主 on 第二面, not a 建築主. The application index's 代表者名
                ' below reads the same path, so both report the same name.
                Return _base.確認申請書_工作物.第二面.築造主.氏名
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
                Return _base.確認申請書_工作物.第二面.代理者.氏名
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
                Return _base.確認申請書_工作物.第二面.設計者.氏名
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
                ' Unlike the inspection forms, the address is taken from 第二面's 敷地の位置.
                Return _base.確認申請書_工作物.第二面.敷地の位置.地名地番.都道府県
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
                Return _base.確認申請書_工作物.第二面.敷地の位置.地名地番.市区郡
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
                Return _base.確認申請書_工作物.第二面.敷地の位置.地名地番.区町村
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
                Return _base.確認申請書_工作物.第二面.敷地の位置.地名地番.番地
            End Get
        End Property

    End Class

    Public Class 申請書インデックス_確認申請書_工作物
        Inherits 申請書インデックス
        Dim _base As 申請書_確認申請書_工作物
        Public Sub New(ByVal base As 申請書_確認申請書_工作物)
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
                Return _base.確認申請書_工作物.第二面.築造主.氏名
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
                Return _base.確認申請書_工作物.第一面.申請日
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Exposes schedule data only. Both getters read 第二面 each time, so edits to the form show up
    ''' without rebuilding the index.
    ''' </summary>
    Public Class 検査予定インデックス_確認申請書_工作物
        Inherits 検査予定インデックス
        Dim _base As 申請書_確認申請書_工作物
        Public Sub New(ByVal base As 申請書_確認申請書_工作物)
            MyBase.New(base)
            _base = base
        End Sub

        ''' <summary>
        ''' 工事完了予定年月日(中間)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 特定工程工事終了予定年月日 As System.Collections.Generic.List(Of 特定工程工事終了予定年月日)
            Get
                ' Hands back whatever list 第二面 holds for the interim stages, so callers see the
                ' form's entries as stored.
                Return _base.確認申請書_工作物.第二面.特定工程工事終了予定年月日
            End Get
        End Property

        ''' <summary>
        ''' 工事完了予定年月日(完了)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property 工事完了予定年月日 As Nullable(Of Date)
            Get
                ' Nothing when no completion date was entered; the value is passed through
                ' unchanged.
                Return _base.確認申請書_工作物.第二面.工事完了予定年月日
            End Get
        End Property
    End Class
End Class
End Namespace
