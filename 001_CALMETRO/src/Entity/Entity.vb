' Defines the data model for building confirmation application forms as plain classes whose
' properties wrap private fields with no validation or conversion. A form class such as 確認申請書_昇降機
' or 確認申請書_昇降機以外の建築設備 owns a cover 申請書_表紙 and a second-page class. Each second-page class owns its
' person, site, summary and remarks objects, plus lists for entries beyond the first. Reference
' fields start as new instances or empty lists, so a freshly built graph can be walked without
' null checks until a setter stores Nothing. Setters keep the reference they receive rather than
' copying it, and 許可_認定等 adds an emptiness test through IIndexable.
Option Strict On
Option Explicit On

Imports CALMETRO.ValueList

Namespace Entity
    ''' <summary>確認申請書(建築物) 第二面</summary>
    Public Class 確認申請書_建築物_第二面

#Region "第二面列"
        ''' <summary>建築主等'''</summary>
        ''' <remarks>確認申請書(建築物)第二面の場合、１件目を「建築主」に設定します。</remarks>
        Dim _建築主 As New 建築主_設置者_築造主
        ''' <summary>その他の建築主等</summary>
        ''' <remarks>確認申請書(建築物)第二面の場合、２件目以降を設定します。</remarks>
        Dim _その他の建築主 As New List(Of 建築主_設置者_築造主)
        ''' <summary>代理者等'''</summary>
        Dim _代理者 As New 代理者_設計者_工事監理者
        ''' <summary>設計者'''</summary>
        Dim _設計者 As New 代理者_設計者_工事監理者
        ''' <summary>その他の設計者'''</summary>
        Dim _その他の設計者 As New List(Of 代理者_設計者_工事監理者)
        ''' <summary>構造設備設計一級建築士である旨の表示をした者'''</summary>
        Dim _構造設備設計一級建築士である旨の表示をした者 As New 構造設備設計一級建築士である旨の表示をした者
        ''' <summary>建築設備の設計に関し意見を聴いた者'''</summary>
        Dim _建築設備の設計に関し意見を聴いた者 As New 建築設備の設計に関し意見を聴いた者
        ''' <summary>その他の建築設備の設計に関し意見を聴いた者'''</summary>
        Dim _その他の建築設備の設計に関し意見を聴いた者 As New List(Of 建築設備の設計に関し意見を聴いた者)
        ''' <summary>工事監理者'''</summary>
        Dim _工事監理者 As New 代理者_設計者_工事監理者
        ''' <summary>その他の工事監理者'''</summary>
        Dim _その他の工事監理者 As New List(Of 代理者_設計者_工事監理者)
        ''' <summary>工事施工者'''</summary>
        Dim _工事施工者 As New 工事施工者
        ''' <summary>その他の工事施工者'''</summary>
        Dim _その他の工事施工者 As New List(Of 工事施工者)
        ''' <summary>備考'''</summary>
        Dim _備考 As New 確認申請書_建築物_第二面_備考
        ''' <summary>構造計算適合性判定の申請</summary>
        Dim _構造計算適合性判定の申請 As New 確認申請書_建築物_第二面_構造計算適合性判定の申請
        ''' <summary>構造計算適合性判定の申請(複数利用)</summary>
        Dim _構造計算適合性判定の申請リスト As New List(Of 確認申請書_建築物_第二面_構造計算適合性判定の申請)
        ''' <summary>建築物エネルギー消費性能確保計画の提出</summary>
        Dim _建築物エネルギー消費性能確保計画の提出 As New 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
        ''' <summary>建築物エネルギー消費性能確保計画の提出リスト</summary>
        Dim _建築物エネルギー消費性能確保計画の提出リスト As New List(Of 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出)
#End Region

