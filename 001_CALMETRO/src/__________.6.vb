' Holds an options dialog that edits per-user settings in AppSettings.UserConfig and saves each
' tab on its own button, plus export and import of the whole property-data folder as a zip
' archive. The CallType passed to the constructor decides the layout: Normal fills every tab,
' while the other two modes keep only the data-folder tab for choosing a folder. Import is the
' longest path. It extracts to a temporary folder, checks every entry path, gives the imported
' properties and applications new IDs, merges the three index documents into the current ones,
' copies the files into the data folder, and deletes the temporary folder in a Finally.
' _savedDataPath records whether a folder save or an import finished, and SavedDataPath exposes it
' to the caller.
Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.XPath

Public Class オプションダイアログ

#Region "定数・列挙体"

    ''' <summary>
    ''' Picked by the caller through the constructor. Normal shows every tab. FirstStart and
    ''' NotFoundDataPath reduce the dialog to the data-folder tab and add a red notice.
    ''' </summary>
    Enum CallType As Integer
        Normal
        FirstStart
        NotFoundDataPath
    End Enum

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Becomes True only after a data-folder save or an import runs to its end, so the caller can
    ''' check it after the dialog has closed.
    ''' </summary>
    Public ReadOnly Property SavedDataPath As Boolean
        Get
            Return _savedDataPath
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Fixed at construction and read by Load, by the data-folder save, and by the import button's
    ''' visibility setup.
    ''' </summary>
    Private ReadOnly _callType As CallType

    Private _savedDataPath As Boolean

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(Optional callType As CallType = オプションダイアログ.CallType.Normal)
        InitializeComponent()
        _callType = callType
    End Sub

