''' <summary>
''' メニュー系テストの一時データ。物件は3つのインデックスと申請書データファイルに、プログラムが書く形で登録する。
''' </summary>
Friend Module MenuData

    ''' <summary>一時フォルダに初期データを写し、設定ファイルの置き場と物件データ保存先をそこへ向ける。</summary>
    Function NewData() As String
        ' Each call builds a fresh root under the temp folder, named with a GUID in "N" format (32
        ' hex digits, no hyphens), so no test sees files left by another.
        Dim root = Path.Combine(Path.GetTempPath(), "calmetro-" & Guid.NewGuid().ToString("N"))
        ' This environment variable is process-wide, so it is set before any AppSettings path is
        ' asked for. Tests that depend on it share the "AppSettings" xUnit collection, which keeps
        ' them from running in parallel.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", root)
        Directory.CreateDirectory(AppSettings.GetLogPath())
        Dim data = Path.Combine(root, "data")
        Directory.CreateDirectory(data)
        ' Copies only the top-level files of the initial data folder. Subfolders are not walked,
        ' so the new data folder starts with the stock indexes and master files and no property
        ' folders.
        For Each f In Directory.GetFiles(AppSettings.GetInitialDataPath())
            File.Copy(f, Path.Combine(data, Path.GetFileName(f)))
        Next
        ' These settings live in memory on the shared UserConfig. Display 7 and highlight 3 are
        ' the day limits the notice test counts against: a plan 2 days out is listed and
        ' highlighted, 5 days out is listed only, and 20 days out is not listed.
        AppSettings.UserConfig.DataPath = data
        AppSettings.UserConfig.InformationDisplayDays = 7
        AppSettings.UserConfig.InformationHighlightDays = 3
        ' The 物件検索 instance comes from GetInstance and lives for the whole process, so it is
        ' cleared here so it does not carry a previous test's properties.
        Entity.物件検索.GetInstance().Clear()
        Return data
    End Function

    ''' <summary>物件（確認申請書_建築物 1件）を登録し、その申請書データファイルのパスを返す。planDays &gt;= 0 なら今日から planDays 日後の中間検査予定も登録する。</summary>
    Function AddProperty(data As String, id As String, name As String, Optional owner As String = "", Optional pref As String = "", Optional city As String = "", Optional planDays As Integer = -1) As String
        ' The id also fills 最終更新日 and 作成日, so ids that ascend also give later dates. For example,
        ' 20240101000012 sorts above 20240101000011. Agent and designer names are the owner with
        ' 代理 or 設計 appended, so owner 山田太郎 gives 山田太郎代理 and 山田太郎設計 for the search tests to match.
        Edit(data, "物件インデックス.xml", Sub(x) x.Add(<物件><物件ID><%= id %></物件ID><物件名><%= name %></物件名><区分>1</区分><申請書ID><%= id %></申請書ID><申請区分>1</申請区分><申請書種別>1</申請書種別>
                                                         <代表者名><%= owner %></代表者名><代理者名><%= owner %>代理</代理者名><設計者名><%= owner %>設計</設計者名><住所_都道府県><%= pref %></住所_都道府県>
                                                         <住所_市区郡><%= city %></住所_市区郡><住所_区町村/><住所_番地/><最終更新日><%= id %></最終更新日><お知らせ表示フラグ>1</お知らせ表示フラグ></物件>))
        ' The application index nests the application under 物件 > 建築物 > 申請書. The 申請書ID equals the
        ' property id, which is also the data file name written below.
        Edit(data, "申請書インデックス.xml", Sub(x) x.Add(<物件><物件ID><%= id %></物件ID><物件名><%= name %></物件名><建築物><代表者名><%= owner %></代表者名><申請書><申請書ID><%= id %></申請書ID>
                                                           <申請書名>確認申請書</申請書名><申請区分>1</申請区分><申請書種別>1</申請書種別><申請日/><備考/><作成日><%= id %></作成日></申請書></建築物></物件>))
        ' A negative planDays (the default -1) leaves the inspection index untouched, so the
        ' property never appears among the notices.
        If planDays >= 0 Then
            ' The plan date uses the yyyyMMdd form stored in the index. For example, planDays 2
            ' gives today plus two days as eight digits, and the same value is used as the display
            ' deadline 表示期限日.
            Dim plan = Date.Today.AddDays(planDays).ToString("yyyyMMdd")
            Edit(data, "検査予定インデックス.xml", Sub(x) x.Add(<検査予定><物件ID><%= id %></物件ID><物件名><%= name %></物件名><区分>建築物</区分><申請書ID><%= id %></申請書ID><申請区分>1</申請区分><申請書種別>1</申請書種別>
                                                                <業務>中間検査</業務><番号>1</番号><予定年月日><%= plan %></予定年月日><表示期限日><%= plan %></表示期限日><特定工程>基礎</特定工程><申請日/><作成日><%= id %></作成日></検査予定>))
        End If
        ' Starts from the template for application kind 1 and type 1 and overwrites only the
        ' identifying fields in 基本情報. The template's other content is kept as loaded.
        Dim doc = XDocument.Load(AppSettings.GetTemplateFilePath(1, 1))
        Dim info = doc.Root.Element("基本情報")
        info.Element("物件ID").Value = id : info.Element("物件名").Value = name : info.Element("申請書ID").Value = id
        info.Element("申請区分").Value = "1" : info.Element("区分").Value = "1" : info.Element("申請書種別").Value = "1"
        ' The data file goes to data\<id>\建築物\<id>.xml. The folder is created first because Save
        ' does not create missing directories.
        Dim xml = Path.Combine(data, id, "建築物", id & ".xml")
        Directory.CreateDirectory(Path.GetDirectoryName(xml))
        doc.Save(xml)
        Return xml
    End Function

    ''' <summary>別のプロセスが物件をロックしたときの申請書インデックスにする。</summary>
    Sub LockByOther(data As String, id As String)
        ' First throws InvalidOperationException when no 物件 has this id, so the property must be
        ' added before it is locked. Only the LockID attribute is added; the rest of the entry is
        ' unchanged.
        Edit(data, "申請書インデックス.xml", Sub(x) x.Elements("物件").First(Function(p) p.<物件ID>.Value = id).SetAttributeValue("LockID", "other-process"))
    End Sub

    ''' <summary>
    ''' Loads the whole file, applies the change, and writes the whole file back. The file must
    ''' already exist, which NewData guarantees for the three index files.
    ''' </summary>
    Sub Edit(data As String, file As String, change As Action(Of XElement))
        Dim x = XElement.Load(Path.Combine(data, file))
        change(x)
        x.Save(Path.Combine(data, file))
    End Sub

    Function Read(data As String, file As String) As XElement
        Return XElement.Load(Path.Combine(data, file))
    End Function

    ''' <summary>グリッドのセルをクリックする（CellClick と CellContentClick）。</summary>
    Sub ClickCell(grid As DataGridView, column As String, row As Integer)
        ' OnCellClick and OnCellContentClick are protected, so they are called through reflection.
        ' One argument object carries the column index and the row to both calls.
        Dim args As New DataGridViewCellEventArgs(grid.Columns(column).Index, row)
        For Each name In {"OnCellClick", "OnCellContentClick"}
            ' A CellClick handler may replace the screen, disposing the grid or shrinking its
            ' rows. The content-click call is then skipped rather than raised on a dead control.
            If grid.IsDisposed OrElse row >= grid.RowCount Then Exit For     ' 画面が切り替わった
            GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
        Next
        ' Lets messages queued by the handlers run before the test checks the result, including
        ' BeginInvoke calls and the dialog timer's ticks.
        Application.DoEvents()
    End Sub

    ''' <summary>メインメニューを開く（メニュー選択画面と物件検索画面まで進む）。</summary>
    Function ShowMainMenu() As メインメニュー
        ' Show plus DoEvents lets the form's load handlers run and place the menu and search
        ' screens. Tests can then read MasterPanel and BodyPanel straight away.
        Dim main As New メインメニュー()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Function Menu(main As メインメニュー) As メニュー選択画面
        ' Assumes MasterPanel's first control is the menu screen. Once an application screen
        ' replaces it, this cast throws, so tests read MasterPanel.Controls(0) directly at that
        ' point.
        Return DirectCast(main.MasterPanel.Controls(0), メニュー選択画面)
    End Function

    ''' <summary>メニュー選択画面の本体に表示中の画面。</summary>
    Function Body(main As メインメニュー) As Control
        ' Reads the first control in BodyPanel, which is where the menu screen shows search,
        ' notices, the application list or master settings.
        Return Menu(main).BodyPanel.Controls(0)
    End Function

End Module

''' <summary>
''' モーダル画面（MessageBox・ダイアログ）に開いた順に応答する。DialogResult はそのまま設定し、Action(Of Form) は画面の上で実行する。
''' 応答が尽きたら Cancel で閉じる。見た画面のタイトルは Seen に残る。
''' </summary>
Friend Class Modals
    Implements IDisposable
    ''' <summary>
    ''' This is the WinForms timer, whose Tick runs on the UI thread. It also ticks inside the
    ''' nested message loop of a modal ShowDialog or message box, which is what lets it answer the
    ''' dialog while the test's call is still blocked.
    ''' </summary>
    Private WithEvents _timer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Holds answers in the order dialogs are expected to open. Each entry is either a DialogResult
    ''' or an Action(Of Form).
    ''' </summary>
    Private ReadOnly _answers As New Queue(Of Object)
    ''' <summary>
    ''' Records forms already answered, so a modal that is still closing on the next tick is not
    ''' answered twice. Without this, one form would use up the next dialog's answer.
    ''' </summary>
    Private ReadOnly _done As New HashSet(Of Form)
    ''' <summary>
    ''' Stores window titles in the order they were answered. Tests compare this list to check both
    ''' which dialogs appeared and how many.
    ''' </summary>
    Public ReadOnly Seen As New List(Of String)

    Sub New(ParamArray answers() As Object)
        For Each a In answers
            _answers.Enqueue(a)
        Next
        ' The timer starts in the constructor, so answering begins as soon as the Using block
        ' opens. Every prompt raised inside that block is handled.
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        ' LastOrDefault picks the modal opened most recently, which is the innermost one when
        ' dialogs nest, such as a message box raised from an action running on a dialog.
        Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not _done.Contains(x))
        If f Is Nothing Then Return
        _done.Add(f)
        Seen.Add(f.Text)
        ' Once the queue is empty every further modal gets Cancel. A test with an empty Modals
        ' therefore just closes whatever prompt appears.
        Dim a = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.Cancel)
        If TypeOf a Is DialogResult Then
            ' Setting DialogResult on a modal form closes it, and ShowDialog returns that value.
            f.DialogResult = DirectCast(a, DialogResult)
        Else
            ' BeginInvoke posts the action to run after this tick returns. The action can then
            ' open further modals, for example by clicking NewButton, and later ticks answer those
            ' from the queue.
            f.BeginInvoke(a, f)
        End If
    End Sub

    ''' <summary>
    ''' Stops and disposes the timer so it cannot answer dialogs belonging to the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class

