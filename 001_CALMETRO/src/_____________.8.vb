' Imports master data from a ZIP-format export chosen by the user into the application's XML
' master files, then refreshes the grids on the master settings screen that opened the dialog. The
' import button leads to DataImport, which checks that at least one master is ticked and confirms
' overwrite or append mode. It then opens the archive and has ValidateZip confirm that every
' required entry exists for the file's extension. Each matching entry goes to ImportXml, which
' loads the current master file, clears its root in overwrite mode, appends the entry's top-level
' nodes and saves the file. For .eneexp files, entries with other names are mapped onto current
' master files, and their records are reshaped with AddChildNode and RenameChildNode before they
' are appended.
Imports System.IO
Imports System.Xml

Imports Ionic.Zip

Partial Public Class マスタインポートダイアログ
    Inherits CALMETRO.MasterDialog

    ''' <summary>
    ''' Settings screen passed to the constructor; after an import, the grid of each ticked master
    ''' on it is re-read.
    ''' </summary>
    Private _マスタ設定画面 As マスタ設定画面

    Public Sub New(ByVal マスタ設定画面 As マスタ設定画面)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _マスタ設定画面 = マスタ設定画面

    End Sub

    ''' <summary>
    ''' Any exception from the import goes to OnError, including an XML load or save failure partway
    ''' through, after earlier master files have already been saved.
    ''' </summary>
    Private Sub Button_インポート_Click(sender As Object, e As EventArgs) Handles Button_インポート.Click

        Try
            DataImport()
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    Private Sub DataImport()

        Dim caption As String = "マスタインポート"

        '何も選択されていない場合
        If Not CheckBox_建築主.Checked AndAlso Not CheckBox_代理者_設計者_工事監理者.Checked AndAlso _
           Not CheckBox_工事施工者.Checked AndAlso Not CheckBox_建築設備の設計に関し意見を聴いた者.Checked AndAlso _
           Not CheckBox_その他の区域_地域_地区又は街区.Checked AndAlso Not CheckBox_建築設備の種類.Checked AndAlso _
           Not CheckBox_屋根.Checked AndAlso Not CheckBox_外壁.Checked AndAlso Not CheckBox_軒裏.Checked AndAlso _
           Not CheckBox_特定工程.Checked Then
            ' Stops before any confirmation, file dialog or file access when no master is ticked.
            MessageBox.Show(String.Format("{0}がチェックされていません。", "インポートするマスタ"), caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim message As String

        ' The same radio button picks this confirmation text and, in ImportXml, whether the
        ' existing root contents are cleared before appending.
        If Me.RadioButton_既存のマスタデータを上書きする.Checked Then
            message = "マスタインポートを行うと、現在のマスタは上書きされます。" & vbNewLine & _
                      "インポートを行いますか？"
        Else
            message = "マスタインポートを行うと、現在のマスタに追加されます。" & vbNewLine & _
                      "インポートを行いますか？"
        End If

        If MessageBox.Show(message, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' Only .rctexp and .eneexp files are offered, and the extension is checked again in
            ' ValidateZip and in the entry loop.
            Dim fileDialog As New OpenFileDialog
            fileDialog.Filter = "申請書作成ツールマスタデータファイル(*.rctexp;*.eneexp)|*.rctexp;*.eneexp"
            fileDialog.RestoreDirectory = True

            If fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim filePath As String = fileDialog.FileName
                Dim fileExtension As String = Path.GetExtension(filePath)

                ' Exit Sub inside this Using block still disposes the ZipFile.
                Using zipObj = New ZipFile(GlobalConst.ApplicationZipEncoding)
                    'Zipとして読込できなかった場合
                    Try
                        ' A file that is not a ZIP raises ZipException here and ends the import
                        ' before anything is written.
                        zipObj.Initialize(filePath)
                    Catch ex As ZipException
                        MessageBox.Show("インポートファイルがZIP形式ではありません。", caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End Try

                    'インポートしようとしているzipファイルが正しくない場合
                    If Not ValidateZip(zipObj, fileExtension) Then
                        MessageBox.Show("インポートファイルのデータが正しくありません。", caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    'zipファイルをインポートする
                    For Each entry In zipObj

                        ' Each entry is matched by exact name against the ticked masters; an
                        ' .rctexp entry is written to the master file of the same name, and
                        ' unrecognised entries are skipped.
                        If fileExtension = ".rctexp" Then
                            If CheckBox_建築主.Checked AndAlso entry.FileName = "マスタデータ_建築主_設置者_築造主.xml" Then
                                ImportXml(entry, "マスタデータ_建築主_設置者_築造主.xml")
                            ElseIf CheckBox_代理者_設計者_工事監理者.Checked AndAlso entry.FileName = "マスタデータ_代理者_設計者_工事監理者.xml" Then
                                ImportXml(entry, "マスタデータ_代理者_設計者_工事監理者.xml")
                            ElseIf CheckBox_工事施工者.Checked AndAlso entry.FileName = "マスタデータ_工事施工者.xml" Then
                                ImportXml(entry, "マスタデータ_工事施工者.xml")
                            ElseIf CheckBox_建築設備の設計に関し意見を聴いた者.Checked AndAlso entry.FileName = "マスタデータ_建築設備の設計に関し意見を聴いた者.xml" Then
                                ImportXml(entry, "マスタデータ_建築設備の設計に関し意見を聴いた者.xml")
                            ElseIf CheckBox_その他の区域_地域_地区又は街区.Checked AndAlso entry.FileName = "マスタデータ_その他の区域_地域_地区又は街区.xml" Then
                                ImportXml(entry, "マスタデータ_その他の区域_地域_地区又は街区.xml")
                            ElseIf CheckBox_建築設備の種類.Checked AndAlso entry.FileName = "マスタデータ_建築設備の種類.xml" Then
                                ImportXml(entry, "マスタデータ_建築設備の種類.xml")
                            ElseIf CheckBox_屋根.Checked AndAlso entry.FileName = "マスタデータ_屋根.xml" Then
                                ImportXml(entry, "マスタデータ_屋根.xml")
                            ElseIf CheckBox_外壁.Checked AndAlso entry.FileName = "マスタデータ_外壁.xml" Then
                                ImportXml(entry, "マスタデータ_外壁.xml")
                            ElseIf CheckBox_軒裏.Checked AndAlso entry.FileName = "マスタデータ_軒裏.xml" Then
                                ImportXml(entry, "マスタデータ_軒裏.xml")
                            ElseIf CheckBox_特定工程.Checked AndAlso entry.FileName = "マスタデータ_特定工程.xml" Then
                                ImportXml(entry, "マスタデータ_特定工程.xml")
                            End If
                        ElseIf fileExtension = ".eneexp" Then
                            ' An .eneexp archive supplies only two masters, and its entry names
                            ' differ from the current file names. They are written into
                            ' マスタデータ_建築主_設置者_築造主.xml and マスタデータ_代理者_設計者_工事監理者.xml, and ImportXml
                            ' reshapes their records by entry name. Other ticked masters receive
                            ' nothing from such an archive.
                            If CheckBox_建築主.Checked AndAlso entry.FileName = "マスタデータ_建築主.xml" Then
                                ImportXml(entry, "マスタデータ_建築主_設置者_築造主.xml")
                            ElseIf CheckBox_代理者_設計者_工事監理者.Checked AndAlso entry.FileName = "マスタデータ_代理者_設計者.xml" Then
                                ImportXml(entry, "マスタデータ_代理者_設計者_工事監理者.xml")
                            End If
                        End If

                    Next

                End Using

                'インポートが完了した段階で表示を更新
                If CheckBox_建築主.Checked Then _マスタ設定画面.BuildingOwnerDataGridView.DataRead()
                ' Grids are re-read for every ticked master, whether or not the archive held an
                ' entry for it.
                If CheckBox_代理者_設計者_工事監理者.Checked Then _マスタ設定画面.BuildingAgentDataGridView.DataRead()
                If CheckBox_工事施工者.Checked Then _マスタ設定画面.BuildingContractorDataGridView.DataRead()
                If CheckBox_建築設備の設計に関し意見を聴いた者.Checked Then _マスタ設定画面.BuildingSupervisorDataGridView.DataRead()
                If CheckBox_その他の区域_地域_地区又は街区.Checked Then _マスタ設定画面.AreaDataGridView.DataRead()
                If CheckBox_建築設備の種類.Checked Then _マスタ設定画面.BuildingFacilityDataGridView.DataRead()
                If CheckBox_屋根.Checked Then _マスタ設定画面.RoofDataGridView.DataRead()
                If CheckBox_外壁.Checked Then _マスタ設定画面.WallDataGridView.DataRead()
                If CheckBox_軒裏.Checked Then _マスタ設定画面.SoffitDataGridView.DataRead()
                If CheckBox_特定工程.Checked Then
                    _マスタ設定画面.SpecificProcessDataGridView.DataRead()
                    ' The 特定工程 master is followed by SetListItem特定工程マスタグループ once its grid has been
                    ' re-read.
                    _マスタ設定画面.SetListItem特定工程マスタグループ()
                End If

                MessageBox.Show("インポートが完了しました。", caption, MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' The dialog closes only after a completed import; declining the confirmation or
                ' cancelling the file dialog leaves it open.
                Me.Close()

            End If

        End If

    End Sub

    Private Sub Button_キャンセル_Click(sender As Object, e As EventArgs) Handles Button_キャンセル.Click

        Try
            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False for an empty archive, for an extension other than .rctexp or .eneexp, or when
    ''' any required entry is missing. The extension comparison is case-sensitive, so .RCTEXP is
    ''' rejected. An .rctexp must contain all ten masters even if only one is ticked. The empty Then
    ''' branches let success fall through to Return True.
    ''' </summary>
    Private Function ValidateZip(zipObj As ZipFile, fileExtension As String) As Boolean

        If zipObj.Count = 0 Then
            Return False
        End If

        If fileExtension = ".rctexp" Then
            If _
                IsFileExistsInZip(zipObj, "マスタデータ_建築主_設置者_築造主.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_代理者_設計者_工事監理者.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_工事施工者.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_建築設備の設計に関し意見を聴いた者.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_その他の区域_地域_地区又は街区.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_建築設備の種類.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_屋根.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_外壁.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_軒裏.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_特定工程.xml") Then
            Else
                Return False
            End If
        ElseIf fileExtension = ".eneexp" Then
            If _
                IsFileExistsInZip(zipObj, "マスタデータ_建築主.xml") AndAlso _
                IsFileExistsInZip(zipObj, "マスタデータ_代理者_設計者.xml") Then
            Else
                Return False
            End If
        Else
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' A linear scan that compares names ordinally and ignores case, so an entry named
    ''' マスタデータ_屋根.XML satisfies the check.
    ''' </summary>
    Private Function IsFileExistsInZip(zipObj As ZipFile, targetFileName As String) As Boolean

        For Each entry In zipObj
            If entry.FileName.Equals(targetFileName, StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' 内容をインポートする
    ''' </summary>
    Private Sub ImportXml(entry As ZipEntry, masterFileName As String)

        ' The master file is resolved in the user's data folder and must already exist, because it
        ' is loaded before anything is merged into it.
        Dim filePath As String = Path.Combine(AppSettings.UserConfig.DataPath, masterFileName)

        Dim currentDoc As XmlDocument = New XmlDocument()
        currentDoc.Load(filePath)

        If RadioButton_既存のマスタデータを上書きする.Checked Then
            ' RemoveAll clears the root's children and also its attributes, leaving only the bare
            ' root element.
            currentDoc.DocumentElement.RemoveAll()
        End If

        '追記する。
        Using ms As MemoryStream = New MemoryStream
            entry.Extract(ms)
            'MemoryStreamの先頭から(書き込みがあった後、次回にこのMemoryStreamに書き込むと末尾に追加書込みになるため)
            ms.Position = 0

            Dim importDoc As XmlDocument = New XmlDocument()
            ' With no resolver, external DTDs or entities referenced by the imported file are not
            ' fetched during loading.
            importDoc.XmlResolver = Nothing
            importDoc.Load(ms)

            ' Only the direct children of the imported root are appended; the imported root
            ' element itself is dropped.
            For Each childNode As XmlNode In importDoc.DocumentElement.ChildNodes

                ' 建築主データの追加のため処理を追加
                If entry.FileName = "マスタデータ_建築主.xml" Then
                    ' Each call at position 0 inserts at the front, and only if the element is
                    ' missing, so the three end up in reverse order: 工作物, 昇降機, 建築物, each with the
                    ' value 1.
                    AddChildNode(childNode, "建築物", "1", 0)
                    AddChildNode(childNode, "昇降機", "1", 0)
                    AddChildNode(childNode, "工作物", "1", 0)
                ElseIf entry.FileName = "マスタデータ_代理者_設計者.xml" Then
                    AddChildNode(childNode, "建築物", "1", 0)
                    AddChildNode(childNode, "昇降機", "1", 0)
                    AddChildNode(childNode, "工作物", "1", 0)
                    ' The position is computed after the three front inserts: a record that had 6
                    ' children now has 9, so Count-1 is 8 and ファックス番号 lands before the last child.
                    AddChildNode(childNode, "ファックス番号", String.Empty, childNode.ChildNodes.Count - 1)
                    ' The default position -1 appends these elements at the end, and an empty
                    ' value leaves them with no text.
                    AddChildNode(childNode, "工事と照合する設計図書", String.Empty)
                    AddChildNode(childNode, "構造設計資格番号", String.Empty)
                    AddChildNode(childNode, "設備設計資格番号", String.Empty)
                    ' The renamed element keeps the attributes and children of the old one, so its
                    ' value survives under the new tag.
                    RenameChildNode(childNode, "資格_登録先", "資格_建設業許可")
                    RenameChildNode(childNode, "建築士事務所名_登録先", "建築士事務所名_建設業許可")
                    RenameChildNode(childNode, "作成した設計図書", "作成又は確認した設計図書")
                End If

                ' ImportNode makes a deep copy owned by currentDoc, because a node belonging to
                ' importDoc cannot be appended there directly.
                Dim childNode2 As XmlNode = currentDoc.ImportNode(childNode, True)
                currentDoc.DocumentElement.AppendChild(childNode2)
            Next

            'XMLファイル出力(上書き保存)
            currentDoc.Save(filePath)
        End Using

    End Sub

    ''' <summary>
    ''' Does nothing when a child with that name already exists; the name is used as a relative
    ''' XPath. Position -1 appends, 0 inserts first, and a positive value inserts before that index.
    ''' A position at or beyond the child count appends, so position 5 with 3 children appends.
    ''' </summary>
    Private Sub AddChildNode(parentNode As XmlNode,
                             newNodeName As String,
                             newNodeValue As String,
                             Optional insertPosition As Integer = -1)
        If parentNode.SelectSingleNode(newNodeName) Is Nothing Then
            Dim newNode As XmlElement = parentNode.OwnerDocument.CreateElement(newNodeName)

            If Not String.IsNullOrEmpty(newNodeValue) Then
                newNode.InnerText = newNodeValue
            End If
            If insertPosition = -1 Then
                parentNode.AppendChild(newNode)
            ElseIf insertPosition = 0 Then
                parentNode.InsertBefore(newNode, parentNode.FirstChild)
            Else
                If insertPosition < parentNode.ChildNodes.Count Then
                    parentNode.InsertBefore(newNode, parentNode.ChildNodes(insertPosition))
                Else
                    parentNode.AppendChild(newNode)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes only the first child matching the XPath name and does nothing when none matches.
    ''' </summary>
    Private Sub RemoveChildNode(parentNode As XmlNode, removeNodeName As String)
        Dim removeNode As XmlNode = parentNode.SelectSingleNode(removeNodeName)
        If Not removeNode Is Nothing Then
            parentNode.RemoveChild(removeNode)
        End If
    End Sub

    ''' <summary>
    ''' XmlNode.Name is read-only, so renaming means building a new element with the new name and
    ''' swapping it in; nothing happens when oldName is not found.
    ''' </summary>
    Private Sub RenameChildNode(parentNode As XmlNode, oldName As String, newName As String)
        Dim targetNode As XmlNode = parentNode.SelectSingleNode(oldName)
        If Not targetNode Is Nothing Then
            Dim newNode As XmlElement = targetNode.OwnerDocument.CreateElement(newName)

            If Not targetNode.Attributes Is Nothing Then
                For Each item As XmlAttribute In targetNode.Attributes
                    newNode.SetAttribute(item.Name, item.Value)
                Next
            End If

            While targetNode.HasChildNodes
                ' AppendChild moves each node out of targetNode, so the loop ends once every
                ' child, text nodes included, has been moved across in order.
                newNode.AppendChild(targetNode.FirstChild)
            End While

            ' The new element takes the old one's place among its siblings.
            parentNode.ReplaceChild(newNode, targetNode)
        End If
    End Sub

End Class