#Region "プロパティ"
        ''' <summary>建築主等'''</summary>
        Public Property 建築主 As 建築主_設置者_築造主
            Get
                ' The field is created when the page object is built, so callers can fill 建築主's
                ' members in place without assigning a new object first. The getter returns
                ' Nothing only after a caller has explicitly set Nothing.
                Return _建築主
            End Get
            Set(ByVal value As 建築主_設置者_築造主)
                ' Stores the given reference without copying it, and Nothing is accepted. After
                ' Nothing is stored, any code that reads members through 建築主 throws a
                ' NullReferenceException.
                _建築主 = value
            End Set
        End Property
        ''' <summary>その他の建築主等'''</summary>
        Public Property その他の建築主 As List(Of 建築主_設置者_築造主)
            Get
                ' Returns the live list, so Add or Remove through this property changes the page
                ' itself. Following the remarks on the field, a form with three owners keeps the
                ' first in 建築主 and two here, so the owner count is 1 + Count.
                Return _その他の建築主
            End Get
            Set(ByVal value As List(Of 建築主_設置者_築造主))
                ' Replaces the whole list reference. If the same list instance is given to two
                ' pages, an edit made through either page shows in both.
                _その他の建築主 = value
            End Set
        End Property
        ''' <summary>代理者等'''</summary>
        Public Property 代理者 As 代理者_設計者_工事監理者
            Get
                ' Unlike 設計者, 工事監理者 and the other roles, 代理者 has no companion list on this page,
                ' so exactly one 代理者 entry is carried.
                Return _代理者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _代理者 = value
            End Set
        End Property
        ''' <summary>設計者'''</summary>
        Public Property 設計者 As 代理者_設計者_工事監理者
            Get
                ' 代理者, 設計者 and 工事監理者 share one type but have separate fields, so each starts as
                ' its own instance. Assigning one object to two of them through the setters makes
                ' an edit through one visible through the other.
                Return _設計者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _設計者 = value
            End Set
        End Property
        ''' <summary>その他の設計者'''</summary>
        Public Property その他の設計者 As List(Of 代理者_設計者_工事監理者)
            Get
                ' The first designer is held in 設計者 and any further designers are held here,
                ' following the same single-plus-list split as the owners.
                Return _その他の設計者
            End Get
            Set(ByVal value As List(Of 代理者_設計者_工事監理者))
                _その他の設計者 = value
            End Set
        End Property
        ''' <summary>構造設備設計一級建築士である旨の表示をした者'''</summary>
        Public Property 構造設備設計一級建築士である旨の表示をした者 As 構造設備設計一級建築士である旨の表示をした者
            Get
                ' The property has the same name as its type. In the As clauses the name denotes
                ' the type, while member access on an instance of this class reaches this
                ' property.
                Return _構造設備設計一級建築士である旨の表示をした者
            End Get
            Set(ByVal value As 構造設備設計一級建築士である旨の表示をした者)
                _構造設備設計一級建築士である旨の表示をした者 = value
            End Set
        End Property
        ''' <summary>建築設備の設計に関し意見を聴いた者'''</summary>
        Public Property 建築設備の設計に関し意見を聴いた者 As 建築設備の設計に関し意見を聴いた者
            Get
                ' The first 建築設備の設計に関し意見を聴いた者 entry lives here and the rest are in the list below.
                ' Both start non-null, so an untouched page yields one blank entry and zero
                ' extras.
                Return _建築設備の設計に関し意見を聴いた者
            End Get
            Set(ByVal value As 建築設備の設計に関し意見を聴いた者)
                _建築設備の設計に関し意見を聴いた者 = value
            End Set
        End Property
        ''' <summary>その他の建築設備の設計に関し意見を聴いた者'''</summary>
        Public Property その他の建築設備の設計に関し意見を聴いた者 As List(Of 建築設備の設計に関し意見を聴いた者)
            Get
                ' The single entry and this list are kept apart. Nothing in this class moves items
                ' between them or keeps them in sync.
                Return _その他の建築設備の設計に関し意見を聴いた者
            End Get
            Set(ByVal value As List(Of 建築設備の設計に関し意見を聴いた者))
                _その他の建築設備の設計に関し意見を聴いた者 = value
            End Set
        End Property
        ''' <summary>工事監理者'''</summary>
        Public Property 工事監理者 As 代理者_設計者_工事監理者
            Get
                ' Separate from 設計者 even though both share a type, so filling one leaves the other
                ' blank unless the same instance is assigned to both.
                Return _工事監理者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _工事監理者 = value
            End Set
        End Property
        ''' <summary>その他の工事監理者'''</summary>
        Public Property その他の工事監理者 As List(Of 代理者_設計者_工事監理者)
            Get
                ' Holds the second and later 工事監理者 entries, so the total count is 1 + Count.
                Return _その他の工事監理者
            End Get
            Set(ByVal value As List(Of 代理者_設計者_工事監理者))
                _その他の工事監理者 = value
            End Set
        End Property
        ''' <summary>工事施工者'''</summary>
        Public Property 工事施工者 As 工事施工者
            Get
                ' The property is named after its own type, 工事施工者, in the same way as
                ' 構造設備設計一級建築士である旨の表示をした者 above.
                Return _工事施工者
            End Get
            Set(ByVal value As 工事施工者)
                _工事施工者 = value
            End Set
        End Property
        ''' <summary>その他の工事施工者'''</summary>
        Public Property その他の工事施工者 As List(Of 工事施工者)
            Get
                ' The first contractor is in 工事施工者 and the rest are here. An empty list means a
                ' single contractor, not none, because the single entry always exists.
                Return _その他の工事施工者
            End Get
            Set(ByVal value As List(Of 工事施工者))
                _その他の工事施工者 = value
            End Set
        End Property
        ''' <summary>備考'''</summary>
        Public Property 備考 As 確認申請書_建築物_第二面_備考
            Get
                ' The remarks object has its own 備考 string, so the free text is reached as 備考.備考,
                ' and the building or work name sits beside it.
                Return _備考
            End Get
            Set(ByVal value As 確認申請書_建築物_第二面_備考)
                _備考 = value
            End Set
        End Property
        ''' <summary>構造計算適合性判定の申請</summary>
        Public Property 構造計算適合性判定の申請 As 確認申請書_建築物_第二面_構造計算適合性判定の申請
            Get
                ' The single 構造計算適合性判定の申請 object and the list below are independent fields. The
                ' object is not an element of the list, and setting either leaves the other
                ' unchanged.
                Return _構造計算適合性判定の申請
            End Get
            Set(ByVal value As 確認申請書_建築物_第二面_構造計算適合性判定の申請)
                _構造計算適合性判定の申請 = value
            End Set
        End Property
        ''' <summary>構造計算適合性判定の申請リスト</summary>
        Public Property 構造計算適合性判定の申請リスト As List(Of 確認申請書_建築物_第二面_構造計算適合性判定の申請)
            Get
                ' Starts as an empty list rather than Nothing, so iterating it on a new page runs
                ' zero times instead of throwing.
                Return _構造計算適合性判定の申請リスト
            End Get
            Set(ByVal value As List(Of 確認申請書_建築物_第二面_構造計算適合性判定の申請))
                _構造計算適合性判定の申請リスト = value
            End Set
        End Property
        ''' <summary>建築物エネルギー消費性能確保計画の提出</summary>
        Public Property 建築物エネルギー消費性能確保計画の提出 As 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
            Get
                ' Follows the same single-object-plus-separate-list pattern as 構造計算適合性判定の申請. The
                ' two are neither linked nor deduplicated.
                Return _建築物エネルギー消費性能確保計画の提出
            End Get
            Set(ByVal value As 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出)
                _建築物エネルギー消費性能確保計画の提出 = value
            End Set
        End Property
        ''' <summary>建築物エネルギー消費性能確保計画の提出リスト</summary>
        Public Property 建築物エネルギー消費性能確保計画の提出リスト As List(Of 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出)
            Get
                ' Replacing this list through the setter does not touch 建築物エネルギー消費性能確保計画の提出, and
                ' the reverse also holds.
                Return _建築物エネルギー消費性能確保計画の提出リスト
            End Get
            Set(ByVal value As List(Of 確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出))
                _建築物エネルギー消費性能確保計画の提出リスト = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>確認申請書(建築物)第二面 備考</summary>
    Public Class 確認申請書_建築物_第二面_備考

