' Holds the entered content of an interim inspection application as plain mutable objects. 中間検査申請書
' aggregates four page objects, and its 第三面 page nests site, work-type and specified-process
' objects plus two lists of repeating inspection rows. Every object-typed field starts as a new
' instance and every list starts empty, so a freshly constructed tree can be walked without null
' checks until a setter stores Nothing. Dates, counts and flags are nullable so an unfilled field
' stays distinct from a real value such as 0 or False. The two row classes implement IIndexable,
' giving each row a 番号 and an IsEmpty test that does not look at 番号.
Namespace Entity
    ''' <summary>
    ''' Root of the form: each page field is created with New, so 第一面 through 第四面 are non-null right
    ''' after construction and callers can fill nested values directly.
    ''' </summary>
    Public Class 中間検査申請書
        Private _第一面 As New 申請書_表紙

        Public Property 第一面 As 申請書_表紙
            Get
                Return _第一面
            End Get
            Set(value As 申請書_表紙)
                _第一面 = value
            End Set
        End Property

        Private _第二面 As New 中間検査申請書_第二面
        Public Property 第二面 As 中間検査申請書_第二面
            Get
                Return _第二面
            End Get
            Set(value As 中間検査申請書_第二面)
                _第二面 = value
            End Set
        End Property

        Private _第三面 As New 中間検査申請書_第三面

        Public Property 第三面 As 中間検査申請書_第三面
            Get
                Return _第三面
            End Get
            Set(value As 中間検査申請書_第三面)
                _第三面 = value
            End Set
        End Property

        ''' <summary>
        ''' 第四面 uses a type with the 中間完了検査申請書_ prefix rather than 中間検査申請書_, the same prefix as the
        ''' 確認以降の軽微な変更の概要 types used on 第三面.
        ''' </summary>
        Private _第四面 As New 中間完了検査申請書_第四面
        Public Property 第四面 As 中間完了検査申請書_第四面
            Get
                Return _第四面
            End Get
            Set(value As 中間完了検査申請書_第四面)
                _第四面 = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Third page of the form; it mixes nested objects, String.Empty-initialized text, nullable
    ''' dates and two repeating row lists, each list paired with a チェック string and two
    ''' ExcludeInputCheck-marked companions.
    ''' </summary>
    Public Class 中間検査申請書_第三面
        Private _建築場所_設置場所又は築造場所 As New 中間検査申請書_第三面_建築場所_設置場所又は築造場所

        Public Property 建築場所_設置場所又は築造場所 As 中間検査申請書_第三面_建築場所_設置場所又は築造場所
            Get
                Return _建築場所_設置場所又は築造場所
            End Get
            Set(value As 中間検査申請書_第三面_建築場所_設置場所又は築造場所)
                _建築場所_設置場所又は築造場所 = value
            End Set
        End Property

        Private _工事種別 As New 中間検査申請書_第三面_工事種別
        Public Property 工事種別 As 中間検査申請書_第三面_工事種別
            Get
                Return _工事種別
            End Get
            Set(value As 中間検査申請書_第三面_工事種別)
                _工事種別 = value
            End Set
        End Property

        ''' <summary>
        ''' Text fields that start as String.Empty read back as "" rather than Nothing when
        ''' untouched, so String.IsNullOrEmpty and a plain comparison with "" agree on them.
        ''' </summary>
        Private _検査機関 As String = String.Empty
        Public Property 検査機関 As String
            Get
                Return _検査機関
            End Get
            Set(value As String)
                _検査機関 = value
            End Set
        End Property

        Private _確認済証番号 As String = String.Empty
        Public Property 確認済証番号 As String
            Get
                Return _確認済証番号
            End Get
            Set(value As String)
                _確認済証番号 = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing means no date has been entered; the setter stores whatever is passed, including
        ''' Nothing, with no range check.
        ''' </summary>
        Private _確認済証交付年月日 As Date?

        Public Property 確認済証交付年月日 As Date?
            Get
                Return _確認済証交付年月日
            End Get
            Set(value As Date?)
                _確認済証交付年月日 = value
            End Set
        End Property

        Private _確認済証交付者 As String = String.Empty
        Public Property 確認済証交付者 As String
            Get
                Return _確認済証交付者
            End Get
            Set(value As String)
                _確認済証交付者 = value
            End Set
        End Property

        Private _工事着手年月日 As Date?

        Public Property 工事着手年月日 As Date?
            Get
                Return _工事着手年月日
            End Get
            Set(value As Date?)
                _工事着手年月日 = value
            End Set
        End Property

        Private _工事完了予定年月日 As Date?
        Public Property 工事完了予定年月日 As Date?
            Get
                Return _工事完了予定年月日
            End Get
            Set(value As Date?)
                _工事完了予定年月日 = value
            End Set
        End Property

        Private _特定工程 As New 中間検査申請書_第三面_特定工程
        Public Property 特定工程 As 中間検査申請書_第三面_特定工程
            Get
                Return _特定工程
            End Get
            Set(value As 中間検査申請書_第三面_特定工程)
                _特定工程 = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most strings here this has no initializer, so it is Nothing on a new instance; a
        ''' comparison with "" is False for it until something is assigned.
        ''' </summary>
        Private _今回申請以前の中間検査チェック As String
        Public Property 今回申請以前の中間検査チェック As String
            Get
                Return _今回申請以前の中間検査チェック
            End Get
            Set(value As String)
                _今回申請以前の中間検査チェック = value
            End Set
        End Property

        ''' <summary>
        ''' Tri-state: Nothing, True and False are all distinct values, so a consumer must decide
        ''' how to treat Nothing.
        ''' </summary>
        Private _今回申請以前の中間検査_特定工程マスタの内容を表示 As Boolean?

        ''' <summary>
        ''' Marked with ExcludeInputCheck, which sets this property apart from the unmarked entered
        ''' fields of the same page.
        ''' </summary>
        <ExcludeInputCheck>
        Public Property 今回申請以前の中間検査_特定工程マスタの内容を表示 As Boolean?
            Get
                Return _今回申請以前の中間検査_特定工程マスタの内容を表示
            End Get
            Set(value As Boolean?)
                _今回申請以前の中間検査_特定工程マスタの内容を表示 = value
            End Set
        End Property

        ''' <summary>
        ''' Also starts as Nothing and carries ExcludeInputCheck, like the Boolean? above it.
        ''' </summary>
        Private _今回申請以前の中間検査_特定工程マスタグループ As String

        <ExcludeInputCheck>
        Public Property 今回申請以前の中間検査_特定工程マスタグループ As String
            Get
                Return _今回申請以前の中間検査_特定工程マスタグループ
            End Get
            Set(value As String)
                _今回申請以前の中間検査_特定工程マスタグループ = value
            End Set
        End Property


        ''' <summary>
        ''' Starts as an empty list; the setter swaps the whole reference, so code still holding the
        ''' previous list will not see rows added to the new one.
        ''' </summary>
        Private _今回申請以前の中間検査 As New List(Of 中間検査申請書_第三面_今回申請以前の中間検査)
        Public Property 今回申請以前の中間検査 As List(Of 中間検査申請書_第三面_今回申請以前の中間検査)
            Get
                Return _今回申請以前の中間検査
            End Get
            Set(value As List(Of 中間検査申請書_第三面_今回申請以前の中間検査))
                _今回申請以前の中間検査 = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the 以前 group above: a チェック string that starts as Nothing, two
        ''' ExcludeInputCheck-marked companions and a row list.
        ''' </summary>
        Private _今回申請以降の中間検査チェック As String
        Public Property 今回申請以降の中間検査チェック As String
            Get
                Return _今回申請以降の中間検査チェック
            End Get
            Set(value As String)
                _今回申請以降の中間検査チェック = value
            End Set
        End Property

        Private _今回申請以降の中間検査_特定工程マスタの内容を表示 As Boolean?

        <ExcludeInputCheck>
        Public Property 今回申請以降の中間検査_特定工程マスタの内容を表示 As Boolean?
            Get
                Return _今回申請以降の中間検査_特定工程マスタの内容を表示
            End Get
            Set(value As Boolean?)
                _今回申請以降の中間検査_特定工程マスタの内容を表示 = value
            End Set
        End Property

        Private _今回申請以降の中間検査_特定工程マスタグループ As String

        <ExcludeInputCheck>
        Public Property 今回申請以降の中間検査_特定工程マスタグループ As String
            Get
                Return _今回申請以降の中間検査_特定工程マスタグループ
            End Get
            Set(value As String)
                _今回申請以降の中間検査_特定工程マスタグループ = value
            End Set
        End Property

        ''' <summary>
        ''' Rows of 中間検査申請書_第三面_今回申請以降の中間検査; each row is judged blank by its own IsEmpty, which
        ''' ignores 番号.
        ''' </summary>
        Private _今回申請以降の中間検査 As New List(Of 中間検査申請書_第三面_今回申請以降の中間検査)
        Public Property 今回申請以降の中間検査 As List(Of 中間検査申請書_第三面_今回申請以降の中間検査)
            Get
                Return _今回申請以降の中間検査
            End Get
            Set(value As List(Of 中間検査申請書_第三面_今回申請以降の中間検査))
                _今回申請以降の中間検査 = value
            End Set
        End Property

        ''' <summary>
        ''' A single primary entry held as its own object, with further entries of the same type
        ''' kept separately in the list below.
        ''' </summary>
        Private _確認以降の軽微な変更の概要 As New 中間完了検査申請書_第三面_確認以降の軽微な変更の概要
        Public Property 確認以降の軽微な変更の概要 As 中間完了検査申請書_第三面_確認以降の軽微な変更の概要
            Get
                Return _確認以降の軽微な変更の概要
            End Get
            Set(value As 中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
                _確認以降の軽微な変更の概要 = value
            End Set
        End Property

        ''' <summary>
        ''' Extra entries beyond the primary one; the list starts empty, so a form with one entry
        ''' leaves it with zero items.
        ''' </summary>
        Private _その他の確認以降の軽微な変更の概要 As New List(Of 中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
        Public Property その他の確認以降の軽微な変更の概要 As List(Of 中間完了検査申請書_第三面_確認以降の軽微な変更の概要)
            Get
                Return _その他の確認以降の軽微な変更の概要
            End Get
            Set(value As List(Of 中間完了検査申請書_第三面_確認以降の軽微な変更の概要))
                _その他の確認以降の軽微な変更の概要 = value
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
    ''' <summary>
    ''' One row of the 今回申請以前の中間検査 list; it implements IIndexable, so it exposes a 番号 and an IsEmpty
    ''' test.
    ''' </summary>
    Public Class 中間検査申請書_第三面_今回申請以前の中間検査
        Implements IIndexable
        ''' <summary>
        ''' The row number required by IIndexable; it is nullable and is not consulted by IsEmpty.
        ''' </summary>
        Private _番号 As Integer?
        Public Property 番号 As Integer? Implements IIndexable.番号
            Get
                Return _番号
            End Get
            Set(value As Integer?)
                _番号 = value
            End Set
        End Property

        Private _検査機関 As String = String.Empty
        Public Property 検査機関 As String
            Get
                Return _検査機関
            End Get
            Set(value As String)
                _検査機関 = value
            End Set
        End Property

        Private _回数 As Integer?
        Public Property 回数 As Integer?
            Get
                Return _回数
            End Get
            Set(value As Integer?)
                _回数 = value
            End Set
        End Property

        Private _特定工程 As String = String.Empty
        Public Property 特定工程 As String
            Get
                Return _特定工程
            End Get
            Set(value As String)
                _特定工程 = value
            End Set
        End Property

        Private _中間検査合格証交付者 As String = String.Empty
        Public Property 中間検査合格証交付者 As String
            Get
                Return _中間検査合格証交付者
            End Get
            Set(value As String)
                _中間検査合格証交付者 = value
            End Set
        End Property

        Private _中間検査合格証番号 As String = String.Empty
        Public Property 中間検査合格証番号 As String
            Get
                Return _中間検査合格証番号
            End Get
            Set(value As String)
                _中間検査合格証番号 = value
            End Set
        End Property

        Private _交付年月日 As Date?
        Public Property 交付年月日 As Date?
            Get
                Return _交付年月日
            End Get
            Set(value As Date?)
                _交付年月日 = value
            End Set
        End Property

        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' True only when all six data fields are blank: strings null or "", 回数 and 交付年月日
            ' without a value. For example, a row with 番号 = 3 and nothing else is empty, while a
            ' row with only 回数 = 2 is not. A string holding just a space counts as filled because
            ' IsNullOrEmpty does not trim.
            Return String.IsNullOrEmpty(Me.検査機関) AndAlso Not 回数.HasValue AndAlso String.IsNullOrEmpty(特定工程) _
                AndAlso String.IsNullOrEmpty(中間検査合格証交付者) AndAlso String.IsNullOrEmpty(中間検査合格証番号) AndAlso
        Not 交付年月日.HasValue
        End Function
    End Class

    ''' <summary>
    ''' One row of the 今回申請以降の中間検査 list, with fewer columns than the 以前 row: a count, a process name
    ''' and a planned end date.
    ''' </summary>
    Public Class 中間検査申請書_第三面_今回申請以降の中間検査
        Implements IIndexable
        Private _番号 As Integer?
        Public Property 番号 As Integer? Implements IIndexable.番号
            Get
                Return _番号
            End Get
            Set(value As Integer?)
                _番号 = value
            End Set
        End Property

        Private _回数 As Integer?
        Public Property 回数 As Integer?
            Get
                Return _回数
            End Get
            Set(value As Integer?)
                _回数 = value
            End Set
        End Property

        Private _特定工程 As String = String.Empty
        Public Property 特定工程 As String
            Get
                Return _特定工程
            End Get
            Set(value As String)
                _特定工程 = value
            End Set
        End Property

        Private _特定工程工事終了予定年月日 As Date?
        Public Property 特定工程工事終了予定年月日 As Date?
            Get
                Return _特定工程工事終了予定年月日
            End Get
            Set(value As Date?)
                _特定工程工事終了予定年月日 = value
            End Set
        End Property

        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' Checks the three data fields only; for example, 番号 = 1 with 特定工程 = "" and both
            ' nullables without a value returns True, while setting 特定工程工事終了予定年月日 alone makes it
            ' False.
            Return Not 回数.HasValue AndAlso String.IsNullOrEmpty(特定工程) AndAlso Not 特定工程工事終了予定年月日.HasValue
        End Function
    End Class


    ''' <summary>
    ''' Groups a building category string, the nested work-type flag object and a certification
    ''' number string; the flag object is created with New so it is never Nothing on a new instance.
    ''' </summary>
    Public Class 中間検査申請書_第三面_工事種別
        Private _建築物の区分 As String = String.Empty
        Public Property 建築物の区分 As String
            Get
                Return _建築物の区分
            End Get
            Set(value As String)
                _建築物の区分 = value
            End Set
        End Property

        Private _工事種別 As New 中間検査申請書_第三面_工事種別_工事種別
        Public Property 工事種別 As 中間検査申請書_第三面_工事種別_工事種別
            Get
                Return _工事種別
            End Get
            Set(value As 中間検査申請書_第三面_工事種別_工事種別)
                _工事種別 = value
            End Set
        End Property

        Private _検査の特例に係る認証番号 As String = String.Empty
        Public Property 検査の特例に係る認証番号 As String
            Get
                Return _検査の特例に係る認証番号
            End Get
            Set(value As String)
                _検査の特例に係る認証番号 = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Each kind of work is an independent Boolean?, so several can be True at once; nothing here
    ''' enforces a single choice, and Nothing stays distinct from False.
    ''' </summary>
    Public Class 中間検査申請書_第三面_工事種別_工事種別
        Private _新築 As Boolean?
        Public Property 新築 As Boolean?
            Get
                Return _新築
            End Get
            Set(value As Boolean?)
                _新築 = value
            End Set
        End Property

        Private _増築 As Boolean?
        Public Property 増築 As Boolean?
            Get
                Return _増築
            End Get
            Set(value As Boolean?)
                _増築 = value
            End Set
        End Property

        Private _改築 As Boolean?
        Public Property 改築 As Boolean?
            Get
                Return _改築
            End Get
            Set(value As Boolean?)
                _改築 = value
            End Set
        End Property

        Private _移転 As Boolean?
        Public Property 移転 As Boolean?
            Get
                Return _移転
            End Get
            Set(value As Boolean?)
                _移転 = value
            End Set
        End Property

        Private _大規模の修繕 As Boolean?
        Public Property 大規模の修繕 As Boolean?
            Get
                Return _大規模の修繕
            End Get
            Set(value As Boolean?)
                _大規模の修繕 = value
            End Set
        End Property

        Private _大規模の模様替 As Boolean?
        Public Property 大規模の模様替 As Boolean?
            Get
                Return _大規模の模様替
            End Get
            Set(value As Boolean?)
                _大規模の模様替 = value
            End Set
        End Property

        Private _建築設備の設置 As Boolean?
        Public Property 建築設備の設置 As Boolean?
            Get
                Return _建築設備の設置
            End Get
            Set(value As Boolean?)
                _建築設備の設置 = value
            End Set
        End Property

    End Class
End Namespace
