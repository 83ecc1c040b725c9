' Edits the second page of an interim inspection application. The constructor takes the 中間検査申請書
' from the given entity and loads each input form from the matching part of 第二面. It gives every
' form the 区分 from 基本情報 and wires the forms' callbacks. Input callbacks switch to the matching
' "other persons" tab, and copy callbacks return another form's current values. Edits go back into
' the entity only when a tab page raises Leave, and leaving the main tab also pushes a changed
' 工事監理者 name or office to 第一面.
Option Explicit On
Option Strict On

''' <summary>
''' 申請書作成画面_中間検査申請書_第二面
''' </summary>
Public Class 申請書作成画面_中間検査申請書_第二面
    Inherits MasterControl

    ''' <summary>
    ''' Shared state for the whole screen: assigned once in the constructor, then overwritten
    ''' section by section by the Leave handlers below.
    ''' </summary>
    Public Property 中間検査申請書 As CALMETRO.Entity.中間検査申請書

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Delegates with a newly created entity, so the main constructor always receives an
        ' instance rather than Nothing.
        Me.New(New CALMETRO.Entity.申請書_中間検査申請書)
    End Sub
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="entity">Entityクラス申請書_中間検査申請書</param>
    Public Sub New(ByVal entity As CALMETRO.Entity.申請書_中間検査申請書)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        中間検査申請書 = entity.中間検査申請書

        ' The form calls this back when its "enter other owners" action fires, and the handler
        ' moves the tab control to the other-owners page.
        Me.入力フォーム_建築主.Event_他の建築主を入力 = AddressOf Event_他の建築主を入力
        Me.入力フォーム_建築主.SetValues(中間検査申請書.第二面.建築主_設置者又は築造主)
        ' Every form receives the same 区分 taken from 基本情報; Load later checks this value on the
        ' equipment-consultant form to decide which controls it shows.
        Me.入力フォーム_建築主.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        Me.入力フォーム_代理者.SetValues(中間検査申請書.第二面.代理者)
        Me.入力フォーム_代理者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        Me.入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        Me.入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力
        Me.入力フォーム_設計者.SetValues(中間検査申請書.第二面.設計者)
        Me.入力フォーム_設計者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Event_その他の建築設備の設計に関し意見を聴いた者を入力 = AddressOf Event_その他の建築設備の設計に関し意見を聴いた者を入力
        ' This form, named for design, is loaded from 建築設備の工事監理に関し意見を聴いた者, and the main tab's
        ' Leave handler writes it back to that same field.
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.SetValues(中間検査申請書.第二面.建築設備の工事監理に関し意見を聴いた者)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        ' The 工事監理者 form has two copy sources, the 代理者 form and the 設計者 form; both return what
        ' those forms currently hold, not what the entity holds.
        Me.入力フォーム_工事監理者.Event_代理者の内容を工事監理者にコピー = AddressOf Event_代理者の内容を工事監理者にコピー
        Me.入力フォーム_工事監理者.Event_設計者の内容を工事監理者にコピー = AddressOf Event_設計者の内容を工事監理者にコピー
        Me.入力フォーム_工事監理者.Event_その他の工事監理者を入力 = AddressOf Event_その他の工事監理者を入力
        Me.入力フォーム_工事監理者.SetValues(中間検査申請書.第二面.工事監理者)
        Me.入力フォーム_工事監理者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        Me.入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力

        Me.入力フォーム_工事施工者.SetValues(中間検査申請書.第二面.工事施工者)
        Me.入力フォーム_工事施工者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)
        ' The two 備考 text boxes are plain TextBoxes and are saved only when the main tab raises
        ' Leave.
        TextBox_備考_建築物の名称又は工事名.Text = 中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
        TextBox_備考_備考.Text = 中間検査申請書.第二面.備考.備考

        ' Each "other" form gets a callback that returns its representative form's live values, so
        ' a copy reflects edits not yet saved to the entity.
        Me.入力フォーム_他の建築主.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる建築主の内容をコピー
        Me.入力フォーム_他の建築主.SetValues(中間検査申請書.第二面.その他の建築主_設置者又は築造主)
        Me.入力フォーム_他の建築主.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)

        ' The other-designer and other-supervisor forms expose the same event name, but each is
        ' wired to a different handler, so the copy source depends on which form raises it.
        Me.入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        Me.入力フォーム_その他の設計者.SetValues(中間検査申請書.第二面.その他の設計者)
        Me.入力フォーム_その他の設計者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)

        Me.入力フォーム_その他の工事監理者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる工事監理者の内容をコピー
        Me.入力フォーム_その他の工事監理者.SetValues(中間検査申請書.第二面.その他の工事監理者)
        Me.入力フォーム_その他の工事監理者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)

        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー = AddressOf Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.SetValues(中間検査申請書.第二面.その他の建築設備の工事監理に関し意見を聴いた者)
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)

        Me.入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー
        Me.入力フォーム_他の工事施工者.SetValues(中間検査申請書.第二面.その他の工事施工者)
        Me.入力フォーム_他の工事施工者.区分 = CType(entity.基本情報.区分.Value, GlobalConst.区分)

    End Sub

    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    Private Sub 申請書作成画面_中間検査申請書_第二面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' コントロールを設定する場合、
            ' Loadだと、IME制御がうまく行われない事がある？
            Me.ActiveControl = Me.入力フォーム_建築主.TextBox_会社名フリガナ

            ' When 区分 is not 建築物, the reference and register buttons and the header panel are
            ' hidden; the Else branch shows only the two buttons and leaves the panel's visibility
            ' unchanged.
            If Me.入力フォーム_建築設備の設計に関し意見を聴いた者.区分 <> GlobalConst.区分.建築物 Then
                Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Button_参照.Visible = False
                Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Button_登録.Visible = False
                Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Panel_ヘッダ.Visible = False
            Else
                Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Button_参照.Visible = True
                Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Button_登録.Visible = True
            End If

        Catch ex As Exception
            ' Errors here and in every handler below go to the base class's OnError with True
            ' rather than propagating out of the event.
            OnError(ex, True)
        End Try
    End Sub
    
#Region "他の建築主を入力が押された場合"
    ''' <summary>
    ''' 他の建築主を入力が押された場合
    ''' </summary>
    Private Sub Event_他の建築主を入力()
        Try
            ' The page is selected by its Name string, so renaming the TabPage control keeps this
            ' working, but removing it from the tab control would make the call fail.
            TabControl_中間検査申請書_第二面.SelectTab(TabPage_他の建築主_設置者又は築造主.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "その他の設計者を入力が押された場合"
    ''' <summary>
    ''' その他の設計者を入力が押された場合
    ''' </summary>
    Private Sub Event_その他の設計者を入力()
        Try
            TabControl_中間検査申請書_第二面.SelectTab(TabPage_その他の設計者.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "その他の建築設備の設計に関し意見を聴いた者を入力が押された場合"
    ''' <summary>
    ''' その他の建築設備の設計に関し意見を聴いた者を入力が押された場合
    ''' </summary>
    Private Sub Event_その他の建築設備の設計に関し意見を聴いた者を入力()
        Try
            TabControl_中間検査申請書_第二面.SelectTab(TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "その他の工事監理者を入力が押された場合"
    ''' <summary>
    ''' その他の工事監理者を入力が押された場合
    ''' </summary>
    Private Sub Event_その他の工事監理者を入力()
        Try
            TabControl_中間検査申請書_第二面.SelectTab(TabPage_その他の工事監理者.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "他の工事施工者を入力されたとき"
    ''' <summary>
    ''' 他の工事施工者を入力されたとき
    ''' </summary>
    Private Sub Event_他の工事施工者を入力()
        Try
            TabControl_中間検査申請書_第二面.SelectTab(TabPage_他の工事施工者.Name)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
#End Region

#Region "代理者の内容を設計者にコピー"
    ''' <summary>
    ''' Every copy function below returns the source form's GetValues(); the form that raised the
    ''' callback applies the result to itself.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues()
    End Function
#End Region

#Region "代理者の内容を工事監理者にコピー"
    Private Function Event_代理者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_代理者.GetValues()
    End Function
#End Region

#Region "設計者の内容を工事監理者にコピー"
    Private Function Event_設計者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues()
    End Function
#End Region

#Region "代表となる建築主の内容をコピー"
    Private Function Event_代表となる建築主の内容をコピー() As Entity.建築主_設置者_築造主
        Return Me.入力フォーム_建築主.GetValues()
    End Function
#End Region

#Region "代表となる設計者の内容をコピー"
    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_設計者.GetValues()
    End Function
#End Region

#Region "代表となる建築設備の設計に関し意見を聴いた者の内容をコピー"
    Private Function Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー() As Entity.建築設備の設計に関し意見を聴いた者
        Return Me.入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues
    End Function
#End Region

#Region "代表となる工事監理者の内容をコピー"
    Private Function Event_代表となる工事監理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_工事監理者.GetValues
    End Function
#End Region

#Region "代表となる工事施工者の内容をコピー"
    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return Me.入力フォーム_工事施工者.GetValues
    End Function
#End Region

    ''' <summary>
    ''' The old 工事監理者 name and office are captured before the forms overwrite 第二面, so the
    ''' comparisons below can detect edits made on this tab.
    ''' </summary>
    Private Sub TabPage_建築主等の概要_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_建築主_設置者又は築造主等の概要.Leave
        Try
            Dim businessManName As String = 中間検査申請書.第二面.工事監理者.氏名
            Dim OfficeName As String = 中間検査申請書.第二面.工事監理者.建築士事務所名_事務所名

            中間検査申請書.第二面.建築主_設置者又は築造主 = 入力フォーム_建築主.GetValues()
            中間検査申請書.第二面.代理者 = 入力フォーム_代理者.GetValues()
            中間検査申請書.第二面.設計者 = 入力フォーム_設計者.GetValues()
            中間検査申請書.第二面.建築設備の工事監理に関し意見を聴いた者 = 入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues()
            中間検査申請書.第二面.工事監理者 = 入力フォーム_工事監理者.GetValues()
            中間検査申請書.第二面.工事施工者 = 入力フォーム_工事施工者.GetValues()

            中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = TextBox_備考_建築物の名称又は工事名.Text
            中間検査申請書.第二面.備考.備考 = TextBox_備考_備考.Text

            '２ページ目の工事監理者の情報が変わっていたら１ページ目の内容も変更する
            If 中間検査申請書.第二面.工事監理者.建築士事務所名_事務所名 <> OfficeName Then
                中間検査申請書.第一面.工事監理者.建築士事務所名_事務所名 = 中間検査申請書.第二面.工事監理者.建築士事務所名_事務所名
            End If
            ' Name and office are compared independently. Example: office "A" before and "B" after
            ' copies "B" to 第一面. An unchanged name leaves 第一面's name as it was, even if it already
            ' differed from 第二面.
            If 中間検査申請書.第二面.工事監理者.氏名 <> businessManName Then
                中間検査申請書.第一面.工事監理者.氏名 = 中間検査申請書.第二面.工事監理者.氏名

            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each secondary tab saves only its own form on Leave, so edits on a tab that has not been
    ''' left yet are not in 中間検査申請書.
    ''' </summary>
    Private Sub TabPage_他の建築主_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_他の建築主_設置者又は築造主.Leave
        Try
            中間検査申請書.第二面.その他の建築主_設置者又は築造主 = 入力フォーム_他の建築主.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub TabPage_その他の設計者_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            中間検査申請書.第二面.その他の設計者 = 入力フォーム_その他の設計者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub TabPage_その他の建築設備の設計に関し意見を聴いた者_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_その他の建築設備の工事監理に関し意見を聴いた者.Leave
        Try
            中間検査申請書.第二面.その他の建築設備の工事監理に関し意見を聴いた者 = 入力フォーム_その他の建築設備の設計に関し意見を聴いた者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub TabPage_その他の工事監理者_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_その他の工事監理者.Leave
        Try
            中間検査申請書.第二面.その他の工事監理者 = 入力フォーム_その他の工事監理者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    Private Sub TabPage_他の工事施工者_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            中間検査申請書.第二面.その他の工事施工者 = 入力フォーム_他の工事施工者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TextBox_備考_建築物の名称又は工事名_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_備考_建築物の名称又は工事名.TextChanged

    End Sub
End Class
