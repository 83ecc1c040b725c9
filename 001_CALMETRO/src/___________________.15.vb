''' <summary>
''' A user control for the second page of a completion inspection application, which edits the
''' parties and remarks held in a 完了検査申請書 object. The constructor copies that object's sections into
''' one input subform per party and wires callbacks. Subforms use the callbacks to switch to the
''' matching "other" tab or to pull another subform's current values for copying. Each tab's Leave
''' handler writes its subforms back into the same object. The main tab's handler also pushes
''' changed 工事監理者 name and office fields to the first page.
''' </summary>
Public Class 申請書作成画面_完了検査申請書_第二面
    Inherits MasterControl

#Region " クラス変数 "
    ''' <summary>
    ''' Backing field for the property below. The constructor sets it, Load reads its first page,
    ''' and every Leave handler writes into its second page.
    ''' </summary>
    Private _完了検査申請書 As Entity.完了検査申請書
#End Region

#Region " プロパティ "
    Public Property 完了検査申請書 As Entity.完了検査申請書
        Get
            Return _完了検査申請書
        End Get
        Set(value As Entity.完了検査申請書)
            _完了検査申請書 = value
        End Set
    End Property
#End Region

#Region " コンストラクタ "
    Public Sub New()
        ' Chains to the main constructor with a new entity, so the form opens with whatever that
        ' entity starts with.
        Me.New(New Entity.申請書_完了検査申請書)
    End Sub

    ''' <summary>
    ''' InitializeComponent must run before anything else, since every subform used below is created
    ''' there. Each subform then gets its callbacks, its values from the second page, and the 区分
    ''' from the entity's basic information.
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_完了検査申請書)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        完了検査申請書 = entity.完了検査申請書

        入力フォーム_建築主.Event_他の建築主を入力 = AddressOf Event_他の建築主を入力
        入力フォーム_建築主.SetValues(完了検査申請書.第二面.建築主_設置者又は築造主)
        入力フォーム_建築主.区分 = entity.基本情報.区分
        入力フォーム_代理者.SetValues(完了検査申請書.第二面.代理者)
        入力フォーム_代理者.区分 = entity.基本情報.区分
        入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力
        入力フォーム_設計者.SetValues(完了検査申請書.第二面.設計者)
        入力フォーム_設計者.区分 = entity.基本情報.区分
        入力フォーム_建築設備の設計に関し意見を聴いた者.Event_その他の建築設備の設計に関し意見を聴いた者を入力 = AddressOf Event_その他の建築設備の設計に関し意見を聴いた者を入力
        入力フォーム_建築設備の設計に関し意見を聴いた者.SetValues(完了検査申請書.第二面.建築設備の工事監理に関し意見を聴いた者)
        入力フォーム_建築設備の設計に関し意見を聴いた者.区分 = entity.基本情報.区分
        入力フォーム_工事監理者.Event_代理者の内容を工事監理者にコピー = AddressOf Event_代理者の内容を工事監理者にコピー
        入力フォーム_工事監理者.Event_設計者の内容を工事監理者にコピー = AddressOf Event_設計者の内容を工事監理者にコピー
        入力フォーム_工事監理者.Event_その他の工事監理者を入力 = AddressOf Event_その他の工事監理者を入力
        入力フォーム_工事監理者.SetValues(完了検査申請書.第二面.工事監理者)
        入力フォーム_工事監理者.区分 = entity.基本情報.区分
        入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力
        入力フォーム_工事施工者.SetValues(完了検査申請書.第二面.工事施工者)
        入力フォーム_工事施工者.区分 = entity.基本情報.区分
        入力フォーム_工事施工者.Event_代理者の内容を工事施工者にコピー = AddressOf Event_代理者の内容を工事施工者にコピー
        入力フォーム_工事施工者.Event_設計者の内容を工事施工者にコピー = AddressOf Event_設計者の内容を工事施工者にコピー
        ' The two remark boxes are filled directly rather than through a subform. They are read
        ' back only in the main tab's Leave handler.
        TextBox_備考_建築物の名称又は工事名.Text = 完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
        TextBox_備考_備考.Text = 完了検査申請書.第二面.備考.備考

        入力フォーム_他の建築主.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる建築主の内容をコピー
        入力フォーム_他の建築主.SetValues(完了検査申請書.第二面.その他の建築主_設置者又は築造主)
        入力フォーム_他の建築主.区分 = entity.基本情報.区分
        入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        入力フォーム_その他の設計者.SetValues(完了検査申請書.第二面.その他の設計者)
        入力フォーム_その他の設計者.区分 = entity.基本情報.区分
        入力フォーム_その他の工事監理者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる工事監理者の内容をコピー
        入力フォーム_その他の工事監理者.SetValues(完了検査申請書.第二面.その他の工事監理者)
        入力フォーム_その他の工事監理者.区分 = entity.基本情報.区分
        入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー = AddressOf Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー
        入力フォーム_その他の建築設備の設計に関し意見を聴いた者.SetValues(完了検査申請書.第二面.その他の建築設備の工事監理に関し意見を聴いた者)
        入力フォーム_その他の建築設備の設計に関し意見を聴いた者.区分 = entity.基本情報.区分
        入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー
        入力フォーム_他の工事施工者.SetValues(完了検査申請書.第二面.その他の工事施工者)
        入力フォーム_他の工事施工者.区分 = entity.基本情報.区分

        ' When the first page says the inspected item is not a building, the contractor subform is
        ' switched with Not建築物. Load separately shows that subform's copy-button panel in this
        ' same case.
        If entity.完了検査申請書.第一面.検査を申請する建築物等.建築物 = False Then
            入力フォーム_工事施工者.Not建築物()
        End If
    End Sub