#Region "フィールド"
        ''' <summary>建築物の名称又は工事名</summary>
        Dim _建築物の名称又は工事名 As String = String.Empty
        ''' <summary>備考</summary>
        Dim _備考 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>建築物の名称又は工事名</summary>
        Public Property 建築物の名称又は工事名 As String
            Get
                ' Starts at String.Empty, so a new instance reads as "" rather than Nothing. The
                ' setter can still store Nothing, so readers should test both.
                Return _建築物の名称又は工事名
            End Get
            Set(ByVal value As String)
                _建築物の名称又は工事名 = value
            End Set
        End Property
        ''' <summary>備考</summary>
        Public Property 備考 As String
            Get
                ' Plain text with no length or content rule applied in this class.
                Return _備考
            End Get
            Set(ByVal value As String)
                _備考 = value
            End Set
        End Property
#End Region

    End Class

#Region "共通クラス"


    ''' <summary>申請書 表紙'''</summary>
    Public Class 申請書_表紙

#Region "フィールド"
        ''' <summary>申請年月日'''</summary>
        Dim _申請日 As Date?
        ''' <summary>第　号</summary>
        Dim _計画通知番号 As String = String.Empty
        ''' <summary>申請者'''</summary>
        Dim _申請者 As New 申請者
        ''' <summary>その他の申請者</summary>
        Dim _その他の申請者 As New List(Of 申請者)
        ''' <summary>設計者等'''</summary>
        Dim _設計者 As New 代理者_設計者_工事監理者
        ''' <summary>工事監理者等'''</summary>
        Dim _工事監理者 As New 代理者_設計者_工事監理者
        ''' <summary>計画変更</summary>
        Dim _計画変更 As New 計画変更
        ''' <summary>検査を申請する建築物等'''</summary>
        Dim _検査を申請する建築物等 As New 検査を申請する建築物等
#End Region

#Region "プロパティ"
        ''' <summary>申請年月日'''</summary>
        Public Property 申請日 As Date?
            Get
                ' Nothing means the date has not been entered. Reading .Value while HasValue is
                ' False throws InvalidOperationException, so callers should check HasValue or use
                ' GetValueOrDefault.
                Return _申請日
            End Get
            Set(ByVal value As Date?)
                _申請日 = value
            End Set
        End Property
        ''' <summary>第　号</summary>
        Public Property 計画通知番号 As String
            Get
                ' Kept as a string starting at String.Empty, so any zero padding or full-width
                ' digits stay exactly as entered.
                Return _計画通知番号
            End Get
            Set(ByVal value As String)
                _計画通知番号 = value
            End Set
        End Property
        ''' <summary>申請者'''</summary>
        Public Property 申請者 As 申請者
            Get
                ' The first applicant is held here and the others in その他の申請者. Both exist from
                ' construction, so a blank cover has one empty applicant and zero extras.
                Return _申請者
            End Get
            Set(ByVal value As 申請者)
                _申請者 = value
            End Set
        End Property
        ''' <summary>その他の申請者</summary>
        Public Property その他の申請者 As List(Of 申請者)
            Get
                ' Returns the live list, so additions made by callers land directly on this cover
                ' page.
                Return _その他の申請者
            End Get
            Set(ByVal value As List(Of 申請者))
                _その他の申請者 = value
            End Set
        End Property
        ''' <summary>設計者等'''</summary>
        Public Property 設計者 As 代理者_設計者_工事監理者
            Get
                ' The cover's 設計者 is a separate instance from any second page's 設計者. Filling one
                ' does not fill the other unless a caller assigns the same object to both.
                Return _設計者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _設計者 = value
            End Set
        End Property
        ''' <summary>工事監理者等'''</summary>
        Public Property 工事監理者 As 代理者_設計者_工事監理者
            Get
                ' Like 設計者 on this cover, this is independent of the second page's 工事監理者 field.
                Return _工事監理者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _工事監理者 = value
            End Set
        End Property
        ''' <summary>計画変更</summary>
        Public Property 計画変更 As 計画変更
            Get
                ' Because 計画変更 is always created, a non-null value does not show that a plan
                ' change was filed. Only its own fields carry that information.
                Return _計画変更
            End Get
            Set(ByVal value As 計画変更)
                _計画変更 = value
            End Set
        End Property
        ''' <summary>検査を申請する建築物等'''</summary>
        Public Property 検査を申請する建築物等 As 検査を申請する建築物等
            Get
                ' Returns the same field as 仮使用の認定を申請する建築物等 below, so the two properties are one
                ' object under two names.
                Return _検査を申請する建築物等
            End Get
            Set(ByVal value As 検査を申請する建築物等)
                _検査を申請する建築物等 = value
            End Set
        End Property
        ''' <summary>仮使用の認定を申請する建築物等'''</summary>
        Public Property 仮使用の認定を申請する建築物等 As 検査を申請する建築物等
            Get
                ' Reads _検査を申請する建築物等, the same field behind 検査を申請する建築物等. For example, after
                ' 検査を申請する建築物等 = x, this getter returns x.
                Return _検査を申請する建築物等
            End Get
            Set(ByVal value As 検査を申請する建築物等)
                ' Writes the shared field, so assigning an object y here also replaces what
                ' 検査を申請する建築物等 returns with y.
                _検査を申請する建築物等 = value
            End Set
        End Property
#End Region

    End Class


#End Region

#Region "昇降機 昇降機以外の建築設備"
    ''' <summary>確認申請書(昇降機)</summary>
    Public Class 確認申請書_昇降機

#Region "フィールド"
        ''' <summary>第一面</summary>
        Dim _第一面 As New 申請書_表紙
        ''' <summary>第二面</summary>
        Dim _第二面 As New 確認申請書_昇降機_第二面
#End Region

#Region "プロパティ"
        ''' <summary>第一面</summary>
        Public Property 第一面 As 申請書_表紙
            Get
                ' The elevator application pairs the shared cover class with its own second page.
                ' Both are created when the application is built, so a new form is fully
                ' navigable.
                Return _第一面
            End Get
            Set(ByVal value As 申請書_表紙)
                _第一面 = value
            End Set
        End Property
        ''' <summary>第二面</summary>
        Public Property 第二面 As 確認申請書_昇降機_第二面
            Get
                ' The elevator second page's 設計者 and 工事施工者 are separate from the cover's 設計者 and
                ' 工事監理者.
                Return _第二面
            End Get
            Set(ByVal value As 確認申請書_昇降機_第二面)
                _第二面 = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>確認申請書(昇降機) 第二面</summary>
    Public Class 確認申請書_昇降機_第二面

