''' <summary>
''' 起動処理（AppSettings の初期化、パス、物件ロック、申請書テンプレート）のテスト。
''' </summary>
<Collection("AppSettings")>
Public Class StartTests

    ''' <summary>
    ''' 新しいユーザーフォルダ（XDG_CONFIG_HOME）で AppSettings の初期化をやり直す。プログラムの起動時と同じ処理が走る。
    ''' </summary>
    Friend Shared Function Restart(home As String) As UserConfig
        ' AppSettings takes the user folder from this variable; it is process-wide, which is why
        ' these tests run in the "AppSettings" collection.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home)
        ' The non-public constructor is run again through Activator, which redoes the startup
        ' initialisation and replaces the shared AppSettings.UserConfig.
        Activator.CreateInstance(GetType(AppSettings), True)
        Return AppSettings.UserConfig
    End Function

    <Fact>
    Public Sub FirstStart_CreatesConfig_AndCopiesInitialData_ThenMissingFolderIsReported()
        ' A new folder under the temp path that does not exist yet, so this counts as a first
        ' start.
        Dim home = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim config = Restart(home)
        Dim userApp = Path.Combine(home, "CALMETRO")
        Assert.True(File.Exists(Path.Combine(userApp, "config.xml")))
        Assert.Equal(Path.Combine(userApp, "DataFiles"), config.DataPath)
        ' These are the defaults written into a new config.xml.
        Assert.Equal({"1.5", "7", "3", "サンプル確認検査機関"}, {config.ConfigVersion, config.InformationDisplayDays.ToString, config.InformationHighlightDays.ToString, config.Organization})
        For Each f In Directory.GetFiles(AppSettings.GetInitialDataPath())
            Assert.True(File.Exists(Path.Combine(config.DataPath, Path.GetFileName(f))), f)
        Next
        Assert.False(AppSettings.NotFoundDataPath)

        ' 保存先を消して再起動すると NotFoundDataPath が立つ（設定は読み直される）
        Directory.Delete(config.DataPath, True)
        ' The config is read again from the same home folder, but its data folder is now gone.
        Restart(home)
        Assert.True(AppSettings.NotFoundDataPath)
        ' The flag is shared, so it is cleared so that it does not leak into other tests.
        AppSettings.NotFoundDataPath = False
    End Sub

    <Fact>
    Public Sub Paths_NameTheTemplateDataAndPdfFiles()
        Dim data = MenuData.NewData()
        Dim templates = AppSettings.GetTemplatePath()
        Assert.Equal(Path.Combine(templates, "確認申請書_建築物.xml"), AppSettings.GetTemplateFilePath(1, 1))
        Assert.Equal(Path.Combine(templates, "確認申請書_昇降機以外の建築設備.xml"), AppSettings.GetTemplateFilePath(4, 5))
        Assert.Equal(Path.Combine(templates, "中間検査申請書.xml"), AppSettings.GetTemplateFilePath(2, 3))
        Assert.Equal(Path.Combine(templates, "完了検査申請書.xml"), AppSettings.GetTemplateFilePath(3, 1))
        Assert.Equal(Path.Combine(templates, "仮使用認定申請書.xml"), AppSettings.GetTemplateFilePath(5, 1))
        ' 区分 = 2 puts the data file under a folder named 昇降機 inside the property's folder, named
        ' after the application ID.
        Dim info As New Entity.申請書_基本情報 With {.物件ID = "P1", .区分 = 2, .申請書ID = "A1"}
        Assert.Equal(Path.Combine(data, "P1", "昇降機", "A1.xml"), AppSettings.GetDataFilePath(info))

        Dim xml = MenuData.AddProperty(data, "20240101000000", "A/B邸")
        ' The "/" is dropped from the property name, so "A/B邸" gives "AB邸"; each output kind adds
        ' its own number and name.
        Assert.Equal("AB邸_01.確認申請書_建築物.pdf", AppSettings.GetPdfFileName(xml, GlobalConst.申請書出力種別.確認申請書))
        Assert.Equal("AB邸_02.委任状.pdf", AppSettings.GetPdfFileName(xml, GlobalConst.申請書出力種別.委任状))
        Assert.Equal("AB邸_03.建築計画概要書.pdf", AppSettings.GetPdfFileName(xml, GlobalConst.申請書出力種別.建築計画概要書))
        Assert.Equal("AB邸_建築物.pdf", AppSettings.GetPdfFileName(xml, GlobalConst.申請書出力種別.複合))
        ' A path that does not exist gives an empty name.
        Assert.Equal(String.Empty, AppSettings.GetPdfFileName(xml & ".none", GlobalConst.申請書出力種別.確認申請書))
    End Sub

    <Fact>
    Public Sub Lock_HeldByAnotherProcess_IsRefused_UntilForcedUnlock()
        Dim data = MenuData.NewData()
        MenuData.AddProperty(data, "20240101000000", "ロック邸")
        ' A property that is not locked locks successfully, and a fresh controller then sees it as
        ' NotLocked; an unknown ID gives NotFound.
        Assert.Equal(IndexFileController.LockResult.Success, New IndexFileController().Lock物件("20240101000000"))
        Assert.Equal(IndexFileController.LockResult.NotLocked, New IndexFileController().CheckLocked物件("20240101000000"))
        Assert.Equal(IndexFileController.LockResult.NotFound, New IndexFileController().Lock物件("none"))

        ' 別のプロセスがロックを持つ（その前に作ったコントローラーでもロックできず、相手のロックは残る）
        Dim before As New IndexFileController()
        ' The lock ID is written straight into the index, as another process would do, so a
        ' controller created earlier also sees it.
        MenuData.LockByOther(data, "20240101000000")
        Assert.Equal(IndexFileController.LockResult.Locked, before.Lock物件("20240101000000"))
        Assert.Equal("other-process", MenuData.Read(data, "申請書インデックス.xml").<物件>.First(Function(p) p.<物件ID>.Value = "20240101000000").@LockID)
        Dim ifc As New IndexFileController()
        Assert.Equal(IndexFileController.LockResult.Locked, ifc.CheckLocked物件("20240101000000"))
        Assert.Equal(IndexFileController.LockResult.Locked, ifc.Lock物件("20240101000000"))
        ' A plain unlock of another process's lock is refused; only a forced unlock (True) clears
        ' it.
        Assert.Equal(IndexFileController.LockResult.Locked, ifc.Unlock物件("20240101000000"))
        Assert.Equal(IndexFileController.LockResult.Success, ifc.Unlock物件("20240101000000", True))
        Assert.Equal(IndexFileController.LockResult.NotLocked, New IndexFileController().CheckLocked物件("20240101000000"))
    End Sub

    <Theory>
    <InlineData("確認申請書_建築物", "確認申請書_建築物/第二面/その他の建築主/建築主|確認申請書_建築物/第三面/特定工程工事終了予定年月日/特定工程工事終了予定年月日|確認申請書_建築物/第四面/建築物別概要/床面積/階別/階|確認申請書_建築物/第五面/建築物の階別概要|確認申請書_建築物/第六面/建築物独立部分別概要|確認申請書_建築物/昇降機の概要リスト/昇降機の概要|建築計画概要書/見取図_配置図/付近見取図/ファイル名|建築工事届/第二面/一の建築物ごとの内容/一の建築物ごとの内容")>
    <InlineData("確認申請書_昇降機", "確認申請書_昇降機/第一面|確認申請書_昇降機/第二面/その他の昇降機の概要/昇降機の概要|確認申請書_昇降機/第二面/その他の設置者/設置者")>
    <InlineData("確認申請書_工作物", "確認申請書_工作物/第二面/その他の工作物の概要/工作物の概要|確認申請書_工作物/第二面/その他の築造主/築造主|築造計画概要書/見取図_配置図")>
    <InlineData("確認申請書_工作物2", "確認申請書_工作物2/第二面/許可等/許可等|確認申請書_工作物2/第二面/その他の工作物の概要/工作物の概要|築造計画概要書/見取図_配置図")>
    <InlineData("確認申請書_昇降機以外の建築設備", "確認申請書_昇降機以外の建築設備/第二面/その他の設置者/設置者|確認申請書_昇降機以外の建築設備/第二面/その他の工事施工者/工事施工者")>
    <InlineData("中間検査申請書", "中間検査申請書/第三面/今回申請以前の中間検査/今回申請以前の中間検査|中間検査申請書/第四面/工事監理の状況/工事監理の状況")>
    <InlineData("完了検査申請書", "完了検査申請書/第三面/検査経過/検査経過|完了検査申請書/第二面/その他の工事監理者/工事監理者")>
    <InlineData("仮使用認定申請書", "仮使用認定申請書/第一面|仮使用認定申請書/第二面/その他の建築主_設置者又は築造主/建築主_設置者又は築造主")>
    Public Sub Template_HoldsTheElementsItsReportsRead(template As String, paths As String)
        Dim doc = XDocument.Load(Path.Combine(AppSettings.GetTemplatePath(), template & ".xml"))
        ' Every template is also checked for the base-info and power-of-attorney paths prepended
        ' here, on top of its own list.
        For Each p In ("基本情報/物件名|基本情報/区分|基本情報/申請書種別|委任状/その他の委任者/委任者|" & paths).Split("|"c)
            ' Paths are resolved from the root element; a missing one fails with the template and
            ' the path in the message.
            Assert.True(System.Xml.XPath.Extensions.XPathSelectElement(doc.Root, p) IsNot Nothing, template & ": " & p)
        Next
    End Sub

End Class
