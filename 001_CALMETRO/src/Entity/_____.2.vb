' Holds the data of a 建築工事届 as plain mutable classes. The root 建築工事届 owns one object for each of
' 第一面, 第二面 and 第四面, plus a list of 住宅部分の概要 rows for 第三面. Each face nests smaller objects for
' parties, dates, the site and groups of yes/no flags. Every property is a bare get/set over a
' private field with no validation, so callers build and read the graph purely by assignment.
' Fields of object or list type start as new instances, so a fresh graph can be walked without
' null checks until a setter is handed Nothing. The repeatable rows implement IIndexable, which
' supplies a nullable 番号 and an IsEmpty test that treats blank strings, missing numbers and flags
' that are Nothing or False as unfilled.
Namespace Entity

    ''' <summary>
    ''' Root of the graph: one object per face plus a list for 第三面. Constructing it also constructs
    ''' every face and, through their own initialisers, their nested objects.
    ''' </summary>
    Public Class 建築工事届

        ''' <summary>
        ''' Created eagerly so that a path such as 第一面.建築確認.建築確認番号 works on a new instance. The
        ''' setter stores whatever it is given, including Nothing, and later reads through this
        ''' property would then fail.
        ''' </summary>
        Private _第一面 As New Entity.建築工事届_第一面
        Public Property 第一面 As Entity.建築工事届_第一面
            Get
                Return _第一面
            End Get
            Set(value As Entity.建築工事届_第一面)
                _第一面 = value
            End Set
        End Property

        Private _第二面 As New Entity.建築工事届_第二面
        Public Property 第二面 As Entity.建築工事届_第二面
            Get
                Return _第二面
            End Get
            Set(value As Entity.建築工事届_第二面)
                _第二面 = value
            End Set
        End Property

        ''' <summary>
        ''' 第三面 is a list of rows, not a single object, and it starts empty rather than Nothing, so
        ''' callers can Add to it or loop over it straight away. Each element carries its own 番号 and
        ''' IsEmpty through IIndexable.
        ''' </summary>
        Private _第三面 As New List(Of Entity.建築工事届_住宅部分の概要)
        Public Property 第三面 As List(Of Entity.建築工事届_住宅部分の概要)
            Get
                Return _第三面
            End Get
            Set(value As List(Of Entity.建築工事届_住宅部分の概要))
                _第三面 = value
            End Set
        End Property

        ''' <summary>
        ''' Same eager creation as the other faces; replacing it swaps out the whole 第四面 object, not
        ''' individual values.
        ''' </summary>
        Private _第四面 As New Entity.建築工事届_第四面
        Public Property 第四面 As Entity.建築工事届_第四面
            Get
                Return _第四面
            End Get
            Set(value As Entity.建築工事届_第四面)
                _第四面 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' First face: a nullable date, two recipient strings, and one object each for the parties and
    ''' the 建築確認 details.
    ''' </summary>
    Public Class 建築工事届_第一面

        ''' <summary>
        ''' Nullable so that "no date entered" can be stored as Nothing instead of a default Date
        ''' value.
        ''' </summary>
        Private _日付 As Date?
        Public Property 日付 As Date?
            Get
                Return _日付
            End Get
            Set(value As Date?)
                _日付 = value
            End Set
        End Property

        ''' <summary>
        ''' Starts as String.Empty, so a reader gets "" rather than Nothing on a fresh object. The
        ''' setter still accepts Nothing, so code reading it should not assume the value is
        ''' non-null.
        ''' </summary>
        Private _宛先_行政庁名 As String = String.Empty
        Public Property 宛先_行政庁名 As String
            Get
                Return _宛先_行政庁名
            End Get
            Set(value As String)
                _宛先_行政庁名 = value
            End Set
        End Property

        ''' <summary>
        ''' Same String.Empty default and the same lack of a null guard as the recipient name above.
        ''' </summary>
        Private _宛先_担当者名 As String = String.Empty
        Public Property 宛先_担当者名 As String
            Get
                Return _宛先_担当者名
            End Get
            Set(value As String)
                _宛先_担当者名 = value
            End Set
        End Property

        ''' <summary>
        ''' This 建築主 is a different type from the one held by 第二面. The two faces keep separate
        ''' objects, and filling one does not fill the other.
        ''' </summary>
        Private _建築主 As New Entity.建築工事届_建築主
        Public Property 建築主 As Entity.建築工事届_建築主
            Get
                Return _建築主
            End Get
            Set(value As Entity.建築工事届_建築主)
                _建築主 = value
            End Set
        End Property

        ''' <summary>
        ''' A single IIndexable instance here rather than a list. Its IsEmpty decides whether any of
        ''' its fields were filled, and its 番号 is left for callers to assign.
        ''' </summary>
        Private _工事施工者_設計者又は代理者 As New Entity.建築工事届_工事施工者_設計者又は代理者
        Public Property 工事施工者_設計者又は代理者 As Entity.建築工事届_工事施工者_設計者又は代理者
            Get
                Return _工事施工者_設計者又は代理者
            End Get
            Set(value As Entity.建築工事届_工事施工者_設計者又は代理者)
                _工事施工者_設計者又は代理者 = value
            End Set
        End Property

        ''' <summary>
        ''' Single instance created eagerly, like the other parties on this face.
        ''' </summary>
        Private _工事監理者 As New Entity.建築工事届_工事監理者
        Public Property 工事監理者 As Entity.建築工事届_工事監理者
            Get
                Return _工事監理者
            End Get
            Set(value As Entity.建築工事届_工事監理者)
                _工事監理者 = value
            End Set
        End Property

        ''' <summary>
        ''' Grouped object holding the number, date and issuer of the 建築確認. It is created up front
        ''' so its String.Empty defaults are readable at once.
        ''' </summary>
        Private _建築確認 As New Entity.建築工事届_第一面_建築確認
        Public Property 建築確認 As Entity.建築工事届_第一面_建築確認
            Get
                Return _建築確認
            End Get
            Set(value As Entity.建築工事届_第一面_建築確認)
                _建築確認 = value
            End Set
        End Property

        ''' <summary>
        ''' Another eagerly created party object with the same IIndexable contract.
        ''' </summary>
        Private _除却工事施工者 As New Entity.建築工事届_除却工事施工者
        Public Property 除却工事施工者 As Entity.建築工事届_除却工事施工者
            Get
                Return _除却工事施工者
            End Get
            Set(value As Entity.建築工事届_除却工事施工者)
                _除却工事施工者 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Party record with a name, an office name, a postal code, a four-part address and a phone
    ''' number. As an IIndexable it can be numbered, and it reports whether every text field is
    ''' blank.
    ''' </summary>
    Public Class 建築工事届_工事施工者_設計者又は代理者
        Implements IIndexable

        ''' <summary>
        ''' Part of IIndexable. It is not consulted by IsEmpty, so giving a blank record a number
        ''' leaves IsEmpty True.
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

        ''' <summary>
        ''' Unlike the strings on 第一面, the text fields of this class have no initialiser, so they
        ''' start as Nothing. IsEmpty treats Nothing and "" alike.
        ''' </summary>
        Private _氏名 As String
        Public Property 氏名 As String
            Get
                Return _氏名
            End Get
            Set(value As String)
                _氏名 = value
            End Set
        End Property

        Private _営業所名_建築士事務所名 As String
        Public Property 営業所名_建築士事務所名 As String
            Get
                Return _営業所名_建築士事務所名
            End Get
            Set(value As String)
                _営業所名_建築士事務所名 = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as free text with no format check; any string is kept as given.
        ''' </summary>
        Private _郵便番号 As String
        Public Property 郵便番号 As String
            Get
                Return _郵便番号
            End Get
            Set(value As String)
                _郵便番号 = value
            End Set
        End Property

        ''' <summary>
        ''' The address is split over four strings. All four take part in IsEmpty, so filling only
        ''' one address part already makes the record non-empty.
        ''' </summary>
        Private _所在地_都道府県 As String
        Public Property 所在地_都道府県 As String
            Get
                Return _所在地_都道府県
            End Get
            Set(value As String)
                _所在地_都道府県 = value
            End Set
        End Property

        Private _所在地_市区郡 As String
        Public Property 所在地_市区郡 As String
            Get
                Return _所在地_市区郡
            End Get
            Set(value As String)
                _所在地_市区郡 = value
            End Set
        End Property

        Private _所在地_区町村 As String
        Public Property 所在地_区町村 As String
            Get
                Return _所在地_区町村
            End Get
            Set(value As String)
                _所在地_区町村 = value
            End Set
        End Property

        Private _所在地_番地 As String
        Public Property 所在地_番地 As String
            Get
                Return _所在地_番地
            End Get
            Set(value As String)
                _所在地_番地 = value
            End Set
        End Property

        Private _電話番号 As String
        Public Property 電話番号 As String
            Get
                Return _電話番号
            End Get
            Set(value As String)
                _電話番号 = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when all eight text fields are Nothing or "". For example, 電話番号 = ""
        ''' with every other field Nothing gives True, while 氏名 = " " (a single space) gives False,
        ''' because String.IsNullOrEmpty does not treat whitespace as empty. 番号 is ignored.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

            ' AndAlso short-circuits, so the first non-empty field decides the result and the
            ' later fields are not checked.
            If (String.IsNullOrEmpty(Me.氏名) AndAlso
                String.IsNullOrEmpty(Me.営業所名_建築士事務所名) AndAlso
                String.IsNullOrEmpty(Me.郵便番号) AndAlso
                String.IsNullOrEmpty(Me.所在地_都道府県) AndAlso
                String.IsNullOrEmpty(Me.所在地_市区郡) AndAlso
                String.IsNullOrEmpty(Me.所在地_区町村) AndAlso
                String.IsNullOrEmpty(Me.所在地_番地) AndAlso
                String.IsNullOrEmpty(Me.電話番号)) Then
                Return True
            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Party record shaped like the 工事施工者 one, except that it has a single 営業所名 field in place of
    ''' the combined office and 建築士事務所 name.
    ''' </summary>
    Public Class 建築工事届_除却工事施工者
        Implements IIndexable

        ''' <summary>
        ''' IIndexable number; as in the other party classes, it plays no part in IsEmpty.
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

        Private _氏名 As String
        Public Property 氏名 As String
            Get
                Return _氏名
            End Get
            Set(value As String)
                _氏名 = value
            End Set
        End Property

        ''' <summary>
        ''' One of the eight strings that IsEmpty checks; like the others it starts as Nothing.
        ''' </summary>
        Private _営業所名 As String
        Public Property 営業所名 As String
            Get
                Return _営業所名
            End Get
            Set(value As String)
                _営業所名 = value
            End Set
        End Property

        Private _郵便番号 As String
        Public Property 郵便番号 As String
            Get
                Return _郵便番号
            End Get
            Set(value As String)
                _郵便番号 = value
            End Set
        End Property

        Private _所在地_都道府県 As String
        Public Property 所在地_都道府県 As String
            Get
                Return _所在地_都道府県
            End Get
            Set(value As String)
                _所在地_都道府県 = value
            End Set
        End Property

        Private _所在地_市区郡 As String
        Public Property 所在地_市区郡 As String
            Get
                Return _所在地_市区郡
            End Get
            Set(value As String)
                _所在地_市区郡 = value
            End Set
        End Property

        Private _所在地_区町村 As String
        Public Property 所在地_区町村 As String
            Get
                Return _所在地_区町村
            End Get
            Set(value As String)
                _所在地_区町村 = value
            End Set
        End Property

        Private _所在地_番地 As String
        Public Property 所在地_番地 As String
            Get
                Return _所在地_番地
            End Get
            Set(value As String)
                _所在地_番地 = value
            End Set
        End Property

        Private _電話番号 As String
        Public Property 電話番号 As String
            Get
                Return _電話番号
            End Get
            Set(value As String)
                _電話番号 = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when all eight strings are Nothing or "". It uses the same rule as the
        ''' other party classes: whitespace counts as content, and 番号 is not looked at.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

            If (String.IsNullOrEmpty(Me.氏名) AndAlso
                String.IsNullOrEmpty(Me.営業所名) AndAlso
                String.IsNullOrEmpty(Me.郵便番号) AndAlso
                String.IsNullOrEmpty(Me.所在地_都道府県) AndAlso
                String.IsNullOrEmpty(Me.所在地_市区郡) AndAlso
                String.IsNullOrEmpty(Me.所在地_区町村) AndAlso
                String.IsNullOrEmpty(Me.所在地_番地) AndAlso
                String.IsNullOrEmpty(Me.電話番号)) Then
                Return True
            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Party record with exactly the fields of the 工事施工者_設計者又は代理者 class, kept as its own type so
    ''' each role can be held and tested separately.
    ''' </summary>
    Public Class 建築工事届_工事監理者
        Implements IIndexable

        ''' <summary>
        ''' Number supplied through IIndexable; not part of the emptiness test.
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

        Private _氏名 As String
        Public Property 氏名 As String
            Get
                Return _氏名
            End Get
            Set(value As String)
                _氏名 = value
            End Set
        End Property

        ''' <summary>
        ''' Text fields start as Nothing, like the other party classes.
        ''' </summary>
        Private _営業所名_建築士事務所名 As String
        Public Property 営業所名_建築士事務所名 As String
            Get
                Return _営業所名_建築士事務所名
            End Get
            Set(value As String)
                _営業所名_建築士事務所名 = value
            End Set
        End Property

        Private _郵便番号 As String
        Public Property 郵便番号 As String
            Get
                Return _郵便番号
            End Get
            Set(value As String)
                _郵便番号 = value
            End Set
        End Property

        Private _所在地_都道府県 As String
        Public Property 所在地_都道府県 As String
            Get
                Return _所在地_都道府県
            End Get
            Set(value As String)
                _所在地_都道府県 = value
            End Set
        End Property

        Private _所在地_市区郡 As String
        Public Property 所在地_市区郡 As String
            Get
                Return _所在地_市区郡
            End Get
            Set(value As String)
                _所在地_市区郡 = value
            End Set
        End Property

        Private _所在地_区町村 As String
        Public Property 所在地_区町村 As String
            Get
                Return _所在地_区町村
            End Get
            Set(value As String)
                _所在地_区町村 = value
            End Set
        End Property

        Private _所在地_番地 As String
        Public Property 所在地_番地 As String
            Get
                Return _所在地_番地
            End Get
            Set(value As String)
                _所在地_番地 = value
            End Set
        End Property

        Private _電話番号 As String
        Public Property 電話番号 As String
            Get
                Return _電話番号
            End Get
            Set(value As String)
                _電話番号 = value
            End Set
        End Property

        ''' <summary>
        ''' True only when every one of the eight text fields is Nothing or "". A record whose only
        ''' content is a 番号 therefore still counts as empty.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

            If (String.IsNullOrEmpty(Me.氏名) AndAlso
                String.IsNullOrEmpty(Me.営業所名_建築士事務所名) AndAlso
                String.IsNullOrEmpty(Me.郵便番号) AndAlso
                String.IsNullOrEmpty(Me.所在地_都道府県) AndAlso
                String.IsNullOrEmpty(Me.所在地_市区郡) AndAlso
                String.IsNullOrEmpty(Me.所在地_区町村) AndAlso
                String.IsNullOrEmpty(Me.所在地_番地) AndAlso
                String.IsNullOrEmpty(Me.電話番号)) Then
                Return True
            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Details of the 建築確認: a number, a nullable date and the issuer. Neither string is ever
    ''' Nothing unless a caller sets it so.
    ''' </summary>
    Public Class 建築工事届_第一面_建築確認

        ''' <summary>
        ''' Kept as text, not a number, so any leading zeros or separators are preserved as given.
        ''' </summary>
        Private _建築確認番号 As String = String.Empty
        Public Property 建築確認番号 As String
            Get
                Return _建築確認番号
            End Get
            Set(value As String)
                _建築確認番号 = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing means no date recorded. A value of Date.MinValue would be stored as a real date.
        ''' </summary>
        Private _建築確認年月日 As Date?
        Public Property 建築確認年月日 As Date?
            Get
                Return _建築確認年月日
            End Get
            Set(value As Date?)
                _建築確認年月日 = value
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

    End Class

    ''' <summary>
    ''' Second face: the planned period, the owner, the site location, the work type, the main use,
    ''' one row per building, and a site area.
    ''' </summary>
    Public Class 建築工事届_第二面

        ''' <summary>
        ''' Every object on this face is created eagerly, as on 第一面, so nested reads on a fresh
        ''' instance do not hit Nothing.
        ''' </summary>
        Private _工事予定期間 As New Entity.建築工事届_第二面_工事予定期間
        Public Property 工事予定期間 As Entity.建築工事届_第二面_工事予定期間
            Get
                Return _工事予定期間
            End Get
            Set(value As Entity.建築工事届_第二面_工事予定期間)
                _工事予定期間 = value
            End Set
        End Property

        ''' <summary>
        ''' A distinct owner type from the one on 第一面; the two objects are not linked.
        ''' </summary>
        Private _建築主 As New Entity.建築工事届_第二面_建築主
        Public Property 建築主 As Entity.建築工事届_第二面_建築主
            Get
                Return _建築主
            End Get
            Set(value As Entity.建築工事届_第二面_建築主)
                _建築主 = value
            End Set
        End Property

        Private _敷地の位置 As New Entity.建築工事届_第二面_敷地の位置
        Public Property 敷地の位置 As Entity.建築工事届_第二面_敷地の位置
            Get
                Return _敷地の位置
            End Get
            Set(value As Entity.建築工事届_第二面_敷地の位置)
                _敷地の位置 = value
            End Set
        End Property

        Private _工事種別 As New Entity.建築工事届_第二面_工事種別
        Public Property 工事種別 As Entity.建築工事届_第二面_工事種別
            Get
                Return _工事種別
            End Get
            Set(value As Entity.建築工事届_第二面_工事種別)
                _工事種別 = value
            End Set
        End Property

        Private _主要用途 As New Entity.建築工事届_第二面_主要用途
        Public Property 主要用途 As Entity.建築工事届_第二面_主要用途
            Get
                Return _主要用途
            End Get
            Set(value As Entity.建築工事届_第二面_主要用途)
                _主要用途 = value
            End Set
        End Property

        ''' <summary>
        ''' Per-building rows. The list starts empty, so a loop over it does nothing until rows are
        ''' added. Each row is an IIndexable with its own IsEmpty.
        ''' </summary>
        Private _一の建築物ごとの内容 As New List(Of Entity.建築工事届_一の建築物ごとの内容)
        Public Property 一の建築物ごとの内容 As List(Of Entity.建築工事届_一の建築物ごとの内容)
            Get
                Return _一の建築物ごとの内容
            End Get
            Set(value As List(Of Entity.建築工事届_一の建築物ごとの内容))
                _一の建築物ごとの内容 = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable so that a missing area can be told apart from an entered 0.
        ''' </summary>
        Private _新築工事の場合における敷地面積 As Decimal?
        Public Property 新築工事の場合における敷地面積 As Decimal?
            Get
                Return _新築工事の場合における敷地面積
            End Get
            Set(value As Decimal?)
                _新築工事の場合における敷地面積 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One building's row: its use, structure flags, planned period, floor area, planned cost and
    ''' storey counts. It reports emptiness across most of these values.
    ''' </summary>
    Public Class 建築工事届_一の建築物ごとの内容
        Implements IIndexable

        ''' <summary>
        ''' IIndexable number; not read by IsEmpty.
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

        ''' <summary>
        ''' Created eagerly because IsEmpty reads 用途.多用途 and 用途.用途種別 directly. If this property is
        ''' set to Nothing, IsEmpty throws a NullReferenceException.
        ''' </summary>
        Private _用途 As New Entity.建築工事届_一の建築物ごとの内容_用途
        Public Property 用途 As Entity.建築工事届_一の建築物ごとの内容_用途
            Get
                Return _用途
            End Get
            Set(value As Entity.建築工事届_一の建築物ごとの内容_用途)
                _用途 = value
            End Set
        End Property

        ''' <summary>
        ''' Also dereferenced by IsEmpty, so it must stay non-Nothing for that call to work.
        ''' </summary>
        Private _工事部分の構造 As New Entity.建築工事届_一の建築物ごとの内容_工事部分の構造
        Public Property 工事部分の構造 As Entity.建築工事届_一の建築物ごとの内容_工事部分の構造
            Get
                Return _工事部分の構造
            End Get
            Set(value As Entity.建築工事届_一の建築物ごとの内容_工事部分の構造)
                _工事部分の構造 = value
            End Set
        End Property

        ''' <summary>
        ''' This value is not part of the IsEmpty test, so a row with only a planned period set
        ''' still reports empty.
        ''' </summary>
        Private _工事の予定期間 As Integer?
        Public Property 工事の予定期間 As Integer?
            Get
                Return _工事の予定期間
            End Get
            Set(value As Integer?)
                _工事の予定期間 = value
            End Set
        End Property

        ''' <summary>
        ''' A stored 0 has a value, so it makes the row non-empty. Only Nothing counts as blank.
        ''' </summary>
        Private _工事部分の床面積の合計 As Decimal?
        Public Property 工事部分の床面積の合計 As Decimal?
            Get
                Return _工事部分の床面積の合計
            End Get
            Set(value As Decimal?)
                _工事部分の床面積の合計 = value
            End Set
        End Property

        Private _建築工事費予定額 As Decimal?
        Public Property 建築工事費予定額 As Decimal?
            Get
                Return _建築工事費予定額
            End Get
            Set(value As Decimal?)
                _建築工事費予定額 = value
            End Set
        End Property

        ''' <summary>
        ''' Storey counts are nullable. 0 underground storeys is an entered value and makes the row
        ''' non-empty; leaving it Nothing does not.
        ''' </summary>
        Private _地上の階数 As Integer?
        Public Property 地上の階数 As Integer?
            Get
                Return _地上の階数
            End Get
            Set(value As Integer?)
                _地上の階数 = value
            End Set
        End Property

        Private _地下の階数 As Integer?
        Public Property 地下の階数 As Integer?
            Get
                Return _地下の階数
            End Get
            Set(value As Integer?)
                _地下の階数 = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when 多用途 and all six structure flags are Nothing or False, 用途種別 is Nothing
        ''' or "", and floor area, cost and both storey counts are Nothing. For example, 木造 = False
        ''' with everything else unset gives True, while 地下の階数 = 0 alone gives False.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

            ' Each flag is tested as "Not HasValue OrElse Not Value". OrElse stops before .Value
            ' when there is no value, so an unset flag never throws, and False and Nothing are
            ' treated the same.
            If (Not Me.用途.多用途.HasValue OrElse Not Me.用途.多用途.Value) AndAlso
                String.IsNullOrEmpty(Me.用途.用途種別) AndAlso
                (Not Me.工事部分の構造.木造.HasValue OrElse Not Me.工事部分の構造.木造.Value) AndAlso
                (Not Me.工事部分の構造.鉄骨鉄筋コンクリート造.HasValue OrElse Not Me.工事部分の構造.鉄骨鉄筋コンクリート造.Value) AndAlso
                (Not Me.工事部分の構造.鉄筋コンクリート造.HasValue OrElse Not Me.工事部分の構造.鉄筋コンクリート造.Value) AndAlso
                (Not Me.工事部分の構造.鉄骨造.HasValue OrElse Not Me.工事部分の構造.鉄骨造.Value) AndAlso
                (Not Me.工事部分の構造.コンクリートブロック造.HasValue OrElse Not Me.工事部分の構造.コンクリートブロック造.Value) AndAlso
                (Not Me.工事部分の構造.その他.HasValue OrElse Not Me.工事部分の構造.その他.Value) AndAlso
                Not Me.工事部分の床面積の合計.HasValue AndAlso
                Not Me.建築工事費予定額.HasValue AndAlso
                Not Me.地上の階数.HasValue AndAlso
                Not Me.地下の階数.HasValue Then

                Return True
            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Six independent structure flags. Nothing here stops several from being True at once, and
    ''' IsEmpty only asks whether any one of them is True.
    ''' </summary>
    Public Class 建築工事届_一の建築物ごとの内容_工事部分の構造

        ''' <summary>
        ''' Boolean? keeps three states: Nothing for untouched, False for explicitly cleared, and
        ''' True for selected.
        ''' </summary>
        Private _木造 As Boolean?
        Public Property 木造 As Boolean?
            Get
                Return _木造
            End Get
            Set(value As Boolean?)
                _木造 = value
            End Set
        End Property

        Private _鉄骨鉄筋コンクリート造 As Boolean?
        Public Property 鉄骨鉄筋コンクリート造 As Boolean?
            Get
                Return _鉄骨鉄筋コンクリート造
            End Get
            Set(value As Boolean?)
                _鉄骨鉄筋コンクリート造 = value
            End Set
        End Property

        Private _鉄筋コンクリート造 As Boolean?
        Public Property 鉄筋コンクリート造 As Boolean?
            Get
                Return _鉄筋コンクリート造
            End Get
            Set(value As Boolean?)
                _鉄筋コンクリート造 = value
            End Set
        End Property

        Private _鉄骨造 As Boolean?
        Public Property 鉄骨造 As Boolean?
            Get
                Return _鉄骨造
            End Get
            Set(value As Boolean?)
                _鉄骨造 = value
            End Set
        End Property

        Private _コンクリートブロック造 As Boolean?
        Public Property コンクリートブロック造 As Boolean?
            Get
                Return _コンクリートブロック造
            End Get
            Set(value As Boolean?)
                _コンクリートブロック造 = value
            End Set
        End Property

        Private _その他 As Boolean?
        Public Property その他 As Boolean?
            Get
                Return _その他
            End Get
            Set(value As Boolean?)
                _その他 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Four independent flags for the 利用関係 group, each checked separately by the housing row's
    ''' IsEmpty.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_利用関係

        ''' <summary>
        ''' Nothing and False both count as not selected in IsEmpty.
        ''' </summary>
        Private _持家 As Boolean?
        Public Property 持家 As Boolean?
            Get
                Return _持家
            End Get
            Set(value As Boolean?)
                _持家 = value
            End Set
        End Property

        Private _貸家 As Boolean?
        Public Property 貸家 As Boolean?
            Get
                Return _貸家
            End Get
            Set(value As Boolean?)
                _貸家 = value
            End Set
        End Property

        Private _給与住宅 As Boolean?
        Public Property 給与住宅 As Boolean?
            Get
                Return _給与住宅
            End Get
            Set(value As Boolean?)
                _給与住宅 = value
            End Set
        End Property

        Private _分譲住宅 As Boolean?
        Public Property 分譲住宅 As Boolean?
            Get
                Return _分譲住宅
            End Get
            Set(value As Boolean?)
                _分譲住宅 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Four nullable decimals that differ only in their numeric suffix. Each is tested on its own
    ''' in IsEmpty, and a 0 counts as filled.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_工事部分の床面積の合計

        Private _工事部分の床面積の合計1 As Decimal?
        Public Property 工事部分の床面積の合計1 As Decimal?
            Get
                Return _工事部分の床面積の合計1
            End Get
            Set(value As Decimal?)
                _工事部分の床面積の合計1 = value
            End Set
        End Property

        Private _工事部分の床面積の合計2 As Decimal?
        Public Property 工事部分の床面積の合計2 As Decimal?
            Get
                Return _工事部分の床面積の合計2
            End Get
            Set(value As Decimal?)
                _工事部分の床面積の合計2 = value
            End Set
        End Property


        Private _工事部分の床面積の合計3 As Decimal?
        Public Property 工事部分の床面積の合計3 As Decimal?
            Get
                Return _工事部分の床面積の合計3
            End Get
            Set(value As Decimal?)
                _工事部分の床面積の合計3 = value
            End Set
        End Property

        Private _工事部分の床面積の合計4 As Decimal?
        Public Property 工事部分の床面積の合計4 As Decimal?
            Get
                Return _工事部分の床面積の合計4
            End Get
            Set(value As Decimal?)
                _工事部分の床面積の合計4 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Three construction-method flags that are not mutually exclusive in code.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_建築工法

        Private _在来工法 As Boolean?
        Public Property 在来工法 As Boolean?
            Get
                Return _在来工法
            End Get
            Set(value As Boolean?)
                _在来工法 = value
            End Set
        End Property

        Private _プレハブ工法 As Boolean?
        Public Property プレハブ工法 As Boolean?
            Get
                Return _プレハブ工法
            End Get
            Set(value As Boolean?)
                _プレハブ工法 = value
            End Set
        End Property

        Private _枠組壁工法 As Boolean?
        Public Property 枠組壁工法 As Boolean?
            Get
                Return _枠組壁工法
            End Get
            Set(value As Boolean?)
                _枠組壁工法 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 戸数 values are typed Decimal? rather than Integer?, so fractional values are not rejected
    ''' here. As with the areas, 0 counts as entered.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_戸数

        Private _戸数1 As Decimal?
        Public Property 戸数1 As Decimal?
            Get
                Return _戸数1
            End Get
            Set(value As Decimal?)
                _戸数1 = value
            End Set
        End Property

        Private _戸数2 As Decimal?
        Public Property 戸数2 As Decimal?
            Get
                Return _戸数2
            End Get
            Set(value As Decimal?)
                _戸数2 = value
            End Set
        End Property

        Private _戸数3 As Decimal?
        Public Property 戸数3 As Decimal?
            Get
                Return _戸数3
            End Get
            Set(value As Decimal?)
                _戸数3 = value
            End Set
        End Property

        Private _戸数4 As Decimal?
        Public Property 戸数4 As Decimal?
            Get
                Return _戸数4
            End Get
            Set(value As Decimal?)
                _戸数4 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Two strings that start as String.Empty. IsEmpty treats them as blank until either holds at
    ''' least one character.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_種類

        Private _種類1 As String = String.Empty
        Public Property 種類1 As String
            Get
                Return _種類1
            End Get
            Set(value As String)
                _種類1 = value
            End Set
        End Property

        Private _種類2 As String = String.Empty
        Public Property 種類2 As String
            Get
                Return _種類2
            End Get
            Set(value As String)
                _種類2 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Five independent funding flags; the housing row is non-empty as soon as any one of them is
    ''' True.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_資金

        Private _民間資金 As Boolean?
        Public Property 民間資金 As Boolean?
            Get
                Return _民間資金
            End Get
            Set(value As Boolean?)
                _民間資金 = value
            End Set
        End Property

        Private _公営 As Boolean?
        Public Property 公営 As Boolean?
            Get
                Return _公営
            End Get
            Set(value As Boolean?)
                _公営 = value
            End Set
        End Property

        Private _独立行政法人住宅金融支援機構 As Boolean?
        Public Property 独立行政法人住宅金融支援機構 As Boolean?
            Get
                Return _独立行政法人住宅金融支援機構
            End Get
            Set(value As Boolean?)
                _独立行政法人住宅金融支援機構 = value
            End Set
        End Property

        Private _独立行政法人都市再生機構 As Boolean?
        Public Property 独立行政法人都市再生機構 As Boolean?
            Get
                Return _独立行政法人都市再生機構
            End Get
            Set(value As Boolean?)
                _独立行政法人都市再生機構 = value
            End Set
        End Property

        Private _その他 As Boolean?
        Public Property その他 As Boolean?
            Get
                Return _その他
            End Get
            Set(value As Boolean?)
                _その他 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 種類 text plus two nested flag groups, 新設 and その他. Both groups contain 増築 and 改築 flags, and
    ''' these are separate values that the code does not keep in sync.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_新設とその他の別

        ''' <summary>
        ''' Unlike the 種類1 and 種類2 strings, this one has no initialiser and starts as Nothing.
        ''' IsEmpty accepts either Nothing or "".
        ''' </summary>
        Private _種類 As String
        Public Property 種類 As String
            Get
                Return _種類
            End Get
            Set(value As String)
                _種類 = value
            End Set
        End Property

        ''' <summary>
        ''' Created eagerly because the housing row's IsEmpty reads 新設.新築, 新設.増築 and 新設.改築 without
        ''' checking for Nothing.
        ''' </summary>
        Private _新設 As New Entity.建築工事届_住宅部分の概要_新設とその他の別_新設
        Public Property 新設 As Entity.建築工事届_住宅部分の概要_新設とその他の別_新設
            Get
                Return _新設
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_新設とその他の別_新設)
                _新設 = value
            End Set
        End Property

        ''' <summary>
        ''' Also read directly by IsEmpty, so it must not be set to Nothing before that call.
        ''' </summary>
        Private _その他 As New Entity.建築工事届_住宅部分の概要_新設とその他の別_その他
        Public Property その他 As Entity.建築工事届_住宅部分の概要_新設とその他の別_その他
            Get
                Return _その他
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_新設とその他の別_その他)
                _その他 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Three flags under 新設; any True among them makes the owning housing row non-empty.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_新設とその他の別_新設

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

    End Class

    ''' <summary>
    ''' Two flags under その他. Their names repeat those in 新設, but they are stored and tested
    ''' independently.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要_新設とその他の別_その他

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

    End Class

    ''' <summary>
    ''' One housing-summary row of 第三面. It bundles seven sub-objects and two numbers, and its
    ''' IsEmpty walks every leaf value except 番号.
    ''' </summary>
    Public Class 建築工事届_住宅部分の概要
        Implements IIndexable

        ''' <summary>
        ''' Part of IIndexable, and left out of IsEmpty, so numbering a blank row does not make it
        ''' count as filled.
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

        ''' <summary>
        ''' A second number separate from 番号. IsEmpty does check this one, so setting it alone makes
        ''' the row non-empty.
        ''' </summary>
        Private _表示番号 As Integer?
        Public Property 表示番号 As Integer?
            Get
                Return _表示番号
            End Get
            Set(value As Integer?)
                _表示番号 = value
            End Set
        End Property

        ''' <summary>
        ''' All seven sub-objects are created eagerly. IsEmpty dereferences each of them and would
        ''' throw if any had been set to Nothing.
        ''' </summary>
        Private _新設とその他の別 As New Entity.建築工事届_住宅部分の概要_新設とその他の別
        Public Property 新設とその他の別 As Entity.建築工事届_住宅部分の概要_新設とその他の別
            Get
                Return _新設とその他の別
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_新設とその他の別)
                _新設とその他の別 = value
            End Set
        End Property

        Private _資金 As New Entity.建築工事届_住宅部分の概要_資金
        Public Property 資金 As Entity.建築工事届_住宅部分の概要_資金
            Get
                Return _資金
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_資金)
                _資金 = value
            End Set
        End Property

        Private _建築工法 As New Entity.建築工事届_住宅部分の概要_建築工法
        Public Property 建築工法 As Entity.建築工事届_住宅部分の概要_建築工法
            Get
                Return _建築工法
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_建築工法)
                _建築工法 = value
            End Set
        End Property

        Private _種類 As New Entity.建築工事届_住宅部分の概要_種類
        Public Property 種類 As Entity.建築工事届_住宅部分の概要_種類
            Get
                Return _種類
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_種類)
                _種類 = value
            End Set
        End Property

        Private _利用関係 As New Entity.建築工事届_住宅部分の概要_利用関係
        Public Property 利用関係 As Entity.建築工事届_住宅部分の概要_利用関係
            Get
                Return _利用関係
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_利用関係)
                _利用関係 = value
            End Set
        End Property

        Private _戸数 As New Entity.建築工事届_住宅部分の概要_戸数
        Public Property 戸数 As Entity.建築工事届_住宅部分の概要_戸数
            Get
                Return _戸数
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_戸数)
                _戸数 = value
            End Set
        End Property

        Private _工事部分の床面積の合計 As New Entity.建築工事届_住宅部分の概要_工事部分の床面積の合計
        Public Property 工事部分の床面積の合計 As Entity.建築工事届_住宅部分の概要_工事部分の床面積の合計
            Get
                Return _工事部分の床面積の合計
            End Get
            Set(value As Entity.建築工事届_住宅部分の概要_工事部分の床面積の合計)
                _工事部分の床面積の合計 = value
            End Set
        End Property

        ''' <summary>
        ''' True only when 表示番号 is Nothing, both 種類 strings and 新設とその他の別.種類 are Nothing or "", every
        ''' Boolean? flag is Nothing or False, and all eight decimals are Nothing. For example,
        ''' 資金.公営 = False with nothing else set gives True, but 戸数.戸数3 = 0 gives False.
        ''' </summary>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty

            ' The checks run left to right under AndAlso, so evaluation stops at the first filled
            ' value. A Nothing sub-object is only hit, and only throws, if every earlier check
            ' passed.
            If Not Me.表示番号.HasValue AndAlso
                String.IsNullOrEmpty(Me.新設とその他の別.種類) AndAlso
                (Not Me.新設とその他の別.新設.新築.HasValue OrElse Not Me.新設とその他の別.新設.新築.Value) AndAlso
                (Not Me.新設とその他の別.新設.増築.HasValue OrElse Not Me.新設とその他の別.新設.増築.Value) AndAlso
                (Not Me.新設とその他の別.新設.改築.HasValue OrElse Not Me.新設とその他の別.新設.改築.Value) AndAlso
                (Not Me.新設とその他の別.その他.増築.HasValue OrElse Not Me.新設とその他の別.その他.増築.Value) AndAlso
                (Not Me.新設とその他の別.その他.改築.HasValue OrElse Not Me.新設とその他の別.その他.改築.Value) AndAlso
                (Not Me.資金.民間資金.HasValue OrElse Not Me.資金.民間資金.Value) AndAlso
                (Not Me.資金.公営.HasValue OrElse Not Me.資金.公営.Value) AndAlso
                (Not Me.資金.独立行政法人住宅金融支援機構.HasValue OrElse Not Me.資金.独立行政法人住宅金融支援機構.Value) AndAlso
                (Not Me.資金.独立行政法人都市再生機構.HasValue OrElse Not Me.資金.独立行政法人都市再生機構.Value) AndAlso
                (Not Me.資金.その他.HasValue OrElse Not Me.資金.その他.Value) AndAlso
                (Not Me.建築工法.在来工法.HasValue OrElse Not Me.建築工法.在来工法.Value) AndAlso
                (Not Me.建築工法.プレハブ工法.HasValue OrElse Not Me.建築工法.プレハブ工法.Value) AndAlso
                (Not Me.建築工法.枠組壁工法.HasValue OrElse Not Me.建築工法.枠組壁工法.Value) AndAlso
                String.IsNullOrEmpty(Me.種類.種類1) AndAlso
                String.IsNullOrEmpty(Me.種類.種類2) AndAlso
                (Not Me.利用関係.持家.HasValue OrElse Not Me.利用関係.持家.Value) AndAlso
                (Not Me.利用関係.貸家.HasValue OrElse Not Me.利用関係.貸家.Value) AndAlso
                (Not Me.利用関係.給与住宅.HasValue OrElse Not Me.利用関係.給与住宅.Value) AndAlso
                (Not Me.利用関係.分譲住宅.HasValue OrElse Not Me.利用関係.分譲住宅.Value) AndAlso
                Not Me.戸数.戸数1.HasValue AndAlso
                Not Me.戸数.戸数2.HasValue AndAlso
                Not Me.戸数.戸数3.HasValue AndAlso
                Not Me.戸数.戸数4.HasValue AndAlso
                Not Me.工事部分の床面積の合計.工事部分の床面積の合計1.HasValue AndAlso
                Not Me.工事部分の床面積の合計.工事部分の床面積の合計2.HasValue AndAlso
                Not Me.工事部分の床面積の合計.工事部分の床面積の合計3.HasValue AndAlso
                Not Me.工事部分の床面積の合計.工事部分の床面積の合計4.HasValue Then
                Return True
            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Five independent Boolean? flags whose names are kept as written. The class does not enforce
    ''' that only one is True.
    ''' </summary>
    Public Class 建築工事届_第二面_建築主_資本の額又は出資の総額

        ''' <summary>
        ''' As with the other flags, Nothing means untouched and False means explicitly not
        ''' selected. Any code that tests this group must decide for itself whether those two cases
        ''' differ.
        ''' </summary>
        Private _M_0_1000 As Boolean?
        Public Property M_0_1000 As Boolean?
            Get
                Return _M_0_1000
            End Get
            Set(value As Boolean?)
                _M_0_1000 = value
            End Set
        End Property

        Private _M_1000_3000 As Boolean?
        Public Property M_1000_3000 As Boolean?
            Get
                Return _M_1000_3000
            End Get
            Set(value As Boolean?)
                _M_1000_3000 = value
            End Set
        End Property

        Private _M_3000_10000 As Boolean?
        Public Property M_3000_10000 As Boolean?
            Get
                Return _M_3000_10000
            End Get
            Set(value As Boolean?)
                _M_3000_10000 = value
            End Set
        End Property

        Private _M_10000_100000 As Boolean?
        Public Property M_10000_100000 As Boolean?
            Get
                Return _M_10000_100000
            End Get
            Set(value As Boolean?)
                _M_10000_100000 = value
            End Set
        End Property

        Private _M_100000_x As Boolean?
        Public Property M_100000_x As Boolean?
            Get
                Return _M_100000_x
            End Get
            Set(value As Boolean?)
                _M_100000_x = value
            End Set
        End Property

    End Class


End Namespace
