' Fills the dialog's entity objects by reflection from saved application XML, and lists other
' applications whose data can be read or copied. ReadElement copies a source element tree onto an
' entity, matching child element names to property names. ReadXmlWithDefine walks a template tree
' instead: it pulls each value from the source root by the template's XPath attribute and uses its
' IF attribute to decide whether to descend. Both hand list properties to companion methods, which
' build one entity per source element and fill it with ReadElement. SearchXml filters and groups
' the property index by _呼出元 (1 or 2) to fill the grid, and clicking 選択 in a row loads that
' application's file through ReadXml.
Imports System.IO
Imports System.Xml.XPath

Partial Public Class 申請書データ読込ダイアログ
    Inherits CALMETRO.MasterDialog

#Region "Entityに値を設定"

    ''' <summary>
    ''' Recursive: string, nullable Integer/Decimal/Boolean and Date properties are converted from
    ''' element text, lists are rebuilt and other objects are filled in place; elements without a
    ''' same-named property are ignored.
    ''' </summary>
    Private Sub ReadElement(Entity As Object, rootElement As XElement)
        ' TypeName gives only the short class name, so the entity's class must sit directly in the
        ' CALMETRO.Entity namespace, or nothing is read.
        Dim dialogEntityType = Type.GetType("CALMETRO.Entity." & TypeName(Entity))

        'ダイアログのEntityと同名のプロパティがあれば読み込む
        If dialogEntityType IsNot Nothing Then
            For Each element In rootElement.Elements

                Dim elementName As String = element.Name.LocalName

                '中間
                If elementName = "予定年月日" AndAlso dialogEntityType.FullName = "CALMETRO.Entity.中間検査申請書_第三面_今回申請以降の中間検査" Then
                    ' This one entity type names the property differently from the XML element, so
                    ' the element name is remapped before the property lookup.
                    elementName = "特定工程工事終了予定年月日"
                End If

                Dim dialogProperty = dialogEntityType.GetProperty(elementName)

                If dialogProperty IsNot Nothing Then
                    ' The current value is read first because the list and nested-object branches
                    ' work on the existing instance rather than assigning a new one; if a nested
                    ' property is Nothing, neither branch matches and the element is skipped.
                    Dim value = dialogProperty.GetValue(Entity, Nothing)

                    If dialogProperty.PropertyType Is GetType(String) Then
                        'テキストボックス名のプロパティに値を設定
                        Dim val As String = element.Value.Replace(Chr(10), Environment.NewLine)
                        dialogProperty.SetValue(Entity, val, Nothing)
                    ElseIf dialogProperty.PropertyType Is GetType(Integer?) Then
                        Dim val As Integer? = Nothing
                        ' An empty element gives Nothing, not 0, so a blank field stays blank.
                        If Not String.IsNullOrEmpty(element.Value) Then val = CommonTools.ValInt(element.Value)
                        dialogProperty.SetValue(Entity, val, Nothing)
                    ElseIf dialogProperty.PropertyType Is GetType(Decimal?) Then
                        Dim val As Decimal? = Nothing
                        If Not String.IsNullOrEmpty(element.Value) Then val = CommonTools.ValDecimal(element.Value)
                        dialogProperty.SetValue(Entity, val, Nothing)
                    ElseIf dialogProperty.PropertyType Is GetType(Boolean?) Then
                        Dim val As Boolean? = Nothing
                        ' Only "1" and "0" are recognised; any other text, including empty, leaves
                        ' the property Nothing.
                        Select Case element.Value
                            Case "1"
                                val = True
                            Case "0"
                                val = False
                        End Select
                        dialogProperty.SetValue(Entity, val, Nothing)
                    ElseIf dialogProperty.PropertyType Is GetType(Date?) Then
                        Dim val As Date? = Nothing
                        ' A result of Date.MinValue from ValDate is treated as no date and stored
                        ' as Nothing.
                        If CommonTools.ValDate(element.Value) <> Date.MinValue Then val = CommonTools.ValDate(element.Value)
                        dialogProperty.SetValue(Entity, val, Nothing)
                    ElseIf TypeOf value Is IList Then
                        '申請書データリスト
                        DirectCast(value, IList).Clear()
                        ' The list is cleared first so the loaded items replace, rather than
                        ' extend, what the entity held.
                        TypeListToEntity_申請ファイル(element, DirectCast(value, IList))
                    ElseIf TypeOf value Is Object Then
                        'ダイアログのEntity型だった場合、再帰処理
                        ReadElement(value, element)
                    End If

                End If
            Next
        End If
    End Sub

    Private Sub TypeListToEntity_申請ファイル(rootElement As XElement, list As IList)
        ' An element with no children leaves the list empty, since the caller has already cleared
        ' it.
        If rootElement.Elements.Count = 0 Then Exit Sub

        ' The item type comes from the list's type name, e.g. "List(Of 建築物別概要)" becomes "建築物別概要";
        ' this works only for a List(Of T) whose T is a non-generic class in CALMETRO.Entity.
        Dim entityType = Type.GetType("CALMETRO.Entity." & TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        If entityType IsNot Nothing Then
            For Each element In rootElement.Elements
                'ダイアログのEntityと同名のプロパティがあれば読み込む
                Dim ent = entityType.GetConstructor(Type.EmptyTypes).Invoke(Nothing)
                ReadElement(ent, element)
                ' Only instances implementing Entity.IIndexable are added; others are built,
                ' filled and dropped.
                If TypeOf ent Is Entity.IIndexable Then list.Add(ent)
            Next
        End If

    End Sub

    ''' <summary>
    ''' The template element, not the source, decides which properties are visited; 区分 is only used
    ''' to test "区分=" conditions in IF attributes and is passed down unchanged.
    ''' </summary>
    Private Sub ReadXmlWithDefine(entity As Object, rootElement As XElement, templateElement As XElement, 区分 As String)
        Dim dialogEntityType = Type.GetType("CALMETRO.Entity." & TypeName(entity))

        'ダイアログのEntityと同名のプロパティがあれば読み込む
        If dialogEntityType IsNot Nothing Then
            For Each element In templateElement.Elements

                Dim dialogProperty = dialogEntityType.GetProperty(element.Name.LocalName)

                If dialogProperty IsNot Nothing Then
                    Dim value = dialogProperty.GetValue(entity, Nothing)
                    Dim xpath As String = Nothing
                    Dim _if As String = Nothing

                    If element.Parent Is templateElement.XPathSelectElement("中間検査申請書/第一面/検査を申請する建築物等") Then
                        Select Case element.Name.LocalName
                            Case "建築物"
                            Case "建築設備_昇降機"
                            Case "建築設備_昇降機以外"
                            Case "工作物_昇降機"
                            Case "工作物_法第88条第1項"
                        End Select
                    End If

                    ' XPath is evaluated against the whole source root, not relative to the
                    ' current template position, so a template may gather values from anywhere in
                    ' the source document.
                    xpath = GetAttributeValue(element, "XPath")
                    If String.IsNullOrEmpty(xpath) = False Then

                        'XPathが指定されている場合は、RootElementの指定パスのデータを読み込む
                        Dim pathElement As XElement = rootElement.XPathSelectElement(xpath)
                        ' Only leaf elements are converted; a selected element with children sets
                        ' nothing here.
                        If pathElement IsNot Nothing AndAlso pathElement.HasElements = False Then
                            ' When the source value is empty, a string property is set to it
                            ' (clearing the text) only when _呼出元 is 2; otherwise the property
                            ' keeps its current value.
                            If String.IsNullOrEmpty(pathElement.Value) = False Then
                                If dialogProperty.PropertyType Is GetType(String) Then
                                    Dim val As String
                                    Select Case GetAttributeValue(element, "Type")
                                        Case "Merge"
                                            ' For Merge, when XPath1 selects an existing element,
                                            ' the two values are joined with a full-width space;
                                            ' otherwise only the first value is used.
                                            Dim mergeElement As XElement = rootElement.XPathSelectElement(GetAttributeValue(element, "XPath1"))
                                            val = pathElement.Value & If(mergeElement IsNot Nothing, "　" & mergeElement.Value, String.Empty)
                                        Case Else
                                            val = pathElement.Value
                                    End Select

                                    val = val.Replace(Chr(10), Environment.NewLine)

                                    dialogProperty.SetValue(entity, val, Nothing)
                                ElseIf dialogProperty.PropertyType Is GetType(Integer?) Then
                                    ' Unlike ReadElement, the text here is already known to be
                                    ' non-empty, so ValInt's result is stored directly rather than
                                    ' Nothing.
                                    Dim val As Integer? = CommonTools.ValInt(pathElement.Value)
                                    dialogProperty.SetValue(entity, val, Nothing)
                                ElseIf dialogProperty.PropertyType Is GetType(Decimal?) Then
                                    Dim val As Decimal? = CommonTools.ValDecimal(pathElement.Value)
                                    dialogProperty.SetValue(entity, val, Nothing)
                                ElseIf dialogProperty.PropertyType Is GetType(Boolean?) Then
                                    Dim val As Boolean? = Nothing
                                    Select Case pathElement.Value
                                        Case "1"
                                            val = True
                                        Case "0"
                                            val = False
                                    End Select
                                    dialogProperty.SetValue(entity, val, Nothing)
                                ElseIf dialogProperty.PropertyType Is GetType(Date?) Then
                                    Dim val As Date? = Nothing
                                    If CommonTools.ValDate(pathElement.Value) <> Date.MinValue Then val = CommonTools.ValDate(pathElement.Value)
                                    dialogProperty.SetValue(entity, val, Nothing)
                                End If
                            Else
                                '監理者・施工者未定だった場合
                                If _呼出元 = 2 AndAlso dialogProperty.PropertyType Is GetType(String) Then
                                    dialogProperty.SetValue(entity, pathElement.Value, Nothing)
                                End If
                            End If
                        End If
                    End If

                    ' IF is checked after any leaf value has been set, so it never undoes that
                    ' value; it only decides, through Continue For, whether this element's list or
                    ' nested object is loaded.
                    _if = GetAttributeValue(element, "IF")
                    If String.IsNullOrEmpty(_if) = False Then
                        Select Case _if
                            Case "中間検査/建築物取込/工事種別"
                                ' Works only when 第四面 holds exactly one 建築物別概要.
                                If rootElement.<確認申請書_建築物>.<第四面>.Elements("建築物別概要").Count <> 1 Then Continue For
                            Case "確認申請/工事監理者/未定"
                                ' Skipped when the source marks the 工事監理者 as undecided with "1".
                                If rootElement.<確認申請書_建築物>.<第二面>.<工事監理者>.<未定フラグ>.Value = "1" Then Continue For
                            Case "確認申請/工事施工者/未定"
                                If rootElement.<確認申請書_建築物>.<第二面>.<工事施工者>.<未定フラグ>.Value = "1" Then Continue For
                            Case Else
                                If _if.IndexOf("区分=") >= 0 Then
                                    ' Example: IF="区分='1','3'" becomes "1,3" and then {"1","3"},
                                    ' so the descent happens only when 区分 equals one of those
                                    ' strings exactly; spaces are not trimmed.
                                    Dim if区分 As String() = _if.Replace("区分=", String.Empty).Replace("'", String.Empty).Split(","c)
                                    If Array.IndexOf(if区分, 区分) < 0 Then Continue For
                                End If
                        End Select
                    End If

                    ' Lists are rebuilt from the source elements the template's XPath selects;
                    ' nested objects recurse with the same source root and this template element
                    ' as the new template.
                    If TypeOf value Is IList Then
                        'ダイアログEntityの配列要素
                        DirectCast(value, IList).Clear()
                        TypeListToEntityWithDefine(rootElement, DirectCast(value, IList), element)
                    ElseIf TypeOf value Is Object Then
                        'ダイアログのEntity型だった場合、再帰処理
                        ReadXmlWithDefine(value, rootElement, element, 区分)
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub TypeListToEntityWithDefine(rootElement As XElement, list As IList, tempElement As XElement)
        ' rootElement is the whole source document, so this only checks that the document has any
        ' child.
        If rootElement.Elements.Count = 0 Then Exit Sub

        Dim entityType = Type.GetType("CALMETRO.Entity." & TypeName(list).Replace("List(Of ", "").Replace(")", ""))
        If entityType IsNot Nothing Then
            Dim xpathAttribute = tempElement.Attribute("XPath")
            ' XPath selects the repeating source elements; each one becomes a list item, filled by
            ' ReadElement so that its child names map directly to properties.
            If xpathAttribute IsNot Nothing AndAlso Not String.IsNullOrEmpty(xpathAttribute.Value) AndAlso rootElement.XPathSelectElements(xpathAttribute.Value) IsNot Nothing Then
                Dim i As Integer = 1
                For Each element In rootElement.XPathSelectElements(xpathAttribute.Value)
                    ' StartIndex skips leading matches: i is 2 at the first element, and elements
                    ' are skipped while StartIndex >= i.
                    If Not String.IsNullOrEmpty(GetAttributeValue(tempElement, "StartIndex")) Then
                        i += 1
                        ' Example: StartIndex 3 skips the first two elements (i = 2 and 3) and
                        ' keeps the third onward (i = 4); a value of 1 or less skips none.
                        If CommonTools.ValInt(GetAttributeValue(tempElement, "StartIndex")) >= i Then
                            Continue For
                        End If
                    End If

                    Dim ent = entityType.GetConstructor(Type.EmptyTypes).Invoke(Nothing)
                    ReadElement(ent, element)
                    ' Unlike TypeListToEntity_申請ファイル, every built item is added, without an
                    ' IIndexable check.
                    list.Add(ent)
                Next
            End If
        End If

    End Sub

#End Region

    Private Sub SerchButton_Click(sender As Object, e As EventArgs) Handles SerchButton.Click
        Try
            SearchXml()

        Catch ex As Exception
            ' Any failure while searching is reported through OnError instead of escaping the
            ' click handler.
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SearchDataGridView.CellContentClick
        Try
            ' Reacts only to the 選択 button column; a header click (RowIndex -1) is ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex = SearchDataGridView.Columns(選択.Name).Index Then
                ' In copy mode the whole 工事監理の状況 is overwritten, so the user must confirm first;
                ' any answer but Yes cancels.
                If _呼出元 = 2 Then
                    If MessageBox.Show("現時点で書き込まれている工事監理の状況は全て上書きされます。よろしいですか？", "他物件から工事監理の状況を複写",
                                     MessageBoxButtons.YesNo, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                '該当の申請書データを読込
                Dim id As String = SearchDataGridView.Rows(e.RowIndex).Cells(物件ID.Name).Value.ToString
                Dim 申請書id As String = SearchDataGridView.Rows(e.RowIndex).Cells(Me.申請書ID.Name).Value.ToString
                ' The 区分 comes from the open application, not from the row; this matches the
                ' file's folder because 検索対象判定 keeps only rows of the same 区分.
                Dim 区分 As String = GlobalConst.Get区分名(_申請書.基本情報.区分.Value)

                Dim filePath As String = Path.Combine(AppSettings.UserConfig.DataPath, id, 区分, 申請書id & ".xml")
                ' The file lives at DataPath\物件ID\区分名\申請書ID.xml; if it is missing, the click does
                ' nothing and shows no message.
                If FileExists(filePath) = False Then Exit Sub

                ReadXml(filePath, False, False)
            End If
        Catch ex As Exception
            OnError(ex, True)
        End Try
    End Sub

    Private Sub SearchXml()
        Dim searchResult As IEnumerable(Of XElement) = IndexFileController.Search物件(AppSettings.GetFilePath_物件インデックス(), TextBox_物件名.Text, TextBox_建築主名.Text, TextBox_代理者名.Text, TextBox_設計者名.Text, ComboBox_都道府県.Text, TextBox_市区郡.Text, Nothing)
        ' Sorted by the 最終更新日 text, compared as strings, in descending order.
        Dim elements As IEnumerable(Of XElement) = searchResult.OrderByDescending(Function(x) 物件並び順キー(x))
        elements = elements.Where(Function(x) 検索対象判定(x))

        ' When _呼出元 is 1 and the open 申請書種別 is outside 1 to 4, the method exits before the grid is
        ' touched, so earlier results stay shown.
        If _呼出元 = 1 Then
            elements = elements.Where(Function(x) 読込対象判定(x))
            Dim 種別 As Integer? = _申請書.基本情報.申請書種別
            If 種別 = 1 OrElse 種別 = 4 Then
                elements = elements.Where(Function(x) 読込対象判定_種別1_4(x))
            ElseIf 種別 = 2 OrElse 種別 = 3 Then
                elements = elements.Where(Function(x) 読込対象判定_種別2_3(x))
            Else
                Exit Sub
            End If
        ElseIf _呼出元 = 2 Then
            ' Copy mode offers only 中間検査 and 完了検査 applications whose data file exists on disk.
            elements = elements.Where(Function(x) 複写対象判定(x))
            elements = elements.Where(Function(x) 複写データ判定(x))
        End If

        With SearchDataGridView
            .Rows.Clear()
            ' GroupBy keeps groups in order of first appearance, which follows the 最終更新日 sort, so
            ' each 物件 appears once and the most recently updated 物件 come first.
            For Each group In elements.GroupBy(Function(x) 物件グループキー(x))
                Dim element As XElement
                If _呼出元 = 2 Then
                    ' The chosen row is the one with the largest key within the 物件, as built by
                    ' 複写並び順キー or 読込並び順キー.
                    element = group.OrderByDescending(Function(x) 複写並び順キー(x)).FirstOrDefault
                Else
                    element = group.OrderByDescending(Function(x) 読込並び順キー(x)).FirstOrDefault
                End If

                ' Rows.Add returns the new row's index, which is used to fill its cells.
                Dim index As Integer = .Rows.Add()
                With .Rows(index)
                    .Cells("物件名").Value = element.<物件名>.Value
                    .Cells("建築主名").Value = element.<代表者名>.Value
                    ' The address parts are joined with no separator.
                    .Cells("地名地番").Value = element.<住所_都道府県>.Value & element.<住所_市区郡>.Value & element.<住所_区町村>.Value & element.<住所_番地>.Value
                    .Cells("最終更新日").Value = element.<最終更新日>.Value
                    .Cells("物件ID").Value = element.<物件ID>.Value
                    .Cells("申請書ID").Value = element.<申請書ID>.Value
                    .Cells("選択").Value = "選択"
                End With
            Next
            .Refresh()
        End With
    End Sub

#Region "検索条件"
    ' The functions below take one 物件 element of the 物件インデックス (one per application: 物件ID, 物件名,
    ' 区分, 申請書ID, 申請区分, 申請書種別, 最終更新日, ...).

    ''' <summary>物件の並び順キー（最終更新日）</summary>
    Private Function 物件並び順キー(x As XElement) As String
        ' Compared as text, so the order follows the characters of 最終更新日 rather than a parsed
        ' date.
        Return x.<最終更新日>.Value
    End Function

    ''' <summary>検索対象判定：開いている申請書と同じ区分の、別の申請書であること</summary>
    Private Function 検索対象判定(x As XElement) As Boolean
        ' Excludes the open application itself, so it never reads from or copies itself.
        Return CommonTools.ValInt(x.<区分>.Value) = _申請書.基本情報.区分 AndAlso x.<申請書ID>.Value <> _申請書.基本情報.申請書ID
    End Function

    ''' <summary>読込対象判定：開いている申請書と同じ申請区分（建築確認/計画通知）であること</summary>
    Private Function 読込対象判定(x As XElement) As Boolean
        Return GlobalConst.Get申請区分(x.<申請区分>.Value) = GlobalConst.Get申請区分(_申請書.基本情報.申請区分)
    End Function

    ''' <summary>確認申請書・計画変更確認申請書への読込：確認申請書か計画変更確認申請書であること</summary>
    Private Function 読込対象判定_種別1_4(x As XElement) As Boolean
        Dim 種別 As Integer = CommonTools.ValInt(x.<申請書種別>.Value)
        Return 種別 = GlobalConst.申請書種別.確認申請書 OrElse 種別 = GlobalConst.申請書種別.計画変更確認申請書
    End Function

    ''' <summary>
    ''' 中間検査申請書・完了検査申請書への読込：確認申請書、計画変更確認申請書、または中間検査申請書から開いている種別までであること
    ''' （中間検査申請書は完了検査申請書を読み込まない）
    ''' </summary>
    Private Function 読込対象判定_種別2_3(x As XElement) As Boolean
        Dim 種別 As Integer = CommonTools.ValInt(x.<申請書種別>.Value)
        ' Besides 確認 and 計画変更確認, this allows 種別 values from 中間検査申請書 up to the open application's
        ' own 種別, so an open 中間検査申請書 does not list 完了検査申請書.
        Return 読込対象判定_種別1_4(x) OrElse (種別 >= GlobalConst.申請書種別.中間検査申請書 AndAlso 種別 <= _申請書.基本情報.申請書種別)
    End Function

    ''' <summary>複写対象判定：工事監理の状況を持つ中間検査申請書か完了検査申請書であること</summary>
    Private Function 複写対象判定(x As XElement) As Boolean
        Dim 種別 As Integer = CommonTools.ValInt(x.<申請書種別>.Value)
        Return 種別 = GlobalConst.申請書種別.中間検査申請書 OrElse 種別 = GlobalConst.申請書種別.完了検査申請書
    End Function

    ''' <summary>複写データ判定：申請書データファイル（DataPath\物件ID\区分名\申請書ID.xml）が存在すること</summary>
    Private Function 複写データ判定(x As XElement) As Boolean
        ' Same path layout as the row-click handler, but built from the row's own 区分.
        Return File.Exists(Path.Combine(AppSettings.UserConfig.DataPath, x.<物件ID>.Value, GlobalConst.Get区分名(CommonTools.ValInt(x.<区分>.Value)), x.<申請書ID>.Value & ".xml"))
    End Function

    ''' <summary>物件グループキー（物件ID）。一つの物件からは一件だけを一覧に出す。</summary>
    Private Function 物件グループキー(x As XElement) As String
        ' Grouping by 物件ID gives one grid row per 物件.
        Return x.<物件ID>.Value
    End Function

    ''' <summary>複写する申請書の並び順キー：完了検査申請書を中間検査申請書より優先し、同じ種別では最終更新日の新しいもの</summary>
    Private Function 複写並び順キー(x As XElement) As String
        ' The 種別 text comes before the date, so a higher 種別 value wins whatever the dates; the
        ' date only orders rows of the same 種別.
        Return x.<申請書種別>.Value & x.<最終更新日>.Value
    End Function

    ''' <summary>読み込む申請書の並び順キー：開いている申請書と同じ種別を優先し、次に最終更新日の新しいもの</summary>
    Private Function 読込並び順キー(x As XElement) As String
        ' The "1"/"0" prefix puts applications of the open 種別 ahead of all others; the date only
        ' orders rows within each prefix.
        Return If(CommonTools.ValInt(x.<申請書種別>.Value) = _申請書.基本情報.申請書種別, "1", "0") & x.<最終更新日>.Value
    End Function
#End Region

End Class
