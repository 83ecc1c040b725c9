' Edits the second face of a building confirmation application, all held in one shared
' 申請書_確認申請書_建築物 entity. The constructor copies that entity into child input forms and
' checkbox/textbox pairs. Tab Leave handlers and the preview button write the control values back
' into the same entity. Child forms get delegates so they can switch tabs here or pull the current
' values of a sibling form. GetReport then builds one SectionDocument from an XML file: the main
' page, plus appendix reports chosen by list counts and flags read from the entity.
Imports Microsoft.VisualBasic
Imports GrapeCity.ActiveReports.Data
''' <summary>
''' Keeps no data of its own beyond the controls. Every handler reads from or writes into the
''' 申請書_確認申請書_建築物 property, so the caller sees edits through the entity it passed in.
''' </summary>
Public Class 申請書作成画面_確認申請書_建築物_第二面
    Inherits MasterControl

#Region " プロパティ"
    ''' <summary>
    ''' Set once in the constructor. Save_建築主等の概要 and the tab Leave handlers replace parts of its
    ''' 第二面 with the values from the forms.
    ''' </summary>
    Public Property 申請書_確認申請書_建築物 As CALMETRO.Entity.申請書_確認申請書_建築物

    ''' <summary>
    ''' A public field, not an event. The preview button passes GetReport as a factory from a file
    ''' path to a document, along with the output kind. When it is Nothing, the button only saves.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)
#End Region

#Region " コンストラクタ"
    Public Sub New()
        ' Delegates with a freshly created entity, so the form starts from whatever defaults that
        ' entity type gives.
        MyClass.New(New Entity.申請書_確認申請書_建築物)
    End Sub

    ''' <summary>
    ''' Control values are filled from the entity's 第二面. Delegates are hooked before each SetValues
    ''' call, so a form has its callbacks before it receives data.
    ''' </summary>
    Public Sub New(entity As Entity.申請書_確認申請書_建築物)
        MyBase.New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        申請書_確認申請書_建築物 = entity

        '各コントロールに情報を設定&クリア
        入力フォーム_建築主.Event_他の建築主を入力 = AddressOf Event_他の建築主を入力
        Me.入力フォーム_建築主.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築主)
        Me.入力フォーム_代理者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.代理者)
        入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力
        ' The same 構造設備設計一級建築士である旨の表示をした者 value is also handed to the その他の設計者 form further down,
        ' so both forms work from it.
        Me.入力フォーム_設計者.構造設備設計一級建築士である旨の表示をした者 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者
        Me.入力フォーム_設計者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.設計者)
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.Event_その他の建築設備の設計に関し意見を聴いた者を入力 = AddressOf Event_その他の建築設備の設計に関し意見を聴いた者を入力
        Me.入力フォーム_建築設備の設計に関し意見を聴いた者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築設備の設計に関し意見を聴いた者)
        Me.入力フォーム_工事監理者.Event_代理者の内容を工事監理者にコピー = AddressOf Event_代理者の内容を工事監理者にコピー
        Me.入力フォーム_工事監理者.Event_設計者の内容を工事監理者にコピー = AddressOf Event_設計者の内容を工事監理者にコピー
        Me.入力フォーム_工事監理者.Event_その他の工事監理者を入力 = AddressOf Event_その他の工事監理者を入力
        Me.入力フォーム_工事監理者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者)
        Me.入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力
        Me.入力フォーム_工事施工者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者)

        ' All three boxes are reset and the textboxes disabled first. Setting Checked to True in
        ' the loop then raises the CheckedChanged handlers, which re-enable the matching textbox
        ' before its text is filled. If the list holds the 区分 "1" with 申請機関 "A", the 申請済 box is
        ' checked, its textbox enabled and set to "A". If one 区分 appears twice, the later entry's
        ' text wins. Codes other than "1" to "3" are ignored.
        Me.CheckBox_構造計算適合性判定の申請_申請済.Checked = False
        Me.CheckBox_構造計算適合性判定の申請_未申請.Checked = False
        Me.CheckBox_構造計算適合性判定の申請_申請不要.Checked = False
        Me.Textbox_構造計算適合性判定の申請_申請済.Enabled = False
        Me.Textbox_構造計算適合性判定の申請_未申請.Enabled = False
        Me.Textbox_構造計算適合性判定の申請_申請済.Text = String.Empty
        Me.Textbox_構造計算適合性判定の申請_未申請.Text = String.Empty
        For Each dataEntity In 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造計算適合性判定の申請リスト
            Select Case dataEntity.申請区分
                Case "1"
                    Me.CheckBox_構造計算適合性判定の申請_申請済.Checked = True
                    Me.Textbox_構造計算適合性判定の申請_申請済.Text = dataEntity.申請機関
                Case "2"
                    Me.CheckBox_構造計算適合性判定の申請_未申請.Checked = True
                    Me.Textbox_構造計算適合性判定の申請_未申請.Text = dataEntity.申請機関
                Case "3"
                    ' 申請不要 has no textbox, so only the box is set.
                    Me.CheckBox_構造計算適合性判定の申請_申請不要.Checked = True
            End Select
        Next

        ' Same pattern as above, except that 区分 "3" has its own textbox, which is filled with
        ' 提出不要理由 instead of 提出機関.
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Checked = False
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Checked = False
        Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Checked = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Enabled = False
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Text = String.Empty
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Text = String.Empty
        Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text = String.Empty
        For Each dataEntity In 申請書_確認申請書_建築物.確認申請書_建築物.第二面.建築物エネルギー消費性能確保計画の提出リスト
            Select Case dataEntity.提出区分
                Case "1"
                    Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Checked = True
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Text = dataEntity.提出機関
                Case "2"
                    Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Checked = True
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Text = dataEntity.提出機関
                Case "3"
                    Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Checked = True
                    Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text = dataEntity.提出不要理由
            End Select
        Next

        Me.TextBox_備考_建築物の名称又は工事名.Text = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.備考.建築物の名称又は工事名
        Me.TextBox_備考_備考.Text = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.備考.備考

        ' The "other" tab forms get delegates that return the current values of the matching
        ' representative form on the summary tab.
        Me.入力フォーム_他の建築主.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる建築主の内容をコピー
        Me.入力フォーム_他の建築主.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主)
        Me.入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        Me.入力フォーム_その他の設計者.構造設備設計一級建築士である旨の表示をした者 = 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者
        Me.入力フォーム_その他の設計者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の設計者)
        ' The tab page is removed from the control, but its data still reaches the designer forms
        ' through the property set above.
        Me.TabControl.TabPages.RemoveByKey("TabPage_構造設備設計一級建築士である旨の表示をした者")
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー = AddressOf Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー
        Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者)
        Me.入力フォーム_その他の工事監理者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる工事監理者の内容をコピー
        Me.入力フォーム_その他の工事監理者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事監理者)
        Me.入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー
        Me.入力フォーム_他の工事施工者.SetValues(申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事施工者)

    End Sub
#End Region

#Region " BOタブ_BOフォームの呼出イベント"
    '他の建築主を入力
    Private Sub Event_他の建築主を入力()
        ' Called by the 建築主 form to jump to the tab page with this key. The other four handlers
        ' below do the same for their own pages.
        Me.TabControl.SelectTab("TabPage_他の建築主")
    End Sub

    'その他の設計者を入力
    Private Sub Event_その他の設計者を入力()
        Me.TabControl.SelectTab("TabPage_その他の設計者")
    End Sub

    'その他の建築設備の設計に関し意見を聴いた者を入力
    Private Sub Event_その他の建築設備の設計に関し意見を聴いた者を入力()
        Me.TabControl.SelectTab("TabPage_その他の建築設備の設計に関し意見を聴いた者")
    End Sub

    'その他の工事監理者を入力
    Private Sub Event_その他の工事監理者を入力()
        Me.TabControl.SelectTab("TabPage_その他の工事監理者")
    End Sub

    '他の工事施工者を入力
    Private Sub Event_他の工事施工者を入力()
        Me.TabControl.SelectTab("TabPage_他の工事施工者")
    End Sub
#End Region

#Region " BOタブ_BOフォームからのコピー"
    ''' <summary>
    ''' These copy callbacks return whatever the sibling form holds at call time, not what was last
    ''' saved into the entity.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_代理者.GetValues
    End Function

    Private Function Event_代理者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_代理者.GetValues
    End Function

    Private Function Event_設計者の内容を工事監理者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_設計者.GetValues
    End Function