#Region "第二面列"
        ''' <summary>設置者</summary>
        Dim _設置者 As New 建築主_設置者_築造主
        ''' <summary>その他の設置者</summary>
        Dim _その他の設置者 As New List(Of 建築主_設置者_築造主)
        ''' <summary>代理者</summary>
        Dim _代理者 As New 代理者_設計者_工事監理者
        ''' <summary>設計者</summary>
        Dim _設計者 As New 代理者_設計者_工事監理者
        ''' <summary>その他の設計者</summary>
        Dim _その他の設計者 As New List(Of 代理者_設計者_工事監理者)
        ''' <summary>工事施工者</summary>
        Dim _工事施工者 As New 工事施工者
        ''' <summary>その他の工事施工者</summary>
        Dim _その他の工事施工者 As New List(Of 工事施工者)
        ''' <summary>設置する建築物または工作物</summary>
        Dim _設置する建築物または工作物 As New 確認申請書_昇降機_第二面_設置する建築物または工作物
        ''' <summary>概要</summary>
        Dim _昇降機の概要 As New 昇降機の概要
        ''' <summary>その他の概要</summary>
        Dim _その他の昇降機の概要 As New List(Of 昇降機の概要)
        ''' <summary>工事着手予定年月日</summary>
        Dim _工事着手予定年月日 As Date?
        ''' <summary>工事完了予定年月日</summary>
        Dim _工事完了予定年月日 As Date?
        ''' <summary>特定工程工事終了予定年月日チェック</summary>
        Dim _特定工程工事終了予定年月日チェック As String
        ''' <summary>特定工程マスタの内容を表示</summary>
        Dim _特定工程マスタの内容を表示 As Boolean?
        ''' <summary>特定工程マスタグループ</summary>
        Dim _特定工程マスタグループ As String
        ''' <summary>特定工程工事終了予定年月日</summary>
        Dim _特定工程工事終了予定年月日 As New List(Of 特定工程工事終了予定年月日)

        ''' <summary>備考</summary>
        Dim _備考 As New 確認申請書_昇降機_第二面_備考
#End Region

#Region "プロパティ"
        ''' <summary>設置者</summary>
        Public Property 設置者 As 建築主_設置者_築造主
            Get
                ' Uses the same type as the building page's 建築主, so the elevator 設置者 carries the
                ' same members. The first one is held here and any others in その他の設置者.
                Return _設置者
            End Get
            Set(ByVal value As 建築主_設置者_築造主)
                _設置者 = value
            End Set
        End Property
        ''' <summary>その他の設置者</summary>
        Public Property その他の設置者 As List(Of 建築主_設置者_築造主)
            Get
                Return _その他の設置者
            End Get
            Set(ByVal value As List(Of 建築主_設置者_築造主))
                _その他の設置者 = value
            End Set
        End Property
        ''' <summary>代理者</summary>
        Public Property 代理者 As 代理者_設計者_工事監理者
            Get
                Return _代理者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _代理者 = value
            End Set
        End Property
        ''' <summary>設計者</summary>
        Public Property 設計者 As 代理者_設計者_工事監理者
            Get
                Return _設計者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _設計者 = value
            End Set
        End Property
        ''' <summary>その他の設計者</summary>
        Public Property その他の設計者 As List(Of 代理者_設計者_工事監理者)
            Get
                Return _その他の設計者
            End Get
            Set(ByVal value As List(Of 代理者_設計者_工事監理者))
                _その他の設計者 = value
            End Set
        End Property
        ''' <summary>工事施工者</summary>
        Public Property 工事施工者 As 工事施工者
            Get
                Return _工事施工者
            End Get
            Set(ByVal value As 工事施工者)
                _工事施工者 = value
            End Set
        End Property
        ''' <summary>その他の工事施工者</summary>
        Public Property その他の工事施工者 As List(Of 工事施工者)
            Get
                Return _その他の工事施工者
            End Get
            Set(ByVal value As List(Of 工事施工者))
                _その他の工事施工者 = value
            End Set
        End Property
        ''' <summary>設置する建築物または工作物</summary>
        Public Property 設置する建築物または工作物 As 確認申請書_昇降機_第二面_設置する建築物または工作物
            Get
                ' The site is an object with the address split into 都道府県, 市区郡, 区町村 and 番地 strings,
                ' each starting as String.Empty.
                Return _設置する建築物または工作物
            End Get
            Set(ByVal value As 確認申請書_昇降機_第二面_設置する建築物または工作物)
                _設置する建築物または工作物 = value
            End Set
        End Property
        ''' <summary>概要</summary>
        Public Property 昇降機の概要 As 昇降機の概要
            Get
                ' The first elevator summary is held here, and any further summaries go into
                ' その他の昇降機の概要, giving 1 + Count summaries.
                Return _昇降機の概要
            End Get
            Set(ByVal value As 昇降機の概要)
                _昇降機の概要 = value
            End Set
        End Property
        ''' <summary>その他の概要</summary>
        Public Property その他の昇降機の概要 As List(Of 昇降機の概要)
            Get
                ' Starts empty. This class does not limit how many extra summaries may be added.
                Return _その他の昇降機の概要
            End Get
            Set(ByVal value As List(Of 昇降機の概要))
                _その他の昇降機の概要 = value
            End Set
        End Property
        ''' <summary>工事着手予定年月日</summary>
        Public Property 工事着手予定年月日 As Date?
            Get
                ' Nullable because the planned start date may not be entered yet. It is stored
                ' independently of 工事完了予定年月日, and this class does not compare the two.
                Return _工事着手予定年月日
            End Get
            Set(ByVal value As Date?)
                _工事着手予定年月日 = value
            End Set
        End Property
        ''' <summary>工事完了予定年月日</summary>
        Public Property 工事完了予定年月日 As Date?
            Get
                ' Nothing means no planned completion date. A value is kept exactly as set, with
                ' no check against the start date.
                Return _工事完了予定年月日
            End Get
            Set(ByVal value As Date?)
                _工事完了予定年月日 = value
            End Set
        End Property
        ''' <summary>特定工程工事終了予定年月日チェック</summary>
        Public Property 特定工程工事終了予定年月日チェック As String
            Get
                ' Unlike most strings here, this field has no initializer and starts as Nothing.
                ' Code that tests it against "" should use String.IsNullOrEmpty to treat Nothing
                ' the same way.
                Return _特定工程工事終了予定年月日チェック
            End Get
            Set(ByVal value As String)
                _特定工程工事終了予定年月日チェック = value
            End Set
        End Property
        ''' <summary>特定工程マスタの内容を表示</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタの内容を表示 As Boolean?
            Get
                ' Tri-state: Nothing, True or False. In a VB If condition, a Nothing Boolean? is
                ' treated as False, so code that needs to tell "unset" from False must check
                ' HasValue.
                Return _特定工程マスタの内容を表示
            End Get
            Set(ByVal value As Boolean?)
                _特定工程マスタの内容を表示 = value
            End Set
        End Property
        ''' <summary>特定工程マスタグループ</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタグループ As String
            Get
                ' Starts as Nothing. This property and 特定工程マスタの内容を表示 carry ExcludeInputCheck, but
                ' the neighbouring 特定工程工事終了予定年月日チェック does not.
                Return _特定工程マスタグループ
            End Get
            Set(ByVal value As String)
                _特定工程マスタグループ = value
            End Set
        End Property
        ''' <summary>特定工程工事終了予定年月日</summary>
        Public Property 特定工程工事終了予定年月日 As List(Of 特定工程工事終了予定年月日)
            Get
                ' Starts as an empty list of 特定工程工事終了予定年月日 entries. The list's order and length
                ' are whatever the caller builds.
                Return _特定工程工事終了予定年月日
            End Get
            Set(ByVal value As List(Of 特定工程工事終了予定年月日))
                _特定工程工事終了予定年月日 = value
            End Set
        End Property

        ''' <summary>備考</summary>
        Public Property 備考 As 確認申請書_昇降機_第二面_備考
            Get
                ' The elevator remarks class holds previous-confirmation details as well as free
                ' text, unlike the building page's 備考.
                Return _備考
            End Get
            Set(ByVal value As 確認申請書_昇降機_第二面_備考)
                _備考 = value
            End Set
        End Property
