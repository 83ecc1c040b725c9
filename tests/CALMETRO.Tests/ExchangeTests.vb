Imports System.Reflection
Imports System.Text
Imports Ionic.Zip

' 画面を開くテストは AppSettings（共有の設定）と Windows Forms を使うため、並行して走らせない。
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' データのやり取り（申請書・マスタ・全データのエクスポート／インポート、申請書データ読込、郵便番号CSV取込）のテスト。
''' どのテストも一時フォルダをデータフォルダにし、プログラムのテンプレートから申請書を作って使う。
''' </summary>
Public Class ExchangeTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temp folder, named with a GUID in "N" form (32 hex digits,
    ''' no dashes). Dispose deletes the folder, so files from one test never reach another.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "exchange_" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' The answerer's timer starts when the field is built. From then on it handles every message
    ''' box, file dialog and registered screen that opens during the test.
    ''' </summary>
    Private ReadOnly _ui As New ModalAnswer
    ''' <summary>
    ''' This counter is shared by all instances, so IDs keep rising across the tests of a run.
    ''' Parallel runs are switched off above, so no two tests bump it at once.
    ''' </summary>
    Private Shared _seq As Integer

    ''' <summary>利用者フォルダ（%APPDATA%）を一時フォルダにして、利用者の設定に触れない。</summary>
    Shared Sub New()
        ' This is set in the shared constructor, so it runs before any instance constructor
        ' touches AppSettings. The per-user config then resolves under a temp folder instead of
        ' the real user profile.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Path.GetTempPath(), "exchange_appdata"))
    End Sub

    Public Sub New()
        ' The data folder must exist before DataPath points at it and before the initial data
        ' files are copied into it.
        Directory.CreateDirectory(Path.Combine(_dir, "data"))
        AppSettings.UserConfig.DataPath = Path.Combine(_dir, "data")
        ' This fills the data folder with the program's starting data files, such as the
        ' マスタデータ_*.xml files. The master export test compares its zip entries against exactly
        ' these files.
        AppSettings.CopyInitialDataFiles()
        ' The JALMETRO config lives under the shared user folder and outlives a test. Deleting it
        ' restores the "tool not installed" state that the refusal test expects. Only the 省エネ test
        ' writes it again.
        If File.Exists(AppSettings.GetJALMETROConfigFilePath()) Then File.Delete(AppSettings.GetJALMETROConfigFilePath())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _ui.Dispose()
        ' The recursive delete removes the data folder, the indexes and every zip or image the
        ' test wrote under _dir.
        Directory.Delete(_dir, True)
    End Sub

#Region "テストデータと操作"
    ''' <summary>テンプレートから申請書（区分の指定がなければ建築物）を作り、入力を済ませてデータフォルダと3つのインデックスに保存する。</summary>
    Private Function 申請書作成(物件名 As String, 申請書種別 As Integer, Optional 物件ID As String = Nothing, Optional 申請区分 As Integer = 1, Optional 申請日 As Date = #4/1/2020#,
                           Optional 区分 As Integer = 1, Optional 入力 As Action(Of Entity.申請書) = Nothing) As Entity.申請書
        ' IDs are a fixed 14-digit base plus the counter, so the third call in a run yields the
        ' base plus 3. When no 物件ID is given, the same number serves as both 物件ID and 申請書ID.
        _seq += 1
        Dim id As String = (20200101000000L + _seq).ToString()
        ' Types 1 and 4 share one entity class per 区分, named 確認申請書_ plus the 区分 name. Other types
        ' are named from Get申請書種別名 with 区分 1, and the class is then looked up by reflection as
        ' CALMETRO.Entity.申請書_<name>.
        Dim 型名 As String = If(申請書種別 = 1 OrElse 申請書種別 = 4, "確認申請書_" & GlobalConst.Get区分名(区分), GlobalConst.Get申請書種別名(1, 申請書種別))
        Dim e As Entity.申請書 = DirectCast(Activator.CreateInstance(GetType(Entity.申請書).Assembly.GetType("CALMETRO.Entity.申請書_" & 型名)), Entity.申請書)
        e.基本情報 = New Entity.申請書_基本情報 With {.新規フラグ = True, .物件ID = If(物件ID, id), .物件名 = 物件名, .申請書ID = id, .申請区分 = 申請区分,
            .区分 = 区分, .申請書種別 = 申請書種別, .バージョン = GlobalConst.ApplicationVersion, .作成日 = Date.Now, .更新日 = Date.Now}
        ' Only building confirmation applications get a date, names, a prefecture and a project
        ' name. The other tests read these as the source values to check after copying.
        If TypeOf e Is Entity.申請書_確認申請書_建築物 Then
            With DirectCast(e, Entity.申請書_確認申請書_建築物)
                .確認申請書_建築物.第一面.申請日 = 申請日
                .確認申請書_建築物.第二面.建築主.氏名 = "建築 太郎"
                .確認申請書_建築物.第二面.代理者.氏名 = "代理 花子"
                .確認申請書_建築物.第三面.地名地番.都道府県 = "東京都"
                .確認申請書_建築物.第二面.備考.建築物の名称又は工事名 = 物件名
                ' A real 2x2 PNG is saved and set as the 付近見取図. The export tests then find an
                ' image to bundle and to rename as <申請書ID>_付近見取図.png.
                Dim png As String = Path.Combine(_dir, "map.png")
                Using bmp As New Drawing.Bitmap(2, 2) : bmp.Save(png) : End Using
                .建築計画概要書.見取図_配置図.付近見取図.ファイル名 = png
            End With
        End If
        ' For an intermediate inspection application, the 申請日 is set on its own first page. The
        ' tests check that reading another file leaves this date in place.
        If TypeOf e Is Entity.申請書_中間検査申請書 Then DirectCast(e, Entity.申請書_中間検査申請書).中間検査申請書.第一面.申請日 = 申請日
        ' The caller's 入力 runs after every default is set, so it can overwrite those defaults
        ' before anything is saved.
        If 入力 IsNot Nothing Then 入力(e)
        ' The folder named by GetDataFilePath (under the 物件ID) is created first, so the XML save
        ' below does not fail on a missing directory.
        Directory.CreateDirectory(Path.GetDirectoryName(AppSettings.GetDataFilePath(e.基本情報)))
        ' The test saves through the same control the input screens use. It writes the data file
        ' and then all three index files, so searches, lists and imports find the application.
        Using ric As New RequestInputControl
            ric.InitializeEntity(e)
            ric.SaveEntityToXml(AppSettings.GetDataFilePath(e.基本情報), "test", True, e)
            ric.Update物件インデックス()
            ric.Update申請書インデックス()
            ric.Update検査予定インデックス()
        End Using
        ' The flag is True while the control saves and indexes. It is cleared only on the object
        ' handed back, which the tests then treat as an application that already exists.
        e.基本情報.新規フラグ = False
        Return e
    End Function

    ''' <summary>申請書データ（xml）を読み直す。</summary>
    Private Shared Function 保存データ(e As Entity.申請書) As XElement
        ' This reads the application back from disk rather than from the entity. Tests can then
        ' zip or edit the exact XML the program wrote.
        Return XElement.Load(AppSettings.GetDataFilePath(e.基本情報))
    End Function

    ''' <summary>1つの xml をまとめた .rctexp を作る（Shift_JIS の名前）。</summary>
    Private Function Zip作成(name As String, ParamArray entries() As String) As String
        ' The entries come in pairs of entry name and content. With three pairs, i runs 0, 2 and
        ' 4. An odd count would index past the end on the last pair.
        Dim path As String = IO.Path.Combine(_dir, name)
        ' Entry names are stored in the program's own zip encoding, and contents are written as
        ' UTF-8. The program's readers open the archive with the same name encoding.
        Using zip As New ZipFile(GlobalConst.ApplicationZipEncoding)
            For i As Integer = 0 To entries.Length - 1 Step 2
                zip.AddEntry(entries(i), entries(i + 1), Encoding.UTF8)
            Next
            zip.Save(path)
        End Using
        Return path
    End Function

    ''' <summary>コントロールのイベントを、利用者の操作と同じ保護メソッド（OnClick など）から起こす。</summary>
    Private Shared Sub Raise(control As Control, method As String, args As EventArgs)
        ' The overload is picked by the exact runtime type of args. Searching NonPublic on the
        ' control's own type also finds protected handlers inherited from Control or DataGridView.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    Private Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>一覧の「選択」ボタン列をクリックする。</summary>
    Private Shared Sub ClickCell(grid As DataGridView, column As String, row As Integer)
        ' The column is found by name and its index is passed, as a real click on the 選択 button
        ' cell would report it.
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(grid.Columns(column).Index, row))
    End Sub

    ''' <summary>メインメニューを開く（メニュー選択画面と物件検索画面が出る）。</summary>
    Private Shared Function 起動() As メインメニュー
        Dim main As New メインメニュー
        ' The form is shown and events are pumped once, so its load and shown handlers have run
        ' and its child screens are in place before the test searches them.
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>申請書データ読込ダイアログで操作し、読み込んだかを返す。</summary>
    Private Function 読込(e As Entity.申請書, action As Action(Of 申請書データ読込ダイアログ), Optional 呼出元 As Integer = 1) As Boolean
        Using dialog As New 申請書データ読込ダイアログ(e, 呼出元)
            ' The action must be registered before ShowDialog, because ShowDialog blocks. The
            ' answerer's timer fires inside the modal loop, runs the action, and closes the dialog
            ' if it is still open.
            _ui.OnShown(Of 申請書データ読込ダイアログ)(action)
            dialog.ShowDialog()
            ' ChangeInfo is read after the dialog has closed, but before Using disposes it. It
            ' tells whether the read changed the application.
            Return dialog.ChangeInfo
        End Using
    End Function

    Private Shared Function 索引(name As String) As XElement
        ' The index files sit at the top of the data folder. They are reloaded from disk on each
        ' call, so they show what the program last wrote.
        Return XElement.Load(Path.Combine(AppSettings.UserConfig.DataPath, name))
    End Function
#End Region

#Region "申請書エクスポート／インポート"
    <Fact>
    Public Sub 申請書一覧画面の申請書エクスポートは申請書と付近見取図をrctexpにまとめる()
        Dim e = 申請書作成("エクスポート物件", 1)
        Dim target As String = Path.Combine(_dir, "out.rctexp")
        ' The save path is queued before the export starts. The file dialog that opens on the 選択
        ' click takes the first queued path.
        _ui.Files.Enqueue(target)
        Using main As New メインメニュー
            main.Show()
            main.frameChange(New 申請書一覧画面(e.基本情報.物件ID))
            Dim list = FindControl(Of 申請書一覧画面)(main)
            ' The export button sets the list into export mode. The following click on a row's 選択
            ' cell then exports that row's application.
            list.ExportButton.PerformClick()
            Dim grid = list.RequestDataGridView
            ' The row is found by 申請書ID, not by position, so the test does not depend on how the
            ' list is sorted.
            Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("申請書ID").Value) = e.基本情報.申請書ID)
            Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(grid.Columns("選択").Index, row.Index))
        End Using
        Using zip = ZipFile.Read(target, New ReadOptions With {.Encoding = GlobalConst.ApplicationZipEncoding})
            ' The names are sorted by length, which puts the XML before the longer picture entry
            ' whatever order the zip holds them in.
            Assert.Equal({e.基本情報.申請書ID & ".xml", e.基本情報.申請書ID & "_付近見取図.png"}, zip.EntryFileNames.OrderBy(Function(n) n.Length).ToArray())
        End Using
        Assert.Contains("申請書ファイルを抽出しました。", _ui.Messages)
    End Sub

    ''' <summary>メニュー選択画面の申請書インポートから、ファイルを新規物件（既存物件IDが Nothing）または既存物件へ取り込む。</summary>
    Private Sub インポート(main As メインメニュー, file As String, 既存物件ID As String, 申請書種別 As Integer)
        ' The dialog action is registered first, and the menu's import button clicked last. The
        ' click opens the dialog, and the timer then plays the steps below inside it.
        _ui.OnShown(Of 申請書インポートダイアログ)(
            Sub(d)
                ' The file path is queued just before the file-open click, so the file dialog that
                ' click opens takes this path and no other.
                _ui.Files.Enqueue(file)
                d.FileOpenButton_インポートファイル.Focus()
                Click(d.FileOpenButton_インポートファイル)
                If 既存物件ID Is Nothing Then
                    d.RadioButton_新規物件.Checked = True
                    ' A name is typed only if the chosen file did not fill one in, so the new 物件
                    ' always has a name.
                    If d.TextBox_物件名.Text = "" Then d.TextBox_物件名.Text = "手入力の物件名"
                Else
                    d.RadioButton_既存物件.Checked = True
                    ' The 物件 picker's handler is nested and registered before Button_物件選択 is
                    ' clicked. It clicks 選択 on the row whose Column物件ID matches the target.
                    _ui.OnShown(Of 物件名選択ダイアログ)(
                        Sub(s) ClickCell(s.SearchDataGridView, "Column選択", s.SearchDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Column物件ID").Value) = 既存物件ID).Index))
                    Click(d.Button_物件選択)
                End If
                ' The type to import as is picked by value. Passing 2 turns an imported
                ' confirmation application into an intermediate inspection application.
                d.ComboBox_申請書.SelectedValue = 申請書種別
                Click(d.ImportButton)
            End Sub)
        Click(FindControl(Of メニュー選択画面)(main).ImportButton)
    End Sub

    <Fact>
    Public Sub 申請書インポートは新規物件と既存物件に新しい申請書と索引を作る()
        Dim src = 申請書作成("取込元物件", 1)
        Dim rctexp = Zip作成("src.rctexp", "src.xml", 保存データ(src).ToString())
        Dim target = 申請書作成("既存物件", 1)
        Using main = 起動()
            インポート(main, rctexp, Nothing, 1)
            ' The two imports are spaced more than one second apart, so anything the program
            ' stamps to the second differs between them.
            Threading.Thread.Sleep(1100)
            インポート(main, rctexp, target.基本情報.物件ID, 2)
        End Using
        Dim idx = 索引("申請書インデックス.xml")
        ' The new 物件 carries the source's name but not its ID. That separates it from the source
        ' 物件, which was indexed under the same name.
        Dim 新物件 = idx.<物件>.Single(Function(x) x.<物件名>.Value = "取込元物件" AndAlso x.<物件ID>.Value <> src.基本情報.物件ID)
        Dim 新ID = 新物件.<建築物>.<申請書>.Single().<申請書ID>.Value
        Dim 新データ = XElement.Load(Path.Combine(AppSettings.UserConfig.DataPath, 新物件.<物件ID>.Value, "建築物", 新ID & ".xml"))
        Assert.Equal("建築 太郎", 新データ.<確認申請書_建築物>.<第二面>.<建築主>.<氏名>.Value)
        Assert.Single(索引("物件インデックス.xml").<物件>.Where(Function(x) x.<申請書ID>.Value = 新ID))
        ' 既存物件には中間検査申請書として、定義ファイル（中間検査申請書_建築物取込.xml）で写す
        Dim 既存 = idx.<物件>.Single(Function(x) x.<物件ID>.Value = target.基本情報.物件ID).<建築物>.<申請書>.ToList()
        ' The existing 物件 now lists two applications under 建築物: its original type 1 and the newly
        ' imported type 2.
        Assert.Equal({"1", "2"}, 既存.Select(Function(x) x.<申請書種別>.Value).ToArray())
        Dim 中間 = XElement.Load(Path.Combine(AppSettings.UserConfig.DataPath, target.基本情報.物件ID, "建築物", 既存(1).<申請書ID>.Value & ".xml"))
        Assert.Equal("代理 花子", 中間.<中間検査申請書>.<第二面>.<代理者>.<氏名>.Value)
        ' The descendant axis finds 地名地番 under 建築場所_設置場所又は築造場所 wherever that sits on the page.
        Assert.Equal("東京都", 中間...<建築場所_設置場所又は築造場所>.<地名地番>.<都道府県>.Value)
    End Sub

    <Fact>
    Public Sub 申請書インポートの拒否はメッセージを出して何も変えない()
        Dim 確認 = 申請書作成("確認のある物件", 1)
        Dim 通知 = 申請書作成("計画通知の物件", 1, 申請区分:=2)
        Dim doc = 保存データ(確認)
        Dim rctexp = Zip作成("ok.rctexp", "a.xml", doc.ToString())
        ' The same XML is re-zipped with 申請書種別 3. This makes a completion inspection file that the
        ' fourth import must refuse.
        doc.<基本情報>.<申請書種別>.Value = "3"
        Dim 完了file = Zip作成("kanryo.rctexp", "a.xml", doc.ToString())
        Dim notZip = Path.Combine(_dir, "bad.rctexp")
        IO.File.WriteAllText(notZip, "not a zip")
        ' Every file's content in the data folder is snapshotted. After the four refused imports,
        ' the same list must come back, so no index or data file was added or changed.
        Dim before = Directory.GetFiles(AppSettings.UserConfig.DataPath, "*", SearchOption.AllDirectories).Select(Function(f) IO.File.ReadAllText(f)).ToList()
        Using main = 起動()
            インポート(main, notZip, Nothing, 1)
            インポート(main, rctexp, 通知.基本情報.物件ID, 1)
            インポート(main, rctexp, 確認.基本情報.物件ID, 1)
            インポート(main, 完了file, Nothing, 1)
        End Using
        ' The messages come in call order: a file that is not a zip, a 申請区分 mismatch with the 計画通知
        ' 物件, a duplicate 確認申請書, and a completion-to-confirmation import.
        Assert.Equal({"インポートファイルがZIP形式ではありません。", "選択した物件と申請区分が異なるためインポートできません。",
                      String.Format("選択した物件には既に{0}が存在します。", GlobalConst.Get申請書種別名(1, 1)), "完了検査申請書から確認申請書へのインポートはできません。"}, _ui.Messages)
        Assert.Equal(before, Directory.GetFiles(AppSettings.UserConfig.DataPath, "*", SearchOption.AllDirectories).Select(Function(f) IO.File.ReadAllText(f)).ToList())
    End Sub

#End Region

#Region "マスタエクスポート／インポート"
    ''' <summary>
    ''' With names this overload writes the roof master, one 屋根マスタ element per name. Without
    ''' arguments the other overload reads the same file back.
    ''' </summary>
    Private Shared Sub 屋根(ParamArray names() As String)
        Dim doc As New XElement("マスタ情報", names.Select(Function(n) New XElement("屋根マスタ", New XElement("屋根", n))))
        doc.Save(AppSettings.GetFilePath_マスタデータ_屋根)
    End Sub

    Private Shared Function 屋根() As String()
        Return XElement.Load(AppSettings.GetFilePath_マスタデータ_屋根).<屋根マスタ>.<屋根>.Select(Function(x) x.Value).ToArray()
    End Function

    ''' <summary>マスタインポートダイアログで checks のマスタだけを選び、上書きまたは追加で file を取り込む。</summary>
    Private Sub マスタインポート(screen As マスタ設定画面, file As String, 上書き As Boolean, ParamArray checks() As String)
        _ui.OnShown(Of マスタインポートダイアログ)(
            Sub(d)
                For Each box In AllControls(d).OfType(Of CheckBox)()
                    ' Checkbox names lose their CheckBox_ prefix and are matched against checks.
                    ' Every box not named is unchecked, so only the listed masters are imported.
                    box.Checked = checks.Contains(box.Name.Replace("CheckBox_", ""))
                Next
                d.RadioButton_既存のマスタデータを上書きする.Checked = 上書き
                d.RadioButton_既存のマスタデータを追加する.Checked = Not 上書き
                ' The path is queued right before the import click, which opens the file dialog.
                _ui.Files.Enqueue(file)
                Click(d.Button_インポート)
            End Sub)
        ' The roof import button opens the import dialog. The handler registered above then runs
        ' inside it.
        Click(screen.RoofImportButton)
    End Sub

    <Fact>
    Public Sub マスタエクスポートとマスタインポートは10のマスタを上書きまたは追加で戻しeneexpは2つだけ取り込む()
        Dim target As String = Path.Combine(_dir, "master.rctexp")
        屋根("瓦")
        Using main = 起動()
            Click(FindControl(Of メニュー選択画面)(main).MasterUserButton)
            Dim screen = FindControl(Of マスタ設定画面)(main)
            _ui.Files.Enqueue(target)
            Click(screen.RoofExportButton)
            Using zip = ZipFile.Read(target, New ReadOptions With {.Encoding = GlobalConst.ApplicationZipEncoding})
                ' The archive must hold exactly the data folder's マスタデータ_*.xml file names,
                ' compared after sorting both lists.
                Assert.Equal(Directory.GetFiles(AppSettings.UserConfig.DataPath, "マスタデータ_*.xml").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n), zip.EntryFileNames.OrderBy(Function(n) n))
            End Using
            屋根("スレート")
            マスタインポート(screen, target, True, "屋根")
            ' Overwrite replaces the current スレート with the exported 瓦. Add, below, keeps スレート and
            ' appends 瓦.
            Assert.Equal({"瓦"}, 屋根())
            屋根("スレート")
            マスタインポート(screen, target, False, "屋根")
            Assert.Equal({"スレート", "瓦"}, 屋根())
            Dim ene = Zip作成("tool.eneexp", "マスタデータ_建築主.xml", "<マスタ情報><建築主><氏名>省エネ 一郎</氏名></建築主></マスタ情報>",
                              "マスタデータ_代理者_設計者.xml", "<マスタ情報><代理者等><氏名>設計 次郎</氏名><資格_登録先>大臣</資格_登録先></代理者等></マスタ情報>",
                              "マスタデータ_屋根.xml", "<マスタ情報><屋根マスタ><屋根>茅</屋根></屋根マスタ></マスタ情報>")
            マスタインポート(screen, ene, False, "建築主", "代理者_設計者_工事監理者", "屋根")
        End Using
        Assert.Equal({"スレート", "瓦"}, 屋根())
        Dim owner = XElement.Load(AppSettings.GetFilePath_マスタデータ_建築主_設置者_築造主).<建築主>.Last()
        ' The imported owner is appended last. Its 建築物 element comes out as "1".
        Assert.Equal({"省エネ 一郎", "1"}, {owner.<氏名>.Value, owner.<建築物>.Value})
        ' The agent's 資格_登録先 from the other tool is stored as 資格_建設業許可 in this program's master.
        Assert.Equal("大臣", XElement.Load(AppSettings.GetFilePath_マスタデータ_代理者_設計者_工事監理者).<代理者等>.Last().<資格_建設業許可>.Value)
        ' Three imports succeed and each gives the completion message. These are the overwrite,
        ' the add and the .eneexp import.
        Assert.Equal(3, _ui.Messages.Where(Function(m) m = "インポートが完了しました。").Count())
    End Sub

#End Region

#Region "申請書データ読込ダイアログ"
    Private Shared Function 確認(e As Entity.申請書) As Entity.確認申請書_建築物
        Return DirectCast(e, Entity.申請書_確認申請書_建築物).確認申請書_建築物
    End Function

    <Fact>
    Public Sub 他物件選択は別物件の確認申請書を定義ファイルで中間検査申請書に写し申請日を残す()
        申請書作成("読込元物件", 1)
        ' The target is an intermediate inspection application with its own 申請日. Row 0 of the
        ' search result is taken as the 読込元物件, the building confirmation application created just
        ' before.
        Dim e = 申請書作成("読込先物件", 2, 申請日:=#5/1/2020#)
        Assert.True(読込(e, Sub(d)
                              Click(d.SerchButton)
                              ClickCell(d.SearchDataGridView, d.選択.Name, 0)
                          End Sub))
        With DirectCast(e, Entity.申請書_中間検査申請書).中間検査申請書
            Assert.Equal({"建築 太郎", "代理 花子"}, {.第二面.建築主_設置者又は築造主.氏名, .第二面.代理者.氏名})
            ' The copy fills names from the other 物件, but the target keeps its own 申請日.
            Assert.Equal(#5/1/2020#, .第一面.申請日.Value)
        End With
    End Sub

    <Fact>
    Public Sub 他物件選択は昇降機の確認申請書を昇降機の定義ファイルで中間検査申請書に写す()
        申請書作成("昇降機元", 1, 区分:=2, 入力:=Sub(s)
                                                 With DirectCast(s, Entity.申請書_確認申請書_昇降機).確認申請書_昇降機.第二面
                                                     .設置者.氏名 = "設置 一郎"
                                                     .設置する建築物または工作物.所在地_都道府県 = "大阪府"
                                                 End With
                                             End Sub)
        Dim e = 申請書作成("昇降機先", 2, 区分:=2)
        Assert.True(読込(e, Sub(d)
                              Click(d.SerchButton)
                              ClickCell(d.SearchDataGridView, d.選択.Name, 0)
                          End Sub))
        With DirectCast(e, Entity.申請書_中間検査申請書).中間検査申請書
            Assert.Equal({"設置 一郎", "大阪府"}, {.第二面.建築主_設置者又は築造主.氏名, .第三面.建築場所_設置場所又は築造場所.地名地番.都道府県})
        End With
    End Sub

    ''' <summary>中間検査申請書の建築主、確認済証番号、地名地番と工事監理の状況を入力する。</summary>
    Private Shared Sub 中間入力(s As Entity.申請書)
        ' This fills the owner, the 確認済証番号, the prefecture and one 工事監理の状況 row. The tests that
        ' follow check these values after copying.
        With DirectCast(s, Entity.申請書_中間検査申請書).中間検査申請書
            .第二面.建築主_設置者又は築造主.氏名 = "中間 建築主"
            .第三面.確認済証番号 = "確認第123号"
            .第三面.建築場所_設置場所又は築造場所.地名地番.都道府県 = "京都府"
            .第四面.工事監理の状況.Add(New Entity.工事監理の状況 With {.番号 = 1, .項目名 = "基礎配筋"})
        End With
    End Sub

    <Fact>
    Public Sub 他物件選択は別物件の中間検査申請書を定義ファイルで完了検査申請書に写す()
        申請書作成("中間元", 2, 入力:=AddressOf 中間入力)
        Dim e = 申請書作成("完了先", 3)
        Assert.True(読込(e, Sub(d)
                              Click(d.SerchButton)
                              ClickCell(d.SearchDataGridView, d.選択.Name, 0)
                          End Sub))
        With DirectCast(e, Entity.申請書_完了検査申請書).完了検査申請書
            Assert.Equal({"中間 建築主", "基礎配筋"}, {.第二面.建築主_設置者又は築造主.氏名, .第四面.工事監理の状況.Single().項目名})
        End With
    End Sub

    <Fact>
    Public Sub 中間検査申請書の他物件から工事監理の状況を複写は完了検査申請書の第四面だけを写す()
        申請書作成("完了元", 3, 入力:=Sub(s)
                                         With DirectCast(s, Entity.申請書_完了検査申請書).完了検査申請書
                                             .第二面.建築主_設置者又は築造主.氏名 = "完了 建築主"
                                             .第四面.工事監理の状況.Add(New Entity.工事監理の状況 With {.番号 = 1, .項目名 = "屋根防水"})
                                             .第四面.備考 = "完了の備考"
                                         End With
                                     End Sub)
        Dim e = 申請書作成("複写先", 2, 入力:=AddressOf 中間入力)
        Assert.True(読込(e, Sub(d)
                              Click(d.SerchButton)
                              ClickCell(d.SearchDataGridView, d.選択.Name, 0)
                          End Sub, 2))
        With DirectCast(e, Entity.申請書_中間検査申請書).中間検査申請書
            Assert.Equal({"屋根防水", "完了の備考", "中間 建築主"}, {.第四面.工事監理の状況.Single().項目名, .第四面.備考, .第二面.建築主_設置者又は築造主.氏名})
        End With
    End Sub

    <Fact>
    Public Sub 申請ファイル読込は中間検査申請書を定義ファイルで仮使用認定申請書に写す()
        Dim src = 申請書作成("仮使用元", 2, 入力:=AddressOf 中間入力)
        Dim file = Path.Combine(_dir, "chukan.calmetro")
        ' The saved XML is copied under a .calmetro name, which the 申請ファイル読込 tab accepts.
        IO.File.Copy(AppSettings.GetDataFilePath(src.基本情報), file)
        Dim e = 申請書作成("仮使用先", 5)
        Assert.True(読込(e, Sub(d)
                              d.TextBox_申請ファイル読込.Text = file
                              Click(d.TakingButton_申請ファイル読込)
                          End Sub))
        With DirectCast(e, Entity.申請書_仮使用認定申請書).仮使用認定申請書.第二面
            Assert.Equal({"確認第123号", "京都府"}, {.建築確認.確認済証番号, .敷地の位置.地名地番.都道府県})
        End With
    End Sub

    <Theory>
    <InlineData(".calmetro")>
    <InlineData(".rctexp")>
    Public Sub 申請ファイル読込とエクスポートファイル読込は同じ種類の申請書を読み込み申請日と名称を残す(ext As String)
        Dim src = 申請書作成("ファイル元", 1)
        Dim file = Path.Combine(_dir, "src" & ext)
        ' For .rctexp the XML is zipped. Otherwise the saved file is copied as is. Both branches
        ' feed the same application into the matching tab.
        If ext = ".rctexp" Then file = Zip作成("src.rctexp", "src.xml", 保存データ(src).ToString()) Else IO.File.Copy(AppSettings.GetDataFilePath(src.基本情報), file)
        Dim e = 申請書作成("ファイル先", 1, 申請日:=#6/1/2020#)
        確認(e).第二面.建築主.氏名 = ""
        Assert.True(読込(e, Sub(d)
                              If ext = ".rctexp" Then d.TextBox_エクスポートファイル読込.Text = file Else d.TextBox_申請ファイル読込.Text = file
                              Click(If(ext = ".rctexp", d.TakingButton_エクスポートファイル読込, d.TakingButton_申請ファイル読込))
                          End Sub))
        Assert.Equal({"建築 太郎", "ファイル先"}, {確認(e).第二面.建築主.氏名, 確認(e).第二面.備考.建築物の名称又は工事名})
        Assert.Equal(#6/1/2020#, 確認(e).第一面.申請日.Value)
    End Sub

    <Fact>
    Public Sub 申プロデータ読込は定義で写し申プロデータ読込ダイアログの適用で文字数を確かめ住所を分けて申請日を残す()
        Dim e = 申請書作成("申プロ物件", 1)
        Dim src = Path.Combine(_dir, "shinpro.xml")
        XElement.Parse("<確認申請書2号_建築物 xmlns='urn:shinpro'><第二面><建築主><氏名>申プロ 建築主</氏名><郵便番号>100-0001</郵便番号><住所>東京都千代田区千代田１－１</住所></建築主><その他の建築主><建築主><氏名>申プロ 他の建築主</氏名></建築主></その他の建築主>" &
                       "<設計者><資格>一級建築士</資格><氏名>設計 三郎</氏名></設計者></第二面><第三面><敷地面積><敷地面積>120.5㎡</敷地面積><用途地域>第一種住居地域</用途地域></敷地面積></第三面></確認申請書2号_建築物>").Save(src)
        ' This handler runs for the second dialog that opens during the read. A 200-character name
        ' fails the length check on 適用. The name is then reset and applied again.
        _ui.OnShown(Of 申プロデータ読込ダイアログ)(
            Sub(d)
                Dim cell = d.DataGridView_第二面_建築主_氏名.Rows(0).Cells(d.Column_第二面_建築主_氏名_氏名.Name)
                cell.Value = New String("あ"c, 200)
                Click(d.Button_適用)
                cell.Value = "申プロ 建築主"
                Click(d.Button_適用)
            End Sub)
        Assert.True(読込(e, Sub(d)
                              d.TextBox_申プロデータ読込.Text = src
                              Click(d.TakingButton_申プロデータ読込)
                          End Sub))
        ' The over-length message must be the first message shown, coming from the first 適用.
        Assert.Equal("入力できる文字数をオーバーしている項目があります。", _ui.Messages.First())
        With 確認(e)
            ' The address is split into prefecture, city, town and street number. The
            ' qualification is shortened to its kind, and the 用途地域 name is rewritten.
            Assert.Equal({"申プロ 建築主", "東京都", "千代田区", "千代田", "１－１", "一級", "第1種住居地域"},
                         {.第二面.建築主.氏名, .第二面.建築主.住所_都道府県, .第二面.建築主.住所_市区郡, .第二面.建築主.住所_区町村, .第二面.建築主.住所_番地, .第二面.設計者.資格_種別, .第三面.敷地面積.用途地域等1})
            ' The "㎡" suffix is dropped and the area is stored as a decimal.
            Assert.Equal(120.5D, .第三面.敷地面積.敷地面積1_1.Value)
            Assert.Equal("申プロ 他の建築主", .第二面.その他の建築主.Single().氏名)
            Assert.Equal(#4/1/2020#, .第一面.申請日.Value)
        End With
    End Sub

    <Fact>
    Public Sub 性能評価物件読込は定義ファイルで写し構造と工事種別を読み替える()
        Dim e = 申請書作成("性能評価物件", 1)
        Dim src = Path.Combine(_dir, "EA0001.xml")
        XElement.Parse("<seino_hyoka_sekkei><kenchikunushi><shimei>性能 一子</shimei></kenchikunushi><sekkeisha><shikaku>一級建築士</shikaku><shimei>設計 四郎</shimei></sekkeisha>" &
                       "<tatemono><koji_shubetsu>1</koji_shubetsu><kozo>ＲＣ造（壁式）</kozo><kaisu_chijo>3</kaisu_chijo></tatemono></seino_hyoka_sekkei>").Save(src)
        Assert.True(読込(e, Sub(d)
                              d.TextBox_性能評価申請ファイル.Text = src
                              Click(d.TakingButton_性能評価申請ファイル)
                          End Sub))
        With 確認(e)
            ' The full-width structure name with (壁式) becomes 鉄筋コンクリート造. The target's own project
            ' name stays.
            Assert.Equal({"性能 一子", "一級", "設計 四郎", "鉄筋コンクリート造", "性能評価物件"}, {.第二面.建築主.氏名, .第二面.設計者.資格_種別, .第二面.設計者.氏名, .第三面.建築物の高さ等.構造_主要, .第二面.備考.建築物の名称又は工事名})
            ' koji_shubetsu 1 becomes 新築 only; 増築 is read as False.
            Assert.Equal({True, False}, {.第三面.工事種別.新築.Value, .第三面.工事種別.増築.Value})
            Assert.Equal(3, .第三面.建築物の高さ等.階数_地上_申請に係る建築物.Value)
            Assert.Equal(#4/1/2020#, .第一面.申請日.Value)
        End With
    End Sub

    <Fact>
    Public Sub 省エネ計画書物件選択はJALMETROのデータフォルダの最新の申請書を計画書取込定義で写す()
        Dim e = 申請書作成("省エネ物件", 1)
        Dim tool = Path.Combine(_dir, "jalmetro")
        Directory.CreateDirectory(Path.Combine(tool, "B1"))
        Directory.CreateDirectory(Path.GetDirectoryName(AppSettings.GetJALMETROConfigFilePath()))
        ' The config in the shared user folder points the tool's DataPath at the temp folder.
        ' Creating the file is what makes the tool count as installed.
        Call New XElement("UserConfig", New XElement("DataPath", tool)).Save(AppSettings.GetJALMETROConfigFilePath())
        ' The index lists two applications under B1. A2 has the later 編集日時, so it is the one
        ' copied. A1's older owner name must not appear.
        Call New XElement("申請書インデックス", New XElement("物件", New XElement("物件ID", "B1"), New XElement("物件名", "省エネの物件"), New XElement("更新日", "20200101"),
            New XElement("申請書", New XElement("申請書ID", "A1"), New XElement("登録日時", "20200101000000"), New XElement("編集日時", "20200101000000")),
            New XElement("申請書", New XElement("申請書ID", "A2"), New XElement("登録日時", "20200102000000"), New XElement("編集日時", "20200102000000")))).Save(Path.Combine(tool, "申請書インデックス.xml"))
        XElement.Parse("<申請書><基本情報/><計画書><第二面><建築主><氏名>古い 建築主</氏名></建築主></第二面></計画書></申請書>").Save(Path.Combine(tool, "B1", "A1.xml"))
        XElement.Parse("<申請書><基本情報/><計画書><第二面><建築主><氏名>省エネ 建築主</氏名></建築主><設計者><氏名>省エネ 設計者</氏名></設計者><その他の設計者><設計者><番号>2</番号>" &
                       "<氏名>他の設計者</氏名><資格_登録先>知事</資格_登録先></設計者></その他の設計者></第二面><第三面><地名地番><都道府県>大阪府</都道府県></地名地番><敷地面積>150.5</敷地面積>" &
                       "<工事種別>1</工事種別><構造><主要>木造</主要></構造></第三面></計画書></申請書>").Save(Path.Combine(tool, "B1", "A2.xml"))
        Assert.True(読込(e, Sub(d)
                              Click(d.SearchEnergySavingButton)
                              ClickCell(d.SearchEnergySavingDataGridView, d.省エネ選択.Name, 0)
                          End Sub))
        With 確認(e)
            ' 資格_登録先 from the other designer arrives as 資格_建設業許可. The structure goes to the first
            ' 第四面 building.
            Assert.Equal({"省エネ 建築主", "省エネ 設計者", "大阪府", "知事", "木造"}, {.第二面.建築主.氏名, .第二面.設計者.氏名, .第三面.地名地番.都道府県, .第二面.その他の設計者.Single().資格_建設業許可, .第四面.First().構造.主要})
            Assert.Equal(150.5D, .第三面.敷地面積.敷地面積1_1.Value)
            Assert.True(.第三面.工事種別.新築)
            Assert.Equal(#4/1/2020#, .第一面.申請日.Value)
        End With
    End Sub

    <Fact>
    Public Sub EXCEL読込は旧作成プログラムの建築物のEXCELファイルを定義ファイルで中間検査申請書に写す()
        Dim e = 申請書作成("EXCEL物件", 2)
        Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook()
        ' Each tuple is sheet, row, column and value, 1-based as in Excel. Each is shifted by one
        ' for NPOI's 0-based rows and cells. A sheet is created only on first use.
        For Each c In {("建築主等の概要", 4, 1, "KE"), ("建築主等の概要", 9, 3, "旧 建築主"), ("建築物及びその敷地に関する事項", 2, 1, "SV08"), ("建築物及びその敷地に関する事項", 6, 3, "■")}
            Dim sheet = If(book.GetSheet(c.Item1), book.CreateSheet(c.Item1))
            sheet.CreateRow(c.Item2 - 1).CreateCell(c.Item3 - 1).SetCellValue(c.Item4)
        Next
        Dim file = Path.Combine(_dir, "FD0001.xls")
        Using fs As New FileStream(file, FileMode.Create) : book.Write(fs) : End Using
        Assert.True(読込(e, Sub(d)
                              d.TextBox_EXCEL読込.Text = file
                              Click(d.TakingButton_EXCEL読込)
                          End Sub))
        With DirectCast(e, Entity.申請書_中間検査申請書).中間検査申請書
            Assert.Equal("旧 建築主", .第二面.建築主_設置者又は築造主.氏名)
            Assert.True(.第三面.工事種別.工事種別.新築)
        End With
    End Sub

    <Fact>
    Public Sub 前回の申請書の読込は同じ物件の建築物の確認申請書を定義ファイルで工作物の確認申請書に写す()
        Dim src = 申請書作成("区分をまたぐ物件", 1)
        Dim e As New Entity.申請書_確認申請書_工作物
        ' A works (区分 3) application is built in memory under the source's 物件ID and is never
        ' saved. ReadXml is then called directly to copy across 区分.
        e.基本情報 = New Entity.申請書_基本情報 With {.物件ID = src.基本情報.物件ID, .物件名 = "区分をまたぐ物件", .申請書ID = "20300101000000", .申請区分 = 1, .区分 = 3, .申請書種別 = 1}
        Using d As New 申請書データ読込ダイアログ(e)
            d.ReadXml(AppSettings.GetDataFilePath(src.基本情報), False, False)
        End Using
        Assert.Equal({"建築 太郎", "東京都"}, {e.確認申請書_工作物.第二面.築造主.氏名, e.確認申請書_工作物.第二面.敷地の位置.地名地番.都道府県})
    End Sub

    <Fact>
    Public Sub 申請書データ読込の各タブは読み込めないファイルを断って申請書を変えない()
        Dim e = 申請書作成("断る物件", 1)
        ' An intermediate inspection export is offered to a confirmation application. The export
        ' tab must refuse it as a different type of application.
        Dim 中間 = Zip作成("chukan.rctexp", "c.xml", 保存データ(申請書作成("中間の物件", 2)).ToString())
        Dim other = Path.Combine(_dir, "EA0002.xml")
        ' An XML file with an unrelated root, whose extension the 申請ファイル tab rejects. The other
        ' tabs reject it as not a file they read.
        Call New XElement("other").Save(other)
        Dim results = {
            読込(e, Sub(d)
                      d.TextBox_申請ファイル読込.Text = other
                      Click(d.TakingButton_申請ファイル読込)
                  End Sub),
            読込(e, Sub(d)
                      d.TextBox_エクスポートファイル読込.Text = 中間
                      Click(d.TakingButton_エクスポートファイル読込)
                  End Sub),
            読込(e, Sub(d)
                      d.TextBox_性能評価申請ファイル.Text = other
                      Click(d.TakingButton_性能評価申請ファイル)
                  End Sub),
            読込(e, Sub(d)
                      d.TextBox_申プロデータ読込.Text = other
                      Click(d.TakingButton_申プロデータ読込)
                  End Sub),
            読込(e, Sub(d) Click(d.SearchEnergySavingButton))}
        Assert.Equal({False, False, False, False, False}, results)
        Assert.Equal({"指定したファイルの拡張子が正しくありません。", "異なる申請書のファイルの読み込みはできません。", "読み込み対象のファイルではありません。",
                      "読み込み対象のファイルではありません。", "省エネ計画書作成ツールがインストールされていません。"}, _ui.Messages)
        ' After all five refusals, the owner name saved at creation is unchanged.
        Assert.Equal("建築 太郎", 確認(e).第二面.建築主.氏名)
    End Sub
#End Region

#Region "オプションダイアログ"
    Private Sub オプション(main As メインメニュー, action As Action(Of オプションダイアログ))
        ' The dialog action is registered before the menu item is clicked, because the option
        ' dialog opens modally from that click.
        _ui.OnShown(Of オプションダイアログ)(action)
        main.OptionMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub 物件データのエクスポートとインポートはロック中は断りインポートは物件IDと申請書IDを振り直して同一物件リストを出す()
        Dim e = 申請書作成("全データ物件", 1)
        Dim target As String = Path.Combine(_dir, "all.rctexp")
        ' Imported 物件 are numbered from today's date plus 900001. A second import on the same day
        ' continues at 900002.
        Dim 新物件ID As String = Date.Now.ToString("yyyyMMdd") & "900001"
        Using main = 起動()
            ' With a 物件's application list open, that 物件 counts as being edited. Both export and
            ' import are refused with the lock message, and no file is written.
            main.frameChange(New 申請書一覧画面(e.基本情報.物件ID))
            オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データエクスポート))
            オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データインポート))
            Assert.False(File.Exists(target))
            main.frameChange(New 物件検索画面)
            _ui.Files.Enqueue(target)
            オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データエクスポート))
            _ui.Files.Enqueue(target)
            オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データインポート))
            ' After import the program leaves a 同一物件リストダイアログ open. It counts the original and the
            ' imported 物件 as two.
            Dim same = Application.OpenForms.OfType(Of 同一物件リストダイアログ).Single()
            Assert.Equal(2, same.同一物件数)
            same.Close()
        End Using
        Dim locked = "現在編集中の物件が存在します。" & vbCrLf & "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。"
        ' Only the first three messages are checked: the two lock refusals, then the export
        ' completion.
        Assert.Equal({locked, locked, "エクスポートが完了しました。"}, _ui.Messages.Take(3))
        Dim 新物件 = 索引("申請書インデックス.xml").<物件>.Single(Function(x) x.<物件ID>.Value = 新物件ID)
        Dim 新申請書ID = 新物件.<建築物>.<申請書>.<申請書ID>.Value
        Assert.Equal({"全データ物件", 新物件ID}, {新物件.<物件名>.Value, 新申請書ID})
        Dim data = XElement.Load(Path.Combine(AppSettings.UserConfig.DataPath, 新物件ID, "建築物", 新申請書ID & ".xml"))
        Assert.Equal({新物件ID, 新申請書ID}, {data.<基本情報>.<物件ID>.Value, data.<基本情報>.<申請書ID>.Value})
        Assert.Single(索引("物件インデックス.xml").<物件>.Where(Function(x) x.<物件ID>.Value = 新物件ID AndAlso x.<申請書ID>.Value = 新申請書ID))
        ' The picture is renamed after the new 申請書ID and placed under the new 物件's folder. The
        ' data's file name points there, and the file exists.
        Assert.Equal(Path.Combine(AppSettings.UserConfig.DataPath, 新物件ID, "建築物", 新申請書ID & "_付近見取図.png"), data...<付近見取図>.<ファイル名>.Value)
        Assert.True(File.Exists(data...<付近見取図>.<ファイル名>.Value))
    End Sub

    <Fact>
    Public Sub 物件データを同じ日に2度インポートすると2度目は最大のIDの続きを振る()
        申請書作成("二度取込物件", 1)
        Dim target As String = Path.Combine(_dir, "all.rctexp")
        Dim 日付 As String = Date.Now.ToString("yyyyMMdd")
        Using main = 起動()
            _ui.Files.Enqueue(target)
            オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データエクスポート))
            For i = 1 To 2
                _ui.Files.Enqueue(target)
                オプション(main, Sub(d) Click(d.Button_物件データ保存先_物件データインポート))
                ' Each import leaves the same-物件 list open. It is closed so the next loop pass
                ' finds exactly one.
                Application.OpenForms.OfType(Of 同一物件リストダイアログ).Single().Close()
            Next
        End Using
        Dim 取込物件 = 索引("申請書インデックス.xml").<物件>.Where(Function(x) x.<物件ID>.Value.StartsWith(日付))
        Assert.Equal({日付 & "900001", 日付 & "900002"}, 取込物件.Select(Function(x) x.<物件ID>.Value))
        Assert.Equal({日付 & "900001", 日付 & "900002"}, 取込物件.Select(Function(x) x.<建築物>.<申請書>.<申請書ID>.Value))
    End Sub

    <Fact>
    Public Sub 郵便番号CSV取込はShift_JISのCSVを郵便番号データに変え取込対象がなければ断る()
        Dim csv As String = Path.Combine(_dir, "KEN_ALL.CSV")
        Dim empty As String = Path.Combine(_dir, "empty.csv")
        Dim sjis = Encoding.GetEncoding("Shift_JIS")
        ' This is one KEN_ALL-style row in Shift_JIS. Fields 3, 7, 8 and 9 give the code 1000001
        ' and its address. The import must decode it in that encoding.
        IO.File.WriteAllText(csv, "13101,""100  "",""1000001"",""ﾄｳｷｮｳﾄ"",""ﾁﾖﾀﾞｸ"",""ﾁﾖﾀﾞ"",""東京都"",""千代田区"",""千代田"",0,0,0,0,0,0" & vbCrLf, sjis)
        ' A file with only a header-like line and no usable row brings the "nothing to import"
        ' message.
        IO.File.WriteAllText(empty, "見出し,だけ" & vbCrLf, sjis)
        Using main = 起動()
            For Each csvPath In {csv, empty}
                オプション(main, Sub(d)
                                    d.TextBox_郵便番号CSVファイル.Text = csvPath
                                    Click(d.Button_郵便番号データ取込)
                                End Sub)
            Next
        End Using
        Assert.Equal({"データを保存しました。", "取込対象のデータが存在しません。"}, _ui.Messages)
        Dim address = New PostalDataController().Get住所("1000001").Single()
        Assert.Equal({"東京都", "千代田区", "千代田"}, {address.都道府県, address.市区郡, address.区町村})
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' Each control comes before its own descendants, depth first, so controls nested in panels
        ' and tabs are reached too.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Shared Function FindControl(Of T As Control)(parent As Control) As T
        For Each c As Control In parent.Controls
            ' This returns the first match in depth-first order, checking each child before going
            ' into it. It returns Nothing when no control of type T exists.
            If TypeOf c Is T Then Return DirectCast(c, T)
            Dim found = FindControl(Of T)(c)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function
