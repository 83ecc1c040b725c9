' Imports a packaged application (a zip whose single XML entry has a 申請書 root) into either a new
' property or a property picked from the search screen. For new properties, the file text box and
' the 建物名 check box read the package to prefill the property name. The radio buttons switch the
' name box between free entry and selection. The select button fills _選択物件ID and the name from the
' search screen's results. ImportButton_Click validates everything, checks that the source and
' target application types are compatible, builds an entity, loads the XML into it, saves it,
' updates the indexes and refreshes the search screen.
Imports System.IO
Imports Ionic.Zip
Imports System.Linq
Imports System.Xml.Linq
Imports System.Xml.XPath

Public Class 申請書インポートダイアログ
    ''' <summary>
    ''' Search screen whose grid supplies existing properties and which is re-searched after a
    ''' successful import. Only the second constructor sets it, so the select button and the final
    ''' refresh depend on that constructor being used.
    ''' </summary>
    Private _物件検索画面 As 物件検索画面
    ''' <summary>
    ''' ID of the existing property chosen through the select button. It is the target of the lock
    ''' check and the import for existing properties, and it is cleared whenever the
    ''' existing-property branch of 物件RadioButtonChanged runs.
    ''' </summary>
    Private _選択物件ID As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Keeps the caller's search screen so this dialog can read its rows and refresh it later.
    ''' </summary>
    Public Sub New(ByVal _物件検索画面 As 物件検索画面)
        InitializeComponent()
        Me._物件検索画面 = _物件検索画面
    End Sub

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub 申請書インポートダイアログ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ActiveControl = Me.TextBox_インポートファイル
            Me.ComboBox_申請書.SetListDataSource("申請書種別_共通")
            ' Starting with no selection means SelectedValue stays Nothing until the user picks a
            ' type, which ImportButton_Click rejects.
            Me.ComboBox_申請書.SelectedIndex = -1
            ' The open button writes the chosen path into the linked text box, and the resulting
            ' TextChanged (the box is not focused then) triggers name extraction at once.
            FileOpenButton_インポートファイル.LinkTextBox = Me.TextBox_インポートファイル
            FileOpenButton_インポートファイル.Filter = "申請書作成ツールエクスポートファイル(*.rctexp)|*.rctexp"
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' インポートファイルテキストボックス変更処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub TextBox_インポートファイル_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_インポートファイル.TextChanged
        Try
            ' A path set from code, such as by the open button, is read immediately; typing waits
            ' for Validated, so the package is not opened on every keystroke of a partial path.
            If Not Me.TextBox_インポートファイル.Focused Then
                インポートファイル物件名抽出処理()
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' インポートファイルテキストボックス値確定処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub TextBox_インポートファイル_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_インポートファイル.Validated
        Try
            インポートファイル物件名抽出処理()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' インポートファイル物件名抽出処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub インポートファイル物件名抽出処理()
        ' 新規物件かつデータが存在する場合に実行
        If Not RadioButton_既存物件.Checked Then
            ' Runs when the existing-property button is not checked, that is for a new property or
            ' when neither button is selected yet.
            Dim _インポートファイルパス As String = TextBox_インポートファイル.Text
            If (Not String.IsNullOrEmpty(_インポートファイルパス)) AndAlso File.Exists(_インポートファイルパス) Then
                ' Entries are read with the application's zip encoding, the same one
                ' ImportButton_Click uses.
                Using zipFile As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                    Try
                        ' Extraction is best effort: a file that is not a zip just leaves the name
                        ' untouched, and the import button reports the problem later.
                        zipFile.Initialize(_インポートファイルパス)
                    Catch ex As ZipException
                        Exit Sub
                    End Try
                    Dim _entries As ICollection(Of ZipEntry) = zipFile.SelectEntries("*.xml")
                    ' Exactly one XML entry is required; zero or several entries abandon
                    ' extraction silently.
                    If _entries.Count <> 1 Then
                        Exit Sub
                    End If
                    Using streamReader As New StreamReader(_entries(0).OpenReader)
                        Dim _ximportdataroot As XElement = XElement.Load(streamReader)
                        If (_ximportdataroot.Name.LocalName = "申請書") Then
                            ' 申請書ファイル判定
                            ' 物件名抽出
                            Dim _ximport物件名 As XElement = _ximportdataroot.XPathSelectElement("基本情報/物件名")
                            ' The name is taken from the first 基本情報/物件名 match. If that element is
                            ' absent, the text box keeps whatever it already holds; if present, it
                            ' overwrites a typed name.
                            If (Not _ximport物件名 Is Nothing) Then
                                TextBox_物件名.Text = _ximport物件名.Value
                            End If
                        End If
                    End Using
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' インポートボタンクリック処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        Try
            ' Checks run in a fixed order (path, radio, lock, name, type, existence, extension,
            ' zip, entries, root, required fields), and each failure exits before any folder or
            ' file is written.
            If String.IsNullOrEmpty(Me.TextBox_インポートファイル.Text) Then
                MessageBox.Show("インポートするファイルを選択してください。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()
                Exit Sub
            End If
            If Not RadioButton_新規物件.Checked AndAlso Not RadioButton_既存物件.Checked Then
                MessageBox.Show("新規物件／既存物件を選択してください。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If Me.RadioButton_既存物件.Checked Then
                Dim ifc As New IndexFileController
                ' The lock is checked only for an existing property, using the ID chosen through
                ' the select button.
                If ifc.CheckLocked物件(_選択物件ID) = IndexFileController.LockResult.Locked Then
                    MessageBox.Show("他のユーザーが物件を編集中です。", Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            End If
            ' Trim rejects names made only of spaces. For an existing property the box is
            ' read-only and filled only by the select dialog, so an empty box means no property
            ' was chosen.
            If String.IsNullOrEmpty(Me.TextBox_物件名.Text.Trim) Then
                If Me.RadioButton_新規物件.Checked Then
                    MessageBox.Show("物件名を入力してください。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ElseIf Me.RadioButton_既存物件.Checked Then
                    MessageBox.Show("物件を選択してください。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
                Me.TextBox_物件名.Focus()
                Exit Sub
            End If
            If Me.ComboBox_申請書.SelectedValue Is Nothing Then
                MessageBox.Show("申請書を選択してください。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.ComboBox_申請書.Focus()
                Exit Sub
            End If

            ' インポート処理
            Dim _インポートファイルパス As String = Me.TextBox_インポートファイル.Text
            If Not File.Exists(_インポートファイルパス) Then
                MessageBox.Show("インポートするファイルが存在しません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()
                Exit Sub
            End If
            ' The extension is compared case-insensitively, so ".RCTEXP" is accepted too.
            If Not String.Equals(Path.GetExtension(_インポートファイルパス), ".rctexp", StringComparison.OrdinalIgnoreCase) Then
                ' 拡張子が、「rctexp」でない
                MessageBox.Show("インポートするファイルの拡張子が正しくありません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.TextBox_インポートファイル.Focus()
                Exit Sub
            End If
            Using zipFile As New Ionic.Zip.ZipFile(GlobalConst.ApplicationZipEncoding)
                Try
                    zipFile.Initialize(_インポートファイルパス)
                Catch ex As ZipException
                    MessageBox.Show("インポートファイルがZIP形式ではありません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.TextBox_インポートファイル.Focus()
                    Exit Sub
                End Try
                Dim _entries As ICollection(Of ZipEntry) = zipFile.SelectEntries("*.xml")
                If _entries.Count <> 1 Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.TextBox_インポートファイル.Focus()
                    Exit Sub
                End If
                Using streamReader As New StreamReader(_entries(0).OpenReader)
                    Dim _ximportdataroot As XElement = XElement.Load(streamReader)
                    If Not (_ximportdataroot.Name.LocalName = "申請書") Then
                        MessageBox.Show("インポートファイルのデータが正しくありません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.TextBox_インポートファイル.Focus()
                        Exit Sub
                    End If
                    ' Elements returns a sequence rather than Nothing. VB's Value extension yields
                    ' the first element's text, or Nothing when there is none. The IsNullOrEmpty
                    ' tests therefore reject a missing or empty 区分 or 申請書種別.
                    If _ximportdataroot.Elements("基本情報") Is Nothing OrElse _
                        _ximportdataroot.Elements("基本情報").Elements("区分") Is Nothing OrElse _
                        _ximportdataroot.Elements("基本情報").Elements("申請書種別") Is Nothing OrElse _
                        String.IsNullOrEmpty(_ximportdataroot.Elements("基本情報").Elements("区分").Value) OrElse _
                        String.IsNullOrEmpty(_ximportdataroot.Elements("基本情報").Elements("申請書種別").Value) Then
                        MessageBox.Show("インポートファイルのデータが正しくありません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.TextBox_インポートファイル.Focus()
                        Exit Sub
                    End If
                    ' 申請区分 is optional in the file; when it is missing, Get申請区分 receives Nothing.
                    Dim _import申請区分 As Integer = GlobalConst.Get申請区分(_ximportdataroot.Elements("基本情報").Elements("申請区分")?.Value)
                    Dim _import区分 As Integer = CommonTools.ValInt(_ximportdataroot.Elements("基本情報").Elements("区分").Value)
                    Dim _import申請書種別 As Integer = CommonTools.ValInt(_ximportdataroot.Elements("基本情報").Elements("申請書種別").Value)

                    ' The new application keeps the file's 申請区分 and 区分; only its 申請書種別 comes from
                    ' the combo box, so the type is the one thing that can change on import.
                    Dim _新申請区分 As Integer = _import申請区分
                    Dim _新区分 As Integer = _import区分
                    Dim _新申請書種別 As Integer = CommonTools.ValInt(Me.ComboBox_申請書.SelectedValue)
                    Dim _新物件名 As String = Me.TextBox_物件名.Text
                    ' Both IDs are 14-digit timestamps to the second, so for a new property the
                    ' property ID and the application ID are the same string.
                    Dim _新物件ID As String = If(Me.RadioButton_新規物件.Checked, DateTime.Now.ToString("yyyyMMddHHmmss"), _選択物件ID)
                    Dim _新申請書ID As String = DateTime.Now.ToString("yyyyMMddHHmmss")
                    Dim _新物件フォルダパス As String
                    Dim _新区分フォルダパス As String
                    Dim _新申請書ファイルパス As String

                    Dim _申請書Entity As Entity.申請書

                    Dim _ifc As IndexFileController
                    If Me.RadioButton_既存物件.Checked Then
                        _ifc = New IndexFileController()
                        ' 選択した物件の申請区分と異なる場合はそこで終了
                        If _ifc.Get申請区分(_新物件ID) <> _新申請区分 Then
                            MessageBox.Show("選択した物件と申請区分が異なるためインポートできません。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                        ' 確認申請書、または昇降機・工作物以外の完了検査申請書が既に存在する場合はそこで終了（申請書を複数作成させない）
                        If _新申請書種別 = 1 OrElse _
                                (_新申請書種別 = 3 AndAlso _新区分 <> 2 AndAlso _新区分 <> 3) Then
                            If _ifc.Check申請書(_新物件ID, _新申請区分, _新区分, _新申請書種別) Then
                                MessageBox.Show(String.Format("選択した物件には既に{0}が存在します。", GlobalConst.Get申請書種別名(_新申請区分, _新申請書種別)), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                        End If
                    End If
                    ' The source type in the file limits the target type. From 4, type 1 is
                    ' refused. From 2, types 1 and 4 are refused. From 3, types 1, 4, 2 and 5 are
                    ' refused. From 5, types 1, 4, 2 and 3 are refused. Source type 1 and all
                    ' other pairs pass, so file type 3 into combo type 3 continues.
                    Select Case _import申請書種別
                        Case 4
                            ' インポートファイルの申請書種別が計画変更の場合「確認申請のインポートはできませんでした」
                            If _新申請書種別 = 1 Then
                                MessageBox.Show(String.Format("計画変更確認申請書から確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                        Case 2
                            ' インポートファイルの申請書種別が中間検査の場合
                            Select Case _新申請書種別
                                Case 1
                                    '  「確認申請のインポートはできませんでした」
                                    MessageBox.Show(String.Format("中間検査申請書から確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 4
                                    ' 「計画変更確認申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("中間検査申請書から計画変更確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                            End Select
                        Case 3
                            ' インポートファイルの申請書種別が完了検査の場合
                            Select Case _新申請書種別
                                Case 1
                                    ' 「確認申請のインポートはできませんでした」
                                    MessageBox.Show(String.Format("完了検査申請書から確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 4
                                    ' 「計画変更確認申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("完了検査申請書から計画変更確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 2
                                    ' 「中間検査申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("完了検査申請書から中間検査申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 5
                                    ' 「仮使用認定申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("完了検査申請書から仮使用認定申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                            End Select
                        Case 5
                            Select Case _新申請書種別
                                Case 1
                                    ' 「確認申請のインポートはできませんでした」
                                    MessageBox.Show(String.Format("仮使用認定申請書から確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 4
                                    ' 「計画変更確認申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("仮使用認定申請書から計画変更確認申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 2
                                    ' 「中間検査申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("仮使用認定申請書から中間検査申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                Case 3
                                    ' 「完了検査申請書のインポートはできませんでした」
                                    MessageBox.Show(String.Format("仮使用認定申請書から完了検査申請書へのインポートはできません。"), "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                            End Select
                    End Select

                    ' Last confirmation before anything is written; any answer but Yes exits with
                    ' nothing created.
                    If MessageBox.Show(String.Format("物件：{0}" & vbCrLf & "申請書：{1} ({2})" & vbCrLf & "を作成します。よろしいですか？", _新物件名, GlobalConst.Get申請書種別名(_新申請区分, _新申請書種別), GlobalConst.Get区分名(_新区分)), _
                                       "申請書インポート", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                        Exit Sub
                    End If

                    If Me.RadioButton_新規物件.Checked Then
                        ' 過去の物件名称と重複する場合に確認メッセージ表示
                        If XElement.Load(AppSettings.GetFilePath_物件インデックス).Elements("物件").Where(Function(_物件) _物件.Elements("物件名").Any(Function(_物件名) _物件名.Value = _新物件名)).Count > 0 Then
                            If MessageBox.Show("過去の物件名称と重複しています。よろしいですか？", "物件名の重複チェック", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                                Exit Sub
                            End If
                        End If
                    End If
                    ' The prompt appears only when the file has a バージョン element that sorts after
                    ' ApplicationVersion under String.CompareTo. Answering No shows a second
                    ' notice and exits before anything is written.
                    If _ximportdataroot.Elements("基本情報").Elements(XName.Get("バージョン")).Any() AndAlso GlobalConst.ApplicationVersion.CompareTo(_ximportdataroot.Elements("基本情報").Elements("バージョン").Value) < 0 Then
                        If MessageBox.Show("このエクスポートファイルは新しいプログラムで作成されているため、インポートによってデータが欠損する可能性があります。" & vbCrLf & "処理を続行しますか？", "申請書インポート", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                            MessageBox.Show("新しいバージョンの建築確認申請書作成ツールで作成されたファイルのため、インポートできませんでした。" & vbCrLf & "最新版をインストールして下さい。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                    End If

                    _申請書Entity = Nothing
                    ' Types 1 and 4 share the 確認申請書 classes chosen by 区分 1 to 5, and any other 区分
                    ' leaves the entity Nothing. Types 2, 3 and 5 ignore 区分.
                    Select Case _新申請書種別
                        Case 1, 4
                            Select Case _新区分
                                Case 1
                                    _申請書Entity = New Entity.申請書_確認申請書_建築物
                                Case 2
                                    _申請書Entity = New Entity.申請書_確認申請書_昇降機
                                Case 3
                                    _申請書Entity = New Entity.申請書_確認申請書_工作物
                                Case 4
                                    _申請書Entity = New Entity.申請書_確認申請書_工作物2
                                Case 5
                                    _申請書Entity = New Entity.申請書_確認申請書_昇降機以外の建築設備
                            End Select
                        Case 2
                            _申請書Entity = New Entity.申請書_中間検査申請書
                        Case 3
                            _申請書Entity = New Entity.申請書_完了検査申請書
                        Case 5
                            _申請書Entity = New Entity.申請書_仮使用認定申請書
                    End Select
                    ' No folder has been created yet when this check fails.
                    If _申請書Entity Is Nothing Then
                        MessageBox.Show("未定義の区分、申請書が指定されています。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' Files are laid out as DataPath\物件ID\区分名\申請書ID.xml. For an existing property
                    ' the folders may already exist and are reused.
                    _新物件フォルダパス = Path.Combine(AppSettings.UserConfig.DataPath, _新物件ID)
                    If Not Directory.Exists(_新物件フォルダパス) Then
                        Directory.CreateDirectory(_新物件フォルダパス)
                    End If
                    ' The folder name comes from the file's 区分, which is the same value as _新区分.
                    _新区分フォルダパス = Path.Combine(_新物件フォルダパス, GlobalConst.Get区分名(CommonTools.ValInt(_import区分)))
                    If Not Directory.Exists(_新区分フォルダパス) Then
                        Directory.CreateDirectory(_新区分フォルダパス)
                    End If
                    _新申請書ファイルパス = Path.Combine(_新区分フォルダパス, _新申請書ID) & ".xml"
                    ' The basic info is built fresh, so the file's own IDs, name and dates are not
                    ' carried into it here, and the current program version is stamped as the
                    ' version.
                    _申請書Entity.基本情報 = New Entity.申請書_基本情報
                    With _申請書Entity.基本情報
                        .新規フラグ = True
                        .物件ID = _新物件ID
                        .物件名 = _新物件名
                        .申請書ID = _新申請書ID
                        .申請区分 = _新申請区分
                        .区分 = _新区分
                        .申請書種別 = _新申請書種別
                        .バージョン = GlobalConst.ApplicationVersion
                        .作成日 = DateTime.Now
                        .更新日 = DateTime.Now
                    End With

                    ' The reader dialog is created only to load the file's XML into the entity;
                    ' the last argument says whether the target is a new property.
                    Using dialog As New 申請書データ読込ダイアログ(_申請書Entity)
                        dialog.ReadXml(_ximportdataroot, False, True, Me.RadioButton_新規物件.Checked)
                    End Using
                    Using requestInputControl As New RequestInputControl
                        ' The entity is initialized before it is saved to the path chosen above.
                        requestInputControl.InitializeEntity(_申請書Entity)
                        requestInputControl.SaveEntityToXml(_新申請書ファイルパス, "申請書インポート", True, _申請書Entity)
                        ' With no template file nothing was saved, so the indexes stay as they are.
                        If File.Exists(AppSettings.GetTemplateFilePath(_申請書Entity.基本情報.申請書種別.Value, _申請書Entity.基本情報.区分.Value)) = False Then
                            ' Returning here also skips the completion message, the search refresh
                            ' and closing the dialog.
                            Return
                        End If
                        ' The three indexes are updated only after the save, so they refer to a
                        ' file that now exists.
                        requestInputControl.Update物件インデックス()
                        requestInputControl.Update申請書インデックス()
                        requestInputControl.Update検査予定インデックス()
                    End Using
                End Using
            End Using
            MessageBox.Show("インポートが完了しました。", "申請書インポート", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The search screen is re-searched so that the new property or application shows up
            ' before this dialog closes.
            _物件検索画面.ReDefaultSearch()
            Me.Close()
        Catch ex As Exception
            ' Any unexpected failure, including a broken XML entry or a file system error, goes to
            ' OnError.
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 新規物件ラジオボタン変更イベントハンドラー
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub RadioButton_新規物件_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_新規物件.CheckedChanged
        Try
            物件RadioButtonChanged()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 既存物件ラジオボタン変更イベントハンドラー
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub RadioButton_既存物件_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_既存物件.CheckedChanged
        Try
            物件RadioButtonChanged()
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' 物件ラジオボタン変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub 物件RadioButtonChanged()
        ' Both radio handlers call this, so it runs on both the uncheck and the check of one
        ' switch. Choosing an existing property clears the name and ID; switching back to new
        ' keeps the name and makes it editable.
        If Me.RadioButton_新規物件.Checked Then
            Me.CheckBox_建物名.Visible = True
            Me.TextBox_物件名.ReadOnly = False
            Me.Button_物件選択.Visible = False
        ElseIf Me.RadioButton_既存物件.Checked Then
            Me.CheckBox_建物名.Visible = False
            Me.TextBox_物件名.Text = String.Empty
            Me.TextBox_物件名.ReadOnly = True
            Me.Button_物件選択.Visible = True
            _選択物件ID = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' 建物名を物件名とするチェックボックス状態変更イベントハンドラー
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub CheckBox_建物名_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_建物名.CheckedChanged
        Try
            ' Checking makes the name read-only and re-reads it from the package; unchecking only
            ' makes it editable again and keeps the current text.
            If Me.CheckBox_建物名.Checked Then
                Me.TextBox_物件名.ReadOnly = True
                インポートファイル物件名抽出処理()
            Else
                Me.TextBox_物件名.ReadOnly = False
            End If
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' 既存物件選択ボタンクリック処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub Button_物件選択_Click(sender As Object, e As EventArgs) Handles Button_物件選択.Click
        Try
            ' The selection dialog picks from the search screen's grid, so an empty result list
            ' makes selection impossible.
            If Me._物件検索画面.SearchDataGridView.Rows.Count = 0 Then
                MessageBox.Show("物件検索結果がありません。物件検索画面に戻り検索を行ってください。", "物件名選択", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim dialog As New 物件名選択ダイアログ(_物件検索画面)
            ' Only OK copies the ID and name; Cancel keeps any earlier selection.
            If dialog.ShowDialog() = DialogResult.OK Then
                Me._選択物件ID = dialog.物件ID
                Me.TextBox_物件名.Text = dialog.物件名
            End If
            ' The dialog is closed and disposed explicitly because it is not created in a Using
            ' block.
            dialog.Close()
            dialog.Dispose()
            dialog = Nothing
        Catch ex As Exception
            Me.OnError(ex, True)
        End Try
    End Sub
End Class