#End Region

    End Class


    ''' <summary>確認申請書(昇降機) 第二面 備考</summary>
    Public Class 確認申請書_昇降機_第二面_備考

#Region "フィールド"
        ''' <summary>検査機関</summary>
        Dim _検査機関 As String
        ''' <summary>確認済証番号</summary>
        Dim _確認済証番号 As String = String.Empty
        ''' <summary>確認済証交付年月日</summary>
        Dim _確認済証交付年月日 As Date?
        ''' <summary>確認済証交付者</summary>
        Dim _確認済証交付者 As String = String.Empty
        ''' <summary>備考</summary>
        Dim _備考 As String = String.Empty
        ''' <summary>変更概要</summary>
        Dim _変更概要 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>検査機関</summary>
        Public Property 検査機関 As String
            Get
                ' Starts as Nothing because the field has no initializer, while 確認済証番号 and the
                ' other strings in this class start as String.Empty.
                Return _検査機関
            End Get
            Set(ByVal value As String)
                _検査機関 = value
            End Set
        End Property
        ''' <summary>確認済証番号</summary>
        Public Property 確認済証番号 As String
            Get
                Return _確認済証番号
            End Get
            Set(ByVal value As String)
                _確認済証番号 = value
            End Set
        End Property
        ''' <summary>確認済証交付年月日</summary>
        Public Property 確認済証交付年月日 As Date?
            Get
                ' Nothing until an issue date is entered, so it must be guarded with HasValue
                ' before .Value is read.
                Return _確認済証交付年月日
            End Get
            Set(ByVal value As Date?)
                _確認済証交付年月日 = value
            End Set
        End Property
        ''' <summary>確認済証交付者</summary>
        Public Property 確認済証交付者 As String
            Get
                ' A single string for the issuer, whereas 計画変更 splits the issuer into 機関名 and
                ' 代表者名.
                Return _確認済証交付者
            End Get
            Set(ByVal value As String)
                _確認済証交付者 = value
            End Set
        End Property
        ''' <summary>備考</summary>
        Public Property 備考 As String
            Get
                Return _備考
            End Get
            Set(ByVal value As String)
                _備考 = value
            End Set
        End Property
        ''' <summary>変更概要</summary>
        Public Property 変更概要 As String
            Get
                ' Free text that sits beside 備考 in the same class. The two are stored separately
                ' and never merged.
                Return _変更概要
            End Get
            Set(ByVal value As String)
                _変更概要 = value
            End Set
        End Property
#End Region

    End Class


    ''' <summary>確認申請書(昇降機) 第二面 設置する建築物または工作物</summary>
    Public Class 確認申請書_昇降機_第二面_設置する建築物または工作物

#Region "フィールド"
        ''' <summary>郵便番号</summary>
        Dim _郵便番号 As String = String.Empty
        ''' <summary>所在地_都道府県</summary>
        Dim _所在地_都道府県 As String = String.Empty
        ''' <summary>所在地_市区郡</summary>
        Dim _所在地_市区郡 As String = String.Empty
        ''' <summary>所在地_区町村</summary>
        Dim _所在地_区町村 As String = String.Empty
        ''' <summary>所在地_番地</summary>
        Dim _所在地_番地 As String = String.Empty
        ''' <summary>名称のフリガナ</summary>
        Dim _名称のフリガナ As String = String.Empty
        ''' <summary>名称</summary>
        Dim _名称 As String = String.Empty
        ''' <summary>用途</summary>
        Dim _用途 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>郵便番号</summary>
        Public Property 郵便番号 As String
            Get
                ' The postal code is held as a string so that leading zeros and any hyphen stay
                ' exactly as entered.
                Return _郵便番号
            End Get
            Set(ByVal value As String)
                _郵便番号 = value
            End Set
        End Property
        ''' <summary>所在地_都道府県</summary>
        Public Property 所在地_都道府県 As String
            Get
                Return _所在地_都道府県
            End Get
            Set(ByVal value As String)
                _所在地_都道府県 = value
            End Set
        End Property
        ''' <summary>所在地_市区郡</summary>
        Public Property 所在地_市区郡 As String
            Get
                Return _所在地_市区郡
            End Get
            Set(ByVal value As String)
                _所在地_市区郡 = value
            End Set
        End Property
        ''' <summary>所在地_区町村</summary>
        Public Property 所在地_区町村 As String
            Get
                Return _所在地_区町村
            End Get
            Set(ByVal value As String)
                _所在地_区町村 = value
            End Set
        End Property
        ''' <summary>所在地_番地</summary>
        Public Property 所在地_番地 As String
            Get
                Return _所在地_番地
            End Get
            Set(ByVal value As String)
                _所在地_番地 = value
            End Set
        End Property
        ''' <summary>名称のフリガナ</summary>
        Public Property 名称のフリガナ As String
            Get
                Return _名称のフリガナ
            End Get
            Set(ByVal value As String)
                _名称のフリガナ = value
            End Set
        End Property
        ''' <summary>名称</summary>
        Public Property 名称 As String
            Get
                ' 名称 and 名称のフリガナ are independent strings. Setting one does not fill or check the
                ' other.
                Return _名称
            End Get
            Set(ByVal value As String)
                _名称 = value
            End Set
        End Property
        ''' <summary>用途</summary>
        Public Property 用途 As String
            Get
                Return _用途
            End Get
            Set(ByVal value As String)
                _用途 = value
            End Set
        End Property
