' A MasterControl-based editing screen for the second side (第二面) of a 確認申請書_工作物2 entity, covering
' 築造主, 代理者, 設計者, 工事施工者, site location, 工作物の概要, 特定工程 dates and 許可等. The constructor wires the
' sub-form events, links the address-search buttons and then calls SetValues to copy the entity
' into the controls. Edits flow back into the entity when a tab page's Leave handler runs, and the
' first tab is also re-read before preview. Preview hands GetReport to Event_Preview, and
' GetReport builds one SectionDocument from an XML file: the main report first, then supplementary
' sheets added according to the entity's list counts.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document


Public Class 申請書作成画面_確認申請書_工作物2_第二面
    Inherits MasterControl

    ''' <summary>
    ''' The entity shared by every handler below; all reads and writes go through its 確認申請書_工作物2.第二面
    ''' branch, and 基本情報.申請書種別 selects the layout and the preview type.
    ''' </summary>
    Public Property 申請書_確認申請書_工作物2 As Entity.申請書_確認申請書_工作物2

    ''' <summary>
    ''' A public delegate field, not a VB Event. The preview button invokes it with GetReport and
    ''' the output type, and it is skipped entirely while it is Nothing.
    ''' </summary>
    Public Event_Preview As System.Action(Of System.Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

    ''' <summary>
    ''' Delegates to the main constructor with a freshly created entity, so SetValues fills the
    ''' controls from that entity's initial state.
    ''' </summary>
    Public Sub New()
        MyClass.New(New Entity.申請書_確認申請書_工作物2)
    End Sub
    ''' <summary>
    ''' Order matters here: InitializeComponent must run before any control is touched, the entity
    ''' is assigned before the 申請書種別 check and SetValues read it, and the copy-source events of the
    ''' "other" forms are wired only after SetValues.
    ''' </summary>
    Public Sub New(ByVal entity As Entity.申請書_確認申請書_工作物2)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        申請書_確認申請書_工作物2 = entity

        '申請種別によって「計画変更概要」の「表示/非表示」を切り替え
        If 申請書_確認申請書_工作物2.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            ' The change-summary label and box are made visible only for 計画変更確認申請書; for any other
            ' type they keep their designer visibility. The 備考 margin is adjusted only in the
            ' visible case.
            Label_変更概要.Visible = True
            TextBox_変更概要.Visible = True
            TextBox_備考.Margin = New Padding(6, 0, 3, 10)
        End If

        '################################################################
        '入力フォームイベント処理設定
        '################################################################

        '築造主
        入力フォーム_築造主.Event_他の建築主を入力 = AddressOf Event_他の築造主を入力
        '設計者
        入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力
        '工事施工者
        入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力
        入力フォーム_工事施工者.Event_代理者の内容を工事施工者にコピー = AddressOf Event_代理者の内容を工事施工者にコピー
        入力フォーム_工事施工者.Event_設計者の内容を工事施工者にコピー = AddressOf Event_設計者の内容を工事施工者にコピー
        '工作物の概要
        入力フォーム_工作物の概要2.Event_工作物の概要を入力 = AddressOf Event_工作物の概要を入力
        '他の特定工程
        入力フォーム_特定工程終了予定年月日.Event_他の特定工程を入力 = AddressOf Event_他の特定工程を入力
        入力フォーム_特定工程終了予定年月日.OtherControl = 入力フォーム_他の特定工程
        入力フォーム_特定工程終了予定年月日.Event_特定工程有無チェック_CheckChanged = AddressOf Event_特定工程有無変更
        '他の許可等
        入力フォーム_許可等.Event_他の許可_認定等入力 = AddressOf Event_他の許可等を入力
        入力フォーム_工事施工者.Label_工事施工者.Text = "　4．工事施工者"
        入力フォーム_許可等.Label_許可_認定等.Text = "　10．許可等"
        入力フォーム_許可等.Button_他の許可_認定等入力.Text = "「他の許可等」を入力"


        入力フォーム_設計者.Button_構造設備設計一級建築士である旨の表示をした者を入力.Visible = False

        '都道府県コンボボックス設定
        ComboBox_敷地の位置_地名地番_都道府県.SetListItems("都道府県")
        ' Both prefecture combos receive the same "都道府県" list, so the 地名地番 and 住居表示 blocks offer
        ' identical choices.
        ComboBox_敷地の位置_住居表示_都道府県.SetListItems("都道府県")

        '住所検索ボタン　リンク設定
        Button_敷地の位置_地名地番_住所検索.LinkPostTextBox = TextBox_敷地の位置_地名地番_郵便番号
        ' Each search button is linked to the postal code box, prefecture combo and two text boxes
        ' of its own block, so 地名地番 and 住居表示 searches never write into each other's fields.
        Button_敷地の位置_地名地番_住所検索.LinkComboBox = ComboBox_敷地の位置_地名地番_都道府県
        Button_敷地の位置_地名地番_住所検索.LinkTextBox2 = TextBox_敷地の位置_地名地番_市区郡
        Button_敷地の位置_地名地番_住所検索.LinkTextBox3 = TextBox_敷地の位置_地名地番_区町村
        Button_敷地の位置_住居表示_住所検索.LinkPostTextBox = TextBox_敷地の位置_住居表示_郵便番号
        Button_敷地の位置_住居表示_住所検索.LinkComboBox = ComboBox_敷地の位置_住居表示_都道府県
        Button_敷地の位置_住居表示_住所検索.LinkTextBox2 = TextBox_敷地の位置_住居表示_市区郡
        Button_敷地の位置_住居表示_住所検索.LinkTextBox3 = TextBox_敷地の位置_住居表示_区町村

        '値をコントロールへセット
        SetValues()

        '各フォームのコピーボタン処理
        入力フォーム_他の築造主.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる築造主の内容をコピー
        入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー

    End Sub
    ''' <summary>
    ''' Puts the initial focus on the 築造主 furigana box; any failure is passed to OnError with True,
    ''' like every handler in this screen.
    ''' </summary>
    Private Sub 申請書作成画面_確認申請書_工作物2_第二面_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            '初期フォーカスを設定
            Me.ActiveControl = 入力フォーム_築造主.TextBox_会社名フリガナ
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the 特定工程 yes/no choice changes. If "無" is chosen and data exists, the user must
    ''' confirm clearing it. Yes disables both grids; No calls RecoveryConstuructionCheck and leaves
    ''' them enabled. With no data, choosing "無" disables them without asking, and any other choice
    ''' enables them. Afterwards the entity's list is replaced with whatever 入力フォーム_他の特定工程 returns.
    ''' </summary>
    Private Sub Event_特定工程有無変更()
        Try
            Dim data As New List(Of Entity.特定工程工事終了予定年月日)
            ' Data counts as present when the main form yields any non-empty row or the other form
            ' yields more than 2 entries. For example, 3 entries give 3 > 2, so the question is
            ' asked. The same empty `data` list is passed to both calls.
            Dim sameCount As Boolean = 入力フォーム_特定工程終了予定年月日.GetValuesList(data).Where(Function(p) p.IsEmpty() = False).Any OrElse 入力フォーム_他の特定工程.GetValuesList(data).Count > 2
            Dim flg As Boolean = True
            If 入力フォーム_特定工程終了予定年月日.RadioButton_特定工程工事終了予定年月日チェック_無.Checked Then
                If sameCount Then
                    ' An empty caption is used, and only an explicit Yes leads to disabling the
                    ' grids.
                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        flg = False
                    Else
                        入力フォーム_特定工程終了予定年月日.RecoveryConstuructionCheck()
                    End If
                Else
                    flg = False
                End If
            End If
            入力フォーム_特定工程終了予定年月日.DataGridViewEnabledChange(flg)
            入力フォーム_他の特定工程.DataGridViewEnabledChange(flg)
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.特定工程工事終了予定年月日 = Me.入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The "input other …" buttons on the sub-forms call this group of handlers only to switch
    ''' tabs. Leaving the previous tab fires its Leave handler, which stores that tab's values.
    ''' </summary>
    Private Sub Event_他の築造主を入力()
        '他の築造主を入力
        TabControl.SelectTab(TabPage_他の築造主)
    End Sub

    Private Sub Event_その他の設計者を入力()
        'その他の設計者を入力
        TabControl.SelectTab(TabPage_その他の設計者)
    End Sub

    Private Sub Event_他の工事施工者を入力()
        '他の工事施工者を入力
        TabControl.SelectTab(TabPage_他の工事施工者)
    End Sub

    Private Sub Event_工作物の概要を入力()
        '工作物の概要を入力
        TabControl.SelectTab(TabPage_工作物の概要)
    End Sub

    Private Sub Event_他の特定工程を入力()
        '他の特定工程を入力
        TabControl.SelectTab(TabPage_他の特定工程)
    End Sub

    Private Sub Event_他の許可等を入力()
        '他の許可等を入力
        TabControl.SelectTab(TabPage_他の許可等)
    End Sub

    ''' <summary>
    ''' The copy handlers return another sub-form's current values to the input form that raised the
    ''' event. Nothing is written to the entity here.
    ''' </summary>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        '代理者の内容を設計者にコピー
        Return 入力フォーム_代理者.GetValues()
    End Function

    Private Function Event_代表となる築造主の内容をコピー() As Entity.建築主_設置者_築造主
        '代表となる築造主の内容をコピー
        Return 入力フォーム_築造主.GetValues
    End Function

    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        '代表となる設計者の内容をコピー
        Return 入力フォーム_設計者.GetValues
    End Function

    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        '代表となる工事施工者の内容をコピー
        Return 入力フォーム_工事施工者.GetValues
    End Function

    Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        '代理者の内容を工事施工者にコピー
        Return 入力フォーム_代理者.GetValues()
    End Function

    Private Function Event_設計者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        '設計者の内容を工事施工者にコピー
        Return 入力フォーム_設計者.GetValues()
    End Function

    ''' <summary>
    ''' Saving on Leave keeps the entity in step with the first tab whenever the user moves to
    ''' another tab.
    ''' </summary>
    Private Sub TabPage_築造主等の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_築造主等の概要.Leave
        Try
            '値を取得
            GetValues_築造主等の概要()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each "other" tab overwrites its whole entity collection with its form's values when the tab
    ''' is left.
    ''' </summary>
    Private Sub TabPage_他の築造主_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の築造主.Leave
        Try
            '値を取得
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の築造主 = 入力フォーム_他の築造主.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の設計者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_その他の設計者.Leave
        Try
            '値を取得
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の設計者 = 入力フォーム_その他の設計者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の工事施工者_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の工事施工者.Leave
        Try
            '値を取得
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工事施工者 = 入力フォーム_他の工事施工者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_工作物の概要_Leave(sender As Object, e As System.EventArgs) Handles TabPage_工作物の概要.Leave
        Try
            '値を取得
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工作物の概要 = 入力フォーム_他の工作物の概要2.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The entity's own 特定工程 list is passed in. The same list is also shown by the main 特定工程 form.
    ''' </summary>
    Private Sub TabPage_他の特定工程_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の特定工程.Leave
        Try
            '値を取得
            Me.入力フォーム_他の特定工程.GetValuesList(申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の許可等_Leave(sender As Object, e As System.EventArgs) Handles TabPage_他の許可等.Leave
        Try
            '値を取得
            入力フォーム_他の許可等.GetValuesList(申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.許可等)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' The current "other" outlines are stored first so the dialog sees the latest edits. The
    ''' dialog receives the main outline, the other list and a title. Only when NoticeCopy is True
    ''' is the main outline replaced by d.MainEntity, the main form refilled and the other form
    ''' reset.
    ''' </summary>
    Private Sub CopyOutlineButton_Click(sender As Object, e As System.EventArgs) Handles CopyOutlineButton.Click
        Try
            'エンティティへセット
            申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工作物の概要 = 入力フォーム_他の工作物の概要2.GetValues()

            'ダイアログを開く
            Dim d As New コピーダイアログ(Of Entity.工作物の概要)(_申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.工作物の概要, _申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工作物の概要, "工作物の概要")
            ' Shown modally, so NoticeCopy and MainEntity are read only after the dialog closes.
            d.ShowDialog()

            If d.NoticeCopy = True Then

                _申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.工作物の概要 = d.MainEntity

                入力フォーム_工作物の概要2.SetValues(d.MainEntity)
                入力フォーム_他の工作物の概要2.ResetControls()

            End If
            ' Disposal runs whether or not a copy was chosen, but only when no exception occurred
            ' earlier.
            d.Dispose()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub



    '################################################################
    '値取得処理
    '################################################################
    Private Sub GetValues_築造主等の概要()
        ' Reads every control on the first tab into the entity. It is called both from that tab's
        ' Leave handler and before preview.
        With 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面
            '築造主
            .築造主 = 入力フォーム_築造主.GetValues()
            '代理者
            .代理者 = 入力フォーム_代理者.GetValues()
            '設計者
            .設計者 = 入力フォーム_設計者.GetValues()
            '工事施工者
            .工事施工者 = 入力フォーム_工事施工者.GetValues()
            '敷地の位置
            .敷地の位置 = GetValues_敷地の位置()
            '工作物の概要
            .工作物の概要 = 入力フォーム_工作物の概要2.GetValues()
            '　工事着手予定年月日
            .工事着手予定年月日 = JapaneseCalendarControl_工事着手予定年月日.GetValue
            '　工事完了予定年月日
            .工事完了予定年月日 = JapaneseCalendarControl_工事完了予定年月日.GetValue

            '特定工程
            .特定工程マスタの内容を表示 = 入力フォーム_特定工程終了予定年月日.GetIsUseMaster()
            ' The master flag and group are stored alongside the dates, and SetValues restores
            ' them in the opposite order.
            .特定工程マスタグループ = 入力フォーム_特定工程終了予定年月日.Get特定工程マスタグループ()

            .特定工程工事終了予定年月日チェック = 入力フォーム_特定工程終了予定年月日.GetCheck()
            ' List-valued fields pass their existing list in and assign back whatever
            ' GetValuesList returns.
            .特定工程工事終了予定年月日 = 入力フォーム_特定工程終了予定年月日.GetValuesList(.特定工程工事終了予定年月日)
            '許可等
            .許可等 = 入力フォーム_許可等.GetValuesList(.許可等)

            '工作物の名称又は工事名
            .備考.工作物の名称又は工事名 = TextBox_工作物の名称又は工事名.Text
            '備考
            .備考.備考 = TextBox_備考.Text

            '計画変更概要
            .備考.変更概要 = TextBox_変更概要.Text
        End With
    End Sub

    ''' <summary>
    ''' フォームの値を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetValues_敷地の位置() As Entity.確認申請書_工作物2_第二面_敷地の位置

        ' A new location object is built on every call, so the previous 敷地の位置 is replaced rather
        ' than merged.
        Dim result As New Entity.確認申請書_工作物2_第二面_敷地の位置

        '敷地の位置_地名地番_現場
        result.地名地番.郵便番号 = TextBox_敷地の位置_地名地番_郵便番号.Text
        result.地名地番.都道府県 = ComboBox_敷地の位置_地名地番_都道府県.Text
        result.地名地番.市区郡 = TextBox_敷地の位置_地名地番_市区郡.Text
        result.地名地番.区町村 = TextBox_敷地の位置_地名地番_区町村.Text
        result.地名地番.番地 = TextBox_敷地の位置_地名地番_番地.Text

        '敷地の位置_住居表示
        result.住居表示.郵便番号 = TextBox_敷地の位置_住居表示_郵便番号.Text
        result.住居表示.都道府県 = ComboBox_敷地の位置_住居表示_都道府県.Text
        result.住居表示.市区郡 = TextBox_敷地の位置_住居表示_市区郡.Text
        result.住居表示.区町村 = TextBox_敷地の位置_住居表示_区町村.Text
        result.住居表示.番地 = TextBox_敷地の位置_住居表示_番地.Text
        '敷地の位置_その他
        '用途地域
        result.用途地域 = TextBox_敷地の位置_用途地域.Text
        'その他の区域又は地区
        result.その他の区域又は地区 = TextBox_敷地の位置_その他の区域又は地区.Text

        Return result

    End Function

    '################################################################
    '値セット処理
    '################################################################
    ''' <summary>
    ''' エンティティの値をフォームにセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetValues()

        ' Pushes the entity into the controls: main-tab forms first, then the "other" tabs. The
        ' 特定工程 list and the 許可等 list are each given to both their main form and their "other"
        ' form.
        With 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面
            '築造主
            入力フォーム_築造主.SetValues(.築造主)

            '代理者
            入力フォーム_代理者.SetValues(.代理者)

            '設計者
            入力フォーム_設計者.SetValues(.設計者)

            '工事施工者
            入力フォーム_工事施工者.SetValues(.工事施工者)

            '敷地の位置
            SetValues_敷地の位置(.敷地の位置)

            '工作物の概要
            入力フォーム_工作物の概要2.SetValues(.工作物の概要)

            '　工事着手予定年月日
            JapaneseCalendarControl_工事着手予定年月日.SetValue(.工事着手予定年月日)
            '　工事完了予定年月日
            JapaneseCalendarControl_工事完了予定年月日.SetValue(.工事完了予定年月日)
            '特定工程
            入力フォーム_特定工程終了予定年月日.SetCheck(.特定工程工事終了予定年月日チェック)
            入力フォーム_特定工程終了予定年月日.SetValues(.特定工程工事終了予定年月日)
            入力フォーム_特定工程終了予定年月日.SetIsUseMaster(.特定工程マスタの内容を表示)
            入力フォーム_特定工程終了予定年月日.Set特定工程マスタグループ(.特定工程マスタグループ)

            '許可等
            入力フォーム_許可等.SetValues(.許可等)

            '工作物の名称又は工事名
            TextBox_工作物の名称又は工事名.Text = .備考.工作物の名称又は工事名
            '備考
            TextBox_備考.Text = .備考.備考
            '計画変更概要
            TextBox_変更概要.Text = .備考.変更概要

            '他の築造主
            入力フォーム_他の築造主.SetValues(.その他の築造主)
            'その他の設計者
            入力フォーム_その他の設計者.SetValues(.その他の設計者)
            '他の工事施工者
            入力フォーム_他の工事施工者.SetValues(.その他の工事施工者)

            '工作物の概要
            入力フォーム_他の工作物の概要2.SetValues(.その他の工作物の概要)

            '特定工程
            入力フォーム_他の特定工程.SetValues(.特定工程工事終了予定年月日)

            '許可等
            入力フォーム_他の許可等.SetValues(.許可等)

        End With
    End Sub

    ''' <summary>
    ''' フォームに値をセット
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Private Sub SetValues_敷地の位置(ByVal value As Entity.確認申請書_工作物2_第二面_敷地の位置)
        ' The reverse of GetValues_敷地の位置, field for field, so a save followed by a load
        ' round-trips the same texts.
        With value

            '地名地番
            With .地名地番
                TextBox_敷地の位置_地名地番_郵便番号.Text = .郵便番号
                ComboBox_敷地の位置_地名地番_都道府県.Text = .都道府県
                TextBox_敷地の位置_地名地番_市区郡.Text = .市区郡
                TextBox_敷地の位置_地名地番_区町村.Text = .区町村
                TextBox_敷地の位置_地名地番_番地.Text = .番地
            End With

            '住居表示
            With .住居表示
                TextBox_敷地の位置_住居表示_郵便番号.Text = .郵便番号
                ComboBox_敷地の位置_住居表示_都道府県.Text = .都道府県
                TextBox_敷地の位置_住居表示_市区郡.Text = .市区郡
                TextBox_敷地の位置_住居表示_区町村.Text = .区町村
                TextBox_敷地の位置_住居表示_番地.Text = .番地
            End With

            '用途地域
            TextBox_敷地の位置_用途地域.Text = .用途地域
            'その他の区域又は地区
            TextBox_敷地の位置_その他の区域又は地区.Text = .その他の区域又は地区

        End With
    End Sub

#Region "プレビュー"


    ''' <summary>
    ''' Only the first tab is re-read here. The other tabs reach the entity through their Leave
    ''' handlers.
    ''' </summary>
    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click

        Try

            '保存
            GetValues_築造主等の概要()

            If Event_Preview IsNot Nothing Then
                ' 申請書種別 1 (確認申請書) previews as 確認申請書; any other value as 計画変更確認申請書.
                Event_Preview.Invoke(AddressOf GetReport, If(申請書_確認申請書_工作物2.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' PDF化用にレポート作成処理呼び出し
    ''' </summary>
    Friend Function GetReport(ByVal filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument
        ' filePath names the XML file that every report reads. Each XPath below selects one node
        ' set from it, and the pages are appended in a fixed order: 第2面, 追加, 築造主, 設計者, 工事施工者,
        ' 特定工程, 許可等.
        Dim result As New GrapeCity.ActiveReports.Document.SectionDocument
        '第二面
        Dim report_第2面 As New Reports.確認申請書_工作物2_第2面
        ' The main second-side report always runs and is always the first set of pages.
        report_第2面.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面")
        report_第2面.Run()
        ' Pages are moved into result one report at a time, so a later sheet always follows an
        ' earlier one.
        result.Pages.AddRange(report_第2面.Document.Pages)

        'その他の工作物の概要 (別紙)
        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工作物の概要.Count > 0 Then

            Dim report_第2面_追加 As New Reports.確認申請書_工作物2_第2面_追加
            report_第2面_追加.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/その他の工作物の概要/工作物の概要")
            report_第2面_追加.Run()
            result.Pages.AddRange(report_第2面_追加.Document.Pages)


        End If

        ' Even one other 築造主 adds the supplementary sheet.
        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の築造主.Count > 0 Then

            Dim report_その他の築造主 As New Reports.確認申請書_工作物2_別紙_他の築造主
            report_その他の築造主.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/その他の築造主/築造主")
            report_その他の築造主.Run()
            result.Pages.AddRange(report_その他の築造主.Document.Pages)


        End If

        ' The 設計者 sheet needs more than 3 entries: 3 designers produce no sheet, while 4 produce
        ' one.
        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の設計者.Count > 3 Then

            Dim report_その他の設計者 As New Reports.確認申請書_工作物2_別紙_その他の設計者
            report_その他の設計者.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/その他の設計者/設計者")
            report_その他の設計者.Run()
            result.Pages.AddRange(report_その他の設計者.Document.Pages)


        End If

        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.その他の工事施工者.Count > 0 Then

            Dim report_その他の工事施工者 As New Reports.確認申請書_工作物2_別紙_他の工事施工者
            report_その他の工事施工者.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/その他の工事施工者/工事施工者")
            report_その他の工事施工者.Run()
            result.Pages.AddRange(report_その他の工事施工者.Document.Pages)


        End If

        ' Both conditions must hold: the check value must equal "1", and there must be more than 2
        ' dates. With 3 dates and the check "1", the sheet is printed.
        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.特定工程工事終了予定年月日チェック = "1" AndAlso 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.特定工程工事終了予定年月日.Count > 2 Then

            Dim report_その他の特定工程工事終了予定年月日 As New Reports.確認申請書_工作物2_別紙_特定工程工事終了予定年月日
            report_その他の特定工程工事終了予定年月日.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
            report_その他の特定工程工事終了予定年月日.Run()
            result.Pages.AddRange(report_その他の特定工程工事終了予定年月日.Document.Pages)


        End If

        ' More than 2 許可等 entries add the 許可等 sheet; 2 or fewer add nothing.
        If 申請書_確認申請書_工作物2.確認申請書_工作物2.第二面.許可等.Count > 2 Then

            Dim report_その他の許可等 As New Reports.確認申請書_工作物2_別紙_許可等
            report_その他の許可等.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_工作物2/第二面/許可等/許可等")
            report_その他の許可等.Run()
            result.Pages.AddRange(report_その他の許可等.Document.Pages)


        End If

        ' The main pages are returned even when no supplementary condition is met.
        Return result

    End Function

#End Region

End Class