#Region "ダイアログイベント"

    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    Private Sub オプションダイアログ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every branch ends by focusing the data-folder text box, because that tab is present in
        ' all three modes.
        Try

            ' In Normal mode each tab is filled from the saved user config. Each browse button is
            ' linked to its text box so a chosen path appears there.
            If _callType = CallType.Normal Then
                '物件データ保存先
                Me.TextBox_物件データ保存先.Text = AppSettings.UserConfig.DataPath
                Me.Button_物件データ保存先_参照.LinkTextBox = Me.TextBox_物件データ保存先
                LinkLabel_物件データ保存先_移行手順.TabStop = False
                '申請ファイル出力先
                Me.TextBox_申請ファイル出力先.Text = AppSettings.UserConfig.DefaultOutputPath
                Me.Button_申請ファイル出力先_参照.LinkTextBox = Me.TextBox_申請ファイル出力先
                '検査機関作成
                Me.TextBox_検査機関_機関名.Text = AppSettings.UserConfig.Organization
                Me.TextBox_検査機関_代表者名.Text = AppSettings.UserConfig.Representative

                '郵便番号データ取込
                Me.Button_郵便番号CSVファイル_参照.LinkTextBox = Me.TextBox_郵便番号CSVファイル
                ' The link text is the application config value PostDataDownloadUrl. Clicking the
                ' label later starts that same text as a process.
                Me.LinkLabel_郵便番号CSVダウンロードリンク.Text = System.Configuration.ConfigurationManager.AppSettings("PostDataDownloadUrl")
                Me.LinkLabel_郵便番号CSVダウンロードリンク.TabStop = False
                'お知らせ
                Me.TextBox_お知らせ表示設定_アクセントカラー期間.Text = AppSettings.UserConfig.InformationHighlightDays.ToString
                Me.TextBox_お知らせ表示設定_表示期間.Text = AppSettings.UserConfig.InformationDisplayDays.ToString

                '委任状本文
                If String.IsNullOrEmpty(AppSettings.UserConfig.ProxyText) Then
                    RadioButton_委任状本文変更_無.Checked = True
                Else
                    ' Checking Yes raises CheckedChanged, which fills the box with the default
                    ' wording from a new 検査機関. The next line then overwrites that with the stored
                    ' text, so the two lines must stay in this order.
                    RadioButton_委任状本文変更_有.Checked = True
                    TextBox_委任状本文.Text = AppSettings.UserConfig.ProxyText
                End If
            Else
                ' FirstStart and NotFoundDataPath share this reduced layout and differ only in the
                ' notice text set below.
                Me.TextBox_物件データ保存先.Text = AppSettings.UserConfig.DataPath
                Me.Button_物件データ保存先_参照.LinkTextBox = Me.TextBox_物件データ保存先
                'フォルダ設定だけのため、関連ボタン非表示
                Me.Button_物件データ保存先_物件データエクスポート.Visible = False
                Me.Button_物件データ保存先_物件データインポート.Visible = False
                'インポート・エクスポートから移行手順がわかるドキュメントを閲覧可能なため
                Me.Label_物件データ保存先_移行手順.Visible = False
                Me.LinkLabel_物件データ保存先_移行手順.Visible = False

                If _callType = CallType.FirstStart Then
                    Me.InformationLabel2.Text = "※ 初回起動時は物件データ保存先フォルダを設定します。"
                    Me.InformationLabel2.ForeColor = Color.Red
                ElseIf _callType = CallType.NotFoundDataPath Then
                    Me.InformationLabel2.Text = "※ 物件データ保存先フォルダが見つかりません。フォルダを再設定してください。"
                    Me.InformationLabel2.ForeColor = Color.Red
                End If

                ' The other tabs are removed rather than hidden, so in these modes the
                ' tab-selection handler only meets the data-folder tab and the locked-property
                ' search is never triggered.
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_申請ファイル出力先.Name)
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_検査機関.Name)
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_郵便番号データ取込.Name)
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_お知らせ表示設定.Name)
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_物件ロック解除.Name)
                Me.OptionTab.TabPages.RemoveByKey(Me.TabPage_委任状本文.Name)
            End If

            'キープレビューをオンにしてからフォームイベントでEscapeを検出する
            Me.KeyPreview = True
            Me.ActiveControl = Me.TextBox_物件データ保存先
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' キー操作イベント
    ''' </summary>
    Private Sub オプションダイアログ_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This fires for the focused control's keys only because Load sets KeyPreview, which
        ' routes keystrokes to the form first.
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub


#End Region

#Region "デザインイベント"

    ''' <summary>
    ''' タブ選択イベント
    ''' </summary>
    Private Sub OptionTab_SelectedIndexChanged(sender As Object, e As EventArgs) Handles OptionTab.SelectedIndexChanged
        Try
            ' Each tab moves focus to its first input. Tabs are matched by Name, so renaming a tab
            ' page in the designer changes which case runs.
            Select Case Me.OptionTab.SelectedTab.Name
                Case Me.TabPage_物件データ保存先.Name
                    Me.ActiveControl = Me.TextBox_物件データ保存先
                Case Me.TabPage_申請ファイル出力先.Name
                    Me.ActiveControl = Me.TextBox_申請ファイル出力先
                Case Me.TabPage_郵便番号データ取込.Name
                    Me.ActiveControl = Me.TextBox_郵便番号CSVファイル
                Case Me.TabPage_お知らせ表示設定.Name
                    Me.ActiveControl = Me.TextBox_お知らせ表示設定_表示期間
                Case Me.TabPage_検査機関.Name
                    Me.ActiveControl = Me.TextBox_検査機関_機関名
                Case Me.TabPage_物件ロック解除.Name
                    ' Opening the lock-release tab queries the locked properties again, so the
                    ' grid reflects the current index each time the tab is shown.
                    Me.ActiveControl = Me.Button_ロック解除_再表示
                    'ロック物件検索
                    Me.Searchロック物件()
                Case Me.TabPage_委任状本文.Name
                    ' Focus goes to whichever radio button is checked. If neither is checked, it
                    ' goes to the No button.
                    Me.ActiveControl = If(Me.RadioButton_委任状本文変更_有.Checked, Me.RadioButton_委任状本文変更_有, Me.RadioButton_委任状本文変更_無)
            End Select
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件データ保存先保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_物件データ保存先_保存_Click(sender As Object, e As EventArgs) Handles Button_物件データ保存先_保存.Click

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The checks run in order: empty, unchanged, missing folder, folder already used by
            ' the other tool, not writable. Each one stops before anything is saved.
            Dim directoryPath As String = Me.TextBox_物件データ保存先.Text.Trim

            If String.IsNullOrEmpty(directoryPath) Then
                MessageBox.Show("フォルダが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件データ保存先.Focus()
                Exit Sub
            End If

            ' Load always puts the current DataPath in the box, so on first start the unchanged
            ' value must be accepted. In the other modes, saving the same folder again is refused.
            If _callType <> CallType.FirstStart AndAlso directoryPath = AppSettings.UserConfig.DataPath Then
                MessageBox.Show(String.Format("{0}が変更されていません。", "フォルダ"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件データ保存先.Focus()
                Exit Sub
            End If

            If IO.Directory.Exists(directoryPath) = False Then
                MessageBox.Show("指定されたフォルダは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件データ保存先.Focus()
                Exit Sub
            End If

            ' Rejects a folder whose 申請書インデックス.xml has a root named 申請書インデックス. Import reads a file
            ' of the same name with a 申請書一覧 root, so the root element tells the two apart.
            ' Malformed XML makes Load throw into the outer catch.
            If File.Exists(System.IO.Path.Combine(directoryPath, "申請書インデックス.xml")) = True AndAlso System.Xml.Linq.XDocument.Load(System.IO.Path.Combine(directoryPath, "申請書インデックス.xml")).Element("申請書インデックス") IsNot Nothing Then
                MessageBox.Show("指定されたフォルダは省エネ計画書作成ツールで使用されているため使用できません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Try
                ' Creates and deletes a file with a temporary name to prove the folder is
                ' writable. Any failure here, such as denied access, shows the write warning
                ' instead of reaching OnError.
                Dim filename As String = IO.Path.Combine(directoryPath, AppSettings.GetTempFileName)
                IO.File.Create(filename).Close()
                IO.File.Delete(filename)
            Catch ex As Exception
                MessageBox.Show("指定されたフォルダにファイルの書き込みができません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_物件データ保存先.Focus()
                Exit Sub
            End Try

            ' When an owner is set it must be メインメニュー, because DirectCast throws for any other
            ' type.
            If Me.Owner IsNot Nothing Then
                DirectCast(Me.Owner, メインメニュー).LockChange(False)
            End If

            ' The new path and the cleared first-start flag are written to the config before
            ' SaveUserConfig and CopyInitialDataFiles run.
            AppSettings.UserConfig.DataPath = directoryPath
            AppSettings.UserConfig.FirstStartFlag = False

            AppSettings.SaveUserConfig()
            AppSettings.CopyInitialDataFiles()

            MessageBox.Show("物件データ保存先フォルダを設定しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            If Me.Owner IsNot Nothing Then
                DirectCast(Me.Owner, メインメニュー).MasterPanelChange(0, False)
            End If

            ' Reached only when every step above succeeded. An exception earlier leaves the flag
            ' False.
            Me._savedDataPath = True


            ' Only the not-found mode closes itself here. Normal and FirstStart leave the dialog
            ' open after saving.
            If _callType = CallType.NotFoundDataPath Then
                Me.Close()
            End If
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' 物件データ保存先補足文言リンククリックイベント
    ''' </summary>
    Private Sub LinkLabel_物件データ保存先_移行手順_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_物件データ保存先_移行手順.LinkClicked
        Try
            ' The PDF is opened through its shell association. The inner Try turns a failed launch
            ' into a warning, while a failure building the path reaches OnError.
            Dim path As String = System.IO.Path.Combine(AppSettings.GetAttachmentPath(), "物件データ移行手順.pdf")
            Try
                System.Diagnostics.Process.Start(path)
            Catch ex As Exception
                MessageBox.Show("PDFファイルを開くことができません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件データ保存先フォルダ標準設定に戻すボタンクリックイベント
    ''' </summary>
    Private Sub Button_物件データ保存先_標準設定に戻す_Click(sender As Object, e As EventArgs) Handles Button_物件データ保存先_標準設定に戻す.Click
        Try
            ' Only fills the text box. Nothing is persisted until the save button runs its checks.
            Me.TextBox_物件データ保存先.Text = System.IO.Path.Combine(AppSettings.GetUserAppPath(), "DataFiles")
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件データ保存先物件データエクスポートボタンクリックイベント
    ''' </summary>
    Private Sub Button_物件データ保存先_物件データエクスポート_Click(sender As Object, e As EventArgs) Handles Button_物件データ保存先_物件データエクスポート.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim indexController As New IndexFileController

            ' Export is refused while GetLock物件 returns any node, so a property being edited is
            ' not archived mid-edit.
            If indexController.GetLock物件().Count > 0 Then
                MessageBox.Show("現在編集中の物件が存在します。" & vbCrLf & "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。", "物件データエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'エクスポート先取得
            Dim dialog As New SaveFileDialog
            dialog.RestoreDirectory = True
            dialog.FileName = "申請書作成ツール物件データ.rctexp"
            dialog.Filter = "申請書作成ツールエクスポートファイル(*.rctexp)|*.rctexp"
            If dialog.ShowDialog() = DialogResult.OK Then
                'データエクスポート処理実行
                Dim exportFileZip As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                exportFileZip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestCompression
                exportFileZip.AddDirectory(AppSettings.UserConfig.DataPath)
                exportFileZip.Save(dialog.FileName)
                MessageBox.Show("エクスポートが完了しました。", "物件データエクスポート", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button_物件データ保存先_物件データインポート_Click(sender As Object, e As EventArgs) Handles Button_物件データ保存先_物件データインポート.Click
        ' Obtained before the Try so that the Finally can delete it on every exit, including each
        ' early Exit Sub below.
        Dim destDirPath As String = AppSettings.GetTempDirectoryPath()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim propertyIndexController As New IndexFileController
            If propertyIndexController.GetLock物件().Count > 0 Then
                MessageBox.Show("現在編集中の物件が存在します。" & vbCrLf & "編集中の物件はオプションダイアログの物件ロック解除画面より確認可能です。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' The import only adds to the existing data and replaces nothing. Declining here ends
            ' before any file is touched.
            If MessageBox.Show("物件データインポートを行うと、現在の物件データに追加されます。" & vbCrLf & "インポートを行いますか？", "物件データインポート", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
                Exit Sub
            End If
            Dim dialog As New OpenFileDialog
            dialog.Filter = "申請書作成ツールエクスポートファイル(*.rctexp)|*.rctexp"
            dialog.RestoreDirectory = True
            If dialog.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If

            Using zip = New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                Try
                    ' Initialize reads the chosen file as an archive. A file that is not a zip
                    ' raises ZipException, which is shown as a format warning.
                    zip.Initialize(dialog.FileName)
                Catch ex As Ionic.Zip.ZipException
                    MessageBox.Show("インポートファイルがZIP形式ではありません。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End Try
                If zip.Count = 0 Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                Dim fileNames = zip.EntryFileNames
                ' Rejects the archive only when all three index names are absent. The three
                ' XDocument.Load calls further down still need every one of them, and a missing
                ' file makes Load throw into OnError.
                If fileNames.Contains(GlobalConst.FileName_物件インデックス) = False _
                AndAlso fileNames.Contains("申請書インデックス.xml") = False _
                AndAlso fileNames.Contains(GlobalConst.FileName_検査予定インデックス) = False Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' Every entry name is resolved against the temporary folder before anything is
                ' extracted. A name that lands outside it, for example through ..\ segments or an
                ' absolute path, aborts the whole import with nothing written.
                For Each entry As Ionic.Zip.ZipEntry In zip
                    If IsInsideDirectory(destDirPath, System.IO.Path.Combine(destDirPath, entry.FileName)) = False Then
                        MessageBox.Show("インポートファイルのデータが正しくありません。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                Next

                zip.ExtractAll(destDirPath)
            End Using

            ' The live index files are checked for writability after extraction but before any of
            ' them is loaded. A failure leaves the extracted files for the Finally to remove.
            If CommonTools.CheckFileWriting(AppSettings.GetFilePath_物件インデックス) = False _
            OrElse CommonTools.CheckFileWriting(AppSettings.GetIndexFilePath) = False _
            OrElse CommonTools.CheckFileWriting(AppSettings.GetFilePath_検査予定インデックス) = False Then
                MessageBox.Show("インデックスデータファイルのオープンに失敗しました。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Six documents are held in memory: three imported ones from the temporary folder and
            ' three current ones from the data folder. Only the current three are written back to
            ' the data folder, and only at the very end.
            Dim importPropertyIdxDoc As XDocument = XDocument.Load(System.IO.Path.Combine(destDirPath, GlobalConst.FileName_物件インデックス))
            Dim currentPropertyIdxDoc As XDocument = XDocument.Load(AppSettings.GetFilePath_物件インデックス)
            Dim importApplicationIdxDoc As XDocument = XDocument.Load(System.IO.Path.Combine(destDirPath, "申請書インデックス.xml"))
            Dim currentApplicationIdxDoc As XDocument = XDocument.Load(AppSettings.GetIndexFilePath)
            Dim importScheduleIdxDoc As XDocument = XDocument.Load(System.IO.Path.Combine(destDirPath, GlobalConst.FileName_検査予定インデックス))
            Dim currentScheduleIdxDoc As XDocument = XDocument.Load(AppSettings.GetFilePath_検査予定インデックス)

            Dim baseDate As Date = Date.Now
            ' The first new property ID is the current date in yyyyMMdd followed by 900001. Each
            ' imported property then takes the next number.
            Dim newPropertyId As String = baseDate.ToString("yyyyMMdd") & "900001"
            ' The maximum is taken over every 物件ID element in the current application index.
            Dim maxPropertyId As String = (From x As XElement In currentApplicationIdxDoc.XPathSelectElements("//物件ID") Select x.Value).Max

            ' The IDs are compared as strings, and Int64 arithmetic moves past the maximum. For
            ' example, with D the eight-digit date, a seed of D900001 and a current maximum of
            ' D900003 give D900004 as the first new ID.
            If newPropertyId <= maxPropertyId Then
                newPropertyId = (Convert.ToInt64(maxPropertyId) + 1).ToString
            End If

            baseDate = Date.Now
            ' Seeded the same way, but from the current 申請書ID values. It is incremented once per
            ' imported application across all properties, not reset per property.
            Dim new申請書ID As String = baseDate.ToString("yyyyMMdd") & "900001"
            Dim max申請書ID As String = (From x As XElement In currentApplicationIdxDoc.XPathSelectElements("//申請書ID") Select x.Value).Max

            If new申請書ID <= max申請書ID Then
                new申請書ID = (Convert.ToInt64(max申請書ID) + 1).ToString
            End If

            'XMLデータの整形
            For Each applicationProperty In From x As XElement In importApplicationIdxDoc.XPathSelectElements("申請書一覧/物件/物件ID") Select x.Value
                Dim oldPropertyDirPath As String = System.IO.Path.Combine(destDirPath, applicationProperty)
                Dim newPropertyDirPath As String = System.IO.Path.Combine(destDirPath, newPropertyId)

                ' The property ID comes from the imported XML and becomes a path. An ID that
                ' resolves outside the temporary folder aborts the import.
                If IsInsideDirectory(destDirPath, oldPropertyDirPath) = False Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' After this rename, every later path for this property is built from
                ' newPropertyDirPath.
                IO.Directory.Move(oldPropertyDirPath, newPropertyDirPath)

                ' Looks the property up by its old ID and gives it the new one. Its application
                ' nodes are children of this element, so they are reached through it.
                Dim oldPropertyOldIdxNode As XElement = importApplicationIdxDoc.XPathSelectElement(String.Format("申請書一覧/物件[物件ID='{0}']", applicationProperty))
                oldPropertyOldIdxNode.<物件ID>.Value = newPropertyId
                '物件内の各申請書内データ整形

                For Each applicationNode As XElement In oldPropertyOldIdxNode.XPathSelectElements("*/申請書")
                    Dim oldApplicationId As String = applicationNode.<申請書ID>.Value

                    Dim oldApplicationTypeName As String = applicationNode.Parent.Name.LocalName

                    applicationNode.<物件ID>.Value = newPropertyId
                    applicationNode.<申請書ID>.Value = new申請書ID

                    '新しい物件パス
                    Dim newApplicationTypeDirPath As String = System.IO.Path.Combine(newPropertyDirPath, oldApplicationTypeName)
                    'ファイル名先頭が元の申請書IDとなっているファイルの検索
                    Dim oldApplicationFiles As String() = IO.Directory.GetFiles(newApplicationTypeDirPath, oldApplicationId & "*")

                    For Each oldApplicationFullPath As String In oldApplicationFiles
                        Dim oldApplicationFileName As String = IO.Path.GetFileName(oldApplicationFullPath).Replace(oldApplicationId, new申請書ID)
                        Dim newApplicationFullPath As String = IO.Path.Combine(newApplicationTypeDirPath, oldApplicationFileName)

                        '新しい申請書IDでリネームする
                        IO.File.Move(oldApplicationFullPath, newApplicationFullPath)
                    Next

                    '物件情報ファイルのパス設定
                    Dim targetFilePath As String = IO.Path.Combine(newApplicationTypeDirPath, new申請書ID & ".xml")
                    ' The application's own XML is looked up by its new name. When it exists, its
                    ' 基本情報 IDs are updated and every non-empty ファイル名 is repointed.
                    If IO.File.Exists(targetFilePath) Then

                        Dim applicationDoc As XDocument = System.Xml.Linq.XDocument.Load(targetFilePath)

                        applicationDoc.<申請書>.<基本情報>.<物件ID>.Value = newPropertyId
                        applicationDoc.<申請書>.<基本情報>.<申請書ID>.Value = new申請書ID

                        '申請書内データのファイルパスの修正
                        For Each fileNode As XElement In applicationDoc.XPathSelectElements("//ファイル名")
                            If String.IsNullOrEmpty(fileNode.Value) Then
                                Continue For
                            End If

                            Dim oldFileName As String = IO.Path.GetFileName(fileNode.Value)
                            Dim newFileName As String = oldFileName.Replace(oldApplicationId, new申請書ID)

                            ' The stored path is rebuilt as
                            ' DataPath\newPropertyId\type\newFileName. The old directory part is
                            ' dropped, so the entries point to where the files are copied below,
                            ' not into the temporary folder.
                            Dim newFilePath As String = System.IO.Path.Combine(AppSettings.UserConfig.DataPath, newPropertyId, oldApplicationTypeName, newFileName)

                            fileNode.Value = newFilePath
                        Next

                        applicationDoc.Save(targetFilePath)
                    End If

                    '新物件IDの申請書IDがあるノードすべてに新物件IDと新申請書IDを上書き
                    For Each newIdxNode As XElement In importPropertyIdxDoc.XPathSelectElements(String.Format("物件一覧/物件[物件ID='{0}'][申請書ID='{1}']", applicationProperty, oldApplicationId))
                        newIdxNode.<物件ID>.Value = newPropertyId
                        newIdxNode.<申請書ID>.Value = new申請書ID
                    Next
                    For Each scheduleNode As XElement In importScheduleIdxDoc.XPathSelectElements(String.Format("検査予定一覧/検査予定[物件ID='{0}'][申請書ID='{1}']", applicationProperty, oldApplicationId))
                        scheduleNode.<物件ID>.Value = newPropertyId
                        scheduleNode.<申請書ID>.Value = new申請書ID
                    Next

                    ' Advances the application ID once per application, so no two imported
                    ' applications share an ID.
                    new申請書ID = (Convert.ToInt64(new申請書ID) + 1).ToString
                Next

                newPropertyId = (Convert.ToInt64(newPropertyId) + 1).ToString
            Next

            'インデックス更新
            importPropertyIdxDoc.Save(IO.Path.Combine(destDirPath, GlobalConst.FileName_物件インデックス))
            importApplicationIdxDoc.Save(IO.Path.Combine(destDirPath, "申請書インデックス.xml"))
            importScheduleIdxDoc.Save(IO.Path.Combine(destDirPath, GlobalConst.FileName_検査予定インデックス))

            'インポートファイル内の物件ディレクトリを現在の物件インデックスに追加
            For Each applicationProperty In (From x As XElement In importApplicationIdxDoc.XPathSelectElements("申請書一覧/物件/物件ID") Select x.Value)
                Dim newPropertyIdxNode = importApplicationIdxDoc.XPathSelectElement(String.Format("申請書一覧/物件[物件ID='{0}']", applicationProperty))
                ' (0) takes the first 申請書一覧 element. Add copies the node because it already has a
                ' parent in the imported document, so it can still be queried in the loop below.
                currentApplicationIdxDoc.<申請書一覧>(0).Add(newPropertyIdxNode)
                For Each applicationElement In newPropertyIdxNode.XPathSelectElements("*/申請書")
                    Dim applicationId As String = applicationElement.<申請書ID>.Value
                    For Each newIdxNode In importPropertyIdxDoc.XPathSelectElements(String.Format("物件一覧/物件[物件ID='{0}'][申請書ID='{1}']", applicationProperty, applicationId))
                        currentPropertyIdxDoc.<物件一覧>(0).Add(newIdxNode)
                    Next
                    For Each scheduleNode In importScheduleIdxDoc.XPathSelectElements(String.Format("検査予定一覧/検査予定[物件ID='{0}'][申請書ID='{1}']", applicationProperty, applicationId))
                        currentScheduleIdxDoc.<検査予定一覧>(0).Add(scheduleNode)
                    Next

                Next
            Next

            ' Third pass: copies each renamed property folder from the temporary folder into the
            ' data folder. A property that fails either containment check, or has no folder, is
            ' skipped rather than aborting.
            For Each propertyId As String In From x As XElement In importApplicationIdxDoc.<申請書一覧>.<物件> Select x.<物件ID>.Value

                Dim importPropertyDirPath = System.IO.Path.Combine(destDirPath, propertyId)
                Dim currentPropertyDirPath = System.IO.Path.Combine(AppSettings.UserConfig.DataPath, propertyId)

                If IsInsideDirectory(destDirPath, importPropertyDirPath) = False _
                OrElse IsInsideDirectory(AppSettings.UserConfig.DataPath, currentPropertyDirPath) = False Then
                    Continue For
                End If

                If System.IO.Directory.Exists(importPropertyDirPath) = False Then
                    Continue For
                End If

                If System.IO.Directory.Exists(currentPropertyDirPath) = False Then
                    System.IO.Directory.CreateDirectory(currentPropertyDirPath)
                End If

                ' Only files that sit directly inside each type folder are copied. Files at the
                ' property folder's own top level, and deeper subfolders, are not.
                For Each applicationTypeDirPath As String In System.IO.Directory.GetDirectories(importPropertyDirPath)

                    Dim currentApplicationTypeFolderPath As String = System.IO.Path.Combine(currentPropertyDirPath, System.IO.Path.GetFileName(applicationTypeDirPath))
                    If System.IO.Directory.Exists(currentApplicationTypeFolderPath) = False Then
                        System.IO.Directory.CreateDirectory(currentApplicationTypeFolderPath)
                    End If

                    For Each importFilePath As String In System.IO.Directory.GetFiles(applicationTypeDirPath)
                        Dim importFileName As String = System.IO.Path.GetFileName(importFilePath)
                        Dim currentFilePath As String = System.IO.Path.Combine(currentApplicationTypeFolderPath, importFileName)

                        ' Overwrites any file of the same name already present.
                        System.IO.File.Copy(importFilePath, currentFilePath, True)
                    Next

                Next

            Next

            '既存のインデックスを更新
            currentPropertyIdxDoc.Save(AppSettings.GetFilePath_物件インデックス)
            currentApplicationIdxDoc.Save(AppSettings.GetIndexFilePath)
            currentScheduleIdxDoc.Save(AppSettings.GetFilePath_検査予定インデックス)

            MessageBox.Show("インポートが完了しました。", "物件データインポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If Me.Owner IsNot Nothing Then
                DirectCast(Me.Owner, メインメニュー).MasterPanelChange(0, False)

            End If

            ' The duplicate-property dialog is shown modeless, owned by the main menu, and only
            ' when it reports at least one match.
            Dim sameProperty As New 同一物件リストダイアログ
            If sameProperty.同一物件数 > 0 Then
                sameProperty.Show(Me.Owner)
            End If

            Me._savedDataPath = True

            ' Closing here, after a successful import, still runs the Finally that deletes the
            ' temporary folder.
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        Finally
            ' Runs on success, failure and every early exit alike, so the extracted copy never
            ' stays on disk after the handler returns.
            If System.IO.Directory.Exists(destDirPath) Then
                System.IO.Directory.Delete(destDirPath, True)
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The base path is normalised to end with exactly one separator before the prefix test, so for
    ''' base C:\t a target under C:\t2 does not match and C:\t itself does not count as inside. The
    ''' comparison ignores case.
    ''' </summary>
    Private Shared Function IsInsideDirectory(baseDirPath As String, targetPath As String) As Boolean
        Dim basePath As String = System.IO.Path.GetFullPath(baseDirPath).TrimEnd(System.IO.Path.DirectorySeparatorChar, System.IO.Path.AltDirectorySeparatorChar) & System.IO.Path.DirectorySeparatorChar
        Dim fullPath As String = System.IO.Path.GetFullPath(targetPath)
        Return fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' 申請ファイル出力先設定保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_申請ファイル出力先_保存_Click(sender As Object, e As EventArgs) Handles Button_申請ファイル出力先_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only checks that the text is non-empty and that the folder exists. Unlike the
            ' data-folder save, no write test is made.
            Dim directoryPath As String = Me.TextBox_申請ファイル出力先.Text.Trim

            If String.IsNullOrEmpty(directoryPath) Then
                MessageBox.Show("フォルダが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_申請ファイル出力先.Focus()
                Exit Sub
            End If

            If IO.Directory.Exists(directoryPath) = False Then
                MessageBox.Show("指定されたフォルダは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_申請ファイル出力先.Focus()
                Exit Sub
            End If

            AppSettings.UserConfig.DefaultOutputPath = Me.TextBox_申請ファイル出力先.Text.Trim
            AppSettings.SaveUserConfig()

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 検査機関保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_検査機関_保存_Click(sender As Object, e As EventArgs) Handles Button_検査機関_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Both fields are trimmed and saved as they are, with no required-field check, so
            ' empty values can be stored.
            AppSettings.UserConfig.Organization = Me.TextBox_検査機関_機関名.Text.Trim
            AppSettings.UserConfig.Representative = Me.TextBox_検査機関_代表者名.Text.Trim
            AppSettings.SaveUserConfig()

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 検査機関リセットボタンクリックイベント
    ''' </summary>
    Private Sub Button_検査機関_リセット_Click(sender As Object, e As EventArgs) Handles Button_検査機関_リセット.Click
        Try
            ' When GetCapsNetEnabled returns False, the fields are reloaded from the template
            ' 検査機関.xml. Otherwise they are cleared. Only the text boxes change until the save
            ' button is pressed.
            If AppSettings.GetCapsNetEnabled() = False Then
                Dim kensaKikan As New Entity.検査機関(System.IO.Path.Combine(AppSettings.GetTemplatePath(), "検査機関.xml"))
                Me.TextBox_検査機関_機関名.Text = kensaKikan.機関名
                Me.TextBox_検査機関_代表者名.Text = kensaKikan.発行者名
            Else
                Me.TextBox_検査機関_機関名.Text = String.Empty
                Me.TextBox_検査機関_代表者名.Text = String.Empty
            End If
        Catch ex As Exception
            OnError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' 郵便番号データ登録保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_郵便番号データ取込_Click(sender As Object, e As EventArgs) Handles Button_郵便番号データ取込.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim filePath As String = Me.TextBox_郵便番号CSVファイル.Text.Trim

            If String.IsNullOrEmpty(filePath) Then
                MessageBox.Show("ファイルが指定されていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            If System.IO.File.Exists(filePath) = False Then
                MessageBox.Show("指定されたファイルは存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' ToUpper makes the extension check ignore case, so .csv and .Csv both pass.
            If System.IO.Path.GetExtension(filePath).ToUpper <> ".CSV" Then
                MessageBox.Show("ファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' The CSV is read as Shift_JIS, line by line, before being handed to
            ' PostalDataController.
            Dim csv As String() = System.IO.File.ReadAllLines(filePath, System.Text.Encoding.GetEncoding("Shift_JIS"))

            Dim controllr As New PostalDataController
            Dim result As XElement = controllr.ConvertCsvToXml(csv)

            ' If the conversion yields no child elements, the existing postal data file is left
            ' untouched.
            If result.Elements().Count = 0 Then
                MessageBox.Show("取込対象のデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_郵便番号CSVファイル.Focus()
                Exit Sub
            End If

            ' Replaces the whole postal data file with the converted result.
            result.Save(AppSettings.GetFilePath_郵便番号データ)

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 郵便番号CSVダウンロードリンククリックイベント
    ''' </summary>
    Private Sub LinkLabe_郵便番号CSVダウンロードリンク_Click(sender As Object, e As EventArgs) Handles LinkLabel_郵便番号CSVダウンロードリンク.Click
        Try
            ' Starts the link text as a process, which the shell opens according to its scheme.
            System.Diagnostics.Process.Start(Me.LinkLabel_郵便番号CSVダウンロードリンク.Text)
        Catch ex As Exception
            OnError(ex, False)
        End Try
    End Sub


    ''' <summary>
    ''' お知らせ表示設定保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_お知らせ表示設定_保存_Click(sender As Object, e As EventArgs) Handles Button_お知らせ表示設定_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Both periods are required, and each must be below 1000 as read by ValDecimal. For
            ' example, 999 passes and 1000 is refused.
            If Me.TextBox_お知らせ表示設定_表示期間.Text.Trim = String.Empty Then
                MessageBox.Show(String.Format("{0}は必須入力です。", Me.Label_お知らせ表示設定_表示対象データ.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_お知らせ表示設定_表示期間.Focus()
                Exit Sub
            End If

            If Me.TextBox_お知らせ表示設定_アクセントカラー期間.Text.Trim = String.Empty Then
                MessageBox.Show(String.Format("{0}は必須入力です。", Me.Label_お知らせ表示設定_強調表示機関.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_お知らせ表示設定_アクセントカラー期間.Focus()
                Exit Sub
            End If

            If CommonTools.ValDecimal(Me.TextBox_お知らせ表示設定_表示期間.Text) >= 1000 Then
                MessageBox.Show(String.Format("入力桁数が最大値を超えています。（{0}）", Me.Label_お知らせ表示設定_強調表示機関.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_お知らせ表示設定_表示期間.Focus()
                Exit Sub
            End If

            If CommonTools.ValDecimal(Me.TextBox_お知らせ表示設定_アクセントカラー期間.Text) >= 1000 Then
                MessageBox.Show(String.Format("入力桁数が最大値を超えています。（{0}）", Me.Label_お知らせ表示設定_表示対象データ.Text), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.TextBox_お知らせ表示設定_アクセントカラー期間.Focus()
                Exit Sub
            End If

            ' The stored values come from IntegerValue of each text box, not from the ValDecimal
            ' result used in the checks above.
            AppSettings.UserConfig.InformationHighlightDays = Me.TextBox_お知らせ表示設定_アクセントカラー期間.IntegerValue.Value
            AppSettings.UserConfig.InformationDisplayDays = Me.TextBox_お知らせ表示設定_表示期間.IntegerValue.Value

            AppSettings.SaveUserConfig()

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 物件ロック解除再表示ボタンクイックイベント
    ''' </summary>
    Private Sub Button_ロック解除_再表示_Click(sender As Object, e As EventArgs) Handles Button_ロック解除_再表示.Click
        Try
            Me.Searchロック物件()
        Catch ex As Exception
            OnError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' 物件ロック解除セルクリックイベント
    ''' </summary>
    Private Sub DataGridView_ロック解除_物件_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_ロック解除_物件.CellContentClick
        Try
            ' Clicks on header cells report an index of -1 and are ignored.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Exit Sub
            End If

            ' Only clicks in the unlock button column act. Clicks on the name or ID cells do
            ' nothing.
            If e.ColumnIndex = Me.DataGridView_ロック解除_物件.Columns(Me.Column_ロック解除_解除.Name).Index Then
                Dim row As DataGridViewRow = Me.DataGridView_ロック解除_物件.Rows(e.RowIndex)

                Dim propertyId As String = row.Cells(Me.Column_ロック解除_物件ID.Name).Value.ToString
                Dim propertyName As String = row.Cells(Me.Column_ロック解除_物件名.Name).Value.ToString

                Dim message As String = String.Format("下記物件の編集中ロックを解除しますがよろしいですか？" & vbCrLf &
                                                      "物件名：{0}", propertyName)

                If MessageBox.Show(message, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If

                Dim indexController As New IndexFileController()
                ' After the unlock is confirmed, the lock is released by property ID, and the grid
                ' is then queried again so the unlocked row disappears.
                indexController.Unlock物件(propertyId, True)

                MessageBox.Show("物件のロックを解除しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

                'ロック物件検索
                Me.Searchロック物件()
            End If
        Catch ex As Exception
            OnError(ex, False)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from GetLock物件, one row per locked property, with its name, ID and a 解除
    ''' button label. Used by the tab selection, the refresh button and the unlock handler.
    ''' </summary>
    Private Sub Searchロック物件()
        Dim indexController As New IndexFileController

        With Me.DataGridView_ロック解除_物件
            .Rows.Clear()

            For Each lock物件Node As XElement In indexController.GetLock物件()
                Dim rowIdx As Integer = .Rows.Add()
                Dim rowData As DataGridViewRow = .Rows(rowIdx)
                rowData.Cells(Me.Column_ロック解除_物件名.Name).Value = lock物件Node.<物件名>.Value
                rowData.Cells(Me.Column_ロック解除_物件ID.Name).Value = lock物件Node.<物件ID>.Value
                rowData.Cells(Me.Column_ロック解除_解除.Name).Value = "解除"
            Next

            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' 委任状変更無効化ボタンチェック変更イベント
    ''' </summary>
    Private Sub RadioButton_委任状本文変更_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_委任状本文変更_有.CheckedChanged, RadioButton_委任状本文変更_無.CheckedChanged
        Try
            ' Choosing Yes fills the box with the default wording from a new 検査機関, not the saved
            ' text, so switching away and back discards any edits.
            If Me.RadioButton_委任状本文変更_有.Checked Then
                Dim kensaKikan As New Entity.検査機関
                Me.TextBox_委任状本文.Text = kensaKikan.委任状_記載内容
                Me.TextBox_委任状本文.Enabled = True
                Me.TextBox_委任状本文.Focus()
            Else
                ' Choosing No clears and disables the box. Saving in that state stores empty text,
                ' which Load reads back as No.
                Me.TextBox_委任状本文.Text = String.Empty
                Me.TextBox_委任状本文.Enabled = False
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 委任状保存ボタンクリックイベント
    ''' </summary>
    Private Sub Button_委任状本文_保存_Click(sender As Object, e As EventArgs) Handles Button_委任状本文_保存.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Validation applies only when Yes is chosen. The text must be non-blank and must not
            ' exceed three lines.
            If Me.RadioButton_委任状本文変更_有.Checked Then
                If Me.TextBox_委任状本文.Text.Trim = String.Empty Then
                    MessageBox.Show(String.Format("{0}が未入力です。", "委任状の本文"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.TextBox_委任状本文.Focus()
                    Exit Sub
                End If

                If Me.TextBox_委任状本文.LineCount() > 3 Then
                    MessageBox.Show(String.Format("{0}は{1}行以内で入力してください。", "委任状の本文", 3), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.TextBox_委任状本文.Focus()
                    Exit Sub
                End If
            End If

            ' Saved untrimmed and exactly as shown, so the stored wording keeps its line breaks.
            AppSettings.UserConfig.ProxyText = Me.TextBox_委任状本文.Text
            AppSettings.SaveUserConfig()

            MessageBox.Show("データを保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