#End Region

    End Class


    ''' <summary>確認申請書(昇降機以外の建築設備)</summary>
    Public Class 確認申請書_昇降機以外の建築設備

#Region "フィールド"
        ''' <summary>第一面</summary>
        Dim _第一面 As New 申請書_表紙
        ''' <summary>第二面</summary>
        Dim _第二面 As New 確認申請書_昇降機以外の建築設備_第二面
#End Region

#Region "プロパティ"
        ''' <summary>第一面</summary>
        Public Property 第一面 As 申請書_表紙
            Get
                ' Has the same shape as 確認申請書_昇降機: the shared cover class plus its own second
                ' page, both created when the form is built.
                Return _第一面
            End Get
            Set(ByVal value As 申請書_表紙)
                _第一面 = value
            End Set
        End Property
        ''' <summary>第二面</summary>
        Public Property 第二面 As 確認申請書_昇降機以外の建築設備_第二面
            Get
                Return _第二面
            End Get
            Set(ByVal value As 確認申請書_昇降機以外の建築設備_第二面)
                _第二面 = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>確認申請書(昇降機以外の建築設備) 第二面</summary>
    Public Class 確認申請書_昇降機以外の建築設備_第二面

#Region "第二面列"
        ''' <summary>設置者</summary>
        Dim _設置者 As New 建築主_設置者_築造主
        ''' <summary>その他の設置者</summary>
        Dim _その他の設置者 As New List(Of 建築主_設置者_築造主)
        ''' <summary>代理者</summary>
        Dim _代理者 As New 代理者_設計者_工事監理者
        ''' <summary>設計者</summary>
        Dim _設計者 As New 代理者_設計者_工事監理者
        ''' <summary>その他の設計者</summary>
        Dim _その他の設計者 As New List(Of 代理者_設計者_工事監理者)
        ''' <summary>工事施工者</summary>
        Dim _工事施工者 As New 工事施工者
        ''' <summary>その他の工事施工者</summary>
        Dim _その他の工事施工者 As New List(Of 工事施工者)
        ''' <summary>設置する建築物</summary>
        Dim _設置する建築物 As New 確認申請書_昇降機以外の建築設備_第二面_設置する建築物
        ''' <summary>建築設備の概要</summary>
        Dim _建築設備の概要 As New 確認申請書_昇降機以外の建築設備_第二面_建築設備の概要
        ''' <summary>工事着手予定年月日</summary>
        Dim _工事着手予定年月日 As Date?
        ''' <summary>工事完了予定年月日</summary>
        Dim _工事完了予定年月日 As Date?
        ''' <summary>特定工程工事終了予定年月日チェック</summary>
        Dim _特定工程工事終了予定年月日チェック As String
        ''' <summary>特定工程マスタの内容を表示</summary>
        Dim _特定工程マスタの内容を表示 As Boolean?
        ''' <summary>特定工程マスタグループ</summary>
        Dim _特定工程マスタグループ As String
        ''' <summary>特定工程工事終了予定年月日</summary>
        Dim _特定工程工事終了予定年月日 As New List(Of 特定工程工事終了予定年月日)
        ''' <summary>備考</summary>
        Dim _備考 As New 確認申請書_昇降機以外の建築設備_第二面_備考
#End Region

#Region "プロパティ"
        ''' <summary>設置者</summary>
        Public Property 設置者 As 建築主_設置者_築造主
            Get
                ' The first 設置者 is held here and the rest in その他の設置者, matching the elevator page's
                ' layout.
                Return _設置者
            End Get
            Set(ByVal value As 建築主_設置者_築造主)
                _設置者 = value
            End Set
        End Property
        ''' <summary>その他の設置者</summary>
        Public Property その他の設置者 As List(Of 建築主_設置者_築造主)
            Get
                Return _その他の設置者
            End Get
            Set(ByVal value As List(Of 建築主_設置者_築造主))
                _その他の設置者 = value
            End Set
        End Property
        ''' <summary>代理者</summary>
        Public Property 代理者 As 代理者_設計者_工事監理者
            Get
                Return _代理者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _代理者 = value
            End Set
        End Property
        ''' <summary>設計者</summary>
        Public Property 設計者 As 代理者_設計者_工事監理者
            Get
                Return _設計者
            End Get
            Set(ByVal value As 代理者_設計者_工事監理者)
                _設計者 = value
            End Set
        End Property
        ''' <summary>その他の設計者</summary>
        Public Property その他の設計者 As List(Of 代理者_設計者_工事監理者)
            Get
                Return _その他の設計者
            End Get
            Set(ByVal value As List(Of 代理者_設計者_工事監理者))
                _その他の設計者 = value
            End Set
        End Property
        ''' <summary>工事施工者</summary>
        Public Property 工事施工者 As 工事施工者
            Get
                Return _工事施工者
            End Get
            Set(ByVal value As 工事施工者)
                _工事施工者 = value
            End Set
        End Property
        ''' <summary>その他の工事施工者</summary>
        Public Property その他の工事施工者 As List(Of 工事施工者)
            Get
                Return _その他の工事施工者
            End Get
            Set(ByVal value As List(Of 工事施工者))
                _その他の工事施工者 = value
            End Set
        End Property
        ''' <summary>設置する建築物</summary>
        Public Property 設置する建築物 As 確認申請書_昇降機以外の建築設備_第二面_設置する建築物
            Get
                ' 確認申請書_昇降機以外の建築設備_第二面_設置する建築物 has the same members as the elevator site class but
                ' is a distinct type, so instances cannot be assigned across the two pages.
                Return _設置する建築物
            End Get
            Set(ByVal value As 確認申請書_昇降機以外の建築設備_第二面_設置する建築物)
                _設置する建築物 = value
            End Set
        End Property
        ''' <summary>建築設備の概要</summary>
        Public Property 建築設備の概要 As 確認申請書_昇降機以外の建築設備_第二面_建築設備の概要
            Get
                ' A single summary object with no companion list, unlike 昇降機の概要 on the elevator
                ' page. Its text is reached as 建築設備の概要.建築設備の概要.
                Return _建築設備の概要
            End Get
            Set(ByVal value As 確認申請書_昇降機以外の建築設備_第二面_建築設備の概要)
                _建築設備の概要 = value
            End Set
        End Property
        ''' <summary>工事着手予定年月日</summary>
        Public Property 工事着手予定年月日 As Date?
            Get
                Return _工事着手予定年月日
            End Get
            Set(ByVal value As Date?)
                _工事着手予定年月日 = value
            End Set
        End Property
        ''' <summary>工事完了予定年月日</summary>
        Public Property 工事完了予定年月日 As Date?
            Get
                Return _工事完了予定年月日
            End Get
            Set(ByVal value As Date?)
                _工事完了予定年月日 = value
            End Set
        End Property
        ''' <summary>特定工程工事終了予定年月日チェック</summary>
        Public Property 特定工程工事終了予定年月日チェック As String
            Get
                ' Starts as Nothing, just as on the elevator page, while the surrounding date
                ' fields start as Nothing through Date?.
                Return _特定工程工事終了予定年月日チェック
            End Get
            Set(ByVal value As String)
                _特定工程工事終了予定年月日チェック = value
            End Set
        End Property
        ''' <summary>特定工程マスタの内容を表示</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタの内容を表示 As Boolean?
            Get
                ' The same tri-state Boolean? as on the elevator page. Nothing and False behave
                ' alike in an If test.
                Return _特定工程マスタの内容を表示
            End Get
            Set(ByVal value As Boolean?)
                _特定工程マスタの内容を表示 = value
            End Set
        End Property
        ''' <summary>特定工程マスタグループ</summary>
        <ExcludeInputCheck>
        Public Property 特定工程マスタグループ As String
            Get
                Return _特定工程マスタグループ
            End Get
            Set(ByVal value As String)
                _特定工程マスタグループ = value
            End Set
        End Property
        ''' <summary>特定工程工事終了予定年月日</summary>
        Public Property 特定工程工事終了予定年月日 As List(Of 特定工程工事終了予定年月日)
            Get
                ' Starts as an empty list. Replacing it swaps the reference rather than copying
                ' the items.
                Return _特定工程工事終了予定年月日
            End Get
            Set(ByVal value As List(Of 特定工程工事終了予定年月日))
                _特定工程工事終了予定年月日 = value
            End Set
        End Property
        ''' <summary>備考</summary>
        Public Property 備考 As 確認申請書_昇降機以外の建築設備_第二面_備考
            Get
                Return _備考
            End Get
            Set(ByVal value As 確認申請書_昇降機以外の建築設備_第二面_備考)
                _備考 = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>確認申請書(昇降機以外の建築設備) 第二面 備考'''</summary>
    Public Class 確認申請書_昇降機以外の建築設備_第二面_備考

