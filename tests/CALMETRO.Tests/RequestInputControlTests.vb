Imports System.Reflection
Imports CALMETRO.Entity

''' <summary>
''' 申請書作成画面 (RequestInputControl) をメインメニューで開いて試すテストの土台。データフォルダと出力先は一時フォルダ。
''' メッセージボックスは本文を記録して _answer で閉じ、_actions に決めたダイアログにはそのメッセージループで操作を行って閉じる。
''' </summary>
Public MustInherit Class ApplicationScreenTest
    Implements IDisposable

    ''' <summary>
    ''' A new main menu is created for each test instance, and Dispose disposes it.
    ''' </summary>
    Protected ReadOnly _main As メインメニュー
    Protected ReadOnly _out As String
    ''' <summary>表示されたメッセージボックスの本文</summary>
    Protected ReadOnly _messages As New List(Of String)
    ''' <summary>メッセージボックスへの答え</summary>
    Protected _answer As DialogResult = DialogResult.Yes
    ''' <summary>開いたダイアログ（型）に行う操作</summary>
    Protected ReadOnly _actions As New Dictionary(Of Type, Action(Of Form))
    ''' <summary>
    ''' This is set by the actions posted from Answer and is never cleared, so once a dialog action
    ''' fails, every later Rethrow in the same test throws.
    ''' </summary>
    Private _failure As Exception
    ''' <summary>
    ''' A Windows Forms timer ticks only while messages are pumped, for example inside a modal
    ''' dialog's loop or during DoEvents; this is what lets tests answer modal dialogs from the test
    ''' thread.
    ''' </summary>
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' This holds the forms already handled, so each dialog is answered or acted on only once even
    ''' though the timer keeps firing while it stays open.
    ''' </summary>
    Private ReadOnly _done As New HashSet(Of Form)

    ''' <summary>
    ''' The data path, the initial data files and the output folder are all set before the main menu
    ''' is built.
    ''' </summary>
    Protected Sub New()
        TestAppData.Use()
        AppSettings.UserConfig.DataPath = TestAppData.NewFolder()
        AppSettings.CopyInitialDataFiles()
        _out = TestAppData.NewFolder()
        AppSettings.UserConfig.DefaultOutputPath = _out
        ' The timer starts before the menu is shown, so message boxes raised during startup are
        ' also answered.
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
        _main = New メインメニュー()
        _main.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped first, so Answer cannot run against disposed forms.
        _timer.Stop()
        _main.Dispose()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        ' The form list is copied because closing forms changes OpenForms while it is being
        ' enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse _done.Contains(f) Then Continue For
            ' Message boxes are found by type name. The text is rebuilt by joining every private
            ' String field of the form, so an entry may also hold other strings, which is why
            ' tests match entries with Contains.
            If f.GetType().Name = "MessageBoxForm" Then
                _done.Add(f)
                _messages.Add(String.Join(" ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                    Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f)))))
                ' Setting DialogResult closes a modal form with that answer.
                f.DialogResult = _answer
                Continue For
            End If
            ' The first registered entry whose type matches wins; subclasses match too.
            Dim act = _actions.Where(Function(p) p.Key.IsInstanceOfType(f)).Select(Function(p) p.Value).FirstOrDefault()
            If act Is Nothing Then Continue For
            _done.Add(f)
            ' BeginInvoke posts the action to the dialog's thread, so it runs after this Tick
            ' handler returns rather than nested inside it.
            f.BeginInvoke(New Action(Sub()
                                         Try
                                             act(f)
                                         Catch ex As Exception
                                             _failure = ex
                                         Finally
                                             ' If act left the dialog open with no result, it is
                                             ' closed here so the code that showed it can
                                             ' continue.
                                             If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                                         End Try
                                     End Sub))
        Next
    End Sub

    ''' <summary>ダイアログの操作中に起きた例外を投げ直す。</summary>
    Protected Sub Rethrow()
        ' The dialog's exception is kept as InnerException, with its own stack trace.
        If _failure IsNot Nothing Then Throw New Exception("in a dialog", _failure)
    End Sub

    ''' <summary>表示中の画面</summary>
    Protected Function Current() As Control
        ' The screen on show is always the first child of MasterPanel.
        Return _main.MasterPanel.Controls(0)
    End Function

    ''' <summary>
    ''' メインメニュー.NewRequestOpen と同じ基本情報で（物件ID を与えればその物件に）新しい申請書の画面を開き、第一面（fill の入れる項目を持たないので、保存前の Leave で
    ''' 書き戻さないページ）に替えてから fill で申請書に入力して保存する。
    ''' </summary>
    Protected Function Saved(種別 As Integer, 区分 As Integer, Optional fill As Action(Of Object) = Nothing, Optional 物件ID As String = Nothing) As RequestInputControl
        ' A millisecond timestamp serves as the application ID and, with a "B" prefix, as a new
        ' property ID when none is given.
        Dim id = Date.Now.ToString("yyyyMMddHHmmssfff")
        _main.MasterPanelChange(New 申請書_基本情報 With {.新規フラグ = True, .物件ID = If(物件ID, "B" & id), .物件名 = "印刷邸", .申請書ID = id, .申請区分 = 1, .区分 = 区分, .申請書種別 = 種別, .バージョン = GlobalConst.ApplicationVersion})
        Application.DoEvents()
        Dim ctl = DirectCast(Current(), RequestInputControl)
        ctl.GridMenuButton_Click(11)
        Application.DoEvents()
        ' fill receives the application typed as Object, so tests cast it or use late binding.
        fill?.Invoke(ctl.申請書)
        Click(ctl, "Button_保存")
        ' This checks that the save actually wrote the data file.
        Assert.True(File.Exists(AppSettings.GetDataFilePath(ctl.申請書.基本情報)))
        Return ctl
    End Function

    ''' <summary>画面のボタンを押す（ボタンにフォーカスが移り、開いているページの Leave で入力が申請書に移る）。</summary>
    Protected Shared Sub Click(screen As Control, button As String)
        ' Find searches nested controls; indexing (0) throws if the button is missing.
        Dim b = DirectCast(screen.Controls.Find(button, True)(0), Button)
        ' Focusing the button first makes the open page's Leave fire, which copies the input onto
        ' the application before the click handler runs.
        b.Focus()
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>ユーザーのクリックと同じく Click を起こす（チェックボックスは切り替わる。タブの奥のボタンも押せる）。</summary>
    Protected Shared Sub ClickOn(control As Control)
        ' OnClick is protected, so it is invoked by reflection; this raises Click without the
        ' visibility or selectability checks that PerformClick makes.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Class