#End Region

#Region " メソッド "
    ''' <summary>
    ''' Sets the initial focus, then adjusts button visibility from values fixed by the constructor.
    ''' </summary>
    Private Sub 申請書作成画面_完了検査申請書_第二面_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            '最初にフォーカスがあたる場所を設定
            Me.ActiveControl = 入力フォーム_建築主.TextBox_会社名フリガナ

            ' The 区分 here is the one the constructor copied from entity.基本情報. The non-building
            ' branch also hides the header panel. The building branch only shows the two buttons,
            ' so the header keeps its designer setting.
            If 入力フォーム_建築設備の設計に関し意見を聴いた者.区分 <> GlobalConst.区分.建築物 Then
                入力フォーム_建築設備の設計に関し意見を聴いた者.Button_参照.Visible = False
                入力フォーム_建築設備の設計に関し意見を聴いた者.Button_登録.Visible = False
                入力フォーム_建築設備の設計に関し意見を聴いた者.Panel_ヘッダ.Visible = False
                '建築物以外の場合の非表示設定
            Else
                入力フォーム_建築設備の設計に関し意見を聴いた者.Button_参照.Visible = True
                入力フォーム_建築設備の設計に関し意見を聴いた者.Button_登録.Visible = True
                '建築物の場合の表示設定
            End If

            '工事種別が建築物の場合
            If _完了検査申請書.第一面.検査を申請する建築物等.建築物 Then
                入力フォーム_工事施工者.FlowLayoutPanel_コピーボタン.Visible = False
            Else
                入力フォーム_工事施工者.FlowLayoutPanel_コピーボタン.Visible = True
                入力フォーム_工事施工者.Button_代表となる工事施工者の内容をコピー.Visible = False
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

#Region " イベント（入力フォームから要求されたイベント） "
    Private Sub Event_他の建築主を入力()
        Try
            ' Called back by the main tab's subforms. These handlers select the target page by its
            ' Name, so renaming a tab page in the designer keeps them working.
            Me.TabControl_完了検査申請書_第二面.SelectTab(Me.TabPage_他の建築主_設置者又は築造主.Name)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_その他の設計者を入力()
        Try
            Me.TabControl_完了検査申請書_第二面.SelectTab(Me.TabPage_その他の設計者.Name)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_その他の建築設備の設計に関し意見を聴いた者を入力()
        Try
            Me.TabControl_完了検査申請書_第二面.SelectTab(Me.TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Name)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_その他の工事監理者を入力()
        Try
            Me.TabControl_完了検査申請書_第二面.SelectTab(Me.TabPage_その他の工事監理者.Name)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub Event_他の工事施工者を入力()
        Try
            Me.TabControl_完了検査申請書_第二面.SelectTab(Me.TabPage_他の工事施工者.Name)
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        ' The copy callbacks return the source subform's GetValues at the moment of the call, not
        ' what is stored in 完了検査申請書. Copying therefore reflects edits not yet written back by a
        ' Leave handler.
        Return 入力フォーム_代理者.GetValues
    End Function

    Private Function Event_代理者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues
    End Function

    Private Function Event_設計者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues
    End Function

    Private Function Event_代表となる建築主の内容をコピー() As Entity.建築主_設置者_築造主
        Return 入力フォーム_建築主.GetValues()
    End Function

    ''' <summary>
    ''' Wired to the その他の設計者 subform's generic 代表となる設計者_工事監理者 event. The 工事監理者 version below is
    ''' wired to the same event on the other-supervisor subform.
    ''' </summary>
    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues()
    End Function

    Private Function Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー() As Entity.建築設備の設計に関し意見を聴いた者
        Return Me.入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues()
    End Function

    Private Function Event_代表となる工事監理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_工事監理者.GetValues()
    End Function

    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return Me.入力フォーム_工事施工者.GetValues()
    End Function

    Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues()
    End Function

    Private Function Event_設計者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues()
    End Function

#End Region

#Region " 抜け  "
    ''' <summary>
    ''' Snapshots the stored supervisor name and office before the overwrite, so changes made on
    ''' this tab can be told apart from the earlier value.
    ''' </summary>
    Private Sub TabPage_建築主等の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_建築主_設置者又は築造主等の概要.Leave
        Try
            Dim str_工事監理者氏名 As String = 完了検査申請書.第二面.工事監理者.氏名
            Dim str_工事監理者会社名 As String = 完了検査申請書.第二面.工事監理者.建築士事務所名_事務所名

            完了検査申請書.第二面.建築主_設置者又は築造主 = 入力フォーム_建築主.GetValues
            完了検査申請書.第二面.代理者 = 入力フォーム_代理者.GetValues
            完了検査申請書.第二面.設計者 = 入力フォーム_設計者.GetValues
            完了検査申請書.第二面.建築設備の工事監理に関し意見を聴いた者 = 入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues
            完了検査申請書.第二面.工事監理者 = 入力フォーム_工事監理者.GetValues
            完了検査申請書.第二面.工事施工者 = 入力フォーム_工事施工者.GetValues
            完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = TextBox_備考_建築物の名称又は工事名.Text
            完了検査申請書.第二面.備考.備考 = TextBox_備考_備考.Text

            ' Only a change propagates to the first page. If the stored name was A and the subform
            ' now gives B, the first page's name becomes B. If it is still A, the first page keeps
            ' its own value even when that differs.
            If 完了検査申請書.第二面.工事監理者.建築士事務所名_事務所名 <> str_工事監理者会社名 Then
                完了検査申請書.第一面.工事監理者.建築士事務所名_事務所名 = 完了検査申請書.第二面.工事監理者.建築士事務所名_事務所名
            End If

            If 完了検査申請書.第二面.工事監理者.氏名 <> str_工事監理者氏名 Then
                完了検査申請書.第一面.工事監理者.氏名 = 完了検査申請書.第二面.工事監理者.氏名
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The remaining Leave handlers each write back only their own "other parties" section. Data
    ''' typed on a tab reaches the object only after focus leaves that tab.
    ''' </summary>
    Private Sub TabPage_他の建築主_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の建築主_設置者又は築造主.Leave
        Try
            完了検査申請書.第二面.その他の建築主_設置者又は築造主 = 入力フォーム_他の建築主.GetValues
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            完了検査申請書.第二面.その他の設計者 = 入力フォーム_その他の設計者.GetValues
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の建築設備の設計に関し意見を聴いた者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Leave
        Try
            完了検査申請書.第二面.その他の建築設備の工事監理に関し意見を聴いた者 = 入力フォーム_その他の建築設備の設計に関し意見を聴いた者.GetValues
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の工事監理者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の工事監理者.Leave
        Try
            完了検査申請書.第二面.その他の工事監理者 = 入力フォーム_その他の工事監理者.GetValues
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の工事施工者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            完了検査申請書.第二面.その他の工事施工者 = 入力フォーム_他の工事施工者.GetValues
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler; the subform's Load needs no extra work here.
    ''' </summary>
    Private Sub 入力フォーム_建築主_Load(sender As System.Object, e As System.EventArgs) Handles 入力フォーム_建築主.Load

    End Sub
#End Region

#End Region
End Class