#End Region

End Class

''' <summary>
''' テスト中に開くモーダル画面に答える Forms タイマー。メッセージボックスは本文を記録して Answer のボタン（なければ最初のボタン）を押し、
''' ファイルダイアログには Files の先頭のパスを入れて確定し、OnShown で登録した画面には開いた後に登録した操作を行う。
''' </summary>
Friend Class ModalAnswer
    Implements IDisposable

    ''' <summary>
    ''' This is a Forms timer, so its ticks run on the UI thread and keep firing inside modal loops.
    ''' That is where it finds the dialogs the test opened.
    ''' </summary>
    Private WithEvents _timer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Forms already handled are remembered, so one message box or dialog is never answered twice
    ''' on later ticks.
    ''' </summary>
    Private ReadOnly _done As New HashSet(Of Form)
    Private ReadOnly _actions As New Dictionary(Of Type, Action(Of Form))
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Files As New Queue(Of String)
    ''' <summary>メッセージ本文から押すボタンの文字（Yes / No / OK）を決める。</summary>
    Public Answer As Func(Of String, String) = Function(text) "Yes"

    Public Sub New()
        _timer.Start()
    End Sub

    ''' <summary>型 T の画面が開いたら action を行い、閉じていなければ閉じる。</summary>
    Public Sub OnShown(Of T As Form)(action As Action(Of T))
        ' Registering a type again replaces its earlier action. Each OnShown call therefore sets
        ' up the next screen of that type.
        _actions(GetType(T)) = Sub(f) action(DirectCast(f, T))
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        ' The open forms are copied to a list first, because clicking or closing a form changes
        ' Application.OpenForms while it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse _done.Contains(f) Then Continue For
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            ' Message boxes and file dialogs are spotted by private fields and type names of the
            ' WinForms implementation in use, not by any public API.
            Dim owner = f.GetType().GetField("owner", flags)
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f))
                Messages.Add(text)
                Dim buttons = f.Controls.OfType(Of Button)()
                ' The button whose text equals Answer's result is pressed. If none matches, the
                ' first button is pressed.
                Dim b = If(buttons.FirstOrDefault(Function(x) x.Text = Answer(text)), buttons.First())
                ' The click is posted with BeginInvoke, so it runs after this tick returns rather
                ' than inside the timer handler.
                f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
            ElseIf owner IsNot Nothing AndAlso TypeOf owner.GetValue(f) Is FileDialog Then
                Dim dialog = owner.GetValue(f)
                ' The next queued path is typed into the dialog's file name box. An empty queue
                ' throws here, so each file dialog needs a path queued before it opens.
                DirectCast(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = Files.Dequeue()
                Dim b = DirectCast(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button)
                f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
            ElseIf _actions.ContainsKey(f.GetType()) Then
                Dim act = _actions(f.GetType())
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    act(f)
                                                    ' A screen the action did not close itself is
                                                    ' closed, so the ShowDialog that opened it returns.
                                                    If f.Visible Then f.Close()
                                                End Sub))
            Else
                ' A form with no handler is not marked done. It is checked again on each tick, so
                ' an action registered later still applies to it.
                Continue For
            End If
            _done.Add(f)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the timer stops the ticks. Forms already posted a click or action are not
        ' affected.
        _timer.Dispose()
    End Sub
End Class