''' <summary>申請書作成画面の申請書データ削除・申請書データ読込と、保存していない入力の確認のテスト。</summary>
Public Class RequestInputControlTests
    Inherits ApplicationScreenTest

    ''' <summary>物件に申請書が残れば申請書一覧画面に、残らなければメインメニュー（物件検索画面）に戻る。</summary>
    <Fact>
    Public Sub 申請書データ削除は確かめてからデータと索引の登録を消し一覧に戻る()
        Dim first = Saved(1, 1).申請書.基本情報
        Dim ctl = Saved(1, 2, 物件ID:=first.物件ID)
        ' A map image with a name built from the application ID is placed beside the data file, so
        ' the test can check that deletion removes it too.
        Dim id = ctl.申請書.基本情報.申請書ID, data = AppSettings.GetDataFilePath(ctl.申請書.基本情報)
        Dim map = Path.Combine(Path.GetDirectoryName(data), id & "_付近見取図.png")
        File.WriteAllText(map, "")
        ' For each of the two index files, this tells whether the ID appears anywhere in it.
        Dim listed = Function(申請書ID As String) {AppSettings.GetIndexFilePath(), AppSettings.GetFilePath_物件インデックス()}.Select(Function(f) XElement.Load(f).Descendants("申請書ID").Any(Function(x) x.Value = 申請書ID))
        ' Answering No to the delete confirmation must leave both files, both index entries and
        ' the screen as they were.
        _answer = DialogResult.No
        Click(ctl, "Button_申請書データ削除")
        Assert.Equal({True, True, True, True}, {File.Exists(data), File.Exists(map)}.Concat(listed(id)))
        Assert.Same(ctl, Current())

        _answer = DialogResult.Yes
        Click(ctl, "Button_申請書データ削除")
        Assert.Equal({False, False, False, False}, {File.Exists(data), File.Exists(map)}.Concat(listed(id)))
        ' The other application in the same property stays listed in both indexes.
        Assert.Equal({True, True}, listed(first.申請書ID))
        Assert.Contains(_messages, Function(m) m.Contains(Messages.Information009))
        ' Because the property still has an application, the screen goes back to the application
        ' list.
        Assert.IsType(Of 申請書一覧画面)(DirectCast(Current(), メニュー選択画面).BodyPanel.Controls(0))

        ' With _answer still Yes, the last application of the property is deleted, so the screen
        ' goes back to property search instead.
        _main.MasterPanelChange(first)
        Application.DoEvents()
        Click(Current(), "Button_申請書データ削除")
        Assert.False(File.Exists(AppSettings.GetDataFilePath(first)))
        Assert.IsType(Of 物件検索画面)(DirectCast(Current(), メニュー選択画面).BodyPanel.Controls(0))
    End Sub

    <Fact>
    Public Sub 申請書データ読込は開いている申請書に申請ファイルを読み込みページに示す()
        Dim ctl = Saved(1, 1)
        Dim file = Path.Combine(_out, "読込元.calmetro")
        Dim xml = XElement.Load(AppSettings.GetDataFilePath(ctl.申請書.基本情報))
        xml.<確認申請書_建築物>.<第二面>.<建築主>.<氏名>.Value = "読込 太郎"
        xml.Save(file)
        ' InputPanel holds the current page as its first child; this page is checked after the
        ' load to confirm the screen shows the loaded value.
        Dim page = ctl.Controls.Find("InputPanel", True)(0)
        ctl.GridMenuButton_Click(12)
        Application.DoEvents()
        _actions(GetType(申請書データ読込ダイアログ)) = Sub(f)
                                                      Dim d = DirectCast(f, 申請書データ読込ダイアログ)
                                                      d.TextBox_申請ファイル読込.Text = file
                                                      ClickOn(d.TakingButton_申請ファイル読込)
                                                  End Sub
        Click(ctl, "Button_申請書データ読込")
        Rethrow()
        ' Both the entity and the text box must show the loaded name.
        Assert.Equal("読込 太郎", DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.建築主.氏名)
        Assert.Equal("読込 太郎", page.Controls(0).Controls.Find("入力フォーム_建築主", True)(0).Controls.Find("TextBox_氏名", True)(0).Text)
    End Sub

    ''' <summary>保存した申請書の第二面で建築主の氏名を入力したままの画面（保存していない入力がある）。</summary>
    Private Function TypeUnsavedName() As RequestInputControl
        Dim ctl = Saved(1, 1)
        ctl.GridMenuButton_Click(12)
        Application.DoEvents()
        Dim name = ctl.Controls.Find("入力フォーム_建築主", True)(0).Controls.Find("TextBox_氏名", True)(0)
        ' Focus comes before the text is set, so leaving the box later triggers Leave, and the
        ' entry counts as an unsaved change.
        name.Focus()
        name.Text = "未保存 太郎"
        Return ctl
    End Function

    <Fact>
    Public Sub 保存していない入力があれば画面を離れる前に破棄を確かめる()
        Dim ctl = TypeUnsavedName()
        ' No means "don't discard", so the screen stays; the last message must be the discard
        ' question.
        _answer = DialogResult.No
        Click(ctl, "Button_メインメニューへ")
        Assert.Same(ctl, Current())
        Assert.Contains("変更された情報があります。保存せずに破棄しますか？", _messages.Last())

        _answer = DialogResult.Yes
        ' After a save, leaving must raise no question at all.
        Click(ctl, "Button_保存")
        _messages.Clear()
        Click(ctl, "Button_メインメニューへ")
        Assert.IsType(Of メニュー選択画面)(Current())
        Assert.Empty(_messages)
    End Sub

    ''' <summary>保存した申請書を開き直してページを見ただけなら（空の文字列の項目があっても）、画面を離れるときに破棄を確かめない。</summary>
    <Fact>
    Public Sub 開き直した申請書は入力しなければ破棄を確かめない()
        Dim ctl = Saved(1, 2)
        ctl.GridMenuButton_Click(12)
        Click(ctl, "Button_保存")
        ' Reopening from saved data builds a new screen, which is fetched again from Current.
        _main.MasterPanelChange(ctl.申請書.基本情報)
        Application.DoEvents()
        Dim again = DirectCast(Current(), RequestInputControl)
        again.GridMenuButton_Click(12)
        _messages.Clear()
        Click(again, "Button_メインメニューへ")
        Assert.Empty(_messages)
        Assert.IsType(Of メニュー選択画面)(Current())
    End Sub

    ''' <summary>保存のあと初めて開くページ（外したままのチェックボックス、空の一覧の行）を見て回っただけなら、画面を離れるときに破棄を確かめない。</summary>
    <Fact>
    Public Sub 保存のあとページを見て回っただけなら破棄を確かめない()
        Dim ctl = Saved(1, 1)
        For Each code In {12, 13, 16, 31, 41}
            ' The menu grid is focused before each switch, so the page being left fires Leave as
            ' it would for a user.
            ctl.Controls.Find("ControlMenuDataGridView", True)(0).Focus()
            ctl.GridMenuButton_Click(code)
            Application.DoEvents()
        Next
        _messages.Clear()
        Click(ctl, "Button_メインメニューへ")
        Assert.Empty(_messages)
        Assert.IsType(Of メニュー選択画面)(Current())
    End Sub

    ''' <summary>開いているページに入力してすぐファイル→終了を選んでも、破棄を確かめる（「いいえ」で画面に残る）。</summary>
    <Fact>
    Public Sub 入力してすぐ終了すると破棄を確かめる()
        Dim ctl = TypeUnsavedName()
        _answer = DialogResult.No
        ' Exit is chosen through the menu item, with the focus still in the box, and it must still
        ' ask.
        _main.EndMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Contains(_messages, Function(m) m.Contains("変更された情報があります。保存せずに破棄しますか？"))
        Assert.Same(ctl, Current())
    End Sub

    ''' <summary>昇降機 第二面 複数台設置の機種概要のコピー：番号1の概要を2～3へコピーすると画面に示され、保存される。</summary>
    <Fact>
    Public Sub 昇降機の概要のコピーは画面に示され保存される()
        Dim ctl = Saved(1, 2, Sub(a) DirectCast(a, 申請書_確認申請書_昇降機).確認申請書_昇降機.第二面.昇降機の概要.種別 = "EV1")
        ctl.GridMenuButton_Click(12)
        Application.DoEvents()
        _actions(GetType(コピーダイアログ(Of 昇降機の概要))) = Sub(f)
                                                             Dim d = DirectCast(f, コピーダイアログ(Of 昇降機の概要))
                                                             d.ComboBox_コピー元.SelectedItem = 1
                                                             d.ComboBox_コピー先_From.SelectedItem = 2
                                                             d.ComboBox_コピー先_To.SelectedItem = 3
                                                             d.CopyButton.PerformClick()
                                                         End Sub
        Dim button = DirectCast(ctl.Controls.Find("CopyOutlineButton", True)(0), Button)
        ' PerformClick does nothing on a button that cannot be selected, so the tab holding it is
        ' shown first.
        DirectCast(button.Parent.Parent, TabControl).SelectedTab = DirectCast(button.Parent, TabPage)
        Application.DoEvents()
        Click(ctl, "CopyOutlineButton")
        Rethrow()
        Dim forms = ctl.Controls.Find("入力フォーム_複数台設置の機種概要", True)(0).Controls.Find("TextBox_種別", True)
        ' The first two outline forms must show the copied kind.
        Assert.Equal({"EV1", "EV1"}, forms.Take(2).Select(Function(c) c.Text).ToArray())
        Click(ctl, "Button_保存")
        ' The copies are saved as numbers 2 and 3, each with the kind of outline 1.
        Assert.Equal({"2:EV1", "3:EV1"}, DirectCast(ctl.申請書, 申請書_確認申請書_昇降機).確認申請書_昇降機.第二面.その他の昇降機の概要.Select(Function(o) o.番号 & ":" & o.種別).ToArray())
    End Sub

    ''' <summary>他の建築主のタブを開いただけなら、空の入力フォーム（郵便番号のマスクだけ）は建築主として保存しない。</summary>
    <Fact>
    Public Sub 他の建築主のタブを開くだけでは空の建築主を保存しない()
        Dim ctl = Saved(1, 1)
        ctl.GridMenuButton_Click(12)
        Application.DoEvents()
        Dim tab = DirectCast(ctl.Controls.Find("TabPage_他の建築主", True)(0), TabPage)
        DirectCast(tab.Parent, TabControl).SelectedTab = tab
        Application.DoEvents()
        Click(ctl, "Button_保存")
        ' An untouched form on the tab that was opened must not add an empty owner.
        Assert.Empty(DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.その他の建築主)
    End Sub

    ''' <summary>整合性チェックのメッセージ変換（ObsoleteManager.ConvertItemName）：計画通知では「計画変更確認申請書」を「計画変更通知書」と呼ぶ（「計画変更計画通知書」にしない）。</summary>
    <Fact>
    Public Sub 計画通知の整合性チェックのメッセージでは計画変更確認申請書を計画変更通知書と呼ぶ()
        ' For example, with 申請区分 = 2 the path "計画変更確認申請書/…" must become "計画変更通知書/…", not
        ' "計画変更計画通知書/…".
        Dim info = New 申請書_基本情報 With {.申請区分 = 2, .区分 = 1, .申請書種別 = GlobalConst.申請書種別.計画変更確認申請書}
        Dim messages = New System.Text.StringBuilder().AppendLine(String.Format("{0}が入力されていません。", "計画変更確認申請書/第一面/計画変更/確認済証番号"))
        Assert.Equal("計画変更通知書/第一面/計画変更/確認済証番号が入力されていません。" & Environment.NewLine, ObsoleteManager.ConvertItemName(info, messages).ToString())
    End Sub
End Class