#Region "フィールド"
        ''' <summary>備考</summary>
        Dim _備考 As String = String.Empty
        ''' <summary>変更概要</summary>
        Dim _変更概要 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>備考</summary>
        Public Property 備考 As String
            Get
                ' Both strings in this class start as String.Empty, so a new remarks object reads
                ' as "" on both.
                Return _備考
            End Get
            Set(ByVal value As String)
                _備考 = value
            End Set
        End Property
        ''' <summary>変更概要</summary>
        Public Property 変更概要 As String
            Get
                Return _変更概要
            End Get
            Set(ByVal value As String)
                _変更概要 = value
            End Set
        End Property
#End Region

    End Class


    ''' <summary>確認申請書(昇降機以外の建築設備) 第二面 建築設備の概要</summary>
    Public Class 確認申請書_昇降機以外の建築設備_第二面_建築設備の概要

#Region "フィールド"
        ''' <summary>建築設備の概要</summary>
        Dim _建築設備の概要 As String = String.Empty
        ''' <summary>認証番号</summary>
        Dim _認証番号 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>建築設備の概要</summary>
        Public Property 建築設備の概要 As String
            Get
                Return _建築設備の概要
            End Get
            Set(ByVal value As String)
                _建築設備の概要 = value
            End Set
        End Property
        ''' <summary>認証番号</summary>
        Public Property 認証番号 As String
            Get
                ' 認証番号 is held as free text beside the summary, with no format applied in this
                ' class.
                Return _認証番号
            End Get
            Set(ByVal value As String)
                _認証番号 = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>確認申請書(昇降機以外の建築設備) 第二面 設置する建築物'''</summary>
    Public Class 確認申請書_昇降機以外の建築設備_第二面_設置する建築物

