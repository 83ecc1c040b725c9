' Loads a saved application-form XML into the dialog's current entity _申請書, then closes the
' dialog. ReadXml takes the 区分 and 申請書種別 from the file's 基本情報 and strips sections that must not be
' carried over. It then maps the XML onto the entity, either directly with ReadElement when the
' file's 区分 name matches the entity's, or through a definition XML from the template folder with
' ReadXmlWithDefine. Around that mapping it keeps or replaces the project-name field, rebuilds
' progress, copies referenced map images to temporary files, and in import mode fills in the
' inspection body and delegation ticks. Last, it upgrades the entity from the file's schema
' version, sets _ChangeInfo and closes.
Imports CALMETRO.Util
Imports CALMETRO.Util.CommonTools
Imports CALMETRO.GlobalConst
Imports CALMETRO.Entity
Imports System.Xml
Imports System.Xml.Linq
Imports GrapeCity.ActiveReports
Imports CALMETRO.ExDialog
Imports System.Linq
Imports System.Security.Cryptography.X509Certificates
Imports System.IO

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    ''' <summary>
    ''' Xmlファイルデータをプロパティに格納します
    ''' </summary>
    ''' <param name="myDoc">読込んだXmlデータ</param>
    ''' <param name="readCALMETRO">ERIRCTからの呼び出しなのか、個別アプリで申請書を上書きする場合なのか判定する（ERIRCTならTrueが入る）</param>
    ''' <param name="importMode">TRUEなら取組</param>
    Public Overloads Sub ReadXml(ByVal myDoc As XElement, Optional ByVal readCALMETRO As Boolean = False, Optional importMode As Boolean = False, Optional isNewImport As Boolean = False)
        ' The 区分 name of the loaded file, taken before 基本情報 is removed below. It is compared with
        ' the entity's own 区分 name to choose between direct and definition-based mapping, and it
        ' is passed to ReadXmlWithDefine and used in the definition file name.
        Dim pBuilding As String = Get区分名(ValInt(myDoc.<基本情報>.<区分>.Value))

        ' Numeric 申請書種別 of the loaded file; ValInt turns the element text into an Integer. The
        ' branches below test it for the values 1 to 5. Together with the entity's own 申請書種別 it
        ' decides which sections are stripped and which definition file is loaded.
        Dim documentType As Integer = ValInt(myDoc.<基本情報>.<申請書種別>.Value)

        '読み込んだXMLファイルのスキーマバージョン
        Dim sVersion As String = myDoc.<基本情報>.<バージョン>.Value

        '旧バージョンのXMLファイルは基本情報の位置がことなるため、その対応
        If myDoc.Elements.First.Name.LocalName = "基本情報" Then
            ' 基本情報, its version included, must already be read before this removal. After this
            ' point the remaining children are only form sections, so ReadElement and
            ' ReadXmlWithDefine do not write 基本情報 over the entity's own.
            myDoc.Elements("基本情報").Remove()
        End If

        ' When _呼出元 is 2, the first, second and third faces of an intermediate or completion
        ' inspection document are dropped, along with every 委任状 element. Element returns Nothing
        ' for a missing child, so the loaded document must contain the inspection root and all
        ' three faces here.
        If _呼出元 = 2 Then
            If documentType = 2 Then
                '中間検査の物件申請だったら第一面は削除
                myDoc.Element("中間検査申請書").Element("第一面").Remove()
                myDoc.Element("中間検査申請書").Element("第二面").Remove()
                myDoc.Element("中間検査申請書").Element("第三面").Remove()
                myDoc.Elements("委任状").Remove()
            ElseIf documentType = 3 Then
                '完了検査の物件申請だったら第一面は削除
                myDoc.Element("完了検査申請書").Element("第一面").Remove()
                myDoc.Element("完了検査申請書").Element("第二面").Remove()
                myDoc.Element("完了検査申請書").Element("第三面").Remove()
                myDoc.Elements("委任状").Remove()
            End If
        End If

        '保存されていた日付をテキストボックスに
        If Not importMode Then
            ' Called only outside import mode, before any data is read, and paired with
            ' RewriteRequestDay after the mapping.
            SaveRequestDay()
        End If

        ' Same 区分 name: the file's structure matches the entity, so most cases map it directly. A
        ' different 区分 name goes to the Else branch, which maps through a definition file whose
        ' name includes both 区分 names.
        If Get区分名(_申請書.基本情報.区分) = pBuilding Then

            ' Confirmation and plan-change confirmation applications of 区分 建築物, 工作物 or 工作物２ also
            ' carry 見取図_配置図 images, which are handled after the mapping.
            If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then

                ' Holds the current project-name field of face two so it survives ReadElement. The
                ' field is read only outside import mode; for any other 区分 it stays an empty
                ' string.
                Dim infoBuilding As String = String.Empty
                If Not importMode Then
                    If _申請書.基本情報.区分 = 区分.建築物 Then
                        infoBuilding = CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名
                    ElseIf _申請書.基本情報.区分 = 区分.工作物 Then
                        infoBuilding = CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第二面.備考.工作物の名称又は工事名
                    ElseIf _申請書.基本情報.区分 = 区分.工作物２ Then
                        infoBuilding = CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.備考.工作物の名称又は工事名
                    End If
                End If

                ' A plain confirmation file (type 1) loaded into a plan-change application.
                ' Descendants removes the 計画変更 and 委任する業務 elements at any depth, so the entity's
                ' own values for these stay in place.
                If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 AndAlso documentType = 1 Then
                    '確認済証交付予定日を制御している第1面のコードをどこかの場所で削除する
                    myDoc.Descendants("第一面").Elements("計画変更").Remove()
                    '委任状の第2面の「確認済証交付予定日」を参照しているコードをどこかの場所で削除する。
                    myDoc.Descendants("委任状").Elements("委任する業務").Remove()
                End If

                '計画変更と委任する業務を取り込まない
                If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 AndAlso documentType = 4 Then
                    ' A plan-change file (type 4) loaded into a plain confirmation application.
                    ' 計画変更 and 委任する業務 are dropped first, and below also every 変更概要 note, so no
                    ' change details leak into the original application.
                    myDoc.Descendants("第一面").Elements("計画変更").Remove()
                    myDoc.Descendants("委任状").Elements("委任する業務").Remove()

                    If _申請書.基本情報.区分 = 区分.建築物 Then
                        ' For 建築物 the 変更概要 notes sit on faces three to six under several paths, so
                        ' each path is removed on its own. The other 区分 listed below keep it only
                        ' under 第二面/備考.
                        myDoc.Elements("確認申請書_建築物").<第三面>.<備考>.<変更概要>.Remove()
                        myDoc.Elements("確認申請書_建築物").<第四面>.<建築物別概要>.<備考>.<変更概要>.Remove()
                        myDoc.Elements("確認申請書_建築物").<第五面>.<建築物の階別概要>.<備考>.<変更概要>.Remove()
                        myDoc.Elements("確認申請書_建築物").<第六面>.<建築物独立部分別概要>.<備考>.<変更概要>.Remove()
                    ElseIf _申請書.基本情報.区分 = 区分.昇降機 OrElse
                        _申請書.基本情報.区分 = 区分.工作物 OrElse
                        _申請書.基本情報.区分 = 区分.工作物２ OrElse
                        _申請書.基本情報.区分 = 区分.昇降機以外の建築設備 Then
                        '変更不可なものは読み込み対象から外す
                        myDoc.Descendants("第二面").Elements("備考").Elements("変更概要").Remove()
                    End If

                End If

                ' Direct mapping: the document now holds only the sections that may be copied, and
                ' ReadElement writes them into _申請書.
                ReadElement(_申請書, myDoc)

                ' Restore rule for the project name. Outside import mode the value saved before
                ' reading is put back. In an import with isNewImport the field takes 基本情報.物件名. In
                ' an import without isNewImport the value just read from the file stays.
                If Not importMode Then
                    If _申請書.基本情報.区分 = 区分.建築物 Then
                        CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名 = infoBuilding
                    ElseIf _申請書.基本情報.区分 = 区分.工作物 Then
                        CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第二面.備考.工作物の名称又は工事名 = infoBuilding
                    ElseIf _申請書.基本情報.区分 = 区分.工作物２ Then
                        CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.備考.工作物の名称又は工事名 = infoBuilding
                    End If
                ElseIf isNewImport Then
                    If _申請書.基本情報.区分 = 区分.建築物 Then
                        CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名 = _申請書.基本情報.物件名
                    ElseIf _申請書.基本情報.区分 = 区分.工作物 Then
                        CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第二面.備考.工作物の名称又は工事名 = _申請書.基本情報.物件名
                    ElseIf _申請書.基本情報.区分 = 区分.工作物２ Then
                        CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第二面.備考.工作物の名称又は工事名 = _申請書.基本情報.物件名
                    End If
                End If

                ' Progress is rebuilt from face 0 of the loaded document, unless this was called
                ' with readCALMETRO set.
                If Not readCALMETRO Then
                    'プログレスの初期化
                    ResetProgress(ProgressTruthCheck(myDoc, 0), 0)
                    ' Runs after ResetProgress so the progress check sees the face-0 state just
                    ' rebuilt from the document.
                    InputProgressCheck(DataCodeEnum.確認申請)
                End If

                'RSDSの画像を探す
                '付近見取図のパス
                Dim sHKATHPath As String = String.Empty
                '配置図のパス
                Dim sHTHPath As String = String.Empty

                ' Image paths as stored in the loaded data. They may be empty or point to files
                ' that no longer exist.
                If _申請書.基本情報.区分 = 区分.建築物 Then
                    sHKATHPath = CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.付近見取図.ファイル名
                    sHTHPath = CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.配置図.ファイル名
                ElseIf _申請書.基本情報.区分 = 区分.工作物 Then
                    sHKATHPath = CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.付近見取図.ファイル名
                    sHTHPath = CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.配置図.ファイル名
                ElseIf _申請書.基本情報.区分 = 区分.工作物２ Then
                    sHKATHPath = CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.付近見取図.ファイル名
                    sHTHPath = CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.配置図.ファイル名
                End If

                Dim tempFname1 As String = String.Empty
                Dim tempFname2 As String = String.Empty

                ' The vicinity-map image is copied to the temp folder under a new GUID name that
                ' keeps the original extension, for example a path ending in .jpg becomes
                ' <temp>\<guid>.jpg. Overwrite is allowed, and the original file is left
                ' untouched.
                If Not String.IsNullOrEmpty(sHKATHPath) Then
                    If File.Exists(sHKATHPath) Then
                        '一時ファイル上にコピー
                        tempFname1 = AppSettings.GetTempPath()
                        Dim tempFname1ext As String = Path.GetExtension(sHKATHPath)
                        tempFname1 = Path.Combine(tempFname1, Guid.NewGuid.ToString & tempFname1ext)
                        File.Copy(sHKATHPath, tempFname1, True)

                    End If
                End If

                ' Same copy for the layout-plan image, under its own GUID name, so the two copies
                ' never collide.
                If Not String.IsNullOrEmpty(sHTHPath) Then
                    If File.Exists(sHTHPath) Then
                        '一時ファイル上にコピー
                        tempFname2 = AppSettings.GetTempPath()
                        Dim tempFname2ext As String = Path.GetExtension(sHTHPath)
                        tempFname2 = Path.Combine(tempFname2, Guid.NewGuid.ToString & tempFname2ext)
                        File.Copy(sHTHPath, tempFname2, True)

                    End If
                End If


                ' The flags are True only when a temporary copy now exists. File.Exists returns
                ' False for an empty string, so a path that was never copied gives False.
                Dim fThumbnailDeleteFlg1 As Boolean
                Dim fThumbnailDeleteFlg2 As Boolean

                If File.Exists(tempFname1) Then
                    fThumbnailDeleteFlg1 = True
                Else
                    fThumbnailDeleteFlg1 = False
                End If

                If File.Exists(tempFname2) Then
                    fThumbnailDeleteFlg2 = True
                Else
                    fThumbnailDeleteFlg2 = False
                End If

                ' The entity now points at the temporary copies, not the original paths. When no
                ' copy was made, the file name becomes an empty string with the flag False, which
                ' drops the reference to the original image.
                If _申請書.基本情報.区分 = 区分.建築物 Then
                    CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.付近見取図.ファイル名 = tempFname1
                    CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.付近見取図.一時ファイルフラグ = fThumbnailDeleteFlg1
                    CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.配置図.ファイル名 = tempFname2
                    CType(_申請書, 申請書_確認申請書_建築物).建築計画概要書.見取図_配置図.配置図.一時ファイルフラグ = fThumbnailDeleteFlg2
                ElseIf _申請書.基本情報.区分 = 区分.工作物 Then
                    CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.付近見取図.ファイル名 = tempFname1
                    CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.付近見取図.一時ファイルフラグ = fThumbnailDeleteFlg1
                    CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.配置図.ファイル名 = tempFname2
                    CType(_申請書, 申請書_確認申請書_工作物).築造計画概要書.見取図_配置図.配置図.一時ファイルフラグ = fThumbnailDeleteFlg2
                ElseIf _申請書.基本情報.区分 = 区分.工作物２ Then
                    CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.付近見取図.ファイル名 = tempFname1
                    CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.付近見取図.一時ファイルフラグ = fThumbnailDeleteFlg1
                    CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.配置図.ファイル名 = tempFname2
                    CType(_申請書, 申請書_確認申請書_工作物2).築造計画概要書.見取図_配置図.配置図.一時ファイルフラグ = fThumbnailDeleteFlg2
                End If

            ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 OrElse
               _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then

                ' A confirmation or plan-change file (type 1 or 4) loaded into an inspection
                ' application. Its layout differs, so a definition file is needed, named
                ' "<種別名>_<区分名>取込.xml" in the template folder, with the 種別名 from Get申請書種別名(1,
                ' entity type).
                If documentType = 1 OrElse documentType = 4 Then
                    Dim fname1 As String = Path.Combine(AppSettings.GetTemplatePath(), Get申請書種別名(1, _申請書.基本情報.申請書種別) & "_" & Get区分名(_申請書.基本情報.区分) & "取込.xml")

                    '定義ファイルがないなら終わり
                    If Not File.Exists(fname1) Then
                        ' Exit Sub here skips everything that follows, including
                        ' RewriteRequestDay, the schema conversion, _ChangeInfo and Close, so the
                        ' dialog stays open and the entity is not mapped.
                        MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim xd As XElement = XElement.Load(fname1)

                    ' Same save-and-restore of the face-two project name as in the confirmation
                    ' branch, applied to the inspection form's field.
                    Dim infoBuilding2 As String = String.Empty

                    If Not importMode Then
                        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                            infoBuilding2 = CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                            infoBuilding2 = CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        End If
                    End If

                    ' The definition xd tells ReadXmlWithDefine which source elements go to which
                    ' entity fields. pBuilding is the 区分 name of the file.
                    ReadXmlWithDefine(_申請書, myDoc, xd, pBuilding)

                    '取込以外の場合復元
                    If Not importMode Then
                        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding2
                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding2
                        End If
                    ElseIf isNewImport Then
                        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        End If
                    End If

                    If Not readCALMETRO Then
                        '実際取り込んだ分のみのプログレスに更新
                        DecisionProgress(DataCodeEnum.確認申請, False, Nothing)
                        ResetProgress(ProgressTruthCheck(myDoc, 1), 1)
                        InputProgressCheck(DataCodeEnum.確認申請)
                    End If


                ElseIf documentType = 2 Then

                    '中間検査申請書を取込む
                    If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                        ' Same type on both sides (intermediate into intermediate), so ReadElement
                        ' maps directly, with the project name preserved or replaced as above.
                        Dim infoBuilding3 As String = String.Empty
                        If Not importMode Then
                            infoBuilding3 = CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        End If

                        ReadElement(_申請書, myDoc)

                        If Not importMode Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding3
                        ElseIf isNewImport Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        End If

                        ' Progress is rebuilt only for an interactive overwrite: any of
                        ' readCALMETRO, importMode or _呼出元 = 2 skips it. In that case both face 0
                        ' and face 1 are reset from the document before the 中間検査 check.
                        If Not (readCALMETRO OrElse importMode OrElse _呼出元 = 2) Then
                            DecisionProgress(DataCodeEnum.中間検査, False, Nothing)

                            ResetProgress(ProgressTruthCheck(myDoc, 0), 0)
                            ResetProgress(ProgressTruthCheck(myDoc, 1), 1)
                            InputProgressCheck(DataCodeEnum.中間検査)
                        End If

                    ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                        ' An intermediate inspection file loaded into a completion application
                        ' uses the definition "<種別名>_中間検査取込.xml".
                        Dim fname1 As String = Path.Combine(AppSettings.GetTemplatePath(), Get申請書種別名(1, _申請書.基本情報.申請書種別) & "_中間検査取込.xml")


                        If Not File.Exists(fname1) Then
                            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If

                        Dim xd2 As XElement = XElement.Load(fname1)

                        ' With _呼出元 = 2 the definition loses the completion form's first three
                        ' faces and its 委任状. This matches the stripping already done on the loaded
                        ' document, so ReadXmlWithDefine maps only the remaining sections.
                        If _呼出元 = 2 Then
                            xd2.Element("完了検査申請書").Element("第一面").Remove()
                            xd2.Element("完了検査申請書").Element("第二面").Remove()
                            xd2.Element("完了検査申請書").Element("第三面").Remove()
                            xd2.Elements("委任状").Remove()
                        End If

                        Dim infoBuilding4 As String = String.Empty

                        If Not importMode Then
                            infoBuilding4 = CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        End If

                        ' Loaded document and trimmed definition go through ReadXmlWithDefine, and
                        ' the project name is then restored or replaced by the same rule as
                        ' before.
                        ReadXmlWithDefine(_申請書, myDoc, xd2, pBuilding)

                        If Not importMode Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding4
                        ElseIf isNewImport Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        End If

                        ' Unlike the intermediate-into-intermediate case, importMode does not
                        ' suppress this, and DecisionProgress receives the loaded document, not
                        ' Nothing. Only face 0 is reset afterwards.
                        If Not (readCALMETRO OrElse _呼出元 = 2) Then
                            DecisionProgress(DataCodeEnum.中間検査, False, myDoc)

                            ResetProgress(ProgressTruthCheck(myDoc, 0), 0)
                            InputProgressCheck(DataCodeEnum.中間検査)
                        End If

                    End If

                ElseIf documentType = 3 Then

                    ' A completion file loaded into a completion application is mapped directly,
                    ' with no progress update on this path.
                    If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                        Dim infoBuilding6 As String = String.Empty
                        If Not importMode Then
                            infoBuilding6 = CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        End If

                        ReadElement(_申請書, myDoc)

                        If Not importMode Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding6
                        ElseIf isNewImport Then
                            CType(_申請書, 申請書_完了検査申請書).完了検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        End If

                    ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                        ' A completion file loaded into an intermediate application uses the
                        ' definition "<種別名>_完了検査取込.xml".
                        Dim fname1 As String = Path.Combine(AppSettings.GetTemplatePath(), Get申請書種別名(1, _申請書.基本情報.申請書種別) & "_完了検査取込.xml")


                        If Not File.Exists(fname1) Then
                            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If

                        Dim xd2 As XElement = XElement.Load(fname1)

                        Dim infoBuilding5 As String = String.Empty

                        If Not importMode Then
                            infoBuilding5 = CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名
                        End If

                        ReadXmlWithDefine(_申請書, myDoc, xd2, pBuilding)

                        If Not importMode Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = infoBuilding5
                        ElseIf isNewImport Then
                            CType(_申請書, 申請書_中間検査申請書).中間検査申請書.第二面.備考.建築物の名称又は工作物の名称又は工事名 = _申請書.基本情報.物件名
                        End If

                    End If
                End If

            ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                ' For a 仮使用認定 application, a file of type 5 maps directly. Any other type needs a
                ' definition file chosen by the Select below.
                If documentType = 5 Then

                    ReadElement(_申請書, myDoc)

                Else
                    ' Template folder path, later extended with the definition name. For a
                    ' documentType not listed in the Select it stays the bare folder path, and
                    ' File.Exists returns False for a directory, so the missing-definition message
                    ' is shown.
                    Dim fname1 As String = AppSettings.GetTemplatePath()
                    ' Format pattern: {0} is the form-type name and {1} is the 区分 name for types 1
                    ' and 4, or 中間検査 for type 2.
                    Dim fname2 As String = "{0}_{1}取込.xml"
                    Select Case documentType
                        Case 1, 4
                            fname1 = Path.Combine(fname1, String.Format(fname2, Get申請書種別名(1, _申請書.基本情報.申請書種別), Get区分名(_申請書.基本情報.区分)))
                        Case 2
                            fname1 = Path.Combine(fname1, String.Format(fname2, Get申請書種別名(1, _申請書.基本情報.申請書種別), "中間検査"))
                    End Select

                    If Not File.Exists(fname1) Then
                        MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim xd2 As XElement = XElement.Load(fname1)

                    ReadXmlWithDefine(_申請書, myDoc, xd2, pBuilding)


                End If

            End If


            ' Import-only follow-up that runs after any mapping above. Fields the file cannot
            ' supply are set for this office: the inspection body, the issuer from
            ' AppSettings.UserConfig, the checkbox for the entity's 区分 and the matching delegation
            ' tick.
            If importMode Then
                Select Case documentType
                    Case 1, 4
                        If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.確認申請書 OrElse _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                            If documentType = 1 Then
                                ' Only a plain confirmation file imported into a plan-change
                                ' application reaches this block. It fills that form's face-one
                                ' 計画変更 block with the 区分-specific entity.
                                If _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.計画変更確認申請書 Then
                                    Dim keikakuHenkou As 計画変更
                                    Dim builds = _申請書.基本情報.区分
                                    If builds = 区分.建築物 Then
                                        keikakuHenkou = CType(_申請書, 申請書_確認申請書_建築物).確認申請書_建築物.第一面.計画変更
                                    ElseIf builds = 区分.昇降機 Then
                                        keikakuHenkou = CType(_申請書, 申請書_確認申請書_昇降機).確認申請書_昇降機.第一面.計画変更
                                    ElseIf builds = 区分.工作物 Then
                                        keikakuHenkou = CType(_申請書, 申請書_確認申請書_工作物).確認申請書_工作物.第一面.計画変更
                                    ElseIf builds = 区分.工作物２ Then
                                        keikakuHenkou = CType(_申請書, 申請書_確認申請書_工作物2).確認申請書_工作物2.第一面.計画変更
                                    ElseIf builds = 区分.昇降機以外の建築設備 Then
                                        keikakuHenkou = CType(_申請書, 申請書_確認申請書_昇降機以外の建築設備).確認申請書_昇降機以外の建築設備.第一面.計画変更
                                    Else
                                        keikakuHenkou = Nothing
                                    End If
                                    ' CInt on the enum followed by ToString("D") stores the
                                    ' member's numeric value as decimal text. For example, a value
                                    ' of 1 would be stored as "1".
                                    keikakuHenkou.検査機関 = CInt(GlobalConst.検査機関.当機関).ToString("D")
                                    keikakuHenkou.確認済証交付者_代表者名 = AppSettings.UserConfig.Representative
                                    keikakuHenkou.確認済証交付者_機関名 = AppSettings.UserConfig.Organization
                                End If
                            End If
                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.中間検査申請書 Then
                            ' Assigned without CType, so this relies on implicit narrowing. The
                            ' entity instance must really be a 申請書_中間検査申請書 when 申請書種別 says
                            ' intermediate inspection.
                            Dim 中間検査申請書 As 申請書_中間検査申請書 = _申請書
                            Dim builds = _申請書.基本情報.区分
                            ' Exactly one 検査を申請する建築物等 checkbox is set, chosen by 区分. The issuer
                            ' text joins organization and representative with a full-width space.
                            If builds = 区分.建築物 Then
                                中間検査申請書.中間検査申請書.第一面.検査を申請する建築物等.建築物 = True
                            ElseIf builds = 区分.昇降機 Then
                                中間検査申請書.中間検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            ElseIf builds = 区分.工作物 Then
                                中間検査申請書.中間検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            ElseIf builds = 区分.工作物２ Then
                                中間検査申請書.中間検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            ElseIf builds = 区分.昇降機以外の建築設備 Then
                                中間検査申請書.中間検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                            End If
                            中間検査申請書.中間検査申請書.第三面.検査機関 = CInt(GlobalConst.検査機関.当機関).ToString("D")
                            中間検査申請書.中間検査申請書.第三面.確認済証交付者 =
                                AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                            '委任状に反映
                            中間検査申請書.委任状.委任する業務.中間検査申請業務 = True

                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.完了検査申請書 Then
                            ' Same treatment for a completion application: the 区分 checkbox,
                            ' inspection body and issuer on face three, and the 完了検査 delegation
                            ' tick.
                            Dim mydocre As 申請書_完了検査申請書 = _申請書
                            Dim builds = _申請書.基本情報.区分
                            If builds = 区分.建築物 Then
                                mydocre.完了検査申請書.第一面.検査を申請する建築物等.建築物 = True
                            ElseIf builds = 区分.昇降機 Then
                                mydocre.完了検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            ElseIf builds = 区分.工作物 Then
                                mydocre.完了検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            ElseIf builds = 区分.工作物２ Then
                                mydocre.完了検査申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            ElseIf builds = 区分.昇降機以外の建築設備 Then
                                mydocre.完了検査申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                            End If
                            mydocre.完了検査申請書.第三面.検査機関 = CInt(GlobalConst.検査機関.当機関).ToString("D")
                            mydocre.完了検査申請書.第三面.確認済証交付者 =
                                AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                            '委任状に反映
                            mydocre.委任状.委任する業務.完了検査申請業務 = True

                        ElseIf _申請書.基本情報.申請書種別 = GlobalConst.申請書種別.仮使用認定申請書 Then
                            ' For 仮使用認定 the inspection body and issuer go to face two's 建築確認
                            ' block, and the 仮使用認定 delegation tick is set.
                            Dim mydocre As 申請書_仮使用認定申請書 = _申請書
                            Dim builds = _申請書.基本情報.区分
                            If builds = 区分.建築物 Then
                                mydocre.仮使用認定申請書.第一面.検査を申請する建築物等.建築物 = True
                            ElseIf builds = 区分.昇降機 Then
                                mydocre.仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機 = True
                            ElseIf builds = 区分.工作物 Then
                                mydocre.仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第1項 = True
                            ElseIf builds = 区分.工作物２ Then
                                mydocre.仮使用認定申請書.第一面.検査を申請する建築物等.工作物_法第88条第2項 = True
                            ElseIf builds = 区分.昇降機以外の建築設備 Then
                                mydocre.仮使用認定申請書.第一面.検査を申請する建築物等.建築設備_昇降機以外 = True
                            End If
                            mydocre.仮使用認定申請書.第二面.建築確認.検査機関 = CInt(GlobalConst.検査機関.当機関).ToString("D")
                            mydocre.仮使用認定申請書.第二面.建築確認.確認済証交付者 =
                                AppSettings.UserConfig.Organization & "　" & AppSettings.UserConfig.Representative
                            '委任状に反映
                            mydocre.委任状.委任する業務.仮使用認定申請業務 = True
                        End If
                    ' For an intermediate file (type 2), only the delegation tick is set. The
                    ' entity's 申請書種別 is compared here with the literal numbers 3 and 5, and any
                    ' other value sets nothing.
                    Case 2
                        Select Case _申請書.基本情報.申請書種別
                            Case 3
                                _申請書.委任状.委任する業務.完了検査申請業務 = True
                            Case 5
                                _申請書.委任状.委任する業務.仮使用認定申請業務 = True
                        End Select
                End Select
            End If

        Else
            'XML定義から作成
            Dim pfName As String = String.Empty
            ' Different 区分 name: a dedicated definition file bridges the two layouts.
            Dim pfDoc As XElement

            ' pfName comes from the entity's 申請書種別. For values other than 1 to 4 it stays empty,
            ' so the file name starts with "_" and is unlikely to exist.
            Select Case _申請書.基本情報.申請書種別
                Case 1, 4
                    pfName = "確認申請書"
                Case 2
                    pfName = "中間検査申請書"
                Case 3
                    pfName = "完了検査申請書"
            End Select

            '定義ファイルを読み込む
            Dim fname As String = Path.Combine(AppSettings.GetTemplatePath(), pfName & "_" & Get区分名(_申請書.基本情報.区分) & "_" & Get検査業務名(documentType) & "(" & pBuilding & ")取込.xml")


            '定義ファイルがないなら終わり
            If Not File.Exists(fname) Then
                MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), "申請書読込", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'フィールドにデータを入力
            pfDoc = XElement.Load(fname)
            ' Loads the definition and maps through it, passing the file's 区分 name as the source
            ' context.
            ReadXmlWithDefine(_申請書, myDoc, pfDoc, pBuilding)
        End If

        '保存されていた日付をテキストボックスに
        If Not importMode Then
            ' Runs on every path that reaches this point outside import mode, after all mapping,
            ' as the counterpart of SaveRequestDay.
            RewriteRequestDay()
        End If

        'スキーマが旧バージョンの時、Entityのバージョンアップを行う
        ObsoleteManager.ConvertEntity(_申請書, sVersion)

        ' Set after the schema conversion, which uses the version read from 基本情報 before that
        ' element was removed. The flag records that the entity was changed by this load, and
        ' Close then ends the dialog.
        _ChangeInfo = True

        Me.Close()
    End Sub

End Class
