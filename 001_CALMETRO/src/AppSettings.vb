' Validates the installed resource folders, prepares the per-user folders, then loads or creates
' config.xml and upgrades it one version at a time, all inside the private constructor that Shared
' initialization runs once. After that, every member is Shared and reads the loaded UserConfig.
' The path helpers build file locations from three roots: the install folder, the per-user
' ApplicationData folder and UserConfig.DataPath. The helpers that use DataPath therefore depend
' on the constructor having finished. Other helpers name temporary files, read values from a
' second config.xml, build PDF file names from an application XML file and read app.config
' switches.
Option Strict On

Imports System.IO
Imports System.Configuration
Imports System.Xml.XPath

Public Class AppSettings

#Region "シングルトンパターンの実現"
    ''' <summary>
    ''' Shared initialization creates this instance, so the constructor runs before _userConfig is
    ''' first read. An exception thrown by the constructor surfaces as a TypeInitializationException
    ''' on this and every later access to the type.
    ''' </summary>
    Private Shared _instance As New AppSettings
#End Region

#Region "フィールド項目"
    ''' <summary>
    ''' Generated once when the type is initialized, so it stays the same for the life of the
    ''' process and differs between runs.
    ''' </summary>
    Public Shared ReadOnly Property ProcessID As String = Guid.NewGuid().ToString()
    Private Shared _userConfig As UserConfig
    ''' <summary>
    ''' Set only when a loaded config names a DataPath folder that no longer exists. In that case
    ''' initialization carries on instead of throwing.
    ''' </summary>
    Private Shared _notFoundDataPath As Boolean
#End Region

#Region "ユーザー変更可能設定項目"
    Public Shared ReadOnly Property UserConfig As UserConfig
        Get
            Return _userConfig
        End Get
    End Property

    ''' <summary>
    ''' Writable from outside so callers can clear or set the missing-folder state themselves.
    ''' </summary>
    Public Shared Property NotFoundDataPath As Boolean
        Get
            Return _notFoundDataPath
        End Get
        Set(value As Boolean)
            _notFoundDataPath = value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' The order matters. The resource checks come first so nothing is created on a broken install.
    ''' The user folders must exist before config.xml is written into them, and the initial copy
    ''' needs _userConfig.DataPath.
    ''' </summary>
    Private Sub New()
        '■リソースファイルのチェック
        If Not Directory.Exists(GetTemplatePath) OrElse Directory.GetFiles(GetTemplatePath).Length = 0 Then
            Throw New ApplicationException(String.Format("{0}が存在しません。", "テンプレートファイル"))
        End If

        If Not Directory.Exists(GetInitialDataPath) OrElse Directory.GetFiles(GetInitialDataPath).Length = 0 Then
            Throw New ApplicationException(String.Format("{0}が存在しません。", "データファイル"))
        End If

        '■アプリケーションフォルダの存在チェック＆作成
        Dim userAppPath As String = GetUserAppPath()
        ' CreateDirectory also creates any missing parent folders.
        If Not Directory.Exists(userAppPath) Then
            Directory.CreateDirectory(userAppPath)
        End If

        Dim logPath As String = GetLogPath()
        ' The Logs folder lives under the per-user folder, so it is created after it.
        If Not Directory.Exists(logPath) Then
            Directory.CreateDirectory(logPath)
        End If

        '■ユーザー設定項目の読み込み
        _userConfig = LoadUserConfig(Path.Combine(GetUserAppPath(), "config.xml"))

        '■初回起動の場合、初期ファイル郡をデータと同フォルダ群にコピー
        If Not _userConfig.FirstStartFlag Then
            ' CreateUserConfig and the 1.0 upgrade both store FirstStartFlag as False, so this
            ' branch runs on each start unless the saved file holds True. A missing DataPath only
            ' raises the flag, and the copy is skipped because File.Copy would throw on a missing
            ' target folder.
            If Not Directory.Exists(_userConfig.DataPath) Then
                _notFoundDataPath = True

            Else
                CopyInitialDataFiles()

            End If
        End If

    End Sub

#End Region

#Region "Configファイルの処理"
    '-----------------------------------------------------------------------------
    ' ユーザー設定情報を読み込みます。
    '-----------------------------------------------------------------------------
    ' [引数]  userConfigPath：ユーザー設定ファイルのパス
    ' [戻値]  ユーザー設定情報
    ' [備考]  
    '-----------------------------------------------------------------------------
    Private Function LoadUserConfig(userConfigPath As String) As UserConfig
        ' An existing file is read and upgraded. A missing file is built from defaults and written
        ' straight away, so the next start takes the first branch.
        Dim userConfig As UserConfig
        If File.Exists(userConfigPath) Then
            userConfig = CommonTools.DeserializeFromXmlFile(Of UserConfig)(userConfigPath)
            ' This may rewrite config.xml, and for old versions copy or edit data files, before
            ' the config is returned.
            CheckUpdateUserConfig(userConfig) '後方互換性のため
        Else
            userConfig = CreateUserConfig()
            ' The file is written to the same path that LoadUserConfig received, because
            ' SaveUserConfig also combines GetUserAppPath with config.xml.
            SaveUserConfig(userConfig)
            CommonTools.RemoveHiddenAttribute(userConfigPath)

            'データファイル用フォルダよりもユーザー設定ファイルが先に作成される場合を考慮しておく
            If Not Directory.Exists(userConfig.DataPath) Then
                Directory.CreateDirectory(userConfig.DataPath)
            End If
        End If

        Return userConfig
    End Function

    '-----------------------------------------------------------------------------
    ' ユーザー設定情報を生成します。
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  ユーザー設定情報
    ' [備考]  
    '-----------------------------------------------------------------------------
    Private Function CreateUserConfig() As UserConfig
        'ユーザー変更不可能項目初期設定
        Dim userConfig As New UserConfig With {
            .ConfigVersion = ConfigurationManager.AppSettings("ConfigVersion"),
            .DataPath = Path.Combine(GetUserAppPath, "DataFiles"),
            .DefaultOutputPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal),
            .InformationDisplayDays = CommonTools.ValInt(ConfigurationManager.AppSettings("InformationDisplayDays")),
            .InformationHighlightDays = CommonTools.ValInt(ConfigurationManager.AppSettings("InformationHighlightDays"))
            }

        ' The two modes fill Organization and Representative differently. In one mode they are
        ' left blank, and in the other they are read from 検査機関.xml in the Templates folder through
        ' Entity.検査機関.
        If GetCapsNetEnabled() Then '国土交通省ガイドライン対応
            '検査機関_V1.00_1.00.xml
            userConfig.Organization = String.Empty
            userConfig.Representative = String.Empty
        Else
            '独自仕様:検査機関.xml
            Dim inspectionOrganization As New Entity.検査機関(GetFilePath_検査機関)
            userConfig.Organization = inspectionOrganization.機関名
            userConfig.Representative = inspectionOrganization.発行者名
        End If

        userConfig.ProxyText = String.Empty
        ' With the flag False, the constructor's initial-file copy runs right after this config is
        ' created.
        userConfig.FirstStartFlag = False

        Return userConfig

    End Function

    '-----------------------------------------------------------------------------
    ' ユーザー設定情報をXMLファイル形式で保存します。
    '-----------------------------------------------------------------------------
    ' [引数]  userConfig：ユーザー設定情報
    ' [戻値]  
    ' [備考]  
    '-----------------------------------------------------------------------------
    Private Sub SaveUserConfig(userConfig As UserConfig)
        ' The target path is recomputed on each call, so it follows the app.config mode switch
        ' that GetUserAppPath reads.
        CommonTools.SerializeToXmlFile(Path.Combine(GetUserAppPath(), "config.xml"), userConfig)
    End Sub

    '-----------------------------------------------------------------------------
    ' ユーザー設定情報をXMLファイル形式でファイルに保存します。（AppSettings外部アクセス用関数）
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Sub SaveUserConfig()
        ' The private overload is an instance method, so it is reached through _instance. Edits
        ' made through the UserConfig property reach disk only when this is called.
        _instance.SaveUserConfig(_userConfig)
    End Sub

#End Region

#Region "後方互換性の担保のためのユーザー設定情報の更新チェック"
    '-----------------------------------------------------------------------------
    ' ユーザー設定情報更新チェック
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  
    ' [備考]  後方互換性のため
    '-----------------------------------------------------------------------------
    Private Sub CheckUpdateUserConfig(ByVal userConfig As UserConfig)
        'ConfigVersionが未設定の場合
        If String.IsNullOrEmpty(userConfig.ConfigVersion) Then
            ' The version checks are separate If blocks, not ElseIf, so one call walks an old
            ' config through every later step. For example, an unset version goes to 1.0, 1.1,
            ' 1.2, 1.3 and then 1.5, with a save after each step so an interrupted upgrade resumes
            ' from the last saved version.
            If GetCapsNetEnabled() Then
                ' The raw XML is loaded to read these legacy element names. In VB, Value on an
                ' element sequence returns the first match's text, or Nothing when there is none.
                Dim xe As XElement = XElement.Load(Path.Combine(GetUserAppPath(), "config.xml"))
                userConfig.Organization = xe.Elements("Organization_CAPS_NET").Value
                userConfig.Representative = xe.Elements("Representative_CAPS_NET").Value
            Else
                Dim inspectionOrganization As New Entity.検査機関(GetFilePath_検査機関)
                userConfig.Organization = inspectionOrganization.機関名
                userConfig.Representative = inspectionOrganization.発行者名
            End If
            ' The 1.0 block below sees this new value at once and continues the upgrade.
            userConfig.ConfigVersion = "1.0"
            SaveUserConfig(userConfig)
        End If

        'V1.00 [1.00]
        If userConfig.ConfigVersion = "1.0" Then
            ' The raw file is read again to get the old folder elements DataFilePath,
            ' MasterFilePath, IndexFilePath and DefaultSavePath.
            Dim xe As XElement = XElement.Load(Path.Combine(GetUserAppPath(), "config.xml"))

            ' DataPath is reset to the fixed per-user DataFiles folder, whatever location was
            ' stored before.
            userConfig.DataPath = Path.Combine(GetUserAppPath, "DataFiles")
            If Not Directory.Exists(userConfig.DataPath) Then
                Directory.CreateDirectory(userConfig.DataPath)
            End If

            '物件別フォルダーのコピー
            For Each buildingFolder As String In Directory.GetDirectories(xe.Elements("DataFilePath").Value)
                Dim destinationBuildingFolder As String = Path.Combine(userConfig.DataPath, Path.GetFileName(buildingFolder))
                If Not Directory.Exists(destinationBuildingFolder) Then
                    Directory.CreateDirectory(destinationBuildingFolder)
                End If

                For Each xmlFolder As String In Directory.GetDirectories(buildingFolder)
                    Dim destinationXmlFolder As String = Path.Combine(destinationBuildingFolder, Path.GetFileName(xmlFolder))
                    If Not Directory.Exists(destinationXmlFolder) Then
                        Directory.CreateDirectory(destinationXmlFolder)
                    End If

                    For Each xmlFile As String In Directory.GetFiles(xmlFolder)
                        ' Overwriting lets a rerun after a partial upgrade complete without
                        ' failing on files that were already copied.
                        File.Copy(xmlFile, Path.Combine(destinationXmlFolder, Path.GetFileName(xmlFile)), True)
                    Next
                Next
            Next

            'マスタデータファイルのコピー
            For Each masterFile As String In Directory.GetFiles(xe.Elements("MasterFilePath").Value)
                File.Copy(masterFile, Path.Combine(userConfig.DataPath, Path.GetFileName(masterFile)), True)
            Next

            '索引ファイルのコピー
            For Each indexFile As String In Directory.GetFiles(xe.Elements("IndexFilePath").Value)
                File.Copy(indexFile, Path.Combine(userConfig.DataPath, Path.GetFileName(indexFile)), True)
            Next

            '郵便番号データのコピー
            File.Copy(Path.Combine(GetInitialDataPath, "郵便番号データ.xml"), Path.Combine(userConfig.DataPath, "郵便番号データ.xml"), True)

            '特定工程マスタデータファイルの存在チェック
            Dim tokuteikoteiFilePath As String = Path.Combine(userConfig.DataPath, "マスタデータ_特定工程.xml")
            ' This file may have arrived through the master-file copy above, so it is checked
            ' after that copy.
            If File.Exists(tokuteikoteiFilePath) Then
                Dim tokuteikoteiDoc As XDocument = XDocument.Load(tokuteikoteiFilePath)
                ' The count looks only at direct children of 特定工程マスタ. For example, two 特定工程
                ' elements and no グループ gives two empty グループ elements, each placed just before one
                ' 特定工程.
                If tokuteikoteiDoc.Elements("マスタ情報").Elements("特定工程マスタ").Elements("グループ").Count = 0 Then
                    'グループがない場合作成する
                    For Each tokuteikoteiElement In tokuteikoteiDoc.Elements("マスタ情報").Elements("特定工程マスタ").Elements("特定工程")
                        tokuteikoteiElement.AddBeforeSelf(New XElement("グループ"))
                    Next
                    tokuteikoteiDoc.Save(tokuteikoteiFilePath)
                End If
            End If

            ' If DefaultSavePath is absent from the old file, this becomes Nothing.
            userConfig.DefaultOutputPath = xe.Elements("DefaultSavePath").Value
            userConfig.FirstStartFlag = False

            userConfig.ConfigVersion = "1.1"
            SaveUserConfig(userConfig)
        End If

        ' For each XML file under DataFiles, building folder, then class folder, it looks for
        ' sibling images named after the file. For A.xml these are A_付近見取図.jpg and A_配置図.jpg. A
        ' matching ファイル名 element is set to the image's full path.
        If userConfig.ConfigVersion = "1.1" Then
            'スキャンファイル添付対応
            Dim dataPath As String = Path.Combine(GetUserAppPath, "DataFiles")
            For Each buildingFolder As String In Directory.GetDirectories(dataPath)
                For Each classFolder As String In Directory.GetDirectories(buildingFolder)
                    For Each xmlPath As String In Directory.GetFiles(classFolder, "*.xml")
                        Dim pureXmlFilePath As String = Path.GetFileNameWithoutExtension(xmlPath)
                        Dim kinboImageFilePath As String = Path.Combine(classFolder, pureXmlFilePath & "_付近見取図.jpg")
                        Dim haichizuImageFilePath As String = Path.Combine(classFolder, pureXmlFilePath & "_配置図.jpg")
                        If File.Exists(kinboImageFilePath) OrElse File.Exists(haichizuImageFilePath) Then
                            Dim xd As XDocument = XDocument.Load(xmlPath)
                            ' The file is saved only when a value actually changed, so
                            ' already-current documents are left untouched.
                            Dim updated As Boolean = False
                            For Each xmlPathElement As XElement In xd.XPathSelectElements("//ファイル名")
                                ' Only ファイル名 elements whose parent is 付近見取図 or 配置図 are changed.
                                ' Each is set only when its image exists and its value differs.
                                If xmlPathElement.Parent.Name = "付近見取図" AndAlso
                                   File.Exists(kinboImageFilePath) AndAlso
                                   xmlPathElement.Value <> kinboImageFilePath Then
                                    xmlPathElement.Value = kinboImageFilePath
                                    updated = True
                                ElseIf xmlPathElement.Parent.Name = "配置図" AndAlso
                                       File.Exists(haichizuImageFilePath) AndAlso
                                       xmlPathElement.Value <> haichizuImageFilePath Then
                                    xmlPathElement.Value = haichizuImageFilePath
                                    updated = True
                                End If
                            Next
                            If updated Then xd.Save(xmlPath)
                        End If
                    Next
                Next
            Next
            userConfig.ConfigVersion = "1.2"
            SaveUserConfig(userConfig)
        End If

        If userConfig.ConfigVersion = "1.2" Then
            ' Moving to 1.3 only clears ProxyText.
            userConfig.ProxyText = String.Empty
            userConfig.ConfigVersion = "1.3"
            SaveUserConfig(userConfig)
        End If

        ' Both 1.3 and 1.4 go straight to 1.5. Representative is refreshed from 検査機関.xml only when
        ' GetCapsNetEnabled is false, and Organization is kept as it is.
        If userConfig.ConfigVersion = "1.3" OrElse
           userConfig.ConfigVersion = "1.4" Then
            If Not GetCapsNetEnabled() Then
                Dim inspectionOrganization As New Entity.検査機関(GetFilePath_検査機関)
                userConfig.Representative = inspectionOrganization.発行者名
            End If
            userConfig.ConfigVersion = "1.5"
            SaveUserConfig(userConfig)
        End If
    End Sub
#End Region

#Region "初回起動時の初期ファイルコピー"
    ''' <summary>
    ''' Copies each top-level file from the install DataFiles folder into DataPath without replacing
    ''' the user's files. The one exception is 郵便番号データ.xml, which is replaced when the installed
    ''' copy has a later write time. Edited master files therefore survive, while that one file is
    ''' refreshed by a newer install.
    ''' </summary>
    Public Shared Sub CopyInitialDataFiles()
        For Each orgFilePath As String In Directory.GetFiles(GetInitialDataPath)
            Dim destFilePath As String = Path.Combine(_userConfig.DataPath, Path.GetFileName(orgFilePath))
            If Not File.Exists(destFilePath) Then
                File.Copy(orgFilePath, destFilePath)
            ElseIf Path.GetFileName(destFilePath) = "郵便番号データ.xml" AndAlso
                   File.GetLastWriteTime(destFilePath) < File.GetLastWriteTime(orgFilePath) Then
                File.Copy(orgFilePath, destFilePath, True)
            End If
            ' Runs for every target file, whether or not it was copied on this call.
            CommonTools.RemoveHiddenAttribute(destFilePath)
        Next
    End Sub
#End Region

#Region "パスの取得"
    '-----------------------------------------------------------------------------
    ' アプリケーションパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  アプリケーションパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetAppPath() As String
        Return AppDomain.CurrentDomain.BaseDirectory
    End Function

    '-----------------------------------------------------------------------------
    ' ユーザーアプリケーションパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  ユーザーアプリケーションパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetUserAppPath() As String
        ' Parses the same setting as GetCapsNetEnabled but with Convert.ToBoolean. That returns
        ' False for Nothing, accepts true or false in any case, and throws FormatException on
        ' other text.
        Dim CapsNetEnabled As Boolean = Convert.ToBoolean(ConfigurationManager.AppSettings("EnableCAPS-NET"))
        ' Each mode gets its own per-user folder, so config.xml, Logs and DataFiles are kept apart
        ' between the two modes.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                            If(Not CapsNetEnabled,
                               "CALMETRO",
                               GlobalConst.AppFolderName_CapsNet))

    End Function

    '-----------------------------------------------------------------------------
    ' テンプレートファイルの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  テンプレートパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetTemplatePath() As String
        ' Resolved under the install folder, not the per-user folder, so templates are shared by
        ' all users.
        Return Path.Combine(GetAppPath(), "Templates")
    End Function

    '-----------------------------------------------------------------------------
    ' 添付ファイルパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  添付ファイルパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetAttachmentPath() As String
        Return Path.Combine(GetAppPath(), "Attachments")
    End Function

    '-----------------------------------------------------------------------------
    ' ログパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  ログパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetLogPath() As String
        Return Path.Combine(GetUserAppPath(), "Logs")
    End Function

    '-----------------------------------------------------------------------------
    ' 初期データパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  初期データパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetInitialDataPath() As String
        ' The source for CopyInitialDataFiles and for the 郵便番号データ.xml copy in the 1.0 upgrade.
        Return Path.Combine(GetAppPath(), "DataFiles")
    End Function

    '-----------------------------------------------------------------------------
    ' テンポラリパスの取得
    '-----------------------------------------------------------------------------
    ' [引数]  
    ' [戻値]  テンポラリパス
    ' [備考]  
    '-----------------------------------------------------------------------------
    Public Shared Function GetTempPath() As String
        Return Path.GetTempPath()
    End Function

    ''' <summary>
    ''' Only builds a GUID-based name ending in .tmp. Unlike Path.GetTempFileName, no file is
    ''' created.
    ''' </summary>
    Public Shared Function GetTempFileName() As String
        Return String.Concat(Guid.NewGuid.ToString(), ".tmp")
    End Function

    Public Shared Function GetTempFilePath() As String
        Return Path.Combine(GetTempPath(), GetTempFileName)
    End Function

    ''' <summary>
    ''' Returns a new unique folder path but does not create the folder.
    ''' </summary>
    Public Shared Function GetTempDirectoryPath() As String
        Return Path.Combine(GetTempPath(), Guid.NewGuid.ToString())
    End Function

    Public Shared Function GetIndexFilePath() As String
        Return Path.Combine(_userConfig.DataPath, "申請書インデックス.xml")
    End Function

    ''' <summary>
    ''' Kinds 1 and 4 share one template chosen by the 区分 name, and kinds 2, 3 and 5 have fixed
    ''' names. For example, kind 2 gives Templates\中間検査申請書.xml. Any other value leaves template
    ''' empty, so the result ends in .xml with no name in front.
    ''' </summary>
    Public Shared Function GetTemplateFilePath(申請書種別 As Integer, 区分 As Integer) As String

        Dim template As String = String.Empty

        Select Case 申請書種別
            Case 1, 4
                template = $"確認申請書_{GlobalConst.Get区分名(区分)}"
            Case 2
                template = "中間検査申請書"
            Case 3
                template = "完了検査申請書"
            Case 5
                template = "仮使用認定申請書"
        End Select

        Return Path.Combine(GetTemplatePath(), template & ".xml")
    End Function

    Public Shared Function GetDataFilePath(baseInfo As Entity.申請書_基本情報) As String
        ' The layout is DataPath\物件ID\区分 name\申請書ID.xml. This is the same building-then-class
        ' nesting the upgrade steps walk.
        Return Path.Combine(Path.Combine(Path.Combine(_userConfig.DataPath, baseInfo.物件ID), GlobalConst.Get区分名(baseInfo.区分.Value)), baseInfo.申請書ID & ".xml")
    End Function

    Public Shared Function GetFilePath_検査予定インデックス() As String
        Return Path.Combine(_userConfig.DataPath, GlobalConst.FileName_検査予定インデックス)
    End Function

    Public Shared Function GetFilePath_物件インデックス() As String
        Return Path.Combine(_userConfig.DataPath, GlobalConst.FileName_物件インデックス)
    End Function

    Public Shared Function GetFilePath_選択リスト() As String
        Return Path.Combine(GetTemplatePath(), "選択リスト.xml")
    End Function

    Public Shared Function GetFilePath_元号マスタ() As String
        Return Path.Combine(GetTemplatePath(), "元号マスタ.xml")
    End Function

    Public Shared Function GetFilePath_検査機関() As String
        Return Path.Combine(GetTemplatePath(), "検査機関.xml")
    End Function

    Public Shared Function GetFilePath_郵便番号データ() As String
        Return Path.Combine(_userConfig.DataPath, "郵便番号データ.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_建築主_設置者_築造主() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_建築主_設置者_築造主.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_代理者_設計者_工事監理者() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_代理者_設計者_工事監理者.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_工事施工者() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_工事施工者.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_建築設備の設計に関し意見を聴いた者() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_建築設備の設計に関し意見を聴いた者.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_その他の区域_地域_地区又は街区() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_その他の区域_地域_地区又は街区.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_建築設備の種類() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_建築設備の種類.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_屋根() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_屋根.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_外壁() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_外壁.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_軒裏() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_軒裏.xml")
    End Function

    Public Shared Function GetFilePath_マスタデータ_特定工程() As String
        Return Path.Combine(_userConfig.DataPath, "マスタデータ_特定工程.xml")
    End Function

    Public Shared Function GetJALMETROConfigFilePath() As String
        ' Built directly from ApplicationData, independent of the mode switch that GetUserAppPath
        ' uses.
        Return Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "JALMETRO"), "config.xml")
    End Function

#End Region

    Public Shared Function GetJALMETROConfigValue(configName As String) As String
        ' The path is relative to the document, so it selects a child of the UserConfig root
        ' element. XDocument.Load throws if the file is missing.
        Dim xe As XElement = XDocument.Load(GetJALMETROConfigFilePath()).XPathSelectElement("UserConfig/" & configName)
        ' A missing setting gives an empty string rather than Nothing.
        If xe IsNot Nothing Then
            Return xe.Value
        Else
            Return String.Empty
        End If
    End Function

    Public Shared Function GetPdfFileName(xmlPath As String, selectedDocument As GlobalConst.申請書出力種別) As String
        ' A missing source file gives an empty name without reading the index.
        If Not File.Exists(xmlPath) Then Return String.Empty

        Dim indexRoot As XElement = XElement.Load(AppSettings.GetIndexFilePath)

        Dim xe As XElement = XElement.Load(xmlPath)

        Dim formType As Integer = 0
        ' The numeric prefix groups the outputs: 1 for the application forms, 2 for 委任状, 3 for the
        ' two 概要書 and 4 for 建築工事届. 複合 keeps 0 but does not use it.
        Select Case selectedDocument
            Case GlobalConst.申請書出力種別.確認申請書,
                 GlobalConst.申請書出力種別.計画変更確認申請書,
                 GlobalConst.申請書出力種別.中間検査申請書,
                 GlobalConst.申請書出力種別.完了検査申請書,
                 GlobalConst.申請書出力種別.仮使用認定申請書
                formType = 1
            Case GlobalConst.申請書出力種別.委任状
                formType = 2
            Case GlobalConst.申請書出力種別.建築計画概要書,
                 GlobalConst.申請書出力種別.築造計画概要書
                formType = 3
            Case GlobalConst.申請書出力種別.建築工事届
                formType = 4
        End Select

        Dim resultFileName As String = String.Empty
        Dim 物件名 As String = xe.Elements("基本情報").Elements("物件名").Value
        ' 区分 is read from the source XML as a number and turned into its display name before being
        ' placed in the file name.
        Dim 区分 As String = GlobalConst.Get区分名(CommonTools.ValInt(xe.Elements("基本情報").Elements("区分").Value))

        Select Case selectedDocument
            Case GlobalConst.申請書出力種別.確認申請書,
                 GlobalConst.申請書出力種別.計画変更確認申請書,
                 GlobalConst.申請書出力種別.中間検査申請書,
                 GlobalConst.申請書出力種別.完了検査申請書,
                 GlobalConst.申請書出力種別.仮使用認定申請書
                Dim 申請区分 As Integer = GlobalConst.Get申請区分(CommonTools.ValInt(xe.Elements("基本情報").Elements("申請区分").Value))
                Dim 申請書種別名 As String = GlobalConst.Get申請書種別名(申請区分, CommonTools.ValInt(xe.Elements("基本情報").Elements("申請書種別").Value))
                ' The :D2 format pads the number to two digits. For example, 物件名 A, formType 1, a
                ' kind name K and a 区分 name S give A_01.K_S.pdf.
                resultFileName = $"{物件名}_{formType:D2}.{申請書種別名}_{区分}.pdf"

            Case GlobalConst.申請書出力種別.建築計画概要書,
                 GlobalConst.申請書出力種別.建築工事届,
                 GlobalConst.申請書出力種別.築造計画概要書,
                 GlobalConst.申請書出力種別.委任状
                ' The enum member's own name becomes the label, so renaming an enum member changes
                ' the generated file names.
                Dim 申請書種別名 = selectedDocument.ToString
                resultFileName = $"{物件名}_{formType:D2}.{申請書種別名}.pdf"

            ' The combined output has no number or kind name, only the 物件名 and the 区分.
            Case GlobalConst.申請書出力種別.複合
                resultFileName = $"{物件名}_{区分}.pdf"
        End Select

        ' Strips every character that is invalid in a file name, including path separators typed
        ' into 物件名, so the result is always a bare file name. A selectedDocument not listed above
        ' leaves it empty.
        For Each invalidChar In Path.GetInvalidFileNameChars
            resultFileName = resultFileName.Replace(invalidChar, String.Empty)
        Next

        Return resultFileName
    End Function

    Public Shared Function GetCapsNetEnabled() As Boolean
        ' Read from app.config on each call, not cached.
        Return CommonTools.ValBoolean(ConfigurationManager.AppSettings("EnableCAPS-NET"))
    End Function

    Public Shared Function GetConstructionRows() As Integer
        ' The raw app.config value is converted with CommonTools.ValInt on each call.
        Return CommonTools.ValInt(ConfigurationManager.AppSettings("ConstructionRows"))
    End Function

End Class
