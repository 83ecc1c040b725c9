' Tests of the program's own helpers and small dialogs (postal data, era strings, copy dialog),
' and the test run's own folders shared by the test classes.
Imports System.Reflection
Imports System.Text

''' <summary>
''' The test run's own folders: the program's user folder (AppData, where AppSettings keeps config.xml)
''' and its data folder (UserConfig.DataPath) both point into one temp folder.
''' </summary>
Friend Module TestAppData
    Private ReadOnly _root As String = Path.Combine(Path.GetTempPath(), "calmetro-tests-" & Guid.NewGuid().ToString("N"))
    Private _data As String

    ''' <summary>
    ''' Points AppData (XDG_CONFIG_HOME under Mono) at the temp folder before AppSettings first starts, and
    ''' DataPath at the run's data folder (the initial data files copied in once), whatever another test set.
    ''' </summary>
    Public Sub Use()
        If _data Is Nothing Then
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(_root, "AppData"))
            _data = NewFolder()
            AppSettings.UserConfig.DataPath = _data
            AppSettings.CopyInitialDataFiles()
        End If
        AppSettings.UserConfig.DataPath = _data
    End Sub

    ''' <summary>A new empty folder under the run's temp folder.</summary>
    Public Function NewFolder() As String
        Dim dir = Path.Combine(_root, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>Runs an action and closes every message box it shows; returns their texts.</summary>
    Public Function RunClosingMessages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToArray()
                                           texts.Add(String.Join(" | ", f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                                               Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                                           f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Calls a form's own (private) event handler, as the user's click does.</summary>
    Public Sub Click(target As Object, handler As String)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {Nothing, EventArgs.Empty})
    End Sub
End Module

Public Class HelperTests
    Public Sub New()
        TestAppData.Use()
    End Sub

    ''' <summary>Imports a postal CSV on the option dialog, then 住所検索 finds the address of one of its codes.</summary>
    <Fact>
    Public Sub ImportedPostalCsvIsWhatAddressSearchReads()
        Dim csv = Path.Combine(TestAppData.NewFolder(), "KEN_ALL.CSV")
        File.WriteAllLines(csv, {"01101,""060  "",""0600042"",""ﾎｯｶｲﾄﾞｳ"",""ｻｯﾎﾟﾛｼﾁｭｳｵｳｸ"",""ｵｵﾄﾞｵﾘﾆｼ"",""北海道"",""札幌市中央区"",""大通西（１～１９丁目）"",1,0,1,0,0,0",
                                 "a line that is no postal row"}, Encoding.GetEncoding("Shift_JIS"))
        Dim options As New オプションダイアログ()
        options.TextBox_郵便番号CSVファイル.Text = csv

        Dim shown = TestAppData.RunClosingMessages(Sub() TestAppData.Click(options, "Button_郵便番号データ取込_Click"))

        Assert.Contains("データを保存しました。", Assert.Single(shown))
        Dim post As New NormalTextBox With {.Text = "060-0042"}, address As New NormalTextBox
        Dim search As New AddressSearchButton With {.LinkPostTextBox = post, .LinkTextBox1 = address}
        Assert.Empty(TestAppData.RunClosingMessages(Sub() search.PerformClick()))
        Assert.Equal("北海道札幌市中央区大通西（１～１９丁目）", address.Text)
    End Sub

    ''' <summary>A postal code with no address gives the warning and leaves the address box as it was.</summary>
    <Fact>
    Public Sub UnknownPostalCodeGivesNoAddress()
        Dim post As New NormalTextBox With {.Text = "999-9999"}, address As New NormalTextBox With {.Text = "元の住所"}
        Dim search As New AddressSearchButton With {.LinkPostTextBox = post, .LinkTextBox1 = address}

        Dim shown = TestAppData.RunClosingMessages(Sub() search.PerformClick())

        Assert.Contains(Messages.Werning001, Assert.Single(shown))
        Assert.Equal("元の住所", address.Text)
    End Sub

    ''' <summary>A date gives its era string; the first day of an era is its 元年.</summary>
    <Theory>
    <InlineData(2019, 4, 30, "平成31年4月30日", "平成")>
    <InlineData(2019, 5, 1, "令和元年5月1日", "令和")>
    Public Sub DateGivesItsEraString(year As Integer, month As Integer, day As Integer, expected As String, era As String)
        Dim d As New Date(year, month, day)
        Assert.Equal(expected, EraTools.DateToEraFormString(d))
        Assert.Equal(era, EraTools.DateToEraOnlyString(d))
    End Sub

    ''' <summary>The copy dialog copies the chosen entity into each number of the range, main one included.</summary>
    <Fact>
    Public Sub CopyDialogCopiesTheMainEntityIntoTheOthersChosen()
        Dim main As New Entity.工作物の概要 With {.番号 = 1, .用途名称 = "擁壁"}
        Dim others As New List(Of Entity.工作物の概要) From {New Entity.工作物の概要 With {.番号 = 2, .用途名称 = "古い"}, New Entity.工作物の概要 With {.番号 = 5, .用途名称 = "残る"}}
        Dim dialog As New コピーダイアログ(Of Entity.工作物の概要)(main, others, "工作物の概要")
        dialog.Show()
        dialog.ComboBox_コピー元.SelectedItem = 1
        dialog.ComboBox_コピー先_From.SelectedItem = 2
        dialog.ComboBox_コピー先_To.SelectedItem = 3

        dialog.CopyButton.PerformClick()

        Assert.True(dialog.NoticeCopy)
        Assert.Equal({"2:擁壁", "3:擁壁", "5:残る"}, others.Select(Function(o) o.番号 & ":" & o.用途名称).ToArray())
        Assert.NotSame(main, others(0))
    End Sub
End Class
