' Builds the input screen for 第二面 of a 確認申請書_昇降機以外の建築設備 and keeps the form's controls in sync with
' one shared entity. The constructor stores the entity and adjusts the layout for plan-change
' applications. It then wires callbacks between the sub-forms and loads the entity into the
' controls through SetValues. Tab Leave handlers and the preview button read control values back
' into the entity's 第二面. Preview passes GetReport and an output kind to the host through
' Event_Preview. GetReport then builds a SectionDocument from an XML file and appends annex
' reports when the entity's lists pass fixed counts.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports CALMETRO.Reports
Imports CALMETRO.Control.Win
Imports CALMETRO.Util
Imports CALMETRO.Util.Win
Public Class 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面
    Inherits MasterControl

    ''' <summary>
    ''' Every read and write on this screen goes through this entity's 第二面; the constructor sets it,
    ''' and nothing else here reassigns it.
    ''' </summary>
    Public Property 申請書_確認申請書_昇降機以外の建築設備 As Entity.申請書_確認申請書_昇降機以外の建築設備


    Public Sub New()
        ' Delegates to the main constructor with a fresh entity, so the same setup and SetValues
        ' path runs in both cases.
        Me.New(New Entity.申請書_確認申請書_昇降機以外の建築設備)
    End Sub


    Public Sub New(entity As Entity.申請書_確認申請書_昇降機以外の建築設備)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        Me.申請書_確認申請書_昇降機以外の建築設備 = entity

        ' For a 計画変更確認申請書, the change-summary label and text box are shown, and 備考 gets a bottom
        ' margin of 10 to make room.
        If Me.申請書_確認申請書_昇降機以外の建築設備.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
            Me.Label_変更概要.Visible = True
            Me.TextBox_変更概要.Visible = True
            Me.TextBox_備考.Margin = New System.Windows.Forms.Padding(6, 0, 3, 10)
        End If

        ' Callbacks on the main sub-forms are wired before SetValues, so they are in place when
        ' values are loaded.
        Me.入力フォーム_設置者.Event_他の建築主を入力 = AddressOf Event_他の設置者を入力
        Me.入力フォーム_設計者.Event_代理者の内容を設計者にコピー = AddressOf Event_代理者の内容を設計者にコピー
        Me.入力フォーム_設計者.Event_その他の設計者を入力 = AddressOf Event_その他の設計者を入力
        Me.入力フォーム_工事施工者.Event_他の工事施工者を入力 = AddressOf Event_他の工事施工者を入力
        Me.入力フォーム_工事施工者.Event_代理者の内容を工事施工者にコピー = AddressOf Event_代理者の内容を工事施工者にコピー
        Me.入力フォーム_工事施工者.Event_設計者の内容を工事施工者にコピー = AddressOf Event_設計者の内容を工事施工者にコピー
        Me.入力フォーム_特定工程終了予定年月日.Event_他の特定工程を入力 = AddressOf Event_他の特定工程を入力
        ' Links the main process grid to the 他の特定工程 form, so the two can be handled as a pair.
        Me.入力フォーム_特定工程終了予定年月日.OtherControl = 入力フォーム_他の特定工程
        Me.入力フォーム_特定工程終了予定年月日.Event_特定工程有無チェック_CheckChanged = AddressOf Event_特定工程有無変更

        Me.入力フォーム_工事施工者.Label_工事施工者.Text = "　4．工事施工者"
        Me.入力フォーム_設計者.Button_構造設備設計一級建築士である旨の表示をした者を入力.Visible = False

        ' The prefecture list is filled before SetValues assigns the stored prefecture text to
        ' this combo box.
        Me.ComboBox_設置する建築物_所在地_都道府県.SetListItems("都道府県")

        ' Both search buttons are linked to the same postal-code box, prefecture combo and two
        ' address boxes, so each search writes into one shared set of fields.
        Me.Button_設置する建築物_住所検索.LinkPostTextBox = Me.TextBox_設置する建築物_郵便番号
        Me.Button_設置する建築物_住所検索.LinkComboBox = Me.ComboBox_設置する建築物_所在地_都道府県
        Me.Button_設置する建築物_住所検索.LinkTextBox2 = Me.TextBox_設置する建築物_所在地_市区郡
        Me.Button_設置する建築物_住所検索.LinkTextBox3 = Me.TextBox_設置する建築物_所在地_区町村
        Me.Button_設置する建築物_郵便番号検索.LinkPostTextBox = Me.TextBox_設置する建築物_郵便番号
        Me.Button_設置する建築物_郵便番号検索.LinkComboBox = Me.ComboBox_設置する建築物_所在地_都道府県
        Me.Button_設置する建築物_郵便番号検索.LinkTextBox2 = Me.TextBox_設置する建築物_所在地_市区郡
        Me.Button_設置する建築物_郵便番号検索.LinkTextBox3 = Me.TextBox_設置する建築物_所在地_区町村

        ' Copies the entity's 第二面 into the controls; later changes flow back only through
        ' GetValues_設置者等の概要 and the tab Leave handlers.
        Me.SetValues()

        ' These copy callbacks are assigned after SetValues. When clicked, each one returns the
        ' main sub-form's values at that moment rather than at load time.
        Me.入力フォーム_他の設置者.Event_代表となる建築主の内容をコピー = AddressOf Event_代表となる設置者の内容をコピー
        Me.入力フォーム_その他の設計者.Event_代表となる設計者_工事監理者の内容をコピー = AddressOf Event_代表となる設計者の内容をコピー
        Me.入力フォーム_他の工事施工者.Event_代表となる工事施工者の内容をコピー = AddressOf Event_代表となる工事施工者の内容をコピー

    End Sub

    Private Sub 申請書作成画面_確認申請書_昇降機以外の建築設備_第二面_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try
            ' The initial focus is set on Load rather than in the constructor, so it applies once
            ' the control is shown.
            Me.ActiveControl = Me.入力フォーム_設置者.TextBox_会社名フリガナ   '初期フォーカス設定

        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' 特定工程の有無が変更された
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_特定工程有無変更()

        Try

            '情報をクリアする

            'クリアする必要のある値が入力されているか？(既でオブジェクトが表示されていない場合は、無条件でクリア)
            Dim temp As New List(Of Entity.特定工程工事終了予定年月日)
            ' isfilled is True when the main form yields any non-empty row, or when the
            ' other-process form yields more than two entries. OrElse skips the second call once
            ' the first condition holds.
            Dim isfilled = Me.入力フォーム_特定工程終了予定年月日.GetValuesList(temp).Where(Function(p) Not p.IsEmpty).Any OrElse
                            Me.入力フォーム_他の特定工程.GetValuesList(temp).Count > 2

            Dim clear As Boolean = True

            'クリアしない場合で、もともと「無」だった場合は「無」にチェックを戻し、終了
            If Me.入力フォーム_特定工程終了予定年月日.RadioButton_特定工程工事終了予定年月日チェック_無.Checked Then

                If isfilled Then

                    If MessageBox.Show("情報をクリアしますがよろしいですか？", String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        clear = False
                    Else
                        Me.入力フォーム_特定工程終了予定年月日.RecoveryConstuructionCheck()
                    End If

                Else
                    clear = False
                End If

            End If

            '入力可/不可を設定
            Me.入力フォーム_特定工程終了予定年月日.DataGridViewEnabledChange(clear)
            Me.入力フォーム_他の特定工程.DataGridViewEnabledChange(clear)

            '値を保管
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日 = Me.入力フォーム_他の特定工程.GetValuesList(Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日)


        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub


    ''' <summary>
    '''　「他の設置者を入力」がクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_他の設置者を入力()
        ' Only switches tabs; the data itself is saved by the tab Leave handlers.
        Me.TabControl.SelectTab(Me.TabPage_他の設置者)
    End Sub

    ''' <summary>
    '''　「その他の設計者を入力」がクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_その他の設計者を入力()
        Me.TabControl.SelectTab(Me.TabPage_その他の設計者)
    End Sub

    ''' <summary>
    '''　「他の工事施工者を入力」がクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_他の工事施工者を入力()
        Me.TabControl.SelectTab(Me.TabPage_他の工事施工者)
    End Sub

    ''' <summary>
    '''　「他の特定工程を入力」がクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Event_他の特定工程を入力()
        Me.TabControl.SelectTab(Me.TabPage_他の特定工程)
    End Sub

    ''' <summary>
    ''' 代理者の内容を設計者にコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_代理者の内容を設計者にコピー() As Entity.代理者_設計者_工事監理者
        ' The designer form calls this to pull the agent form's current values, so the copy
        ' reflects whatever is typed at click time.
        Return Me.入力フォーム_代理者.GetValues()
    End Function

    ''' <summary>
    '''　代表となる設置者の内容をコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_代表となる設置者の内容をコピー() As Entity.建築主_設置者_築造主
        Return Me.入力フォーム_設置者.GetValues()
    End Function

    ''' <summary>
    '''　代表となる設計者の内容をコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_代表となる設計者の内容をコピー() As Entity.代理者_設計者_工事監理者
        Return 入力フォーム_設計者.GetValues()
    End Function

    ''' <summary>
    '''　代表となる工事施工者の内容をコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_代表となる工事施工者の内容をコピー() As Entity.工事施工者
        Return Me.入力フォーム_工事施工者.GetValues()
    End Function

    ''' <summary>
    ''' 代理者の内容を工事施工者にコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_代理者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_代理者.GetValues()
    End Function

    ''' <summary>
    ''' 設計者の内容を工事施工者にコピーがクリックされた
    ''' </summary>
    ''' <remarks></remarks>
    Private Function Event_設計者の内容を工事施工者にコピー() As Entity.代理者_設計者_工事監理者
        Return Me.入力フォーム_設計者.GetValues()
    End Function


    ''' <summary>
    ''' Leaving the main tab writes all of its controls into the entity. Each other tab's Leave
    ''' handler writes only its own section.
    ''' </summary>
    Private Sub TabPage_設置者等の概要_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_設置者等の概要.Leave
        Try

            Me.GetValues_設置者等の概要()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の設置者_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_他の設置者.Leave

        Try
            ' Replaces the entity's その他の設置者 with the form's current values.
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設置者 = Me.入力フォーム_他の設置者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_その他の設計者_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_その他の設計者.Leave

        Try
            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設計者 = Me.入力フォーム_その他の設計者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の工事施工者_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_他の工事施工者.Leave

        Try

            Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の工事施工者 = Me.入力フォーム_他の工事施工者.GetValues()
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub TabPage_他の特定工程_Leave(sender As System.Object, e As System.EventArgs) Handles TabPage_他の特定工程.Leave

        Try

            Me.入力フォーム_他の特定工程.GetValuesList(Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Collects every main-tab control into 第二面. It runs on tab leave and before preview, so
    ''' GetReport's annex checks see current values.
    ''' </summary>
    Private Sub GetValues_設置者等の概要()

        With Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面

            .設置者 = Me.入力フォーム_設置者.GetValues
            .代理者 = Me.入力フォーム_代理者.GetValues
            .設計者 = Me.入力フォーム_設計者.GetValues
            .工事施工者 = Me.入力フォーム_工事施工者.GetValues
            ' A new 設置する建築物 object is built from the text boxes each time, replacing the previous
            ' one.
            .設置する建築物 = GetValues_設置する建築物()
            .建築設備の概要.建築設備の概要 = Me.TextBox_建築設備の概要_建築設備の概要.Text
            .建築設備の概要.認証番号 = Me.TextBox_建築設備の概要_認証番号.Text
            .工事着手予定年月日 = Me.JapaneseCalendarControl_工事着手予定年月日.GetValue
            .工事完了予定年月日 = Me.JapaneseCalendarControl_工事完了予定年月日.GetValue
            .特定工程マスタの内容を表示 = Me.入力フォーム_特定工程終了予定年月日.GetIsUseMaster()
            .特定工程マスタグループ = Me.入力フォーム_特定工程終了予定年月日.Get特定工程マスタグループ()
            .特定工程工事終了予定年月日チェック = Me.入力フォーム_特定工程終了予定年月日.GetCheck
            ' The entity's existing list is passed to GetValuesList, and the result is assigned
            ' back to the same property.
            .特定工程工事終了予定年月日 = Me.入力フォーム_特定工程終了予定年月日.GetValuesList(.特定工程工事終了予定年月日)
            .備考.備考 = Me.TextBox_備考.Text
            .備考.変更概要 = Me.TextBox_変更概要.Text

        End With

    End Sub

    ''' <summary>
    ''' Reads each address and name field's Text as-is into a new entity; empty boxes give empty
    ''' strings.
    ''' </summary>
    Private Function GetValues_設置する建築物() As Entity.確認申請書_昇降機以外の建築設備_第二面_設置する建築物
        Return New Entity.確認申請書_昇降機以外の建築設備_第二面_設置する建築物 With {
            .郵便番号 = Me.TextBox_設置する建築物_郵便番号.Text,
            .所在地_都道府県 = Me.ComboBox_設置する建築物_所在地_都道府県.Text,
            .所在地_市区郡 = Me.TextBox_設置する建築物_所在地_市区郡.Text,
            .所在地_区町村 = Me.TextBox_設置する建築物_所在地_区町村.Text,
            .所在地_番地 = Me.TextBox_設置する建築物_所在地_番地.Text,
            .名称のフリガナ = Me.TextBox_設置する建築物_名称フリガナ.Text,
            .名称 = Me.TextBox_設置する建築物_名称.Text,
            .用途 = Me.TextBox_設置する建築物_用途.Text
        }
    End Function

    ''' <summary>
    ''' Mirrors GetValues_設置者等の概要 in reverse. The same 特定工程工事終了予定年月日 list feeds both the main form
    ''' and, at the end, the 他の特定工程 form.
    ''' </summary>
    Private Sub SetValues()

        With Me.申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面

            Me.入力フォーム_設置者.SetValues(.設置者)
            Me.入力フォーム_代理者.SetValues(.代理者)
            Me.入力フォーム_設計者.SetValues(.設計者)
            Me.入力フォーム_工事施工者.SetValues(.工事施工者)
            SetValues_設置する建築物(.設置する建築物)
            Me.TextBox_建築設備の概要_建築設備の概要.Text = .建築設備の概要.建築設備の概要
            Me.TextBox_建築設備の概要_認証番号.Text = .建築設備の概要.認証番号
            Me.JapaneseCalendarControl_工事着手予定年月日.SetValue(.工事着手予定年月日)
            Me.JapaneseCalendarControl_工事完了予定年月日.SetValue(.工事完了予定年月日)
            Me.入力フォーム_特定工程終了予定年月日.SetCheck(.特定工程工事終了予定年月日チェック)
            Me.入力フォーム_特定工程終了予定年月日.SetValues(.特定工程工事終了予定年月日)
            Me.入力フォーム_特定工程終了予定年月日.SetIsUseMaster(.特定工程マスタの内容を表示)
            Me.入力フォーム_特定工程終了予定年月日.Set特定工程マスタグループ(.特定工程マスタグループ)
            Me.TextBox_備考.Text = .備考.備考
            Me.TextBox_変更概要.Text = .備考.変更概要

            ' The 他の forms are loaded last, after the main sub-forms they can copy from.
            Me.入力フォーム_他の設置者.SetValues(.その他の設置者)
            Me.入力フォーム_その他の設計者.SetValues(.その他の設計者)
            Me.入力フォーム_他の工事施工者.SetValues(.その他の工事施工者)
            Me.入力フォーム_他の特定工程.SetValues(.特定工程工事終了予定年月日)

        End With

    End Sub

    ''' <summary>
    ''' entity must not be Nothing, because the With block reads its members directly.
    ''' </summary>
    Private Sub SetValues_設置する建築物(entity As Entity.確認申請書_昇降機以外の建築設備_第二面_設置する建築物)

        With entity
            Me.TextBox_設置する建築物_郵便番号.Text = .郵便番号
            Me.ComboBox_設置する建築物_所在地_都道府県.Text = .所在地_都道府県
            Me.TextBox_設置する建築物_所在地_市区郡.Text = .所在地_市区郡
            Me.TextBox_設置する建築物_所在地_区町村.Text = .所在地_区町村
            Me.TextBox_設置する建築物_所在地_番地.Text = .所在地_番地
            Me.TextBox_設置する建築物_名称フリガナ.Text = .名称のフリガナ
            Me.TextBox_設置する建築物_名称.Text = .名称
            Me.TextBox_設置する建築物_用途.Text = .用途
        End With

    End Sub


    Private Sub Button_プレビュー_Click(sender As System.Object, e As System.EventArgs) Handles Button_プレビュー.Click

        Try

            ' Refreshes the entity from the main tab first, so GetReport's annex counts match what
            ' is on screen.
            Me.GetValues_設置者等の概要()

            If Me.Event_Preview IsNot Nothing Then
                ' Nothing happens if no host has assigned Event_Preview. The output kind is 確認申請書
                ' only when 申請書種別 is 確認申請書; any other kind maps to 計画変更確認申請書.
                Me.Event_Preview.Invoke(AddressOf GetReport, If(Me.申請書_確認申請書_昇降機以外の建築設備.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書, GlobalConst.申請書出力種別.確認申請書, GlobalConst.申請書出力種別.計画変更確認申請書))
            End If

        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Set by the host. It receives GetReport as a function from an XML file path to a document,
    ''' plus the output kind to use.
    ''' </summary>
    Public Event_Preview As Action(Of Func(Of String, GrapeCity.ActiveReports.Document.SectionDocument), GlobalConst.申請書出力種別)

    ''' <summary>
    ''' filePath must point to an XML file holding 確認申請書_昇降機以外の建築設備/第二面. Each report binds to its
    ''' own XPath node set in that file.
    ''' </summary>
    Private Function GetReport(filePath As String) As GrapeCity.ActiveReports.Document.SectionDocument

        Dim mainreport As New GrapeCity.ActiveReports.Document.SectionDocument

        Dim r As New 確認申請書_昇降機以外の建築設備_第2面
        r.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第二面")
        r.Run()
        ' The main 第2面 pages always come first; annex pages are appended after them in the order
        ' of the checks below.
        mainreport.Pages.AddRange(r.Document.Pages)

        ' The annex for other 設置者 is added as soon as there is at least one entry.
        If 申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設置者.Count > 0 Then
            Dim r1 As New 確認申請書_昇降機以外の建築設備_別紙_他の設置者
            r1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第二面/その他の設置者/設置者")
            r1.Run()
            mainreport.Pages.AddRange(r1.Document.Pages)
        End If

        ' The annex for designers needs more than three entries. For example, 3 entries give no
        ' annex and 4 entries add one.
        If 申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の設計者.Count > 3 Then
            Dim r1 As New 確認申請書_昇降機以外の建築設備_別紙_その他の設計者
            r1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第二面/その他の設計者/設計者")
            r1.Run()
            mainreport.Pages.AddRange(r1.Document.Pages)
        End If

        If 申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.その他の工事施工者.Count > 0 Then
            Dim r1 As New 確認申請書_昇降機以外の建築設備_別紙_他の工事施工者()
            r1.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第二面/その他の工事施工者/工事施工者")
            r1.Run()
            mainreport.Pages.AddRange(r1.Document.Pages)
        End If
        ' The process annex needs 特定工程工事終了予定年月日チェック to equal "1" and more than two entries. For
        ' example, "1" with 3 entries adds it, while "1" with 2 entries does not.
        If 申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日チェック = "1" AndAlso 申請書_確認申請書_昇降機以外の建築設備.確認申請書_昇降機以外の建築設備.第二面.特定工程工事終了予定年月日.Count > 2 Then
            Dim r4 As New 確認申請書_昇降機以外の建築設備_別紙_特定工程工事終了予定日()
            r4.DataSource = New GrapeCity.ActiveReports.Data.XMLDataSource(filePath, "//確認申請書_昇降機以外の建築設備/第二面/特定工程工事終了予定年月日/特定工程工事終了予定年月日")
            r4.Run()
            mainreport.Pages.AddRange(r4.Document.Pages)
        End If

        ' Returns the combined document with pages in order: main, 他の設置者, その他の設計者, 他の工事施工者, then
        ' 特定工程.
        Return mainreport

    End Function


End Class