#Region "フィールド"
        ''' <summary>郵便番号</summary>
        Dim _郵便番号 As String = String.Empty
        ''' <summary>所在地_都道府県</summary>
        Dim _所在地_都道府県 As String = String.Empty
        ''' <summary>所在地_市区郡</summary>
        Dim _所在地_市区郡 As String = String.Empty
        ''' <summary>所在地_区町村</summary>
        Dim _所在地_区町村 As String = String.Empty
        ''' <summary>所在地_番地</summary>
        Dim _所在地_番地 As String = String.Empty
        ''' <summary>名称のフリガナ</summary>
        Dim _名称のフリガナ As String = String.Empty
        ''' <summary>名称</summary>
        Dim _名称 As String = String.Empty
        ''' <summary>用途</summary>
        Dim _用途 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>郵便番号</summary>
        Public Property 郵便番号 As String
            Get
                ' Kept as a string starting at String.Empty, following the same rule as the
                ' elevator site's postal code.
                Return _郵便番号
            End Get
            Set(ByVal value As String)
                _郵便番号 = value
            End Set
        End Property
        ''' <summary>所在地_都道府県</summary>
        Public Property 所在地_都道府県 As String
            Get
                Return _所在地_都道府県
            End Get
            Set(ByVal value As String)
                _所在地_都道府県 = value
            End Set
        End Property
        ''' <summary>所在地_市区郡</summary>
        Public Property 所在地_市区郡 As String
            Get
                Return _所在地_市区郡
            End Get
            Set(ByVal value As String)
                _所在地_市区郡 = value
            End Set
        End Property
        ''' <summary>所在地_区町村</summary>
        Public Property 所在地_区町村 As String
            Get
                Return _所在地_区町村
            End Get
            Set(ByVal value As String)
                _所在地_区町村 = value
            End Set
        End Property
        ''' <summary>所在地_番地</summary>
        Public Property 所在地_番地 As String
            Get
                Return _所在地_番地
            End Get
            Set(ByVal value As String)
                _所在地_番地 = value
            End Set
        End Property
        ''' <summary>名称のフリガナ</summary>
        Public Property 名称のフリガナ As String
            Get
                Return _名称のフリガナ
            End Get
            Set(ByVal value As String)
                _名称のフリガナ = value
            End Set
        End Property
        ''' <summary>名称</summary>
        Public Property 名称 As String
            Get
                Return _名称
            End Get
            Set(ByVal value As String)
                _名称 = value
            End Set
        End Property
        ''' <summary>用途</summary>
        Public Property 用途 As String
            Get
                Return _用途
            End Get
            Set(ByVal value As String)
                _用途 = value
            End Set
        End Property
#End Region

    End Class

    ''' <summary>築造計画概要書</summary>
    Public Class 築造計画概要書
        ''' <summary>見取図_配置図</summary>
        Dim _見取図_配置図 As New 見取図_配置図
        ''' <summary>見取図_配置図</summary>
        Public Property 見取図_配置図 As 見取図_配置図
            Get
                ' 築造計画概要書 holds only the 見取図_配置図 object, which is created eagerly so callers can
                ' fill it in place.
                Return _見取図_配置図
            End Get
            Set(ByVal value As 見取図_配置図)
                _見取図_配置図 = value
            End Set
        End Property
    End Class


    ''' <summary>計画変更</summary>
    Public Class 計画変更

#Region "フィールド"
        ''' <summary>検査機関</summary>
        Dim _検査機関 As String
        ''' <summary>確認済証番号</summary>
        Dim _確認済証番号 As String = String.Empty
        ''' <summary>確認済証交付年月日</summary>
        Dim _確認済証交付年月日 As Date?
        ''' <summary>確認済証交付者_機関名</summary>
        Dim _確認済証交付者_機関名 As String = String.Empty
        ''' <summary>確認済証交付者_代表者名</summary>
        Dim _確認済証交付者_代表者名 As String = String.Empty
        ''' <summary>計画変更の概要</summary>
        Dim _計画変更の概要 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>検査機関</summary>
        Public Property 検査機関 As String
            Get
                ' This field has no initializer, so it starts as Nothing, while the other strings
                ' in 計画変更 start as String.Empty.
                Return _検査機関
            End Get
            Set(ByVal value As String)
                _検査機関 = value
            End Set
        End Property
        ''' <summary>確認済証番号</summary>
        Public Property 確認済証番号 As String
            Get
                Return _確認済証番号
            End Get
            Set(ByVal value As String)
                _確認済証番号 = value
            End Set
        End Property
        ''' <summary>確認済証交付年月日</summary>
        Public Property 確認済証交付年月日 As Date?
            Get
                ' A nullable issue date. Nothing means the date has not been entered.
                Return _確認済証交付年月日
            End Get
            Set(ByVal value As Date?)
                _確認済証交付年月日 = value
            End Set
        End Property
        ''' <summary>確認済証交付者_機関名</summary>
        Public Property 確認済証交付者_機関名 As String
            Get
                Return _確認済証交付者_機関名
            End Get
            Set(ByVal value As String)
                _確認済証交付者_機関名 = value
            End Set
        End Property
        ''' <summary>確認済証交付者_代表者名</summary>
        Public Property 確認済証交付者_代表者名 As String
            Get
                ' The issuer is split into 機関名 and 代表者名, and each can be set without the other.
                Return _確認済証交付者_代表者名
            End Get
            Set(ByVal value As String)
                _確認済証交付者_代表者名 = value
            End Set
        End Property
        ''' <summary>計画変更の概要</summary>
        Public Property 計画変更の概要 As String
            Get
                ' Free text describing the plan change. Like the other strings here, it is stored
                ' as given.
                Return _計画変更の概要
            End Get
            Set(ByVal value As String)
                _計画変更の概要 = value
            End Set
        End Property
#End Region

    End Class
#End Region

#Region "その他"
    ''' <summary>許可 認定等</summary>
    Public Class 許可_認定等
        Implements IIndexable

#Region "フィールド"
        ''' <summary>No</summary>
        Dim _番号 As Integer?
        ''' <summary>法令</summary>
        Dim _法令 As String = String.Empty
        ''' <summary>条項</summary>
        Dim _その条項 As String = String.Empty
        ''' <summary>許可番号</summary>
        Dim _許可番号 As String = String.Empty
        ''' <summary>日付</summary>
        Dim _日付 As Date?
        ''' <summary>備考内容</summary>
        Dim _備考内容 As String = String.Empty
#End Region

#Region "プロパティ"
        ''' <summary>番号</summary>
        Public Property 番号 As Integer? Implements IIndexable.番号
            Get
                ' This is the IIndexable.番号 implementation. It is nullable, so an unnumbered
                ' entry returns Nothing here, not zero.
                Return _番号
            End Get
            Set(ByVal value As Integer?)
                ' Accepts Nothing or any Integer, including zero and negative values, and this
                ' class performs no range or uniqueness check.
                _番号 = value
            End Set
        End Property
        ''' <summary>法令</summary>
        Public Property 法令 As String
            Get
                ' 法令 is one of the four strings that IsEmpty tests with String.IsNullOrEmpty.
                Return _法令
            End Get
            Set(ByVal value As String)
                _法令 = value
            End Set
        End Property
        ''' <summary>条項</summary>
        Public Property その条項 As String
            Get
                Return _その条項
            End Get
            Set(ByVal value As String)
                _その条項 = value
            End Set
        End Property
        ''' <summary>許可番号</summary>
        Public Property 許可番号 As String
            Get
                Return _許可番号
            End Get
            Set(ByVal value As String)
                _許可番号 = value
            End Set
        End Property
        ''' <summary>日付</summary>
        Public Property 日付 As Date?
            Get
                ' Together with the four strings, 日付 decides IsEmpty: any value here makes the
                ' entry non-empty.
                Return _日付
            End Get
            Set(ByVal value As Date?)
                _日付 = value
            End Set
        End Property
        ''' <summary>備考内容</summary>
        Public Property 備考内容 As String
            Get
                Return _備考内容
            End Get
            Set(ByVal value As String)
                _備考内容 = value
            End Set
        End Property
#End Region

        ''' <summary>空の内容かどうか確認する</summary>
        ''' <returns>空ならtrue</returns>
        Public Function IsEmpty() As Boolean Implements IIndexable.IsEmpty
            ' Returns True only when 法令, その条項, 許可番号 and 備考内容 are all Nothing or "" and 日付 has no
            ' value. 番号 is not examined, so a row numbered 2 with nothing else filled is still
            ' empty. A row whose strings are all "" but whose 日付 has a value returns False.
            ' AndAlso stops at the first filled field.
            Return _
                String.IsNullOrEmpty(法令) AndAlso
                String.IsNullOrEmpty(その条項) AndAlso
                String.IsNullOrEmpty(許可番号) AndAlso
                Not 日付.HasValue AndAlso
                String.IsNullOrEmpty(備考内容)
        End Function

    End Class
#End Region

End Namespace
