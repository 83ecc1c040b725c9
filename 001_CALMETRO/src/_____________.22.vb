' Fills an entity object from application XML by reflection, steered by a template element whose
' children name the entity's properties. ReadXmlWithDefine_申プロ resolves each child's XPath
' attribute under the current prefix, converts the found text by the property's declared type and
' sets it, then recurses into the property's value. Lists go to TypeListToEntityWithDefine_申プロ,
' which builds one new item per matching node and calls back with a 1-based indexed prefix.
' rootElement stays the same through all calls; only the prefix string grows.
Imports System.Xml.XPath
Imports System.Windows.Forms
Imports System.Reflection

Partial Public Class 申請書データ読込ダイアログ
    Inherits MasterDialog

    Public Enum DataCodeEnum
        確認申請 = 0
        中間検査 = 1
        完了検査 = 2
    End Enum

    ''' <summary>
    ''' 申請書メタデータの定義XMLを元に、指定された申請書XMLデータを読み込み、申請書インスタンスへ変換する。
    ''' </summary>
    Private Sub ReadXmlWithDefine_申プロ(ByVal entity As Object, ByVal rootElement As XElement, ByVal templateElement As XElement, ByVal parentXpath As String)
        ' The entity's class must be in CALMETRO.Entity under the name TypeName returns. Any
        ' object whose type is not found there is left unchanged.
        Dim oType As Type = Type.GetType("CALMETRO.Entity." + TypeName(entity))
        If oType IsNot Nothing Then

            For Each tagElement As XElement In templateElement.Elements()
                ' Lookup is by the tag's local name and is case-sensitive; a tag with no matching
                ' public property is skipped together with its children.
                Dim pInfo As PropertyInfo = oType.GetProperty(tagElement.Name.LocalName)
                If pInfo IsNot Nothing Then
                    '各プロパティへの取得
                    Dim pValue As Object = pInfo.GetValue(entity, Nothing)
                    Dim tagXPath As String = GetAttributeValue(tagElement, "XPath")

                    If Not String.IsNullOrEmpty(tagXPath) Then
                        If Not String.IsNullOrEmpty(parentXpath) Then
                            ' Tag XPaths are relative to the prefix: parent "Root/Item[2]" and tag
                            ' "Name" give "Root/Item[2]/Name".
                            tagXPath = parentXpath + "/" + tagXPath
                        End If

                        Dim xe As XElement = rootElement.XPathSelectElement(tagXPath)
                        ' Only the first matching element is used; a missing or empty node leaves
                        ' the property as it was.
                        If xe IsNot Nothing AndAlso Not String.IsNullOrEmpty(xe.Value) Then
                            Dim rVal As String = xe.Value

                            '"Remove"の処理
                            Dim pRemove As String = GetAttributeValue(tagElement, "Remove")
                            If Not String.IsNullOrEmpty(pRemove) Then
                                ' Remove is a comma-separated list of substrings stripped from the
                                ' first value only, e.g. Remove "-,/" turns "12-34/5" into
                                ' "12345".
                                For Each rStr As String In pRemove.Split(","c)
                                    rVal = rVal.Replace(rStr, String.Empty)
                                Next
                            End If

                            ' Only String, Integer?, Decimal?, Boolean? and DateTime? properties
                            ' receive a value here; other types are left unset.
                            If pInfo.PropertyType Is GetType(String) Then
                                Dim pType As String = GetAttributeValue(tagElement, "Type")

                                ' Merge appends the text found at XPath1, under the same prefix,
                                ' after a full-width space; Remove is not applied to that second
                                ' text.
                                If pType = "Merge" Then
                                    Dim pXPath2 As String = GetAttributeValue(tagElement, "XPath1")
                                    If Not String.IsNullOrEmpty(parentXpath) Then
                                        pXPath2 = parentXpath + "/" + pXPath2
                                    End If

                                    Dim xe2 As XElement = rootElement.XPathSelectElement(pXPath2)
                                    If xe2 IsNot Nothing AndAlso Not String.IsNullOrEmpty(xe2.Value) Then
                                        rVal = rVal + "　" + xe2.Value
                                    End If
                                ElseIf pType = "CombinedPoint" Then
                                    ' CombinedPoint drops the node's own text and joins its child
                                    ' elements' texts with "、", so children A, B, C give "A、B、C";
                                    ' an empty first child vanishes because rVal is still empty
                                    ' when the next child is checked.
                                    rVal = String.Empty
                                    For Each n As XElement In xe.Elements
                                        If String.IsNullOrEmpty(rVal) Then
                                            rVal = n.Value
                                        Else
                                            rVal = rVal + "、" + n.Value
                                        End If
                                    Next
                                End If
                                ' Bare line feeds are turned into Environment.NewLine breaks
                                ' before storing.
                                rVal = rVal.Replace(vbLf, Environment.NewLine)
                                pInfo.SetValue(entity, rVal, Nothing)

                            ElseIf pInfo.PropertyType Is GetType(Integer?) Then
                                Dim pVal3 As Integer? = ValInt(rVal)
                                pInfo.SetValue(entity, pVal3, Nothing)
                            ElseIf pInfo.PropertyType Is GetType(Decimal?) Then
                                Dim pVal4 As Decimal? = ValDecimal(rVal)
                                Dim pMultiplied As String = GetAttributeValue(tagElement, "Multiplied")
                                If Not String.IsNullOrEmpty(pMultiplied) AndAlso pVal4.HasValue Then
                                    ' Multiplied scales a parsed number, e.g. "12.5" with
                                    ' Multiplied "100" stores 1250.
                                    pVal4 = pVal4 * Convert.ToDecimal(pMultiplied)
                                End If
                                pInfo.SetValue(entity, pVal4, Nothing)
                            ElseIf pInfo.PropertyType Is GetType(Boolean?) Then
                                'プロパティ名と"1"、"有"などが一致する場合
                                Dim hasName As Boolean? = Nothing
                                ' With child elements, the result is True if any non-empty child
                                ' text equals the property name or the AltName attribute,
                                ' otherwise False, never Nothing.
                                If xe.HasElements Then
                                    hasName = False
                                    For Each subNode As XElement In xe.Elements.Where(Function(n) Not String.IsNullOrEmpty(n.Value))
                                        If pInfo.Name = subNode.Value OrElse GetAttributeValue(tagElement, "AltName") = subNode.Value Then
                                            hasName = True
                                            Exit For
                                        End If
                                    Next
                                Else
                                    ' Without children, "1", "有", the property name or AltName
                                    ' give True, "0" or "無" give False, and any other text stores
                                    ' Nothing, replacing an earlier value.
                                    Select Case rVal
                                        Case "1", "有",
                                             pInfo.Name,
                                             GetAttributeValue(tagElement, "AltName")
                                            hasName = True
                                        Case "0", "無"
                                            hasName = False
                                    End Select
                                End If
                                pInfo.SetValue(entity, hasName, Nothing)
                            ElseIf pInfo.PropertyType Is GetType(DateTime?) Then
                                Dim pVal2 As DateTime? = Nothing
                                ' DateTime.MinValue from ValDate is treated as unparsable and
                                ' stored as Nothing.
                                If ValDate(rVal) <> DateTime.MinValue Then
                                    pVal2 = ValDate(rVal)
                                End If
                                pInfo.SetValue(entity, pVal2, Nothing)
                            End If
                        End If
                    End If

                    If TypeOf pValue Is IList Then
                        'Listの場合はListに追加していく。
                        CType(pValue, IList).Clear()
                        TypeListToEntityWithDefine_申プロ(rootElement, CType(pValue, IList), tagElement, parentXpath)

                    ElseIf TypeOf pValue Is Object Then
                        ' A child object whose tag has no XPath is read under the parent's prefix;
                        ' any other non-Nothing value, such as a String, also recurses and changes
                        ' nothing unless CALMETRO.Entity has a class of its type name.
                        If Not String.IsNullOrEmpty(parentXpath) AndAlso String.IsNullOrEmpty(tagXPath) Then
                            tagXPath = parentXpath
                        End If
                        ReadXmlWithDefine_申プロ(pValue, rootElement, tagElement, tagXPath)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Refills the list with one new item per node matching the template's XPath; does nothing
    ''' unless both the data root and the template have child elements.
    ''' </summary>
    Private Sub TypeListToEntityWithDefine_申プロ(ByVal rootElement As XElement, ByVal list As IList, ByVal tempElement As XElement, ByVal parentXpath As String)
        If rootElement.Elements.Count <> 0 AndAlso tempElement.Elements.Count <> 0 Then
            ' The item type comes from the type name text, so "List(Of X)" becomes "X". Only a
            ' List(Of T) with T in CALMETRO.Entity loads.
            Dim olistType As Type = Type.GetType("CALMETRO.Entity." + TypeName(list).Replace("List(Of ", "").Replace(")", ""))
            If olistType IsNot Nothing Then
                Dim xpath As String = GetAttributeValue(tempElement, "XPath")
                If Not String.IsNullOrEmpty(xpath) Then
                    If Not String.IsNullOrEmpty(parentXpath) Then
                        xpath = parentXpath + "/" + xpath
                    End If
                    If rootElement.XPathSelectElements(xpath) IsNot Nothing Then

                        ' MultiLoop nests two levels: outer nodes at XPath, inner nodes at XPath1
                        ' relative to each outer one, one item per inner node; without XPath1 the
                        ' single-level branch runs instead.
                        If GetAttributeValue(tempElement, "Type") = "MultiLoop" AndAlso Not String.IsNullOrEmpty(GetAttributeValue(tempElement, "XPath1")) Then
                            '多重では項目名を表すXpathも必要。
                            Dim xpath_in As String = GetAttributeValue(tempElement, "XPath1")

                            Dim k_cnt As Integer = 1
                            Dim l_cnt As Integer = 1

                            For Each xe_k As XElement In rootElement.XPathSelectElements(xpath)
                                For Each xe_l As XElement In xe_k.XPathSelectElements(xpath_in)

                                    '定義に基いて全てのタグを取得する。
                                    Dim entityList As Object = olistType.GetConstructor(New Type() {}).Invoke(Nothing)
                                    ' Items are described by the template's first child, read
                                    ' against the same root with a positional prefix, e.g. XPath
                                    ' "Bldg/Floor" and XPath1 "Room" give "Bldg/Floor[1]/Room[2]"
                                    ' for the second inner node of the first outer node.
                                    ReadXmlWithDefine_申プロ(entityList, rootElement, tempElement.Elements.First, xpath + "[" & k_cnt & "]" + "/" + xpath_in + "[" & l_cnt & "]")

                                    list.Add(entityList)

                                    l_cnt = l_cnt + 1
                                Next
                                k_cnt = k_cnt + 1
                                ' Inner position restarts at 1 for each outer node.
                                l_cnt = 1
                            Next
                        Else
                            'Listのロード
                            Dim pos As Integer = 1
                            For Each xe As XElement In rootElement.XPathSelectElements(xpath)

                                '定義に基いて全てのタグを取得する。
                                Dim entityList As Object = olistType.GetConstructor(New Type() {}).Invoke(Nothing)
                                ' Positions count from 1 in XPath, so the third matching node is
                                ' read under "xpath[3]".
                                ReadXmlWithDefine_申プロ(entityList, rootElement, tempElement.Elements.First, xpath + "[" & pos & "]")

                                list.Add(entityList)

                                pos = pos + 1
                            Next
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