#End Region

#Region " タブからのコピー"
    ''' <summary>
    ''' Used by the "other" tab forms to copy the representative entry from the summary tab. As
    ''' above, the values are read live from the form.
    ''' </summary>
    Private Function Event_代表となる建築主の内容をコピー() As Entity.建築主_設置者_築造主
        Return Me.入力フォーム_建築主.GetValues
    End Function

    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_設計者.GetValues
    End Function

    Private Function Event_代表となる建築設備の設計に関し意見を聴いた者の内容をコピー() As Entity.建築設備の設計に関し意見を聴いた者
        Return Me.入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues
    End Function

    Private Function Event_代表となる工事監理者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_工事監理者.GetValues
    End Function

    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return Me.入力フォーム_工事施工者.GetValues
    End Function
#End Region

#Region " イベント"
    Private Sub 申請書作成画面_確認申請書_建築物_第二面_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Puts the cursor in the first field of the 建築主 form once the control loads.
            Me.ActiveControl = Me.入力フォーム_建築主.TextBox_会社名フリガナ
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The summary tab is saved only when focus leaves it. Values typed there stay only in the
    ''' controls until then, or until preview.
    ''' </summary>
    Private Sub TabPage_建築主等の概要_Leave(sender As Object, e As EventArgs) Handles TabPage_建築主等の概要.Leave
        Try
            Save_建築主等の概要()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every summary-tab form and checkbox group into 第二面. Changes to the designer's name
    ''' and office are then mirrored to 第一面.
    ''' </summary>
    Private Sub Save_建築主等の概要()
        With Me.申請書_確認申請書_建築物.確認申請書_建築物

            ' The old designer values must be captured before the form values overwrite them.
            ' Otherwise the change check at the end could never see a difference.
            Dim 設計者氏名 As String = .第二面.設計者.氏名
            Dim 設計者建築士事務所名 As String = .第二面.設計者.建築士事務所名_事務所名

            .第二面.建築主 = 入力フォーム_建築主.GetValues
            .第二面.代理者 = 入力フォーム_代理者.GetValues
            .第二面.設計者 = 入力フォーム_設計者.GetValues
            .第二面.建築設備の設計に関し意見を聴いた者 = Me.入力フォーム_建築設備の設計に関し意見を聴いた者.GetValues
            .第二面.工事監理者 = 入力フォーム_工事監理者.GetValues
            .第二面.工事施工者 = Me.入力フォーム_工事施工者.GetValues

            ' The list is rebuilt from scratch, with one entry per checked box in the order 1, 2,
            ' 3. Two checked boxes give two entries, and no checked box gives an empty list.
            .第二面.構造計算適合性判定の申請リスト.Clear()
            If Me.CheckBox_構造計算適合性判定の申請_申請済.Checked Then
                Dim ケンチクブツ第２面構造計算適合性判定の申請リスト確認済済 As Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請 = New Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請
                ケンチクブツ第２面構造計算適合性判定の申請リスト確認済済.申請区分 = "1"
                ケンチクブツ第２面構造計算適合性判定の申請リスト確認済済.申請機関 = Me.Textbox_構造計算適合性判定の申請_申請済.Text
                .第二面.構造計算適合性判定の申請リスト.Add(ケンチクブツ第２面構造計算適合性判定の申請リスト確認済済)
            End If
            If Me.CheckBox_構造計算適合性判定の申請_未申請.Checked Then
                Dim ケンチクブツ第２面構造計算適合性判定の申請リスト未申請 As Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請 = New Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請
                ケンチクブツ第２面構造計算適合性判定の申請リスト未申請.申請区分 = "2"
                ケンチクブツ第２面構造計算適合性判定の申請リスト未申請.申請機関 = Me.Textbox_構造計算適合性判定の申請_未申請.Text
                .第二面.構造計算適合性判定の申請リスト.Add(ケンチクブツ第２面構造計算適合性判定の申請リスト未申請)
            End If
            If Me.CheckBox_構造計算適合性判定の申請_申請不要.Checked Then
                Dim ケンチクブツ第２面構造計算適合性判定の申請リスト申請不要 As Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請 = New Entity.確認申請書_建築物_第二面_構造計算適合性判定の申請
                ケンチクブツ第２面構造計算適合性判定の申請リスト申請不要.申請区分 = "3"
                ' A 区分 "3" entry carries no 申請機関.
                .第二面.構造計算適合性判定の申請リスト.Add(ケンチクブツ第２面構造計算適合性判定の申請リスト申請不要)
            End If

            ' Rebuilt the same way. The 提出不要 entry stores its textbox as 提出不要理由.
            .第二面.建築物エネルギー消費性能確保計画の提出リスト.Clear()
            If Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.Checked Then
                Dim ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出済 As Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出 = New Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出済.提出区分 = "1"
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出済.提出機関 = Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Text
                .第二面.建築物エネルギー消費性能確保計画の提出リスト.Add(ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出済)
            End If
            If Me.CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.Checked Then
                Dim ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト未提出 As Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出 = New Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト未提出.提出区分 = "2"
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト未提出.提出機関 = Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Text
                .第二面.建築物エネルギー消費性能確保計画の提出リスト.Add(ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト未提出)
            End If
            If Me.CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.Checked Then
                Dim ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出不要 As Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出 = New Entity.確認申請書_建築物_第二面_建築物エネルギー消費性能確保計画の提出
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出不要.提出区分 = "3"
                ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出不要.提出不要理由 = Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text
                .第二面.建築物エネルギー消費性能確保計画の提出リスト.Add(ケンチクブツ第２面建築物エネルギー消費性能確保計画の提出リスト提出不要)
            End If

            .第二面.備考.建築物の名称又は工事名 = Me.TextBox_備考_建築物の名称又は工事名.Text
            .第二面.備考.備考 = Me.TextBox_備考_備考.Text

            ' The change is copied to 第一面 only when it happened on this face. If the old name was
            ' "A" and the form now says "B", 第一面 gets "B". If the form still says "A", 第一面 keeps
            ' whatever it had, even if that differs.
            If .第二面.設計者.建築士事務所名_事務所名 <> 設計者建築士事務所名 Then .第一面.設計者.建築士事務所名_事務所名 = .第二面.設計者.建築士事務所名_事務所名
            If .第二面.設計者.氏名 <> 設計者氏名 Then .第一面.設計者.氏名 = .第二面.設計者.氏名

        End With
    End Sub

    ''' <summary>
    ''' Each "other" tab saves only on Leave, and replaces the whole list property with the form's
    ''' values.
    ''' </summary>
    Private Sub TabPage_他の建築主_Leave(sender As Object, e As EventArgs) Handles TabPage_他の建築主.Leave
        Try
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主 = Me.入力フォーム_他の建築主.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の設計者 = Me.入力フォーム_その他の設計者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の建築設備の設計に関し意見を聴いた者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の建築設備の設計に関し意見を聴いた者.Leave
        Try
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者 = Me.入力フォーム_その他の建築設備の設計に関し意見を聴いた者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の工事監理者_Leave(sender As Object, e As EventArgs) Handles TabPage_その他の工事監理者.Leave
        Try
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事監理者 = Me.入力フォーム_その他の工事監理者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の工事施工者_Leave(sender As Object, e As EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            Me.申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事施工者 = Me.入力フォーム_他の工事施工者.GetValues
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub Button_プレビュー_Click(sender As Object, e As EventArgs) Handles Button_プレビュー.Click
        Try

            ' Only the summary tab is saved here. Edits on an "other" tab reach the entity only
            ' through that tab's Leave handler.
            Save_建築主等の概要()

            If Event_Preview IsNot Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview(AddressOf GetReport, If(Me.申請書_確認申請書_建築物.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the main second-face report and appends pages from appendix reports. Each report
    ''' reads the XML at filePath under its own XPath. The decision whether to add an appendix is
    ''' made from the entity, so the file and the entity must agree. Page order is fixed: main,
    ''' other owners, other designers, qualified architects, other equipment consultants, other
    ''' supervisors, other contractors.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        Dim document As New GrapeCity.ActiveReports.Document.SectionDocument

        Dim report As New CALMETRO.Reports.確認申請書_建築物_第2面
        report.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面")
        report.Run()
        document.Pages.AddRange(report.Document.Pages)

        ' With even one other owner, the appendix is added. The designer, consultant and
        ' supervisor appendices below need more than three entries: three gives none, four gives
        ' one.
        If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築主.Count > 0 Then
            Dim report_1 As New CALMETRO.Reports.確認申請書_建築物_別紙_他の建築主
            report_1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の建築主/建築主")
            report_1.Run()
            document.Pages.AddRange(report_1.Document.Pages)
        End If

        If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の設計者.Count > 3 Then
            Dim report_2 As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の設計者
            report_2.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の設計者/設計者")
            report_2.Run()
            document.Pages.AddRange(report_2.Document.Pages)
        End If

        ' The appendix is added when at least one of the four lists passes its threshold with its
        ' check flag True. The 20条の2 lists need more than one entry, and the 20条の3 lists need more
        ' than three.
        If (申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者.Count > 1 AndAlso 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック = True) _
        OrElse (申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者.Count > 1 AndAlso 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック = True) _
        OrElse (申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者.Count > 3 AndAlso 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック = True) _
        OrElse (申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者.Count > 3 AndAlso 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック = True) Then
            Dim report_3 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設備設計一級建築士である旨の表示をしたもの

            ' Each sub-report is attached only when its own list qualifies. A list that fails
            ' keeps the subreport's default report, even though the appendix itself is printed.
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者.Count > 1 Then
                If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第1項の表示をした者チェック = True Then
                    Dim report_3_1 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第１
                    report_3_1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第1項の表示をした者/構造-設計")
                    report_3.SubReport_建築士法第20条の2第1項の表示をした者.Report = report_3_1
                End If
            End If
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者.Count > 1 Then
                If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の2第3項の表示をした者チェック = True Then
                    Dim report_3_2 As New CALMETRO.Reports.確認申請書_建築物_別紙_構造設計２第３
                    report_3_2.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の2第3項の表示をした者/構造-法適合")
                    report_3.SubReport_建築士法第20条の2第3項の表示をした者.Report = report_3_2
                End If
            End If
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者.Count > 3 Then
                If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第1項の表示をした者チェック = True Then
                    Dim report_3_3 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第１
                    report_3_3.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第1項の表示をした者/設備-設計")
                    report_3.SubReport_建築士法第20条の3第1項の表示をした者.Report = report_3_3
                End If
            End If
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者.Count > 3 Then
                If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.構造設備設計一級建築士である旨の表示をした者.建築士法第20条の3第3項の表示をした者チェック = True Then
                    Dim report_3_4 As New CALMETRO.Reports.確認申請書_建築物_別紙_設備設計３第３
                    report_3_4.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/構造設備設計一級建築士である旨の表示をした者/建築士法第20条の3第3項の表示をした者/設備-法適合")
                    report_3.SubReport_建築士法第20条の3第3項の表示をした者.Report = report_3_4
                End If
            End If
            ' Run only after all qualifying subreports are attached, so they are included in the
            ' generated pages.
            report_3.Run()
            document.Pages.AddRange(report_3.Document.Pages)
        End If

        If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の建築設備の設計に関し意見を聴いた者.Count > 3 Then
            Dim report_5 As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の建築設備の設計に関し意見を聴いた者
            report_5.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の建築設備の設計に関し意見を聴いた者/建築設備の設計に関し意見を聴いた者")
            report_5.Run()
            document.Pages.AddRange(report_5.Document.Pages)
        End If

        If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事監理者.Count > 3 Then
            ' With 未定フラグ True, no supervisor appendix is added, even when the list has more than
            ' three entries.
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事監理者.未定フラグ <> True Then
                Dim report_6 As New CALMETRO.Reports.確認申請書_建築物_別紙_その他の工事監理者
                report_6.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の工事監理者/工事監理者")
                report_6.Run()
                document.Pages.AddRange(report_6.Document.Pages)
            End If
        End If

        If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.その他の工事施工者.Count > 0 Then
            ' Likewise, the contractor appendix needs at least one other contractor and a 工事施工者
            ' that is not flagged 未定.
            If 申請書_確認申請書_建築物.確認申請書_建築物.第二面.工事施工者.未定フラグ <> True Then
                Dim report_7 As New CALMETRO.Reports.確認申請書_建築物_別紙_他の工事施工者
                report_7.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_建築物/第二面/その他の工事施工者/工事施工者")
                report_7.Run()
                document.Pages.AddRange(report_7.Document.Pages)
            End If
        End If

        Return document
    End Function

    ''' <summary>
    ''' Unchecking clears the textbox, so the next save cannot keep a stale 申請機関 for a box that is
    ''' off. This also runs during the constructor when a box is set to True.
    ''' </summary>
    Private Sub CheckBox_構造計算適合性判定の申請_申請済_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_構造計算適合性判定の申請_申請済.CheckedChanged
        With CheckBox_構造計算適合性判定の申請_申請済
            If .Checked Then
                Me.Textbox_構造計算適合性判定の申請_申請済.Enabled = True
            Else
                Me.Textbox_構造計算適合性判定の申請_申請済.Enabled = False
                Me.Textbox_構造計算適合性判定の申請_申請済.Text = String.Empty
            End If
        End With
    End Sub

    Private Sub CheckBox_構造計算適合性判定の申請_未申請_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_構造計算適合性判定の申請_未申請.CheckedChanged
        With CheckBox_構造計算適合性判定の申請_未申請
            If .Checked Then
                Me.Textbox_構造計算適合性判定の申請_未申請.Enabled = True
            Else
                Me.Textbox_構造計算適合性判定の申請_未申請.Enabled = False
                Me.Textbox_構造計算適合性判定の申請_未申請.Text = String.Empty
            End If
        End With
    End Sub

    ''' <summary>
    ''' Empty because 申請不要 has no textbox to enable or clear.
    ''' </summary>
    Private Sub CheckBox_構造計算適合性判定の申請_申請不要_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_構造計算適合性判定の申請_申請不要.CheckedChanged
    End Sub

    Private Sub CheckBox_建築物エネルギー消費性能確保計画の提出_提出済_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築物エネルギー消費性能確保計画の提出_提出済.CheckedChanged
        With CheckBox_建築物エネルギー消費性能確保計画の提出_提出済
            If .Checked Then
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Enabled = True
            Else
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Enabled = False
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出済.Text = String.Empty
            End If
        End With
    End Sub

    Private Sub CheckBox_建築物エネルギー消費性能確保計画の提出_未提出_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築物エネルギー消費性能確保計画の提出_未提出.CheckedChanged
        With CheckBox_建築物エネルギー消費性能確保計画の提出_未提出
            If .Checked Then
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Enabled = True
            Else
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Enabled = False
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_未提出.Text = String.Empty
            End If
        End With
    End Sub

    ''' <summary>
    ''' Unlike the structural 申請不要 box, this box has a textbox, used for the reason.
    ''' </summary>
    Private Sub CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要.CheckedChanged
        With CheckBox_建築物エネルギー消費性能確保計画の提出_提出不要
            If .Checked Then
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Enabled = True
            Else
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Enabled = False
                Me.TextBox_建築物エネルギー消費性能確保計画の提出_提出不要.Text = String.Empty
            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens the example PDF from the attachment folder with the system's default handler. Any
    ''' failure shows a message box instead of going through OnError.
    ''' </summary>
    Private Sub LinkLabel_建築物エネルギー消費性能確保計画の提出_Click(sender As Object, e As EventArgs) Handles LinkLabel_建築物エネルギー消費性能確保計画の提出.Click
        Try
            Process.Start(IO.Path.Combine(AppSettings.GetAttachmentPath, "確認申請書第二面【8】欄_記入例.pdf"))
        Catch ex As Exception
            MessageBox.Show("PDFファイルを開くことができません。", String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
#End Region

End Class
