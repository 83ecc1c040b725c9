' Holds the entered content of a temporary-use approval application. 仮使用認定申請書 pairs a 第一面 of the
' same 申請書_表紙 type used by 中間検査申請書 with a 第二面 object that gathers nested sub-objects, party
' records and free-text fields. As in the other entity classes, object fields start as new
' instances, the party list starts empty, strings start as String.Empty and the completion date
' stays Nothing until set.
Namespace Entity
    Public Class 仮使用認定申請書
        Private _第一面 As New 申請書_表紙

        Public Property 第一面 As 申請書_表紙
            Get
                Return _第一面
            End Get
            Set(value As 申請書_表紙)
                _第一面 = value
            End Set
        End Property

        Private _第二面 As New 仮使用認定申請書_第二面
        Public Property 第二面 As 仮使用認定申請書_第二面
            Get
                Return _第二面
            End Get
            Set(value As 仮使用認定申請書_第二面)
                _第二面 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Second page; every object-typed property is created with New, so a new instance can be
    ''' filled without null checks.
    ''' </summary>
    Public Class 仮使用認定申請書_第二面
        Private _建築確認 As New 仮使用認定申請書_第二面_建築確認
        Public Property 建築確認 As 仮使用認定申請書_第二面_建築確認
            Get
                Return _建築確認
            End Get
            Set(value As 仮使用認定申請書_第二面_建築確認)
                _建築確認 = value
            End Set
        End Property

        Private _仮使用期間 As New 仮使用認定申請書_第二面_仮使用期間
        Public Property 仮使用期間 As 仮使用認定申請書_第二面_仮使用期間
            Get
                Return _仮使用期間
            End Get
            Set(value As 仮使用認定申請書_第二面_仮使用期間)
                _仮使用期間 = value
            End Set
        End Property

        Private _敷地の位置 As New 仮使用認定申請書_第二面_敷地の位置
        Public Property 敷地の位置 As 仮使用認定申請書_第二面_敷地の位置
            Get
                Return _敷地の位置
            End Get
            Set(value As 仮使用認定申請書_第二面_敷地の位置)
                _敷地の位置 = value
            End Set
        End Property

        Private _設置する建築物又は工作物 As New 仮使用認定申請書_第二面_設置する建築物または工作物
        Public Property 設置する建築物又は工作物 As 仮使用認定申請書_第二面_設置する建築物または工作物
            Get
                Return _設置する建築物又は工作物
            End Get
            Set(value As 仮使用認定申請書_第二面_設置する建築物または工作物)
                _設置する建築物又は工作物 = value
            End Set
        End Property

        ''' <summary>
        ''' The primary party; additional parties of the same type go in the list below, so a
        ''' single-party form leaves that list with zero items.
        ''' </summary>
        Private _建築主_設置者又は築造主 As New 建築主_設置者_築造主
        Public Property 建築主_設置者又は築造主 As 建築主_設置者_築造主
            Get
                Return _建築主_設置者又は築造主
            End Get
            Set(value As 建築主_設置者_築造主)
                _建築主_設置者又は築造主 = value
            End Set
        End Property

        ''' <summary>
        ''' The setter replaces the list reference wholesale rather than copying items into the
        ''' existing list.
        ''' </summary>
        Private _その他の建築主_設置者又は築造主 As New List(Of 建築主_設置者_築造主)
        Public Property その他の建築主_設置者又は築造主 As List(Of 建築主_設置者_築造主)
            Get
                Return _その他の建築主_設置者又は築造主
            End Get
            Set(value As List(Of 建築主_設置者_築造主))
                _その他の建築主_設置者又は築造主 = value
            End Set
        End Property

        Private _代理者 As New 代理者_設計者_工事監理者
        Public Property 代理者 As 代理者_設計者_工事監理者
            Get
                Return _代理者
            End Get
            Set(value As 代理者_設計者_工事監理者)
                _代理者 = value
            End Set
        End Property

        Private _仮使用の用途 As String = String.Empty
        Public Property 仮使用の用途 As String
            Get
                Return _仮使用の用途
            End Get
            Set(value As String)
                _仮使用の用途 = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable, so Nothing means no planned completion date has been entered.
        ''' </summary>
        Private _工事完了予定年月日 As Date?
        Public Property 工事完了予定年月日 As Date?
            Get
                Return _工事完了予定年月日
            End Get
            Set(value As Date?)
                _工事完了予定年月日 = value
            End Set
        End Property

        Private _申請の理由 As String = String.Empty
        Public Property 申請の理由 As String
            Get
                Return _申請の理由
            End Get
            Set(value As String)
                _申請の理由 = value
            End Set
        End Property


        Private _備考 As String = String.Empty
        Public Property 備考 As String
            Get
                Return _備考
            End Get
            Set(value As String)
                _備考 = value
            End Set
        End Property
    End Class
End Namespace
