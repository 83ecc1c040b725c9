Imports System.Reflection
Imports CALMETRO.Entity

''' <summary>
''' 申請書作成画面 (RequestInputControl の各種別) のジョブを、メインメニューが開くのと同じ経路で試すテスト。
''' データフォルダは一時フォルダに向け、メッセージボックスはタイマーで答える。
''' </summary>
Public Class ApplicationEditorTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temporary data folder. The constructor points
    ''' AppSettings.UserConfig.DataPath at it before anything reads data, so the tests write only
    ''' there.
    ''' </summary>
    Private ReadOnly _dir As String
    Private ReadOnly _main As メインメニュー
    ''' <summary>
    ''' Ticks every 50 ms on the UI thread, including while a modal dialog or message box runs its
    ''' own loop. AnswerMessageBox stays attached; OnDialog and the first test add and remove
    ''' further handlers.
    ''' </summary>
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    ''' <summary>表示されたメッセージボックスの本文</summary>
    Private ReadOnly _messages As New List(Of String)

    ''' <summary>
    ''' The order matters. The data folder and its initial files must exist before メインメニュー is built.
    ''' The timer runs before Show, so message boxes raised while the menu loads are already
    ''' answered. DoEvents lets the shown form finish loading.
    ''' </summary>
    Public Sub New()
        TestAppData.Use()
        _dir = TestAppData.NewFolder()
        AppSettings.UserConfig.DataPath = _dir
        AppSettings.CopyInitialDataFiles()
        AddHandler _timer.Tick, AddressOf AnswerMessageBox
        _timer.Start()
        _main = New メインメニュー()
        _main.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped before the menu is disposed, so no Tick handler reaches disposed
        ' controls.
        _timer.Stop()
        _main.Dispose()
    End Sub

    ''' <summary>開いているメッセージボックス (Mono の MessageBoxForm) の本文を記録し、「はい」(OK) で閉じる。</summary>
    Private Sub AnswerMessageBox(sender As Object, e As EventArgs)
        ' OpenForms is copied with ToList because setting DialogResult closes the box and changes
        ' the collection. Boxes are matched by type name only. Every box is answered Yes, so
        ' confirmation questions are always accepted.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            ' All private String fields of the box are joined with spaces. The recorded entry
            ' therefore holds the text plus any other strings the box keeps, and Errors and the
            ' tests search it by substring.
            _messages.Add(String.Join(" ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(f)))))
            f.DialogResult = DialogResult.Yes
        Next
    End Sub

    ''' <summary>Private/Protected のメンバー (WithEvents コントロールなど) を名前で取り出す。</summary>
    Private Shared Function M(o As Object, name As String) As Object
        Dim t = o.GetType()
        Do While t IsNot Nothing
            Dim p = t.GetProperty(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return p.GetValue(o)
            Dim fi = t.GetField(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        Loop
        Throw New MissingMemberException(o.GetType().Name, name)
    End Function

    ''' <summary>
    ''' Uses the same upward walk as M, but for a method. The method is picked by name alone, so a
    ''' level holding overloads of that name makes GetMethod throw AmbiguousMatchException.
    ''' </summary>
    Private Shared Function Invoke(o As Object, name As String, ParamArray args() As Object) As Object
        Dim t = o.GetType()
        Do While t IsNot Nothing
            Dim mi = t.GetMethod(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If mi IsNot Nothing Then Return mi.Invoke(o, args)
            t = t.BaseType
        Loop
        Throw New MissingMethodException(o.GetType().Name, name)
    End Function

    ''' <summary>コントロールの木から型の最初のものを探す。</summary>
    Private Shared Function Find(Of T As Control)(root As Control) As T
        ' Searches depth-first: a child's whole subtree is checked before its next sibling.
        ' Returns Nothing when no control of type T exists.
        For Each c As Control In root.Controls
            If TypeOf c Is T Then Return DirectCast(c, T)
            Dim r = Find(Of T)(c)
            If r IsNot Nothing Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>メインメニュー.NewRequestOpen と同じ基本情報で、新しい申請書の画面を開く。</summary>
    Private Function OpenNew(種別 As Integer, 区分 As Integer) As RequestInputControl
        ' The millisecond timestamp serves as both 物件ID and 申請書ID, so each opened request gets its
        ' own data file.
        Dim id = Date.Now.ToString("yyyyMMddHHmmssfff")
        ' MasterPanelChange puts the request screen in as the master panel's first control.
        ' DoEvents lets it load before the return line reads it.
        _main.MasterPanelChange(New 申請書_基本情報 With {.新規フラグ = True, .物件ID = id, .物件名 = "テスト物件", .申請書ID = id, .申請区分 = 1, .区分 = 区分, .申請書種別 = 種別, .バージョン = GlobalConst.ApplicationVersion})
        Application.DoEvents()
        Return DirectCast(_main.MasterPanel.Controls(0), RequestInputControl)
    End Function

    Private Function Page(ctl As RequestInputControl) As Control
        ' The page for the current menu code is the first child of InputPanel. ShowPage and the
        ' page-type assertions read it from there.
        Return DirectCast(M(ctl, "InputPanel"), Panel).Controls(0)
    End Function

    Private Function ShowPage(ctl As RequestInputControl, code As Integer) As Control
        ' メニューをクリックしたときと同じく、フォーカスが移ってから (開いていたページの Leave) ページを替える
        DirectCast(M(ctl, "ControlMenuDataGridView"), Control).Focus()
        ' Codes are the menu codes listed in Types; for example, 13 is the page these tests use
        ' for 第三面 fields.
        ctl.GridMenuButton_Click(code)
        Application.DoEvents()
        Return Page(ctl)
    End Function

    Private Sub Click(o As Object, name As String)
        ' Every TabPage between the button and the form is selected, from the innermost outward.
        ' This makes a button on a nested tab visible before PerformClick.
        Dim b = DirectCast(M(o, name), Button)
        ' ボタンのあるタブを開く (ユーザーがタブを選んでから押すのと同じ)
        Dim c As Control = b
        Do While c IsNot Nothing
            If TypeOf c Is TabPage Then DirectCast(c.Parent, TabControl).SelectedTab = DirectCast(c, TabPage)
            c = c.Parent
        Loop
        Application.DoEvents()
        ' DoEvents on both sides lets the tab switch settle before the click, and lets work posted
        ' by the click run before the caller asserts.
        b.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>申請書種別, 区分, 開くメニューコード (注意事項 PDF と URL を除く)</summary>
    Private Shared ReadOnly Types As Integer()() = {
        New Integer() {1, 1, 11, 12, 13, 16, 31, 41}, New Integer() {1, 2, 11, 12, 41}, New Integer() {1, 3, 11, 12, 41},
        New Integer() {1, 4, 11, 12, 21, 41}, New Integer() {1, 5, 11, 12, 41}, New Integer() {4, 1, 11, 12, 13, 41},
        New Integer() {2, 1, 11, 12, 13, 14, 21}, New Integer() {3, 1, 11, 12, 13, 14, 21}, New Integer() {5, 1, 11, 12, 21}}

    Private Function Current() As RequestInputControl
        ' The master panel is re-read each time, because opening or reopening a request replaces
        ' its first control.
        Return DirectCast(_main.MasterPanel.Controls(0), RequestInputControl)
    End Function

    ''' <summary>OnError が出したメッセージ (例外の本文)</summary>
    Private Function Errors() As String
        ' A recorded message counts only if it contains one of these exception-like fragments,
        ' matched case-sensitively. Notices such as the save message therefore leave the result
        ' empty.
        Return String.Join(vbLf, _messages.Where(Function(s) s.Contains("Exception") OrElse s.Contains("Object reference") OrElse s.Contains("cast") OrElse s.Contains("index")))
    End Function

    ''' <summary>ユーザーの入力と同じく、フォーカスを移して値を入れる。</summary>
    Private Sub Type(page As Control, name As String, value As String)
        ' The control takes focus before its Text changes, so when focus later moves away its
        ' Leave handling runs just as after real typing.
        Dim c = DirectCast(M(page, name), Control)
        c.Focus()
        c.Text = value
        Application.DoEvents()
    End Sub

    ''' <summary>保存ボタンへフォーカスを移して (ページの Leave で入力が申請書に移る) 保存する。</summary>
    Private Sub Save(ctl As RequestInputControl)
        ' Focusing the save button first makes the current page lose focus, so its input is copied
        ' into the request before Click presses the button.
        DirectCast(M(ctl, "Button_保存"), Control).Focus()
        Click(ctl, "Button_保存")
    End Sub

    <Fact>
    Public Sub 新規作成ダイアログで各種別の申請書を作り全ページを開いて保存する()
        ' For each row, a temporary Tick handler fills the new-request dialog. Tag marks a dialog
        ' already filled, so later ticks before it closes don't click again. The handler is
        ' removed only after NewRequestOpen returns.
        For Each t In Types
            Dim filler As EventHandler = Sub()
                                             Dim d = Application.OpenForms.OfType(Of 申請書新規作成ダイアログ).FirstOrDefault()
                                             If d Is Nothing OrElse d.Tag IsNot Nothing Then Return
                                             d.Tag = True
                                             d.TextBox_物件名.Text = "物件" & t(0) & t(1)
                                             d.ComboBox_申請区分.SelectedValue = 1
                                             d.ComboBox_区分.SelectedValue = t(1)
                                             d.ComboBox_申請書種別.SelectedValue = t(0)
                                             d.NewButton.PerformClick()
                                         End Sub
            AddHandler _timer.Tick, filler
            _main.NewRequestOpen()
            RemoveHandler _timer.Tick, filler
            Dim ctl = Current()
            ' The opened request must carry the 種別 and 区分 chosen in the dialog and must count as
            ' new.
            Assert.Equal({t(0), t(1)}, {ctl.申請書.基本情報.申請書種別.Value, ctl.申請書.基本情報.区分.Value})
            Assert.True(ctl.申請書.基本情報.新規フラグ)
            For Each code In t.Skip(2)
                ' Each listed code must show a page whose type name starts with 申請書作成画面_.
                Assert.StartsWith("申請書作成画面_", ShowPage(ctl, code).GetType().Name)
            Next
            Save(ctl)
            ' Saving a new request must create its data file under the temporary folder.
            Assert.True(File.Exists(AppSettings.GetDataFilePath(ctl.申請書.基本情報)))
        Next
        ' This is checked once after all rows, so an exception message from any 種別 fails the test.
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 入力して保存し一覧から開き直すと同じ値で開く()
        Dim ctl = OpenNew(1, 1)
        ' The value typed on page 13 reaches the request through the focus change inside Save.
        Type(ShowPage(ctl, 13), "TextBox_地名地番_市区郡", "テスト市")
        Save(ctl)
        Dim info = ctl.申請書.基本情報
        ' The value must reach the data file, and the 物件ID must reach both the request index and
        ' the 物件 index.
        Assert.Contains("テスト市", File.ReadAllText(AppSettings.GetDataFilePath(info)))
        Assert.Contains(info.物件ID, File.ReadAllText(AppSettings.GetIndexFilePath()))
        Assert.Contains(info.物件ID, File.ReadAllText(AppSettings.GetFilePath_物件インデックス()))

        Click(ctl, "Button_一覧に戻る")
        Application.DoEvents()
        Dim list = Find(Of 申請書一覧画面)(_main)
        Dim grid = DirectCast(M(list, "RequestDataGridView"), DataGridView)
        ' The list's private CellClick handler is called directly for the 選択 column of the row
        ' whose 申請書ID matches. Single fails unless the saved request is listed exactly once.
        Invoke(list, "RequestDataGridView_CellClick", grid, New DataGridViewCellEventArgs(grid.Columns("選択").Index, grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("申請書ID").Value) = info.申請書ID).Index))
        Application.DoEvents()
        Dim again = Current()
        ' Reopened from the list, the request is no longer new, and page 13 shows the saved text.
        Assert.False(again.申請書.基本情報.新規フラグ)
        Assert.Equal("テスト市", DirectCast(M(ShowPage(again, 13), "TextBox_地名地番_市区郡"), Control).Text)
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 整合性チェックは必須の未入力を報告しそのページを開く()
        Dim ctl = OpenNew(1, 1)
        ShowPage(ctl, 41)
        ' The dialog is looked up right after Click returns, so this relies on the check dialog
        ' being shown without blocking.
        Click(ctl, "Button_書面申請書等作成")
        Dim dlg = Application.OpenForms.OfType(Of 整合性チェックエラーダイアログ).Single()
        ' The first line of the warnings box names the first missing required entry.
        Dim first = dlg.WarningMessageTextBox.Lines(0)
        dlg.Close()
        Assert.Equal("第一面/申請日が入力されていません。", first)
        ' After the check, the request screen has switched to the page holding that entry.
        Assert.IsType(Of 申請書作成画面_確認申請書_建築物_第一面)(Page(ctl))
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>次に開くモーダルダイアログ T を action で操作する (タイマーから)。</summary>
    Private Sub OnDialog(Of T As Form)(action As Action(Of T), Optional typeName As String = Nothing)
        ' It waits until a Visible form of type T, or of the named type, exists, so it must be
        ' registered before the call that opens and blocks on the dialog. The handler removes
        ' itself before calling action, so action runs once even when it opens further dialogs.
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      Dim d = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) typeName Is Nothing OrElse f.GetType().Name = typeName)
                      If d Is Nothing OrElse Not d.Visible Then Return
                      RemoveHandler _timer.Tick, handler
                      action(d)
                  End Sub
        AddHandler _timer.Tick, handler
    End Sub

    <Fact>
    Public Sub 第三面で住所をコピーし面積と率を計算し棟を作る()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        DirectCast(M(p3, "ComboBox_地名地番_都道府県"), ComboBox).SelectedIndex = 3
        Type(p3, "TextBox_地名地番_市区郡", "甲市")
        Type(p3, "TextBox_地名地番_区町村", "乙町")
        Click(p3, "Button_地名地番の内容を住居表示にコピー")
        ' The 住居表示 fields must take the prefecture index and the texts just entered for 地名地番.
        Assert.Equal({3, "甲市", "乙町"}, {DirectCast(M(p3, "ComboBox_住居表示_都道府県"), ComboBox).SelectedIndex, DirectCast(M(p3, "TextBox_住居表示_市区郡"), Control).Text, DirectCast(M(p3, "TextBox_住居表示_区町村"), Control).Text})

        Type(p3, "TextBox_敷地面積_敷地面積_1_1", "200")
        Type(p3, "TextBox_建築面積_建築面積_申請部分", "120")
        Type(p3, "TextBox_延べ面積_建築物全体_申請部分", "300")
        Click(p3, "Button_建ぺい率計算")
        Click(p3, "Button_延べ面積計算")
        Click(p3, "Button_容積率計算")
        ' With a site area of 200, 建ぺい率 is 120 / 200 × 100 = 60.00, the 延べ面積 total is 300.00, and
        ' 容積率 is 300 / 200 × 100 = 150.00.
        Assert.Equal({"60.00", "300.00", "150.00"}, {"TextBox_建築面積_建ぺい率", "TextBox_延べ面積_延べ面積_合計", "TextBox_延べ面積_容積率"}.Select(Function(n) DirectCast(M(p3, n), Control).Text))

        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "3")
        Click(p3, "Button_棟情報を新規作成")
        ' The count typed on 第三面 sets how many 第四面 棟 records are created.
        Assert.Equal(3, DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第四面.Count)
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 第四面で棟をコピーし移動し削除する()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "3")
        Click(p3, "Button_棟情報を新規作成")
        Dim 棟 = DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第四面
        For Each b In 棟
            ' Names are set directly in the data, so moves and deletions can be traced by 棟名.
            b.棟名 = "棟" & b.番号
        Next
        Dim p4 = ShowPage(ctl, 14)
        Dim grid = DirectCast(M(p4, "DataGridView_棟入力"), DataGridView)
        ' With row 0 current, 下移動 moves the first 棟 down, so ordered by 番号 the names become 棟2,
        ' 棟1, 棟3.
        grid.CurrentCell = grid.Rows(0).Cells("棟入力_棟名")
        Click(p4, "Button_棟下移動")
        Assert.Equal({"棟2", "棟1", "棟3"}, 棟.OrderBy(Function(b) b.番号).Select(Function(b) b.棟名))
        ' Deleting row 2 (棟3) must leave two 棟 in the data and two grid rows.
        grid.CurrentCell = grid.Rows(2).Cells("棟入力_棟名")
        Click(p4, "Button_棟削除")
        Assert.Equal({"棟2", "棟1"}, 棟.OrderBy(Function(b) b.番号).Select(Function(b) b.棟名))
        Assert.Equal(2, grid.Rows.Count)
        ' As the asserted result shows, index 1 of コピー元 and index 2 of コピー先_From pick the first
        ' and second 棟, so the second takes the first's 棟名.
        OnDialog(Of 棟情報をコピーダイアログ)(Sub(d)
                                                d.ComboBox_コピー元.SelectedIndex = 1
                                                d.ComboBox_コピー先_From.SelectedIndex = 2
                                                d.CopyButton.PerformClick()
                                            End Sub)
        Click(p4, "Button_棟コピー")
        Assert.Equal({"棟2", "棟2"}, DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第四面.Select(Function(b) b.棟名))

        ' GridButtonClick for row 0 opens the first 棟's 棟概要 form inside page 14.
        Invoke(p4, "GridButtonClick", 0)
        Application.DoEvents()
        Dim form = Find(Of 入力フォーム_棟概要)(p4)
        Type(form, "TextBox_階数_地階を除く階数", "3")
        Click(form, "Button_階情報を新規作成")
        ' This is a lambda, so each call re-reads the floor list after the latest action.
        Dim 階別 = Function() DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第四面(0).床面積.階別
        Dim floors = DirectCast(M(form, "DataGridView_床面積"), DataGridView)
        Assert.Equal(3, 階別().Count)
        floors.CurrentCell = floors.Rows(0).Cells("床面積_階名")
        ' With row 0 current, 階削除 removes one of the three floors.
        Click(form, "Button_階削除")
        Assert.Equal(2, 階別().Count)
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 用途区分を選択ダイアログから選ぶ()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "1")
        Click(p3, "Button_棟情報を新規作成")
        Dim p4 = ShowPage(ctl, 14)
        Invoke(p4, "GridButtonClick", 0)
        Application.DoEvents()
        Dim form = Find(Of 入力フォーム_棟概要)(p4)
        ' The expected ID and name are the first entry of the selection list file. The dialog's
        ' button cell in grid row 1 must give that entry.
        Dim first = XElement.Load(AppSettings.GetFilePath_選択リスト()).Element("建築物_用途区分_名称").Elements().First()
        OnDialog(Of 用途区分選択ダイアログ)(Sub(d) Invoke(d, "DataGridView_用途区分_CellContentClick", d.DataGridView_用途区分, New DataGridViewCellEventArgs(d.ButtonColumn_選択.Index, 1)))
        Click(form, "Button_用途区分選択_1")
        Assert.Equal({first.@ID, first.Value}, {"Label_用途_区分_1", "TextBox_用途_区分_1"}.Select(Function(n) DirectCast(M(form, n), Control).Text))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 他の中間検査_他の検査経過_他の特定工程_他の許可認定等のタブを開く()
        ' Each pair is a 申請書種別 and a tab on page 13. Selecting the tab must neither dispose it nor
        ' raise an exception message.
        For Each t In {({2, "TabPage_他の今回申請以前の中間検査"}), ({3, "TabPage_他の検査経過"}), ({1, "TabPage_他の特定工程"}), ({1, "TabPage_他の許可_認定等"})}
            Dim tab = DirectCast(M(ShowPage(OpenNew(CInt(t(0)), 1), 13), CStr(t(1))), TabPage)
            DirectCast(tab.Parent, TabControl).SelectedTab = tab
            Application.DoEvents()
            Assert.False(tab.IsDisposed)
        Next
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 中間検査の第三面で確認申請書から選択すると特定工程が今回申請以降の中間検査に入る()
        Dim kakunin = OpenNew(1, 1)
        ' The 特定工程 is added straight to the data and saved, so the 中間検査 dialog has an entry to
        ' list.
        DirectCast(kakunin.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第三面.特定工程工事終了予定年月日.Add(New 特定工程工事終了予定年月日 With {.番号 = 1, .回数 = 1, .特定工程 = "基礎工事"})
        Save(kakunin)
        Dim info = kakunin.申請書.基本情報
        ' The 中間検査 request (種別 2) shares the 物件ID and appends "2" to the 申請書ID, so both requests
        ' keep separate files.
        _main.MasterPanelChange(New 申請書_基本情報 With {.新規フラグ = True, .物件ID = info.物件ID, .物件名 = info.物件名, .申請書ID = info.申請書ID & "2", .申請区分 = 1, .区分 = 1, .申請書種別 = 2, .バージョン = GlobalConst.ApplicationVersion})
        Application.DoEvents()
        Dim p3 = ShowPage(Current(), 13)
        DirectCast(M(p3, "RadioButton_今回申請以降の中間検査チェック_有"), RadioButton).Checked = True
        ' The select button in the dialog's row 0 picks the saved 確認申請書 entry.
        OnDialog(Of 中間検査選択ダイアログ)(Sub(d) Invoke(d, "SearchDataGridView_CellContentClick", d.SearchDataGridView, New DataGridViewCellEventArgs(d.Column選択.Index, 0)))
        Click(p3, "Button_確認申請書から選択")
        Dim row = DirectCast(M(p3, "DataGridView_今回申請以降の中間検査"), DataGridView).Rows(0)
        ' 回数 1 is shown as "第1回", and the 特定工程 text is copied unchanged.
        Assert.Equal({"第1回", "基礎工事"}, {row.Cells("申請する工事の概要_今回申請以降の中間検査_回数").Value, row.Cells("申請する工事の概要_今回申請以降の中間検査_特定工程").Value})
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 郵便番号から住所を検索して入れる()
        Dim p3 = ShowPage(OpenNew(1, 1), 13)
        Type(p3, "TextBox_地名地番_郵便番号", "1000001")
        ' The lookup must fill the prefecture, 市区郡 and 区町村 for this postal code.
        Click(p3, "Button_地名地番_住所検索")
        Assert.Equal({"東京都", "千代田区", "千代田"}, {"ComboBox_地名地番_都道府県", "TextBox_地名地番_市区郡", "TextBox_地名地番_区町村"}.Select(Function(n) DirectCast(M(p3, n), Control).Text))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 委任状に申請書の地名地番と代理者をコピーする()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        Type(p3, "TextBox_地名地番_市区郡", "甲市")
        Type(p3, "TextBox_地名地番_区町村", "乙町")
        ' The 代理者 name is set in the data, as if it had been entered on 第二面.
        DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.代理者.氏名 = "代理 太郎"
        Dim form = Find(Of 入力フォーム_委任状)(ShowPage(ctl, 41))
        Click(form, "Button_申請書の地名地番の内容をコピー")
        Click(form, "Button_申請書の代理者の内容をコピー")
        ' The 地名地番 copy joins 市区郡 and 区町村 with no separator.
        Assert.Equal({"甲市乙町", "代理 太郎"}, {form.TextBox_敷地の地名地番.Text, form.TextBox_委任先_氏名.Text})
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>挿入 (ファイル選択ダイアログは自動操作できないので、挿入が申請書に残す一時ファイルから) の画像が、保存でデータフォルダへ移る。</summary>
    <Fact>
    Public Sub 見取図の一時画像を保存でデータフォルダへ移す()
        Dim ctl = OpenNew(1, 1)
        ShowPage(ctl, 31)
        ' A real PNG is written so the move on save has a file. The picture gets this path with
        ' 一時ファイルフラグ set, as an insert would leave it.
        Dim temp = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using bmp As New Drawing.Bitmap(8, 8)
            bmp.Save(temp, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim map = DirectCast(ctl.申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.付近見取図
        map.ファイル名 = temp
        map.一時ファイルフラグ = True
        Save(ctl)
        ' Save must move the file into the data file's folder as the 申請書ID plus _付近見取図.png, delete
        ' the temporary file, and store the new path in both the picture and the data file.
        Dim saved = Path.Combine(Path.GetDirectoryName(AppSettings.GetDataFilePath(ctl.申請書.基本情報)), ctl.申請書.基本情報.申請書ID & "_付近見取図.png")
        Assert.Equal({True, False}, {File.Exists(saved), File.Exists(temp)})
        Assert.Equal(saved, map.ファイル名)
        Assert.Contains(saved, File.ReadAllText(AppSettings.GetDataFilePath(ctl.申請書.基本情報)))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 建ぺい率は敷地面積が無ければ出さず二段目の敷地面積で切り上げて出す()
        Dim p3 = ShowPage(OpenNew(1, 1), 13)
        Dim ratio = DirectCast(M(p3, "TextBox_建築面積_建ぺい率"), Control)
        ' With no site area entered, the result stays empty and a message explains why.
        Type(p3, "TextBox_建築面積_建築面積_申請部分", "120.55")
        Click(p3, "Button_建ぺい率計算")
        Assert.Equal("", ratio.Text)
        Assert.Contains(_messages, Function(m) m.Contains("敷地面積が設定されていない為"))
        Type(p3, "TextBox_敷地面積_敷地面積_1_1", "200")
        Type(p3, "TextBox_敷地面積_敷地面積_2_1", "150")
        Click(p3, "Button_建ぺい率計算")
        ' The second-tier area is used: 120.55 / 150 × 100 = 80.366…, shown as 80.37. The
        ' first-tier 200 would give 60.275 instead.
        Assert.Equal("80.37", ratio.Text)
    End Sub

    <Fact>
    Public Sub 整合性チェックはエラーを警告より先に示しエラーのページを開く()
        Dim ctl = OpenNew(1, 1)
        ' A 棟 count of 2 with no 棟 created on 第四面 makes the count check fail.
        Type(ShowPage(ctl, 13), "TextBox_建築物の数_申請に係る建築物の数", "2")
        ShowPage(ctl, 41)
        Click(ctl, "Button_電子申請書等作成")
        Dim dlg = Application.OpenForms.OfType(Of 整合性チェックエラーダイアログ).Single()
        Dim errorText = dlg.ErrorMessageTextBox.Text
        dlg.Close()
        Assert.Contains("第三面/建築物の数/申請に係る建築物の数で第四面を作成した数と現在の数が一致していません。", errorText)
        ' The mismatch is reported as an error, so the check opens the 第三面 page. This test does
        ' not call Errors.
        Assert.IsType(Of 申請書作成画面_確認申請書_建築物_第三面)(Page(ctl))
    End Sub

    <Fact>
    Public Sub 階概要で用途別床面積を入れ階コピーし適用すると第五面に入る()
        Dim ctl = OpenNew(1, 1)
        Type(ShowPage(ctl, 13), "TextBox_建築物の数_申請に係る建築物の数", "1")
        Click(Page(ctl), "Button_棟情報を新規作成")
        Dim p4 = ShowPage(ctl, 14)
        Invoke(p4, "GridButtonClick", 0)
        Application.DoEvents()
        Dim form = Find(Of 入力フォーム_棟概要)(p4)
        Type(form, "TextBox_階数_地階を除く階数", "2")
        Click(form, "Button_階情報を新規作成")
        OnDialog(Of 階概要入力ダイアログ)(Sub(d)
                                          ' This is a lambda, so each use gets whatever floor form
                                          ' is in the panel at that moment, in case copy or apply
                                          ' rebuilds it.
                                          Dim floor = Function() DirectCast(d.入力フォーム_他の階概要.InputFlowLayoutPanel.Controls(0), 入力フォーム_階概要)
                                          ' Enters 80 in the first 用途別床面積 row of the floor shown
                                          ' first.
                                          floor().DataGridView_用途別床面積.Rows(0).Cells("Column_床面積").Value = "80"
                                          OnDialog(Of 階情報をコピーダイアログ)(Sub(c)
                                                                               c.ComboBox_コピー元.SelectedIndex = 1
                                                                               c.ComboBox_コピー先_From.SelectedIndex = 2
                                                                               c.CopyButton.PerformClick()
                                                                           End Sub)
                                          ' タイマーの Tick の中ではタイマーが止まるので、コピーダイアログはメッセージから開く
                                          d.BeginInvoke(Sub()
                                                            Click(floor(), "Button_階コピー")
                                                            Click(floor(), "Button_適用")
                                                        End Sub)
                                      End Sub)
        ' Invoke returns only after the 階概要入力ダイアログ closes, so the assertion sees what 適用 wrote to
        ' 第五面.
        Invoke(form, "GridButtonClick", 0)
        ' After copying the first floor onto the second, both floors hold 80 in 床面積1.
        Assert.Equal({80D, 80D}, DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第五面.Select(Function(f) f.用途別床面積.床面積1.GetValueOrDefault()))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 特定工程の工事終了予定日を日付の編集コントロールで入れて保存すると検査予定に入る()
        Dim ctl = OpenNew(1, 1)
        Dim form = Find(Of 入力フォーム_特定工程終了予定年月日)(ShowPage(ctl, 13))
        Dim grid = DirectCast(M(form, "DataGridView_特定工程工事終了予定年月日"), DataGridView)
        grid.Focus()
        ' Row 0's 工事終了予定日 cell is edited through its editing control, whose inner
        ' CalendarJpTextBox must take focus as it does in use.
        grid.CurrentCell = grid.Rows(0).Cells(DirectCast(M(form, "工事終了予定日"), DataGridViewColumn).Index)
        grid.BeginEdit(True)
        Dim box = DirectCast(M(grid.EditingControl, "CalendarJpTextBox"), Control)
        Assert.True(box.Focused)
        ' A date two days ahead makes the save add a 中間検査 entry to the 検査予定 index.
        box.Text = Date.Today.AddDays(2).ToString("yyyy/MM/dd")
        grid.EndEdit()
        Save(ctl)
        Assert.Contains("<業務>中間検査", File.ReadAllText(AppSettings.GetFilePath_検査予定インデックス()))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 第一面の申請者と第二面の建築主の下の段の入力欄が枠の中に見える()
        Dim ctl = OpenNew(1, 1)
        Dim box = DirectCast(M(Find(Of 入力フォーム_申請者)(ShowPage(ctl, 11)), "TextBox_氏名"), Control)
        ' The box's bounds, in parent coordinates, must lie inside the parent's client area. On
        ' failure the message shows both rectangles.
        Assert.True(box.Parent.ClientRectangle.Contains(box.Bounds), box.Bounds.ToString() & " / " & box.Parent.ClientRectangle.ToString())
        box = DirectCast(M(Find(Of 入力フォーム_建築主_設置者_築造主)(ShowPage(ctl, 12)), "TextBox_住所_番地"), Control)
        Assert.True(box.Parent.ClientRectangle.Contains(box.Bounds), box.Bounds.ToString() & " / " & box.Parent.ClientRectangle.ToString())
    End Sub

    ''' <summary>中間検査申請書 第四面 工事監理の状況: 30 行目で打つとパネルがカーソルの行まで下がり、パネルの一番上に見える行で打つとその上の行が見えるまで上がる。</summary>
    <Fact>
    Public Sub 工事監理の状況のパネルは打つ行に付いて上下する()
        Dim box = DirectCast(ShowPage(OpenNew(2, 1), 14), 入力フォーム_工事監理の状況).TextBox_確認を行った
        Dim panel = DirectCast(box.Parent, Panel)
        ' OnKeyPress is protected, so a "0" key press is raised through reflection to let the
        ' scrolling code react as it would to typing.
        Dim press = Sub() GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs("0"c)})
        box.Focus()
        ' With 30 lines and the caret at the end, the press must scroll the panel down, making
        ' AutoScrollPosition.Y negative.
        box.Text = String.Join(vbCrLf, Enumerable.Range(1, 30))
        box.SelectionStart = box.TextLength
        press()
        Dim down = panel.AutoScrollPosition.Y
        ' After scrolling, box.Top is negative, so the point (1, 1 - box.Top) in box coordinates
        ' lies at the panel's top edge. The caret moves to the first visible line, and the next
        ' press must scroll back up, raising Y.
        box.SelectionStart = box.GetCharIndexFromPosition(New Drawing.Point(1, 1 - box.Top))
        press()
        Assert.True(down < 0 AndAlso panel.AutoScrollPosition.Y > down, down & " -> " & panel.AutoScrollPosition.Y)
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>第三面で棟を1つ作り、第四面で地上2階の階情報を作った棟概要の入力フォーム</summary>
    Private Function TwoFloors(ctl As RequestInputControl) As 入力フォーム_棟概要
        Type(ShowPage(ctl, 13), "TextBox_建築物の数_申請に係る建築物の数", "1")
        Click(Page(ctl), "Button_棟情報を新規作成")
        Dim p4 = ShowPage(ctl, 14)
        Invoke(p4, "GridButtonClick", 0)
        Application.DoEvents()
        Dim form = Find(Of 入力フォーム_棟概要)(p4)
        Type(form, "TextBox_階数_地階を除く階数", "2")
        Click(form, "Button_階情報を新規作成")
        Return form
    End Function

    ''' <summary>12.床面積の各行が階 (F2, F1) を見せ、階概要ボタンの文字が描かれる (ボタンの内側に暗い画素がある)。</summary>
    <Fact>
    Public Sub 第四面の床面積の行は階と階概要ボタンの文字を見せる()
        Dim grid = DirectCast(M(TwoFloors(OpenNew(1, 1)), "DataGridView_床面積"), DataGridView)
        ' The first two visible cells of each row, joined, give the floor, as "F" and 2 make "F2";
        ' the upper floor comes first.
        Assert.Equal({"F2", "F1"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Concat(r.Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Take(2).Select(Function(c) c.FormattedValue))))
        Dim cell = grid.GetCellDisplayRectangle(grid.Columns("床面積_概要").Index, 0, False)
        ' The area is shrunk by 4 pixels on each side to leave out the button border. More than 10
        ' pixels darker than brightness 0.4 counts as drawn text.
        cell.Inflate(-4, -4)
        Using bmp As New Drawing.Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(bmp, New Drawing.Rectangle(Drawing.Point.Empty, grid.Size))
            Dim dark = Enumerable.Range(cell.Left, cell.Width).Sum(Function(x) Enumerable.Range(cell.Top, cell.Height).Count(Function(y) bmp.GetPixel(x, y).GetBrightness() < 0.4))
            Assert.True(dark > 10, dark.ToString())
        End Using
    End Sub

    ''' <summary>2階のうち F1 の行から開いた階概要入力ダイアログは、階の一覧で F1 を選んだ状態で F1 を見せる。</summary>
    <Fact>
    Public Sub 床面積のF1の行から開いた階概要入力ダイアログは一覧でF1を選ぶ()
        Dim form = TwoFloors(OpenNew(1, 1))
        Dim shown As String = Nothing
        OnDialog(Of 階概要入力ダイアログ)(Sub(d)
                                          Dim index = d.入力フォーム_他の階概要.IndexDataGridView
                                          ' Collects the current cell value, all selected values,
                                          ' and the 番号 of the floor shown, giving "F1 F1 1" when
                                          ' all three agree.
                                          shown = index.CurrentCell.Value & " " & String.Join(",", index.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)) & " " &
                                                  DirectCast(d.入力フォーム_他の階概要.InputFlowLayoutPanel.Controls(0), 入力フォーム_階概要).GetValues().番号
                                          d.Close()
                                      End Sub)
        ' Row 1 is F1, because the rows run F2, F1.
        Invoke(form, "GridButtonClick", 1)
        Assert.Equal("F1 F1 1", shown)
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>第五面に第四面の床面積の行のない上の階 (F3) があっても、F2 の階概要から階コピーのダイアログを開き、F1 に移って適用できる。</summary>
    <Fact>
    Public Sub 床面積の行のない上の階があっても階概要で階コピーを開き階を移って適用する()
        Dim ctl = OpenNew(1, 1)
        Dim form = TwoFloors(ctl)
        Dim 確認 = DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物
        確認.第五面.Add(New 確認申請書_建築物_建築物の階別概要 With {.棟番号 = 1, .階種別 = "F", .番号 = 3})
        Dim sources As String = Nothing
        OnDialog(Of 階概要入力ダイアログ)(Sub(d)
                                          Dim floor = Function() DirectCast(d.入力フォーム_他の階概要.InputFlowLayoutPanel.Controls(0), 入力フォーム_階概要)
                                          floor().DataGridView_用途別床面積.Rows(0).Cells("Column_床面積").Value = "80"
                                          OnDialog(Of 階情報をコピーダイアログ)(Sub(c)
                                                                               sources = String.Join(",", c.ComboBox_コピー元.Items.Cast(Of String))
                                                                               c.Close()
                                                                           End Sub)
                                          d.BeginInvoke(Sub()
                                                            Click(floor(), "Button_階コピー")
                                                            ' With the index rows running F3, F2, F1, clicking
                                                            ' row 2 moves to F1 before 適用.
                                                            Invoke(d.入力フォーム_他の階概要, "IndexDataGridView_CellContentClick", Nothing, New DataGridViewCellEventArgs(0, 2))
                                                            Click(floor(), "Button_適用")
                                                        End Sub)
                                      End Sub)
        Invoke(form, "GridButtonClick", 0)
        ' The leading comma is an empty first item, followed by every 第五面 floor, including F3 with
        ' no 床面積 row.
        Assert.Equal(",F3,F2,F1", sources)
        ' Only F2, edited before the move, holds 80. The string shows the stored value with its
        ' scale, 80.00, while untouched floors print 0.
        Assert.Equal({"F1:0", "F2:80.00", "F3:0"}, 確認.第五面.OrderBy(Function(f) f.番号).Select(Function(f) f.階種別 & f.番号 & ":" & f.用途別床面積.床面積1.GetValueOrDefault()))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 第二面の代理者のファックス番号を保存する()
        Dim ctl = OpenNew(1, 1)
        Dim form = DirectCast(M(ShowPage(ctl, 12), "入力フォーム_代理者"), Control)
        Type(form, "TextBox_ファックス番号", "03-1234-5678")
        Save(ctl)
        ' The number must land both in the model and as an element in the data file.
        Assert.Equal("03-1234-5678", DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.代理者.ファックス番号)
        Assert.Contains("<ファックス番号>03-1234-5678</ファックス番号>", File.ReadAllText(AppSettings.GetDataFilePath(ctl.申請書.基本情報)))
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 延長した検査予定の表示期限日は申請書を上書保存しても残る()
        Dim ctl = OpenNew(1, 1)
        Dim form = Find(Of 入力フォーム_特定工程終了予定年月日)(ShowPage(ctl, 13))
        Dim grid = DirectCast(M(form, "DataGridView_特定工程工事終了予定年月日"), DataGridView)
        grid.Focus()
        grid.CurrentCell = grid.Rows(0).Cells(DirectCast(M(form, "工事終了予定日"), DataGridViewColumn).Index)
        grid.BeginEdit(True)
        DirectCast(M(grid.EditingControl, "CalendarJpTextBox"), Control).Text = Date.Today.AddDays(2).ToString("yyyy/MM/dd")
        grid.EndEdit()
        Save(ctl)
        ' お知らせ画面の延長と同じく、索引の表示期限日を延ばす
        Dim path = AppSettings.GetFilePath_検査予定インデックス()
        Dim doc = XDocument.Load(path)
        Dim later = Date.Today.AddDays(10).ToString("yyyyMMdd")
        ' Single requires exactly one 検査予定 entry. The second save must leave the extended date as
        ' written.
        doc.Root.Elements("検査予定").Single().Element("表示期限日").Value = later
        doc.Save(path)
        Save(ctl)
        Assert.Equal(later, XDocument.Load(path).Root.Elements("検査予定").Single().Element("表示期限日").Value)
        Assert.Equal("", Errors())
    End Sub

    <Fact>
    Public Sub 工事施工者の登録で上書保存しても他の区分の印は残る()
        ' One 工事施工者 flagged for 建築物 and 昇降機. Registering from a 区分 2 request must overwrite that
        ' record and keep both flags.
        File.WriteAllText(AppSettings.GetFilePath_マスタデータ_工事施工者(),
            "<マスタ情報><工事施工者><建築物>1</建築物><昇降機>1</昇降機><工作物>0</工作物><氏名>甲</氏名><営業所名_建設業許可 /><営業所名_登録番号 /><営業所名_営業所名 /><郵便番号 /><所在地_都道府県 /><所在地_市区郡 /><所在地_区町村 /><所在地_番地 /><電話番号 /></工事施工者></マスタ情報>")
        Dim ctl = OpenNew(1, 2)
        Dim form = Find(Of 入力フォーム_工事施工者)(ShowPage(ctl, 12))
        Type(form, "TextBox_氏名", "乙")
        ' The register button is pressed through BeginInvoke, so the click and any box it raises
        ' run outside the Tick handler.
        OnDialog(Of マスタ登録ダイアログ_工事施工者)(Sub(d) d.BeginInvoke(New Action(AddressOf DirectCast(M(d, "InscriptionButton"), Button).PerformClick)))
        Click(form, "Button_登録")
        Dim record = XElement.Load(AppSettings.GetFilePath_マスタデータ_工事施工者()).Elements("工事施工者").Single()
        ' A single record carrying the new name and flags 1, 1, 0 shows it was overwritten in
        ' place.
        Assert.Equal({"乙", "1", "1", "0"}, {"氏名", "建築物", "昇降機", "工作物"}.Select(Function(n) record.Element(n).Value))
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>二つ目の棟で階情報を作ると、一つ目の棟の第五面を書き換えずに二つ目の棟の第五面ができる。</summary>
    <Fact>
    Public Sub 二つ目の棟の階情報を作るとその棟の第五面ができる()
        Dim ctl = OpenNew(1, 1)
        Type(ShowPage(ctl, 13), "TextBox_建築物の数_申請に係る建築物の数", "2")
        Click(Page(ctl), "Button_棟情報を新規作成")
        Dim p4 = ShowPage(ctl, 14)
        For i = 0 To 1
            ' Each pass starts from the 棟入力 tab before opening row i's 棟概要 form.
            DirectCast(M(p4, "TabControl"), TabControl).SelectTab("TabPage_棟入力")
            Application.DoEvents()
            Invoke(p4, "GridButtonClick", i)
            Application.DoEvents()
            Dim form = Find(Of 入力フォーム_棟概要)(p4)
            Type(form, "TextBox_階数_地階を除く階数", "2")
            Click(form, "Button_階情報を新規作成")
        Next
        ' 棟 1's floors stay unchanged, and 棟 2's follow them: 1F1, 1F2, 2F1, 2F2.
        Assert.Equal({"1F1", "1F2", "2F1", "2F2"}, DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第五面.Select(Function(f) f.棟番号 & f.階種別 & f.番号))
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>F2 を F1 に統合した棟概要を保存すると、F1 の第五面を F2 に移したあとで棟概要をもう一度読むが、エラーを出さずに保存する。</summary>
    <Fact>
    Public Sub 統合した階のある棟概要をエラーなしで保存する()
        Dim ctl = OpenNew(1, 1)
        Dim form = TwoFloors(ctl)
        ' Row 0 is F2; ticking its 統合 cell merges it into F1.
        DirectCast(M(form, "DataGridView_床面積"), DataGridView).Rows(0).Cells("床面積_統合").Value = True
        Save(ctl)
        ' Skips the first two recorded messages and any confirmation question. What remains must
        ' be only the save notice, so no error box appeared.
        Assert.Equal({"申請書データを保存しました。"}, _messages.Skip(2).Where(Function(m) Not m.Contains("よろしいですか")).Select(Function(m) m.Trim()))
    End Sub

    ''' <summary>確認申請から特定工程マスタの行を上書きしても、その行の中間検査の印は残る。</summary>
    <Fact>
    Public Sub 特定工程マスタを確認申請から上書きしても中間検査の印は残る()
        Dim path = AppSettings.GetFilePath_マスタデータ_特定工程()
        ' One 特定工程マスタ row named 基礎, flagged for 確認申請 and 中間検査.
        File.WriteAllText(path, "<マスタ情報><特定工程マスタ><確認申請>1</確認申請><中間検査>1</中間検査><完了検査>0</完了検査><グループ /><特定工程>基礎</特定工程></特定工程マスタ></マスタ情報>")
        OnDialog(Of マスタ登録ダイアログ_特定工程)(Sub(d) d.BeginInvoke(Sub() Click(d, "InscriptionButton")))
        ' The dialog opens for 基礎工事 from a 確認申請. ShowDialog blocks until the OnDialog handler
        ' presses the register button.
        Using dialog As New マスタ登録ダイアログ_特定工程("基礎工事", String.Empty, マスタ登録ダイアログ_特定工程.RequestTypes.確認申請)
            dialog.ShowDialog()
        End Using
        ' Value joins the child texts, so 1, 1, 0, an empty グループ and 基礎工事 give "110基礎工事". A single
        ' element means the row was overwritten and its 中間検査 flag kept.
        Assert.Equal({"110基礎工事"}, XElement.Load(path).Elements().Select(Function(x) x.Value))
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>棟数を3から2に減らした後の「第四面の内容を反映」は、削除対象の棟の床面積を建築物全体の延べ面積に入れない。</summary>
    <Fact>
    Public Sub 第四面の内容を反映は削除対象の棟の床面積を延べ面積に入れない()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "3")
        Click(p3, "Button_棟情報を新規作成")
        For Each b In DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第四面
            ' Each of the three 棟 gets 100 and 10 directly in the data.
            b.床面積.合計.申請部分 = 100
            b.床面積.合計.申請以外の部分 = 10
        Next
        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "2")
        ' Lowering the count to 2 and pressing create again leaves the third 棟 marked for removal.
        Click(p3, "Button_棟情報を新規作成")
        Click(p3, "Button_延べ面積_第四面の内容を反映")
        ' Only two 棟 count: 2 × 100 = 200.00 and 2 × 10 = 20.00.
        Assert.Equal({"200.00", "20.00"}, {"TextBox_延べ面積_建築物全体_申請部分", "TextBox_延べ面積_建築物全体_申請以外の部分"}.Select(Function(n) DirectCast(M(p3, n), Control).Text))
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>第六面で棟1の独立部分を1つ削除すると棟1の独立部分の数も減り、数を変えずに追加を押しても削除した独立部分は戻らない。</summary>
    <Fact>
    Public Sub 第六面で削除した独立部分は追加で作り直されない()
        Dim ctl = OpenNew(1, 1)
        Dim p3 = ShowPage(ctl, 13)
        Type(p3, "TextBox_建築物の数_申請に係る建築物の数", "1")
        Click(p3, "Button_棟情報を新規作成")
        Dim p6 = ShowPage(ctl, 15)
        Dim counts = DirectCast(M(p6, "DataGridView_独立部分の数"), DataGridView)
        ' Setting 棟 1's count to 3 and pressing 追加 must create three 第六面 records.
        counts.Rows(0).Cells(DirectCast(M(p6, "Column_独立部分の数_独立部分の数"), DataGridViewColumn).Index).Value = 3
        Click(p6, "Button_追加")
        Dim 確認 = DirectCast(ctl.申請書, 申請書_確認申請書_建築物).確認申請書_建築物
        Assert.Equal(3, 確認.第六面.Count)
        Dim parts = DirectCast(M(p6, "DataGridView_独立部分入力"), DataGridView)
        parts.CurrentCell = parts.Rows(1).Cells(DirectCast(M(p6, "Column_独立部分入力_独立部分の名称"), DataGridViewColumn).Index)
        ' Deleting row 1 lowers 棟 1's count to 2, so the next 追加 creates nothing.
        Click(p6, "Button_削除")
        Click(p6, "Button_追加")
        Assert.Equal(2, 確認.第六面.Count)
        Assert.Equal(2, 確認.第四面(0).独立部分の数)
        Assert.Equal("", Errors())
    End Sub

    ''' <summary>代理者のマスタ登録で、建築物と昇降機の両方の一覧にある登録を建築物の申請書から上書きしても、昇降機の一覧から消えない。</summary>
    <Fact>
    Public Sub 代理者のマスタ上書き保存は他の区分の一覧の印を残す()
        ' One 代理者等 record flagged for both 建築物 and 昇降機.
        IO.File.WriteAllText(AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者,
            "<マスタ情報><代理者等><建築物>1</建築物><昇降機>1</昇降機><工作物>0</工作物><氏名>旧 一郎</氏名><建築士事務所名_事務所名>甲設計</建築士事務所名_事務所名></代理者等></マスタ情報>")
        Dim ctl = OpenNew(1, 1)
        Dim form = DirectCast(M(ShowPage(ctl, 12), "入力フォーム_代理者"), 入力フォーム_代理者_設計者_工事監理者)
        Type(form, "TextBox_氏名", "新 二郎")
        OnDialog(Of マスタ登録ダイアログ_代理者_設計者_工事監理者)(Sub(d) d.BeginInvoke(New Action(AddressOf DirectCast(M(d, "InscriptionButton"), Button).PerformClick)))
        Click(form, "Button_登録")
        Dim entry = XElement.Load(AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者).<代理者等>.Single()
        ' Overwriting from a 建築物 request must keep the 昇降機 flag at 1.
        Assert.Equal({"新 二郎", "1", "1"}, {entry.<氏名>.Value, entry.<建築物>.Value, entry.<昇降機>.Value})
        Assert.Equal("", Errors())
    End Sub

End Class
