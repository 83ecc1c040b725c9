' Wraps a building confirmation form together with its plan summary and construction notice, and
' exposes the form through three index objects. The constructor hands this instance to each index,
' and each index keeps that reference. The indexes then read nested form fields on every access,
' so they report the form's current contents. The representative, agent and designer come from
' page two, the application date from page one, and the address and schedule dates from page
' three.
Namespace Entity


''' <summary>
'''申請書_建築物
'''</summary>
Public Class 申請書_確認申請書_建築物
    Inherits 申請書

    ''' <summary>
    '''確認申請書_建築物
    '''</summary>
    Public Property 確認申請書_建築物 As New 確認申請書_建築物

    ''' <summary>
    '''建築計画概要書
    '''</summary>
    Public Property 建築計画概要書 As New 建築計画概要書

    ''' <summary>
    '''建築工事届
    '''</summary>
    Public Property 建築工事届 As New 建築工事届

    ''' <summary>
    ''' Fills the three index fields inherited from 申請書. Me can be passed before construction ends
    ''' because the indexes only dereference it inside their getters.
    ''' </summary>
    Public Sub New()
        _物件インデックス = New 物件インデックス_確認申請書_建築物(Me)
        _申請書インデックス = New 申請書インデックス_確認申請書_建築物(Me)
        _検査予定インデックス = New 検査予定インデックス_確認申請書_建築物(Me)
    End Sub

#Region "インデックス"
    Public Class 物件インデックス_確認申請書_建築物
        Inherits 物件インデックス

        Private _base As 申請書_確認申請書_建築物

        Public Sub New(ByVal base As 申請書_確認申請書_建築物)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"
        ' 代表者名
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                ' The 建築主 on page two serves as the representative. Each getter walks the chain
                ' afresh and throws if any part along it was set to Nothing.
                Return _base.確認申請書_建築物.第二面.建築主.氏名
            End Get
        End Property

        '代理者→代理者.氏名
        Public Overrides ReadOnly Property 代理者名 As String
            Get
                Return _base.確認申請書_建築物.第二面.代理者.氏名
            End Get
        End Property

        '設計者→設計者.氏名
        Public Overrides ReadOnly Property 設計者名 As String
            Get
                Return _base.確認申請書_建築物.第二面.設計者.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_都道府県 As String
            Get
                Return _base.確認申請書_建築物.第三面.地名地番.都道府県
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_市区郡 As String
            Get
                Return _base.確認申請書_建築物.第三面.地名地番.市区郡
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_区町村 As String
            Get
                Return _base.確認申請書_建築物.第三面.地名地番.区町村
            End Get
        End Property

        Public Overrides ReadOnly Property 住所_番地 As String
            Get
                Return _base.確認申請書_建築物.第三面.地名地番.番地
            End Get
        End Property
#End Region


    End Class


    Public Class 申請書インデックス_確認申請書_建築物
        Inherits 申請書インデックス

        Private _base As 申請書_確認申請書_建築物

        Public Sub New(ByVal base As 申請書_確認申請書_建築物)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"
        ''' <summary>
        ''' Replaces the base defaults, String.Empty for 代表者名 and Nothing for 申請日, with the 建築主 name
        ''' and the cover page's date.
        ''' </summary>
        Public Overrides ReadOnly Property 代表者名 As String
            Get
                Return _base.確認申請書_建築物.第二面.建築主.氏名
            End Get
        End Property

        Public Overrides ReadOnly Property 申請日 As Date?
            Get
                Return _base.確認申請書_建築物.第一面.申請日
            End Get
        End Property
#End Region

    End Class

    Public Class 検査予定インデックス_確認申請書_建築物
        Inherits 検査予定インデックス

        Private _base As 申請書_確認申請書_建築物

        Public Sub New(ByVal base As 申請書_確認申請書_建築物)
            MyBase.New(base)
            _base = base
        End Sub

#Region "申請書のプロパティ"

        ''' <summary>
        ''' This property is not an override, so it is visible only through the concrete type and
        ''' not through a 検査予定インデックス reference.
        ''' </summary>
        Public ReadOnly Property 特定工程工事終了予定年月日チェック As String
            Get
                Return _base.確認申請書_建築物.第三面.特定工程工事終了予定年月日チェック
            End Get
        End Property

        Public Overrides ReadOnly Property 特定工程工事終了予定年月日 As List(Of 特定工程工事終了予定年月日)
            Get
                ' Returns the page's own list, so items added or removed through it change the
                ' form.
                Return _base.確認申請書_建築物.第三面.特定工程工事終了予定年月日
            End Get
        End Property

        Public Overrides ReadOnly Property 工事完了予定年月日 As Date?
            Get
                Return _base.確認申請書_建築物.第三面.工事完了予定年月日
            End Get
        End Property

#End Region


    End Class


#End Region
End Class
End Namespace