''' <summary>
''' メインメニューから届く画面（メニュー選択画面、お知らせ画面、物件検索画面、申請書一覧画面、マスタ設定画面）とダイアログのテスト。
''' </summary>
<Collection("AppSettings")>
Public Class MenuTests

    <Fact>
    Public Sub MainMenu_StartsOnSearch_ShowsVersion_Options_AndHelpMessage()
        MenuData.NewData()
        Dim version As String = Nothing, tabs As Integer
        ' Answers are taken in the order the three menu items open their modals: the version
        ' dialog, the options dialog, then OK for the help message.
        Using main = MenuData.ShowMainMenu(), m As New Modals(
                New Action(Of Form)(Sub(f)
                                        version = DirectCast(f, バージョン情報ダイアログ).LabelVersion.Text
                                        f.Close()
                                    End Sub),
                New Action(Of Form)(Sub(f)
                                        tabs = DirectCast(f, オプションダイアログ).OptionTab.TabCount
                                        f.Close()
                                    End Sub), DialogResult.OK)
            Assert.IsType(Of 物件検索画面)(MenuData.Body(main))
            main.VersionInfoMenuItem.PerformClick()
            main.OptionMenuItem.PerformClick()
            main.HelpToolStripMenuItem.PerformClick()
            ' The version label must be "バージョン " followed by the AppSettings assembly version.
            Assert.Equal("バージョン " & GetType(AppSettings).Assembly.GetName().Version.ToString(), version)
            Assert.Equal(7, tabs)
            ' 同梱のヘルプPDFがないとき、開けない旨を知らせる
            Assert.Equal("ヘルプ", m.Seen.Last())
        End Using
    End Sub

    <Fact>
    Public Sub MainMenu_NewProperty_ChecksNameAndOpensTheNewApplication()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000000", "既存邸")
        Dim kinds As String() = Nothing
        Dim fill = New Action(Of Form)(
            Sub(f)
                Dim d = DirectCast(f, 申請書新規作成ダイアログ)
                d.NewButton.PerformClick()                                   ' 物件名が未入力
                ' 51 copies of あ are more than 100 bytes in any encoding that stores あ in two or
                ' more bytes, so this triggers the length message.
                d.TextBox_物件名.Text = New String("あ"c, 51)
                d.NewButton.PerformClick()                                   ' 100バイトを超える
                d.TextBox_物件名.Text = "既存邸"
                ' Choosing application kind 2 reloads the type combo, and its display texts are
                ' captured here. Kind 1 is then selected again before the creating click.
                d.ComboBox_申請区分.SelectedValue = 2
                kinds = d.ComboBox_申請書種別.Items.Cast(Of Object)().Select(Function(i) d.ComboBox_申請書種別.GetItemText(i)).ToArray()
                d.ComboBox_申請区分.SelectedValue = 1
                d.ComboBox_区分.SelectedValue = 1
                d.ComboBox_申請書種別.SelectedValue = 1
                d.NewButton.PerformClick()                                   ' 重複 → いいえ
                ' Answering No to the duplicate prompt leaves the dialog open with no 物件申請書作成
                ' result.
                Assert.Null(d.物件申請書作成)
                d.NewButton.PerformClick()                                   ' 重複 → はい
            End Sub)
        Using main = MenuData.ShowMainMenu(), m As New Modals(fill, DialogResult.OK, DialogResult.OK, DialogResult.No, DialogResult.Yes)
            main.NewFileMenuItem.PerformClick()
            ' Lets the dialog close and the new screen replace the menu in MasterPanel before the
            ' asserts run.
            Application.DoEvents()
            Assert.Equal({"計画通知書", "計画変更通知書", "特定工程工事終了通知書", "工事完了通知書", "仮使用認定申請書"}, kinds)
            ' The dialog title appears three times because both validation messages carry the
            ' dialog's own title.
            Assert.Equal({"申請書新規作成", "申請書新規作成", "申請書新規作成", "物件名の重複チェック", "物件名の重複チェック"}, m.Seen)
            Dim screen = Assert.IsType(Of 申請書作成画面_確認申請書_建築物)(main.MasterPanel.Controls(0))
            Assert.Equal("既存邸", screen.申請書.基本情報.物件名)
        End Using
    End Sub

    <Fact>
    Public Sub MainMenu_Exit_AsksAboutUnsavedInput_AndUnlocksTheProperty()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000000", "終了邸")
        ' Read fresh each time from the first 物件 in the application index. It is Nothing while no
        ' process holds the property.
        Dim lock = Function() MenuData.Read(data, "申請書インデックス.xml").Element("物件").Attribute("LockID")
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.No, DialogResult.Yes)
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            ' Editing a master cell leaves unsaved input, so each following screen change or exit
            ' asks 変更確認 first.
            master.BuildingOwnerDataGridView(master.BuildingOwnerDataGridView.Columns("建築主_氏名").Index, 0).Value = "未保存"
            ' The first prompt gets No, so the exit is dropped and the main form stays visible.
            main.EndMenuItem.PerformClick()                                  ' 破棄しますか → いいえ: 閉じない
            Assert.True(main.Visible)
            ' The second prompt gets Yes, so the edit is discarded and the search screen opens.
            MenuData.Menu(main).SearchUserButton.PerformClick()              ' 破棄しますか → はい
            ' Opening a property from search sets LockID on its application index entry.
            MenuData.ClickCell(DirectCast(MenuData.Body(main), 物件検索画面).SearchDataGridView, "選択", 0)
            Assert.IsType(Of 申請書一覧画面)(MenuData.Body(main))
            Assert.NotNull(lock())
            ' Nothing is unsaved now, so exit closes without a prompt and clears the lock. That is
            ' why Seen holds only two titles.
            main.EndMenuItem.PerformClick()
            Assert.False(main.Visible)
            Assert.Null(lock())
            Assert.Equal({"変更確認", "変更確認"}, m.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub Notices_ListUpcomingInspections_Highlight_Select_AndExtend()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000001", "近い邸", planDays:=2)
        MenuData.AddProperty(data, "20240101000002", "遠い邸", planDays:=5)
        MenuData.AddProperty(data, "20240101000003", "先の邸", planDays:=20)
        Dim extended = Date.Today.AddDays(10)
        Dim pick = New Action(Of Form)(Sub(f)
                                           Dim c = DirectCast(f, カレンダーダイアログ).CalendarControl
                                           c.SetDate(extended)
                                           ' SetDate alone does not raise DateSelected, so the
                                           ' protected OnDateSelected is invoked with a one-day
                                           ' range to act as the user's pick.
                                           GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New DateRangeEventArgs(extended, extended)})
                                       End Sub)
        Using main = MenuData.ShowMainMenu(), m As New Modals(pick)
            Dim menu = MenuData.Menu(main)
            ' The menu button is coloured with the warning colour while any listed notice falls
            ' inside the highlight period.
            Assert.Equal(GlobalConst.WarningCellBackColor, menu.InformationUserButton.BackColor)
            menu.InformationUserButton.PerformClick()
            Dim notices = DirectCast(MenuData.Body(main), お知らせ画面)
            Dim grid = notices.InfomationDataGridView
            Assert.Equal({"近い邸", "遠い邸"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("物件名").Value.ToString()))
            Assert.Equal(GlobalConst.WarningCellBackColor, grid(0, 0).Style.BackColor)
            Assert.NotEqual(GlobalConst.WarningCellBackColor, grid(0, 1).Style.BackColor)

            MenuData.ClickCell(grid, "延長", 0)
            ' The first 検査予定 entry is 近い邸's, the first one added, and its deadline moves to today
            ' plus 10 days.
            Assert.Equal(extended.ToString("yyyyMMdd"), MenuData.Read(data, "検査予定インデックス.xml").Elements("検査予定").First().<表示期限日>.Value)

            ' Row 1 is 遠い邸, so the list opens for id 20240101000002. Its return button is hidden
            ' when it is reached from notices.
            MenuData.ClickCell(grid, "選択", 1)
            Dim list = Assert.IsType(Of 申請書一覧画面)(MenuData.Body(main))
            Assert.Equal("20240101000002", list.物件ID)
            Assert.False(list.ReturnButton.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Search_LatestTenByDefault_FiltersEachField_AndRefusesALockedProperty()
        Dim data = MenuData.NewData()
        ' Ids 01 to 12 get names 物件1 to 物件12. Only number 3 has owner 山田太郎, only 4 has 東京都, and
        ' only 5 has 千代田区, so each field filter has exactly one match.
        For i = 1 To 12
            MenuData.AddProperty(data, "202401010000" & i.ToString("00"), "物件" & i, If(i = 3, "山田太郎", "佐藤"), If(i = 4, "東京都", "大阪府"), If(i = 5, "千代田区", "北区"))
        Next
        MenuData.LockByOther(data, "20240101000012")
        Using main = MenuData.ShowMainMenu(), m As New Modals()
            Dim search = DirectCast(MenuData.Body(main), 物件検索画面)
            Dim names = Function() search.SearchDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("物件名").Value.ToString()).ToArray()
            ' At startup the grid shows only the 10 newest, newest first, so 物件12 heads it.
            Assert.Equal(10, names().Length)
            Assert.Equal("物件12", names()(0))

            ' Sets one box, searches, then empties the box again, so each filter runs alone and
            ' does not narrow the next search.
            Dim find = Function(box As TextBox, text As String)
                           box.Text = text
                           search.SearchButton.PerformClick()
                           box.Text = String.Empty
                           Return names()
                       End Function
            ' The leading space is ignored. "件1" matches 物件1 and 物件10 to 物件12, which are listed
            ' newest first: 12, 11, 10, 1.
            Assert.Equal({"物件12", "物件11", "物件10", "物件1"}, find(search.TextBox_物件名, " 件1"))
            Assert.Equal({"物件3"}, find(search.TextBox_建築主名, "山田"))
            ' Matches inside the agent name 山田太郎代理, which AddProperty built from the owner.
            Assert.Equal({"物件3"}, find(search.TextBox_代理者名, "太郎代"))
            Assert.Equal({"物件3"}, find(search.TextBox_設計者名, "田太郎設"))
            Assert.Equal({"物件5"}, find(search.TextBox_市区郡, "千代田"))
            search.ComboBox_都道府県.Text = "東京都"
            search.SearchButton.PerformClick()
            Assert.Equal({"物件4"}, names())
            search.ComboBox_都道府県.Text = String.Empty
            search.SearchButton.PerformClick()
            ' A search with every field empty returns all 12, not the startup limit of 10.
            Assert.Equal(12, names().Length)

            ' 物件12 carries another process's LockID. Selecting it shows a message titled with the
            ' search screen's Name and leaves the search screen in place.
            MenuData.ClickCell(search.SearchDataGridView, "選択", 0)     ' 物件12 は他のプロセスが編集中
            Assert.Equal({search.Name}, m.Seen)
            Assert.Same(search, MenuData.Body(main))
            MenuData.ClickCell(search.SearchDataGridView, "選択", 1)
            Assert.Equal("20240101000011", Assert.IsType(Of 申請書一覧画面)(MenuData.Body(main)).物件ID)
        End Using
    End Sub

    <Fact>
    Public Sub Search_SamePropertyCheck_ListsPropertiesSharingAName()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000001", "同名邸")
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK)
            Dim search = DirectCast(MenuData.Body(main), 物件検索画面)
            ' With only one property named 同名邸, the check reports a message instead of a list.
            search.Button_同一物件チェック.PerformClick()
            Assert.Equal({"同一物件チェック"}, m.Seen)
            MenuData.AddProperty(data, "20240101000002", "同名邸")
            search.Button_同一物件チェック.PerformClick()
            ' The list dialog is found among open forms after the click returns, so it is not
            ' modal and the test closes it itself.
            Dim list = Assert.Single(Application.OpenForms.OfType(Of 同一物件リストダイアログ)())
            Assert.Equal(2, list.同一物件数)
            list.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ApplicationList_Rename_ToggleNotices_NewApplication_AndOpen()
        Dim data = MenuData.NewData()
        ' planDays 1 adds an inspection entry, so the rename can be checked in all three indexes.
        Dim xml = MenuData.AddProperty(data, "20240101000000", "旧名邸", planDays:=1)
        Dim rename = New Action(Of Form)(Sub(f)
                                             DirectCast(f, 物件名変更ダイアログ).TextBox_物件名.Text = "新名邸"
                                             DirectCast(f, 物件名変更ダイアログ).ChangeButton.PerformClick()
                                         End Sub)
        Dim fixedName As Boolean, fixedKind As Boolean
        Dim addInterim = New Action(Of Form)(Sub(f)
                                                 Dim d = DirectCast(f, 申請書新規作成ダイアログ)
                                                 fixedName = d.TextBox_物件名.ReadOnly AndAlso d.TextBox_物件名.Text = "新名邸"
                                                 fixedKind = Not d.ComboBox_申請区分.Enabled
                                                 d.ComboBox_区分.SelectedValue = 1
                                                 d.ComboBox_申請書種別.SelectedValue = 1
                                                 d.NewButton.PerformClick()          ' 確認申請書は2つ作れない
                                                 d.ComboBox_申請書種別.SelectedValue = 2
                                                 d.NewButton.PerformClick()
                                             End Sub)
        ' The five answers are used in the order modals open across rename, the notice toggle and
        ' the new application. Seen.Count 5 confirms that each answer was used once.
        Using main = MenuData.ShowMainMenu(), m As New Modals(rename, DialogResult.OK, DialogResult.Yes, addInterim, DialogResult.OK)
            MenuData.ClickCell(DirectCast(MenuData.Body(main), 物件検索画面).SearchDataGridView, "選択", 0)
            Dim list = DirectCast(MenuData.Body(main), 申請書一覧画面)

            list.NameChangeButton.PerformClick()
            Assert.Equal("新名邸", list.Label_物件名.Text)
            ' A rename must reach the first entry of each index and the 基本情報 of the data file.
            For Each file In {"物件インデックス.xml", "申請書インデックス.xml", "検査予定インデックス.xml"}
                Assert.Equal("新名邸", MenuData.Read(data, file).Elements().First().<物件名>.Value)
            Next
            Assert.Equal("新名邸", XElement.Load(xml).<基本情報>.<物件名>.Value)

            Assert.Equal("非表示に設定", list.InformationButton.Text)
            list.InformationButton.PerformClick()
            ' Hiding notices stores 0 in お知らせ表示フラグ, and the button then offers the opposite
            ' action.
            Assert.Equal("0", MenuData.Read(data, "物件インデックス.xml").<物件>.<お知らせ表示フラグ>.Value)
            Assert.Equal("表示に設定", list.InformationButton.Text)

            list.NewRequestButton.PerformClick()
            ' The dialog opened from the list shows the property name read-only and the
            ' application kind locked.
            Assert.True(fixedName And fixedKind)
            Application.DoEvents()
            Assert.Equal(5, m.Seen.Count)
            ' The confirmation application already exists, so type 1 is refused and type 2 opens
            ' the interim inspection screen for the same property.
            Dim interim = Assert.IsType(Of 申請書作成画面_中間検査申請書)(main.MasterPanel.Controls(0))
            Assert.Equal("20240101000000", interim.申請書.基本情報.物件ID)
        End Using

        ' 選択で申請書を開く（データファイルがなければ知らせて留まる）
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK)
            MenuData.ClickCell(DirectCast(MenuData.Body(main), 物件検索画面).SearchDataGridView, "選択", 0)
            Dim list = DirectCast(MenuData.Body(main), 申請書一覧画面)
            ' With the data file moved away, selecting the application shows one message titled
            ' with the list's Name and stays on the list. After the file is restored, the
            ' selection opens the screen.
            File.Move(xml, xml & ".bak")
            MenuData.ClickCell(list.RequestDataGridView, "選択", 1)
            Assert.Equal({list.Name}, m.Seen)
            File.Move(xml & ".bak", xml)
            MenuData.ClickCell(list.RequestDataGridView, "選択", 1)
            Assert.IsType(Of 申請書作成画面_確認申請書_建築物)(main.MasterPanel.Controls(0))
            Assert.Single(m.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub MasterSettings_LoadEditAndSaveEachOfTheTenMasters()
        Dim data = MenuData.NewData()
        ' Saving each of the ten masters is answered by one OK, and the count of 10 in Seen checks
        ' that each save prompted once.
        Using main = MenuData.ShowMainMenu(), m As New Modals(Enumerable.Repeat(CObj(DialogResult.OK), 10).ToArray())
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            Dim tabs = {("建築主_設置者_築造主", master.BuildingOwnerDataGridView, master.BuildingOwnerSaveButton),
                        ("代理者_設計者_工事監理者", master.BuildingAgentDataGridView, master.BuildingAgentSaveButton),
                        ("工事施工者", master.BuildingContractorDataGridView, master.BuildingContractorSaveButton),
                        ("建築設備の設計に関し意見を聴いた者", master.BuildingSupervisorDataGridView, master.BuildingSupervisorSaveButton),
                        ("その他の区域_地域_地区又は街区", master.AreaDataGridView, master.AreaSaveButton),
                        ("建築設備の種類", master.BuildingFacilityDataGridView, master.BuildingFacilitySaveButton),
                        ("屋根", master.RoofDataGridView, master.RoofSaveButton),
                        ("外壁", master.WallDataGridView, master.WallSaveButton),
                        ("軒裏", master.SoffitDataGridView, master.SoffitSaveButton),
                        ("特定工程", master.SpecificProcessDataGridView, master.SpecificProcessSaveButton)}
            For i = 0 To 9
                Dim t = tabs(i)
                ' The tab index follows the order of the tuples. DoEvents lets the selected tab
                ' load its grid before the row count is checked.
                master.BuildingMasterTab.SelectedIndex = i
                Application.DoEvents()
                Assert.Equal(1, t.Item2.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                ' The first four masters key their rows on the 氏名 column; the rest use the column
                ' named after the master itself.
                Dim key = t.Item2.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = If(i < 4, "氏名", t.Item1))
                t.Item2(key.Index, 0).Value = "値" & i
                ' InputInfo turns true after a cell edit and false after that master is saved.
                Assert.True(master.InputInfo)
                t.Item3.PerformClick()
                Assert.False(master.InputInfo)
                Assert.Contains("値" & i, File.ReadAllText(Path.Combine(data, "マスタデータ_" & t.Item1 & ".xml")))
            Next
            Assert.Equal(10, m.Seen.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MasterSettings_RequiredFieldCheck_AndTheEditDialogs()
        Dim data = MenuData.NewData()
        Dim owner = New Action(Of Form)(Sub(f)
                                            Dim d = DirectCast(f, マスタ登録ダイアログ_建築主_設置者_築造主)
                                            d.入力フォーム_建築主.TextBox_氏名.Text = "登録太郎"
                                            d.SaveButton.PerformClick()
                                        End Sub)
        Dim roof = New Action(Of Form)(Sub(f)
                                           Dim d = DirectCast(f, マスタ編集ダイアログ)
                                           d.MultilineTextBox_マスタ編集.Text = "瓦"
                                           d.SaveButton.PerformClick()
                                       End Sub)
        ' Answers: OK for the required-field message, the owner dialog action, Yes for the prompt
        ' raised after it, then the roof edit action.
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK, owner, DialogResult.Yes, roof)
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            Dim grid = master.BuildingOwnerDataGridView
            grid(grid.Columns("建築主_会社名").Index, 0).Value = "会社だけ"
            ' A row with a company name but no 氏名 is refused with one message, and the file is not
            ' written.
            master.BuildingOwnerSaveButton.PerformClick()
            Assert.Equal({"マスタ設定"}, m.Seen)
            Assert.DoesNotContain("会社だけ", File.ReadAllText(Path.Combine(data, "マスタデータ_建築主_設置者_築造主.xml")))

            ' The owner dialog's 氏名 fills the row, and the company already typed in the grid is
            ' kept.
            MenuData.ClickCell(grid, "建築主_選択", 0)
            Assert.Equal("登録太郎", grid("建築主_氏名", 0).Value)
            Assert.Equal("会社だけ", grid("建築主_会社名", 0).Value)

            ' Index 6 is the 屋根 tab in the order listed in the ten-master test.
            master.BuildingMasterTab.SelectedIndex = 6
            Application.DoEvents()
            master.RoofDataGridView(master.RoofDataGridView.Columns("屋根_屋根").Index, 0).Value = "板"
            MenuData.ClickCell(master.RoofDataGridView, "屋根_選択", 0)
            Assert.Equal("瓦", master.RoofDataGridView("屋根_屋根", 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub MasterSettings_AddARow_AndSave()
        Dim data = MenuData.NewData()
        ' One group, A棟, is written before the screen opens, so the 特定工程 grid's group choices come
        ' from it.
        File.WriteAllText(Path.Combine(data, "マスタデータ_特定工程.xml"), "<マスタ情報><特定工程マスタ><グループ>A棟</グループ><特定工程>基礎</特定工程></特定工程マスタ></マスタ情報>")
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK)
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            Dim grid = master.BuildingOwnerDataGridView
            ' Row 0 is the empty record from the initial data, so row 1 is the grid's new row, and
            ' typing there adds a second record.
            grid.CurrentCell = grid("建築主_氏名", 1)          ' 空のレコードの下の新規行に入って入力する
            grid.BeginEdit(True)
            grid.EditingControl.Text = "二郎"
            master.BuildingOwnerSaveButton.PerformClick()
            Assert.Equal({"マスタ設定"}, m.Seen)
            ' Both records are saved in grid order: the blank one and 二郎.
            Assert.Equal({"", "二郎"}, MenuData.Read(data, "マスタデータ_建築主_設置者_築造主.xml").<建築主>.<氏名>.Select(Function(x) x.Value))
            Dim process = master.SpecificProcessDataGridView
            DirectCast(process.Parent.Parent, TabControl).SelectedTab = DirectCast(process.Parent, TabPage)
            Application.DoEvents()
            process.CurrentCell = process("特定工程_特定工程", 1)     ' 特定工程の新規行はグループの選択肢を持つ (UserAddedRow)
            Assert.True(DirectCast(process("特定工程_グループ", 1), DataGridViewComboBoxCell).Items.Contains("A棟"))
        End Using
    End Sub

    <Fact>
    Public Sub MasterPickers_ReturnTheChosenEntries()
        Dim data = MenuData.NewData()
        ' The middle roof entry is empty and is not listed, so row 1 of the picker is スレート.
        File.WriteAllText(Path.Combine(data, "マスタデータ_屋根.xml"), "<マスタ情報><屋根マスタ><屋根>瓦</屋根></屋根マスタ><屋根マスタ><屋根/></屋根マスタ><屋根マスタ><屋根>スレート</屋根></屋根マスタ></マスタ情報>")
        File.WriteAllText(Path.Combine(data, "マスタデータ_建築設備の種類.xml"), "<マスタ情報><建築設備の種類マスタ><建築設備の種類>空調</建築設備の種類></建築設備の種類マスタ><建築設備の種類マスタ><建築設備の種類>換気</建築設備の種類></建築設備の種類マスタ></マスタ情報>")
        Using roof As New マスタ参照ダイアログ_屋根_外壁_軒裏(GlobalConst.マスタ種別.屋根)
            roof.Show()
            MenuData.ClickCell(roof.MasterDataGridView, roof.SelectColumn.Name, 1)   ' 空の項目は並ばない
            Assert.Equal("スレート", roof.Value)
        End Using
        Using kinds As New 建築設備の種類複数選択ダイアログ()
            kinds.Show()
            ' Row 2 is ticked before row 1, and the result joins them with 、 in tick order, giving
            ' 換気、空調.
            kinds.DataGridView_マスタ選択(kinds.Column_選択.Index, 2).Value = True
            kinds.DataGridView_マスタ選択(kinds.Column_選択.Index, 1).Value = True
            kinds.SelectButton.PerformClick()
            Assert.Equal("換気、空調", kinds.SelectedItemValue)                     ' 選んだ順
        End Using
    End Sub

    <Fact>
    Public Sub Options_SaveEachSetting_ToConfig()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000000", "ロック邸")
        MenuData.LockByOther(data, "20240101000000")
        Dim other = Path.Combine(data, "other")
        Directory.CreateDirectory(other)
        File.WriteAllText(Path.Combine(other, "申請書インデックス.xml"), "<申請書インデックス/>")
        ' Eleven answers. The Yes in sixth place answers the prompt raised while switching to the
        ' new data folder; the rest are OKs for refusals and save notices.
        Using dlg As New オプションダイアログ(), m As New Modals(Enumerable.Repeat(CObj(DialogResult.OK), 4).Concat({DialogResult.Yes, DialogResult.OK}).Concat(Enumerable.Repeat(CObj(DialogResult.OK), 5)).ToArray())
            dlg.Show()
            Dim config = Function() XElement.Load(Path.Combine(AppSettings.GetUserAppPath(), "config.xml"))
            ' 物件データ保存先: 存在しない・省エネツールのフォルダは断る
            For Each folder In {Path.Combine(data, "none"), other, data}
                dlg.TextBox_物件データ保存先.Text = folder
                dlg.Button_物件データ保存先_保存.PerformClick()
            Next
            Dim moved = Path.Combine(data, "moved")
            Directory.CreateDirectory(moved)
            dlg.TextBox_物件データ保存先.Text = moved
            dlg.Button_物件データ保存先_保存.PerformClick()
            Assert.Equal(moved, config().<DataPath>.Value)
            ' Moving the data folder copies the master files into it.
            Assert.True(File.Exists(Path.Combine(moved, "マスタデータ_屋根.xml")))
            ' Resets only the in-memory path so later steps keep using the test data folder;
            ' config.xml still holds the moved folder.
            AppSettings.UserConfig.DataPath = data

            ' 物件ロック解除
            dlg.OptionTab.SelectedTab = dlg.TabPage_物件ロック解除
            ' The single property locked by another process is listed, and the release column
            ' clears it.
            Assert.Equal(1, dlg.DataGridView_ロック解除_物件.RowCount)
            MenuData.ClickCell(dlg.DataGridView_ロック解除_物件, dlg.Column_ロック解除_解除.Name, 0)
            Assert.Equal(0, dlg.DataGridView_ロック解除_物件.RowCount)

            dlg.OptionTab.SelectedTab = dlg.TabPage_申請ファイル出力先
            dlg.TextBox_申請ファイル出力先.Text = other
            dlg.Button_申請ファイル出力先_保存.PerformClick()
            dlg.OptionTab.SelectedTab = dlg.TabPage_検査機関
            dlg.TextBox_検査機関_機関名.Text = "別機関"
            dlg.Button_検査機関_リセット.PerformClick()
            ' Reset restores the default organization name and discards the typed 別機関.
            Assert.Equal("サンプル確認検査機関", dlg.TextBox_検査機関_機関名.Text)
            dlg.TextBox_検査機関_代表者名.Text = "代表"
            dlg.Button_検査機関_保存.PerformClick()
            dlg.OptionTab.SelectedTab = dlg.TabPage_お知らせ表示設定
            ' A display period of 1000 is refused; 30 and 5 are then saved.
            dlg.TextBox_お知らせ表示設定_表示期間.Text = "1000"
            dlg.Button_お知らせ表示設定_保存.PerformClick()
            dlg.TextBox_お知らせ表示設定_表示期間.Text = "30"
            dlg.TextBox_お知らせ表示設定_アクセントカラー期間.Text = "5"
            dlg.Button_お知らせ表示設定_保存.PerformClick()
            dlg.OptionTab.SelectedTab = dlg.TabPage_委任状本文
            dlg.RadioButton_委任状本文変更_有.Checked = True
            dlg.TextBox_委任状本文.Text = "一" & vbCrLf & "二" & vbCrLf & "三"           ' 3行まで
            dlg.Button_委任状本文_保存.PerformClick()

            Dim c = config()
            Assert.Equal({other, "サンプル確認検査機関", "代表", "30", "5", "一" & vbCrLf & "二" & vbCrLf & "三"},
                         {c.<DefaultOutputPath>.Value, c.<Organization>.Value, c.<Representative>.Value, c.<InformationDisplayDays>.Value, c.<InformationHighlightDays>.Value, c.<ProxyText>.Value.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)})
            Assert.Equal({"オプション", "オプション", "オプション", "オプション"}, m.Seen.Take(4))
        End Using
    End Sub

    <Fact>
    Public Sub MasterSettings_TicksShowAndSaveAs1And0_AndTheTickedPersonIsListedByTheMasterPicker()
        Dim data = MenuData.NewData()
        File.WriteAllText(Path.Combine(data, "マスタデータ_代理者_設計者_工事監理者.xml"), "<マスタ情報><代理者等><氏名>一郎</氏名><建築物>1</建築物></代理者等><代理者等><氏名>二郎</氏名><建築物>0</建築物></代理者等></マスタ情報>")
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK)
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            master.BuildingMasterTab.SelectedIndex = 1
            Application.DoEvents()
            Dim grid = master.BuildingAgentDataGridView
            ' A stored 1 is shown as a ticked box.
            Assert.Equal(True, grid("代理者_建築物", 0).FormattedValue)          ' 1 はチェックありと表示
            ' Clicking each row flips its tick, so 一郎 becomes 0 and 二郎 becomes 1, as the saved
            ' file shows.
            For Each row In {0, 1}                                                 ' 一郎を外し、二郎にチェック
                grid.CurrentCell = grid("代理者_建築物", row)
                MenuData.ClickCell(grid, "代理者_建築物", row)
            Next
            master.BuildingAgentSaveButton.PerformClick()
            Assert.Equal({"0", "1"}, MenuData.Read(data, "マスタデータ_代理者_設計者_工事監理者.xml").<代理者等>.<建築物>.Select(Function(x) x.Value))
        End Using
        Using picker As New マスタ参照ダイアログ(GlobalConst.マスタ種別.代理者_設計者_工事監理者, 1)
            picker.Show()
            ' The picker opened with 1 lists only people ticked for 建築物. Here that is 二郎, shown
            ' with a trailing full-width space.
            Assert.Equal({"二郎　"}, picker.MasterDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub MasterSettings_ANewRowNobodyTypedInto_IsNotSaved()
        Dim data = MenuData.NewData()
        File.WriteAllText(Path.Combine(data, "マスタデータ_建築主_設置者_築造主.xml"), "<マスタ情報><建築主><氏名>一郎</氏名></建築主></マスタ情報>")
        Using main = MenuData.ShowMainMenu(), m As New Modals(DialogResult.OK)
            MenuData.Menu(main).MasterUserButton.PerformClick()
            Dim master = DirectCast(MenuData.Body(main), マスタ設定画面)
            Dim grid = master.BuildingOwnerDataGridView
            ' Only entering the new row, with no typing, adds no record, so the saved file still
            ' holds just 一郎.
            grid.CurrentCell = grid("建築主_氏名", 1)                              ' 新規行に入るだけ
            master.BuildingOwnerSaveButton.PerformClick()
            Assert.Equal({"一郎"}, MenuData.Read(data, "マスタデータ_建築主_設置者_築造主.xml").<建築主>.<氏名>.Select(Function(x) x.Value))
        End Using
    End Sub

    <Fact>
    Public Sub MainMenu_NewProperty_NameWithAnApostrophe_IsCheckedForDuplicates()
        Dim data = MenuData.NewData()
        ' The apostrophe in the name must not stop the duplicate-name check; the duplicate prompt
        ' still appears and is answered Yes.
        MenuData.AddProperty(data, "20240101000000", "O'Brien邸")
        Dim fill = New Action(Of Form)(
            Sub(f)
                Dim d = DirectCast(f, 申請書新規作成ダイアログ)
                d.TextBox_物件名.Text = "O'Brien邸"
                d.ComboBox_申請区分.SelectedValue = 1
                d.ComboBox_区分.SelectedValue = 1
                d.ComboBox_申請書種別.SelectedValue = 1
                d.NewButton.PerformClick()                                   ' 重複 → はい
            End Sub)
        Using main = MenuData.ShowMainMenu(), m As New Modals(fill, DialogResult.Yes)
            main.NewFileMenuItem.PerformClick()
            Application.DoEvents()
            Assert.Equal({"申請書新規作成", "物件名の重複チェック"}, m.Seen)
            Dim screen = Assert.IsType(Of 申請書作成画面_確認申請書_建築物)(main.MasterPanel.Controls(0))
            Assert.Equal("O'Brien邸", screen.申請書.基本情報.物件名)
        End Using
    End Sub

End Class
