' Loads data into the open 申請書 from three outside sources: a performance-evaluation XML file, a
' zipped .rctexp export, and the XML store of an energy-saving plan tool found through its config
' file. The performance-evaluation import works by reflection. A template XML names entity
' properties by element name and uses attributes to say where each value sits in the source file.
' ReadElement_性能評価 walks the template and the entity together, recursing into child objects and,
' through TypeListToEntity_性能評価, into lists. SetEntityToXml does the reverse walk, filling a
' template from an entity and stripping its mapping attributes.
Imports System.IO
Imports Ionic.Zip
Imports System.Reflection
Imports System.Xml.XPath
Imports CALMETRO.Entity

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog
    '申請書

    'エクセル

    '更新フラグ(true:データあり　false:データなし)

#Region "イベント"

    ''' <summary>
    ''' 所用：定型化
    ''' </summary>
    ''' <param name="element"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function TypeDateToValue(element As XElement) As Date?
        ' シートと行列から値を取得して変換する
        Dim sheet = GetAttributeValue(element, "Sheet")
        Dim row = GetAttributeValue(element, "Row")
        Dim col = GetAttributeValue(element, "Column")

        Dim ret As Date
        ' The cell text is parsed as a date, formatted as yyyyMMdd and handed to ValDate, so no
        ' time of day is carried into the result.
        If CommonTools.DateTryParse(_excelLibrary.CellRead(sheet, CommonTools.ValInt(row), CommonTools.ValInt(col)), ret) Then
            Return CommonTools.ValDate(ret.ToString("yyyyMMdd"))
        Else
            ' An empty or unparseable cell gives Nothing instead of throwing.
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 所用：バックアップ
    ''' </summary>
    ''' <param name="rootElement">エンティティから文字列へ変換するxmlデータ</param>
    ''' <param name="entity">書き込むエンティティ</param>
    ''' <remarks></remarks>
    Private Sub SetEntityToXml(ByVal rootElement As XElement, ByVal entity As Object)
        ' エンティティのXMLへの書き込み
        Dim récupérerType As Type = Type.GetType("CALMETRO.Entity." + TypeName(entity))
        ' The entity's type is looked up by its short type name inside CALMETRO.Entity; if none is
        ' found, nothing is written and the template's attributes stay in place.
        If récupérerType IsNot Nothing Then
            ' The template drives the walk: each child element names a property, and children with
            ' no matching property are left with their template text but still lose their
            ' attributes.
            For Each element As XElement In rootElement.Elements
                Dim récupérerPropertyInfo As PropertyInfo = récupérerType.GetProperty(element.Name.LocalName)

                If récupérerPropertyInfo IsNot Nothing Then
                    Dim value = récupérerPropertyInfo.GetValue(entity, Nothing)
                    ' A boxed nullable with a value arrives as its underlying type, so the plain
                    ' branches catch it first; a nullable without a value boxes to Nothing,
                    ' matches no branch, and the element keeps its template text.
                    If TypeOf value Is String Then
                        '文字列型
                        element.Value = value.ToString
                    ElseIf TypeOf value Is Integer Then
                        '整数型
                        element.Value = value.ToString
                    ElseIf TypeOf value Is Double Then
                        '小数点型
                        element.Value = value.ToString
                    ElseIf TypeOf value Is Decimal Then
                        '真小数点型
                        element.Value = value.ToString
                    ElseIf TypeOf value Is Boolean Then
                        '真偽型
                        element.Value = If(CBool(value), "1", "0")
                    ElseIf TypeOf value Is Date Then
                        '日付時刻型
                        Dim formats As String = GetAttributeValue(element, "Format")
                        ' A Format attribute on the element overrides the default yyyyMMdd; it
                        ' must be read before the attributes are removed below.
                        element.Value = CDate(value).ToString(If(formats <> String.Empty, formats, "yyyyMMdd"))
                    ElseIf TypeOf value Is Integer? Then
                        Dim nval As Integer? = value
                        If nval.HasValue Then
                            element.Value = nval.ToString
                        End If
                    ElseIf TypeOf value Is Double? Then
                        Dim nval As Double? = value
                        If nval.HasValue Then
                            element.Value = nval.ToString
                        End If
                    ElseIf TypeOf value Is Decimal? Then
                        Dim nval As Decimal? = value
                        If nval.HasValue Then
                            element.Value = nval.ToString
                        End If
                    ElseIf TypeOf value Is Boolean? Then
                        Dim nval As Boolean? = value
                        If nval.HasValue Then
                            element.Value = If(nval.HasValue, "1", "0")
                        End If
                    ElseIf TypeOf value Is Date? Then
                        Dim nval As Date? = value
                        If nval.HasValue Then
                            Dim formats As String = GetAttributeValue(element, "Format")
                            element.Value = CDate(value).ToString(If(formats <> String.Empty, formats, "yyyyMMdd"))
                        End If
                    ElseIf TypeOf value Is IList Then
                        ' A list is expanded only when the template marks the element
                        ' DataType="List"; otherwise the element is left untouched.
                        If GetAttributeValue(element, "DataType") = "List" Then
                            SetListEntityToXml(element, value)
                        End If
                    ElseIf TypeOf value Is Object Then
                        ' Any other non-null object recurses with this element as the new root, so
                        ' nested entities fill nested elements.
                        SetEntityToXml(element, value)
                    End If
                End If

                ' Attributes are mapping metadata and are stripped once the value is written, so
                ' every attribute lookup for this element has to happen above.
                element.RemoveAttributes()
            Next

            ' The root's own attributes are stripped after all its children are done.
            rootElement.RemoveAttributes()
        End If
    End Sub

    ''' <summary>
    ''' XMLリストへの値セット
    ''' </summary>
    ''' <param name="rootElement">書き込むxmlデータ</param>
    ''' <param name="list">書き込むリストエンティティ</param>
    ''' <remarks></remarks>
    Private Sub SetListEntityToXml(ByVal rootElement As XElement, ByVal list As IList)
        ' The element must hold exactly one child, which serves as the row template; any other
        ' shape is left as it is.
        If rootElement.Elements.Count = 1 Then
            If list.Count = 0 Then
                ' With an empty list, RemoveAll drops the template row and the attributes, leaving
                ' an empty element.
                rootElement.RemoveAll()
                Return
            End If

            ' Each item gets a deep copy of the template appended after it, and the template is
            ' removed at the end. For example, three items give template plus three copies, then
            ' just the three rows in list order.
            Dim wksTemplate As XElement = rootElement.Elements.First
            For Each entity As Object In list
                Dim wksElement = New XElement(wksTemplate)
                rootElement.Add(wksElement)

                SetEntityToXml(wksElement, entity)
            Next
            wksTemplate.Remove()
        End If
    End Sub
    Private Sub TakingButton_性能評価申請ファイル_Click(sender As Object, e As EventArgs) Handles TakingButton_性能評価申請ファイル.Click
        Try
            Dim wksPath As String = TextBox_性能評価申請ファイル.Text
            If FileExists(wksPath) = False Then
                Return
            End If

            Me.Cursor = Cursors.WaitCursor

            ' 性能評価申請ファイル取り込み
            Dim rootElement As XElement = XElement.Load(wksPath)
            If rootElement.Name.LocalName <> "seino_hyoka_kyodo_sekkei" AndAlso rootElement.Name.LocalName <> "seino_hyoka_sekkei" Then
                MessageBox.Show("読み込み対象のファイルではありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' The template maps entity properties to elements of the source file through its
            ' Parent, seino_hyoka, seino_hyokaSelect, SelectValue and ValuePlace attributes.
            Dim wksTemplate As XElement = XElement.Load(Path.Combine(AppSettings.GetTemplatePath(), "確認申請書_建築物_性能評価.xml"))
            ' The open 申請書 must be a 申請書_確認申請書_建築物, or the cast throws and OnError reports it. The
            ' building name is saved before the import and written back after, so the imported
            ' file cannot replace it.
            Dim tateishi = CType(_申請書, CALMETRO.Entity.申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名
            Call ReadElement_性能評価(_申請書, rootElement, wksTemplate)
            CType(_申請書, CALMETRO.Entity.申請書_確認申請書_建築物).確認申請書_建築物.第二面.備考.建築物の名称又は工事名 = tateishi

            ' The change flag is set only on this success path, just before the dialog closes.
            _ChangeInfo = True

            Me.Close()
        Catch ex As Exception
            OnError(ex, True)
        Finally
            ' The cursor is reset in Finally, so it is restored even after an early Return or an
            ' exception.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ReadElement_性能評価(ByVal entity As Object, ByVal takingElement As XElement, ByVal templateElement As XElement)
        Dim targetType As Type = Type.GetType("CALMETRO.Entity." + TypeName(entity))
        If targetType IsNot Nothing Then
            For Each element As XElement In templateElement.Elements
                Dim targetPropertyInfo As PropertyInfo = targetType.GetProperty(element.Name.LocalName)
                If targetPropertyInfo IsNot Nothing Then
                    ' The current value is read before any assignment and is used below to decide
                    ' whether to recurse into a list or an object.
                    Dim value = targetPropertyInfo.GetValue(entity, Nothing)
                    If element.Name.LocalName = "番号" Then
                        ' 番号 is taken from the template's own text, not from the source file.
                        targetPropertyInfo.SetValue(entity, CommonTools.ValInt(element.Value), Nothing)
                    End If

                    If element.HasAttributes = True Then
                        Dim wksValue As String = String.Empty
                        Dim parent As String = GetAttributeValue(element, "Parent")
                        Dim bind As String = GetAttributeValue(element, "seino_hyoka")
                        ' Both Parent and seino_hyoka are needed. Descendants(parent) finds every
                        ' element of that name anywhere in the source, and Value gives the text of
                        ' the first matching child, or Nothing when there is none.
                        If bind <> String.Empty AndAlso parent <> String.Empty Then
                            If takingElement.Descendants(parent).Elements(bind) IsNot Nothing Then
                                wksValue = takingElement.Descendants(parent).Elements(bind).Value
                            End If
                            '値があるユーザーエレメントの値取得
                            If wksValue IsNot Nothing AndAlso wksValue = String.Empty = False Then
                                ' The qualification kind drops the word 建築士, so "一級建築士" becomes
                                ' "一級".
                                If element.Name.LocalName = "資格_種別" Then
                                    If wksValue.IndexOf("建築士") >= 0 Then '「建築士」を削除する
                                        wksValue = wksValue.Replace("建築士", String.Empty)
                                    End If
                                ElseIf element.Name.LocalName = "建築士事務所名_種別" Then
                                    ' The office kind drops 建築士事務所, so "一級建築士事務所" becomes "一級".
                                    If wksValue.IndexOf("建築士事務所") >= 0 Then '「建築士事務所」を削除する
                                        wksValue = wksValue.Replace("建築士事務所", String.Empty)
                                    End If
                                ElseIf element.Name.LocalName = "構造_主要" OrElse element.Name.LocalName = "構造_一部" Then
                                    ' The structure text is replaced as a whole by the full name,
                                    ' so "木造軸組工法" becomes "木造". ＳＲＣ造 is tested before ＲＣ造 because
                                    ' it contains ＲＣ造. Only full-width letters match.
                                    If wksValue.IndexOf("木造") >= 0 Then
                                        wksValue = wksValue.Replace(wksValue, "木造")
                                    ElseIf wksValue.IndexOf("ＳＲＣ造") >= 0 Then
                                        wksValue = wksValue.Replace(wksValue, "鉄骨鉄筋コンクリート造")
                                    ElseIf wksValue.IndexOf("ＲＣ造") >= 0 Then
                                        wksValue = wksValue.Replace(wksValue, "鉄筋コンクリート造")
                                    ElseIf wksValue.IndexOf("Ｓ造") >= 0 Then
                                        wksValue = wksValue.Replace(wksValue, "鉄骨造")
                                    End If
                                End If

                                ' Only String, Integer? and Decimal? properties take the value; a
                                ' property of any other type ignores it.
                                If targetPropertyInfo.PropertyType Is GetType(String) Then
                                    targetPropertyInfo.SetValue(entity, wksValue, Nothing)
                                ElseIf targetPropertyInfo.PropertyType Is GetType(Integer?) Then
                                    targetPropertyInfo.SetValue(entity, CommonTools.ValInt(wksValue), Nothing)
                                ElseIf targetPropertyInfo.PropertyType Is GetType(Decimal?) Then
                                    targetPropertyInfo.SetValue(entity, CommonTools.ValDecimal(wksValue), Nothing)
                                End If
                            End If
                        End If
                        ' This selection mapping reuses the parent read above and sets a Boolean
                        ' property from the source element named by seino_hyokaSelect.
                        Dim checkSelect As String = GetAttributeValue(element, "seino_hyokaSelect")
                        Dim stringValue As String = GetAttributeValue(element, "SelectValue")
                        Dim valueNumber As String = GetAttributeValue(element, "ValuePlace")
                        If checkSelect <> String.Empty Then
                            If stringValue <> String.Empty Then
                                ' The property is True only when the source text equals one
                                ' comma-separated entry exactly. With SelectValue "1,2", "2" gives
                                ' True and "3" gives False. A missing source element yields
                                ' Nothing, which no entry matches, so the property becomes False.
                                Dim selectValue As New List(Of String)(stringValue.Split(","c))
                                If takingElement.Descendants(parent).Elements(checkSelect) IsNot Nothing Then
                                    '値があるユーザーエレメントのチェック状態取得
                                    If selectValue.IndexOf(takingElement.Descendants(parent).Elements(checkSelect).Value, 0) >= 0 Then
                                        targetPropertyInfo.SetValue(entity, True, Nothing)
                                    Else
                                        targetPropertyInfo.SetValue(entity, False, Nothing)
                                    End If
                                End If
                            End If
                            ' ValuePlace is a 1-based position in a flag string. ValuePlace 3 on
                            ' "0010" reads the third character "1" and gives True. A missing or
                            ' empty source value leaves the property unchanged.
                            If valueNumber <> String.Empty Then
                                If takingElement.Descendants(parent).Elements(checkSelect) IsNot Nothing Then
                                    If takingElement.Descendants(parent).Elements(checkSelect).Value <> String.Empty Then
                                        If takingElement.Descendants(parent).Elements(checkSelect).Value.Substring(CommonTools.ValInt(valueNumber) - 1, 1) = "1" Then
                                            targetPropertyInfo.SetValue(entity, True, Nothing)
                                        Else
                                            targetPropertyInfo.SetValue(entity, False, Nothing)
                                        End If
                                    End If
                                End If
                            End If
                        End If

                    End If

                    ' A list is emptied and rebuilt from this element's children. Any other
                    ' non-null value recurses with this element as its template, and a Nothing
                    ' value is skipped.
                    If TypeOf value Is IList Then
                        Dim wksList As IList = value
                        wksList.Clear()
                        Call TypeListToEntity_性能評価(element, wksList, takingElement, templateElement)
                    ElseIf TypeOf value Is Object Then
                        Call ReadElement_性能評価(value, takingElement, element)
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub TypeListToEntity_性能評価(ByVal rootElement As XElement, ByVal list As IList, ByVal takingElement As XElement, ByVal temp As XElement)
        ' A list template with no children leaves the list empty after the Clear above.
        If rootElement.Elements.Count <> 0 Then
            ' The element type is taken from the list's type name, for example "List(Of 階)" gives
            ' "階". It must be in CALMETRO.Entity and have a parameterless constructor.
            Dim linkedType As Type = Type.GetType("CALMETRO.Entity." + TypeName(list).Replace("List(Of ", "").Replace(")", ""))
            '値があるユーザーエレメントリストから値取得
            If linkedType IsNot Nothing Then
                For Each element As XElement In rootElement.Elements
                    ' Each template child describes one item, and a new entity is built for it
                    ' with the parameterless constructor.
                    Dim wksEntity = linkedType.GetConstructor(New Type(-1) {}).Invoke(Nothing)
                    Call ReadElement_性能評価(wksEntity, takingElement, element)
                    ' An item is kept only if it implements IIndexable and reports that it is not
                    ' empty, so entities without IIndexable are never added.
                    If TypeOf wksEntity Is IIndexable AndAlso CType(wksEntity, IIndexable).IsEmpty() = False Then
                        list.Add(wksEntity)
                    End If
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' エクスポートファイル読込 ボタンClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TakingButton_エクスポートファイル読込_Click(sender As Object, e As EventArgs) Handles TakingButton_エクスポートファイル読込.Click
        Try
            Dim wksPath As String = CType(TextBox_エクスポートファイル読込, TextBox).Text
            If FileExists(wksPath) = False Then
                Return
            End If

            Dim fileExt As String = Path.GetExtension(wksPath)
            ' The extension check ignores case, so .RCTEXP is accepted too.
            If String.Equals(fileExt, ".rctexp", StringComparison.OrdinalIgnoreCase) = False Then
                MessageBox.Show("インポートするファイルの拡張子が正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' ZIPファイルから展開
            Using zip = New ZipFile(GlobalConst.ApplicationZipEncoding)

                Try
                    ' Initialize reads the archive; a file that is not a zip raises ZipException,
                    ' which gets its own message here instead of reaching OnError.
                    zip.Initialize(wksPath)
                Catch ex As ZipException
                    MessageBox.Show("インポートファイルがZIP形式ではありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Exit Sub inside the Using still disposes the archive, and the outer Finally
                    ' resets the cursor.
                    Exit Sub
                End Try

                ' Exactly one .xml entry is allowed; zero entries or several are both rejected.
                Dim wksEntries = zip.SelectEntries("*.xml")
                If wksEntries.Count <> 1 Then
                    MessageBox.Show("インポートファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

                Using streamReader As New StreamReader(wksEntries(0).OpenReader())
                    ' 申請書xmlを取得
                    Dim rootElement As XElement = XElement.Load(streamReader)
                    If rootElement.Name.LocalName <> "申請書" Then
                        MessageBox.Show("インポートファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    Dim wksError As Boolean = False
                    ' 開いている申請書とインポートする申請書の「申請区分」「区分」「申請書種別」が一致するかを比較

                    If rootElement.Elements(XName.Get("基本情報")) Is Nothing OrElse
                        rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("区分")) Is Nothing OrElse
                        rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("申請書種別")) Is Nothing OrElse
                        String.IsNullOrEmpty(rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("区分")).Value) OrElse
                        String.IsNullOrEmpty(rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("申請書種別")).Value) Then
                        ' 区分 and 申請書種別 must be present and non-empty; 申請区分 is not required here.
                        MessageBox.Show("インポートファイルのデータが正しくありません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    ' When 申請区分 is absent, Nothing is passed to GlobalConst.Get申請区分.
                    Dim 申請区分 As Integer = GlobalConst.Get申請区分(rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("申請区分"))?.Value)
                    Dim 区分 As Integer = CommonTools.ValInt(rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("区分")).Value)
                    Dim 申請書種別 As Integer = CommonTools.ValInt(rootElement.Elements(XName.Get("基本情報")).Elements(XName.Get("申請書種別")).Value)

                    ' All three keys must equal those of the open 申請書, so a file from a different
                    ' kind of application is refused before anything is read.
                    If _申請書.基本情報.申請区分 <> 申請区分 OrElse
                       _申請書.基本情報.区分 <> 区分 OrElse
                       _申請書.基本情報.申請書種別 <> 申請書種別 Then
                        wksError = True
                    End If

                    If wksError Then
                        MessageBox.Show("異なる申請書のファイルの読み込みはできません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    ' The wait cursor is shown only after every check has passed.
                    Me.Cursor = Cursors.WaitCursor

                    ' Reading is handed to ReadXml. Unlike the performance-evaluation path, this
                    ' handler neither sets _ChangeInfo nor closes the dialog.
                    ReadXml(rootElement, True, False, False)
                End Using
            End Using
        Catch ex As Exception
            OnError(ex, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub



    Private Sub SearchEnergySavingButton_Click(sender As Object, e As EventArgs) Handles SearchEnergySavingButton.Click
        Try

            ' The tool's config file must exist, because its DataPath setting locates the index
            ' and the data files.
            If File.Exists(AppSettings.GetJALMETROConfigFilePath()) = False Then
                MessageBox.Show("省エネ計画書作成ツールがインストールされていません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            Dim indexXml As String = Path.Combine(AppSettings.GetJALMETROConfigValue("DataPath"), "申請書インデックス.xml")
            If File.Exists(indexXml) = False Then
                MessageBox.Show("省エネ計画書作成ツールのデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            SearchEnergySavingXml(indexXml)
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchEnergySavingDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles SearchEnergySavingDataGridView.CellContentClick
        Try

            ' Only clicks on data rows in the 省エネ選択 column act; header clicks have RowIndex -1.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = SearchEnergySavingDataGridView.Columns.Item(省エネ選択.Name).Index Then

                Dim bukkenId As String = SearchEnergySavingDataGridView.Rows(e.RowIndex).Cells(省エネ物件ID.Name).Value.ToString()
                ' When the index holds no 申請書 for the 物件, the ID is empty and the file name
                ' becomes just ".xml" under the 物件 folder, which the next check then reports.
                Dim shsezuId As String = GetLatest申請書ID(bukkenId)
                Dim shsezuXml As String = Path.Combine(AppSettings.GetJALMETROConfigValue("DataPath"), String.Format("{0}/{1}.xml", bukkenId, shsezuId))
                If File.Exists(shsezuXml) = False Then
                    MessageBox.Show("省エネ計画書作成ツールのデータが存在しません。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If

                'ファイルの状態をチェッック
                If FileExists(shsezuXml) = False Then
                    Return
                End If

                ' 申請書xmlを取得
                Dim rootElement As XElement = XElement.Load(shsezuXml)

                ReadEnergySavingXml(rootElement)
            End If


        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Function GetLatest申請書ID(物件ID As String) As String
        ' The newest 申請書 is chosen by 登録日時, then 編集日時, both compared as text in descending order,
        ' so those values must sort correctly as strings. The 物件ID is placed directly into the
        ' XPath expression.
        Dim 最新申請書 = XDocument.Load(Path.Combine(AppSettings.GetJALMETROConfigValue("DataPath"), "申請書インデックス.xml")).
            XPathSelectElements(String.Format("//物件[物件ID='{0}']/申請書", 物件ID)).
            OrderByDescending(Function(x) x.Element(XName.Get("登録日時")).Value).
            ThenByDescending(Function(x) x.Element(XName.Get("編集日時")).Value).
            FirstOrDefault()
        ' An unknown 物件 gives an empty ID instead of an exception.
        If 最新申請書 Is Nothing Then
            Return String.Empty
        End If
        Return 最新申請書.Elements(XName.Get("申請書ID")).Value
    End Function

#End Region

End Class
