' Checks an application XML tree against a definition XML document and collects one error line per
' failed rule. The definition is chosen by 区分 and 申請書種別, and each data element is paired with the
' definition element at the same slash path. The attributes of that definition element say which
' checks run: data type, byte limit, row count, digits, text rules, required and group. Validate
' is the entry point. For CreateDocument it first prunes elements by their Output attributes, then
' walks the tree recursively, building a readable address for each element and appending messages
' to one shared builder. The checkBothFlag field carries state from ShouldValidate to the checks
' that follow for the same element.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports System.Xml.XPath
Public Class ValidateManager
    ''' <summary>
    ''' Every non-empty message is appended here for the life of the instance, and Validate returns
    ''' this same builder; nothing clears it, so a second Validate call adds to the first call's
    ''' text.
    ''' </summary>
    Private _messages As New StringBuilder
    Private _eventType As EventType
    ''' <summary>
    ''' Stays Nothing if the definition file is missing when the constructor runs; the Define
    ''' property can replace it later.
    ''' </summary>
    Private _define As XDocument
    ''' <summary>
    ''' Kept only to be passed to ObsoleteManager.ConvertItemName when a display address is built.
    ''' </summary>
    Private _申請区分, _区分, _申請書種別 As Integer
    

    ''' <summary>
    ''' Copies the three codes from the entity and loads the definition document that matches its 区分
    ''' and 申請書種別.
    ''' </summary>
    Public Sub New(eventType As EventType, baseInfo As Entity.申請書_基本情報)
        _eventType = eventType

        _申請区分 = baseInfo.申請区分
        _区分 = baseInfo.区分
        _申請書種別 = baseInfo.申請書種別
        
        LoadDefineFile(baseInfo)
    End Sub

    ''' <summary>
    ''' Does the same as the entity constructor, but takes the three codes as separate values.
    ''' </summary>
    Public Sub New(eventType As EventType, 申請区分 As Integer, 区分 As Integer, 申請書種別 As Integer)
        _eventType = eventType

        _申請区分 = 申請区分
        _区分 = 区分
        _申請書種別 = 申請書種別

        LoadDefineFile(区分, 申請書種別)
    End Sub

    ''' <summary>
    ''' Gives the caption for the missing-file dialog; Print has no case here, so it gets an empty
    ''' caption.
    ''' </summary>
    Private Function CreateCaption() As String
        Select Case _eventType
            Case EventType.Normal
                Return "整合性チェック"
            Case EventType.CreateDocument
                Return "申請ファイル作成"
            Case Else
                Return String.Empty
        End Select
    End Function

    Private Sub LoadDefineFile(baseInfo As Entity.申請書_基本情報)
        LoadDefineFile(baseInfo.区分, baseInfo.申請書種別)
    End Sub

    ''' <summary>
    ''' AppSettings.GetTemplateFilePath takes 申請書種別 first and 区分 second. A missing file shows an
    ''' error dialog and returns without throwing, so _define keeps its previous value.
    ''' </summary>
    Private Sub LoadDefineFile(区分 As Integer, 申請書種別 As Integer)
        Dim fileName = AppSettings.GetTemplateFilePath(申請書種別, 区分)
        If Not System.IO.File.Exists(fileName) Then
            MessageBox.Show(String.Format("{0}が存在しません。", "申請書定義ファイル"), CreateCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        _define = XDocument.Load(fileName)
    End Sub

    Public Property Define() As XDocument
        Get
            Return _define
        End Get
        Set(value As XDocument)
            _define = value
        End Set
    End Property

    ''' <summary>
    ''' Check functions return String.Empty to mean the check passed; this filter drops those
    ''' results, so each appended line is a real error.
    ''' </summary>
    Private Sub AppendMessage(msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            _messages.AppendLine(msg)
        End If
    End Sub

    ''' <summary>
    ''' Changes the caller's tree in place before checking it. For CreateDocument, a top-level child
    ''' is kept only when its definition has Output "True" and OutputCheck is not "False", so
    ''' children with no definition are dropped. Inside each kept child, direct children marked
    ''' Output "False" or OutputCheck "False" are removed. Example: root children A (Output=True)
    ''' and B (no Output) leave only A.
    ''' </summary>
    Public Function Validate(rootElement As XElement) As StringBuilder
        If _eventType = EventType.CreateDocument Then
            Dim elements As New List(Of XElement)
            For Each element As XElement In rootElement.Elements()
                Dim ve As New ValidateElement(element, _define)
                If ve.Output = "True" AndAlso ve.OutputCheck <> "False" Then
                    ' Extensions.Remove copies the matched nodes to a list before removing them,
                    ' so filtering and removing in one statement does not break the enumeration.
                    ve.Element.Elements.Where(Function(e) (New ValidateElement(e, _define)).Output = "False" _
                                                  OrElse (New ValidateElement(e, _define)).OutputCheck = "False").Remove()
                    elements.Add(ve.Element)
                End If
            Next

            ' The survivors were collected first and are put back in their original order after
            ' all children are cleared.
            rootElement.RemoveAll()
            rootElement.Add(elements)
        End If

        CheckElementValue(rootElement)

        Return _messages
    End Function

    ''' <summary>
    ''' Reset for each element in CheckElementValue and set by ShouldValidate when a related item
    ''' equals BothValue. While it is set, ValidateRequire and ValidateGroup report values that are
    ''' present instead of values that are missing, and the element's children are not visited.
    ''' </summary>
    Private checkBothFlag As Boolean = False

    ''' <summary>
    ''' The required argument says whether the parent is in scope for required checks. ShouldCheck
    ''' keeps the incoming value so it can be restored for each sibling. When the incoming value is
    ''' False, ShouldValidate is never called in that subtree. Elements without a definition are
    ''' skipped together with all their children.
    ''' </summary>
    Private Sub CheckElementValue(rootElement As XElement, Optional required As Boolean = True)
        Dim ShouldCheck = required
        For Each element As XElement In rootElement.Elements()
            checkBothFlag = False
            Dim ve As New ValidateElement(element, _define)
            If ve.Define Is Nothing Then Continue For

            ' Once required becomes False it is passed down unchanged, so the whole subtree skips
            ' required and group checks.
            If required Then
                required = ShouldValidate(ve)
            End If

            ' These two sections are reordered and rebuilt before the recursion below, so their
            ' children are checked and addressed in sorted order.
            If element.Name.LocalName = "第四面" AndAlso element.Parent.Name.LocalName = "確認申請書_建築物" Then
                Dim elements As List(Of XElement) = SortBuild(element)
                element.RemoveAll()
                element.Add(elements)
            ElseIf element.Name.LocalName = "第五面" AndAlso element.Parent.Name.LocalName = "確認申請書_建築物" Then
                Dim elements As List(Of XElement) = SortFloor(element)
                element.RemoveAll()
                element.Add(elements)

            End If

            ' Computed once for each element and used in every message produced for it.
            ve.Address = CreateElementAddress(ve)
            ' The format checks run whether or not the element is in scope for required checks;
            ' each one runs only when its attribute is present in the definition.
            If ve.DataType <> String.Empty Then
                AppendMessage(ValidateDataType(ve))
            End If
            If ve.MaxByte IsNot String.Empty Then
                AppendMessage(ValidateMaxBytes(ve))
            End If
            If ve.RowLength IsNot String.Empty Then
                AppendMessage(ValidateRowCount(ve))
            End If
            If ve.Digit IsNot String.Empty Then
                AppendMessage(ValidateDigit(ve))
            End If
            If ve.RegexType IsNot String.Empty Then
                AppendMessage(ValidateRegex(ve))
            End If
            ' An empty FunctionRequired applies to Normal and CreateDocument, "Print" applies only
            ' to Print, and "Output" applies only to CreateDocument. Example:
            ' FunctionRequired="Print" during a Normal check skips both the required check and the
            ' group check.
            If required Then
                If (_eventType <> EventType.Print AndAlso String.IsNullOrEmpty(ve.FunctionRequired)) _
                        OrElse (ve.FunctionRequired = "Print" AndAlso _eventType = EventType.Print) _
                        OrElse (ve.FunctionRequired = "Output" AndAlso _eventType = EventType.CreateDocument) Then

                    If ShouldRequiredCheck(ve) Then
                        AppendMessage(ValidateRequire(ve))
                    End If

                    If Not String.IsNullOrEmpty(ve.CheckGroup) Then
                        AppendMessage(ValidateGroup(ve))
                    End If
                End If

            End If

            ' When the both-value mode is set, the element's children are not checked at all.
            If Not checkBothFlag Then
                If element.HasElements Then
                    CheckElementValue(element, required)
                End If
            End If

            ' ShouldValidate may have set required to False for this element, so it is set back to
            ' True for the next sibling when the caller passed True.
            If ShouldCheck Then
                required = True
            End If

        Next
    End Sub
    ''' <summary>
    ''' Orders the buildings by the numeric value of 番号, so "10" comes after "2" and not before it
    ''' as it would in string order. The caller puts the list back into the element.
    ''' </summary>
    Private Function SortBuild(element As XElement) As List(Of XElement)
        Dim elements As New List(Of XElement)
        Dim es = From db In element.Elements Order By ValInt(db.Elements("番号").Value) Select db
        For Each e As XElement In es
            elements.Add(e)
        Next
        Return elements
    End Function

    ''' <summary>
    ''' For each building under the sibling 第四面, in that section's current order, and then for each
    ''' floor type in the order P, F, B, M, selects the floors whose 棟番号 matches the building's 番号.
    ''' Floors matching no building, or with another 階種別, are not returned, so the caller's
    ''' RemoveAll drops them.
    ''' </summary>
    Private Function SortFloor(element As XElement) As List(Of XElement)
        Dim elements As New List(Of XElement)
        Dim floor() As String = {"P", "F", "B", "M"}

        For Each db In element.Parent.Element("第四面").Elements
            For Each type In floor
                Dim es As IEnumerable(Of XElement) = From q In element.Elements Where q.Elements("棟番号").Value = db.Elements("番号").Value AndAlso q.Elements("階種別").Value = type Order By q.Elements("番号").Value Select q
                If type = "P" OrElse type = "F" Then
                    ' In VB query syntax Descending applies only to the last key, so here the
                    ' floor number is sorted in descending order. The number is taken before "～"
                    ' with the type letter removed: "F2～3" gives 2, so F floors 1, 2, 3 come out
                    ' as 3, 2, 1, while B floors stay in ascending order.
                    es = From d In es Order By ValInt(d.Elements("棟番号").Value), ValInt(d.Elements("番号").Value.Split("～")(0).Replace(type, String.Empty)) Descending
                Else
                    es = From d In es Order By ValInt(d.Elements("棟番号").Value), ValInt(d.Elements("番号").Value.Split("～")(0).Replace(type, String.Empty))
                End If

                For Each e In es
                    elements.Add(e)
                Next

            Next
        Next

        Return elements
    End Function


    ''' <summary>
    ''' Builds the address shown in messages. It climbs the definition tree from the element until
    ''' it reaches a level whose parent has DataType "List", and moves the data element up in step.
    ''' Each level climbed is cut off the path and its name is stored. The list item found this way
    ''' gets an identifier appended, and then the stored names are added back. Example: the path
    ''' 申請書/X/建築物別概要/Y/Z, with X marked List, gives X/建築物別概要[棟2]/Y/Z.
    ''' </summary>
    Private Function CreateElementAddress(ve As ValidateElement) As String
        Dim viewAddress As String = ve.Path
        Dim floorList As List(Of String) = New List(Of String)
        Dim defineParent As XElement = ve.Define

        Dim currentElement As XElement = ve.Element
        ' GetAttributeValue returns empty for a missing parent, so the loop also runs at the root;
        ' there the Nothing check ends it with no List ancestor.
        While GetAttributeValue(defineParent.Parent, "DataType") <> "List"

            If defineParent.Parent Is Nothing Then
                defineParent = Nothing
                Exit While
            Else
                ' The path and the definition tree have the same shape, so removing the name
                ' length plus one character for the slash drops exactly the current level.
                viewAddress = viewAddress.Substring(0, viewAddress.Length - (defineParent.Name.LocalName.Length + 1))
                floorList.Add("/" + defineParent.Name.LocalName)

                defineParent = defineParent.Parent
                currentElement = currentElement.Parent
            End If

        End While

        ' The "申請書/" prefix is four characters, which is why Substring(4) is used to remove it.
        If defineParent IsNot Nothing Then
            If viewAddress.Substring(0, 4) = "申請書/" Then
                viewAddress = viewAddress.Substring(4)
            End If

            ' A floor-summary item is labelled with both its building and its floor type plus
            ' number, for example [棟1][F2]. The two ceiling items also get "/天井" before the stored
            ' names.
            If currentElement.Name.LocalName = "建築物の階別概要" Then
                viewAddress = viewAddress + "[棟" + currentElement.Element("棟番号").Value + "]"
                viewAddress = viewAddress + "[" + currentElement.Element("階種別").Value + currentElement.Element("番号").Value + "]"

                If ve.Element.Name.LocalName = "居室の天井の高さ" OrElse ve.Element.Name.LocalName = "建築基準法施行令第39条第3項に規定する特定天井" Then
                    viewAddress = viewAddress & "/天井"
                End If

            ElseIf currentElement.Name.LocalName = "階" Then

                ' For a 階 item, the walk continues up to 建築物別概要 and stores those level names too.
                ' The name directly under the building, which is stored last, is appended after
                ' [棟n]. Then that stored entry is replaced by [type+number], so the floor label
                ' appears after it. Example: .../建築物別概要[棟1]/A[F2]/B/階/item.
                Dim buildingElement = currentElement
                While buildingElement.Name.LocalName <> "建築物別概要"

                    viewAddress = viewAddress.Substring(0, viewAddress.Length - (buildingElement.Name.LocalName.Length + 1))
                    floorList.Add("/" + buildingElement.Name.LocalName)

                    buildingElement = buildingElement.Parent
                End While


                If buildingElement.Element("番号") IsNot Nothing AndAlso Not String.IsNullOrEmpty(buildingElement.Element("番号").Value) Then
                    viewAddress = viewAddress + "[棟" + buildingElement.Element("番号").Value + "]" + floorList(floorList.Count - 1)
                End If
                ' This replacement happens even when the building has no 番号, so in that case the
                ' outermost stored level name does not appear in the address.
                floorList(floorList.Count - 1) = "[" + currentElement.Element("階種別").Value + currentElement.Element("番号").Value + "]"

            ElseIf currentElement.Name.LocalName = "建築物独立部分別概要" Then
                ' An independent-part item is labelled with its building and its own number, for
                ' example [棟1](2).
                viewAddress = viewAddress + String.Format("[棟{0}]", currentElement.Element("棟番号").Value)
                viewAddress = viewAddress + String.Format("({0})", currentElement.Element("番号").Value)
            Else
                If currentElement.Element("番号") IsNot Nothing AndAlso Not String.IsNullOrEmpty(GetAttributeValue(defineParent.Element("番号"), "Alternative")) Then
                    Dim value As String = currentElement.XPathSelectElement(GetAttributeValue(defineParent.Element("番号"), "Alternative")).Value
                    viewAddress = viewAddress + "/" + value
                ElseIf currentElement.Element("番号") IsNot Nothing AndAlso Not String.IsNullOrEmpty(currentElement.Element("番号").Value) Then
                    If currentElement.Name.LocalName = "建築物別概要" Then
                        viewAddress = viewAddress + "[棟" + currentElement.Element("番号").Value + "]"
                    Else
                        viewAddress = viewAddress + "(" + currentElement.Element("番号").Value + ")"
                    End If
                End If
            End If

            ' The names were stored from the innermost level outward, so they are added back in
            ' reverse to restore the original order.
            For index = floorList.Count - 1 To 0 Step -1
                viewAddress += floorList(index)
            Next
        Else
            ' With no List ancestor, the element's full path without the "申請書/" prefix becomes the
            ' address.
            If ve.Path.Substring(0, 4) = "申請書/" Then
                viewAddress = ve.Path.Substring(4)
            End If
        End If


        viewAddress = ObsoleteManager.ConvertItemName(_申請区分, _区分, _申請書種別, viewAddress)

        Return viewAddress

    End Function

    ''' <summary>
    ''' Returns an empty string for a missing element or attribute, so callers can compare results
    ''' to strings without null checks. Every ValidateElement property relies on this when no
    ''' definition was found.
    ''' </summary>
    Private Shared Function GetAttributeValue(ByVal element As XElement, ByVal attributeName As String) As String
        If element Is Nothing Then Return String.Empty

        Dim att As XAttribute = element.Attribute(attributeName)
        If att Is Nothing Then
            Return String.Empty
        Else
            Return att.Value
        End If
    End Function

    ''' <summary>
    ''' Pairs a data element with its slash path from the document root, root name included, and
    ''' with the definition element found by running that path as XPath against the definition
    ''' document. An XPath without indexes selects the first match, so all repeated items share one
    ''' definition element. The attribute properties read the definition each time they are
    ''' accessed.
    ''' </summary>
    Private Class ValidateElement
        Public Sub New(element As XElement, templateDoc As XDocument)
            Me.Element = element
            Dim current As XElement = element
            Dim tmpPath As String = current.Name.LocalName
            Dim hasParent As Boolean = True
            ' Climbs to the root, putting each ancestor name in front. Example: Z under X under
            ' 申請書 gives "申請書/X/Z".
            Do While hasParent = True
                Dim xep As XElement = current.Parent
                If xep Is Nothing Then
                    hasParent = False
                    Exit Do
                End If
                current = current.Parent
                tmpPath = current.Name.LocalName + "/" + tmpPath

            Loop

            Me.Path = tmpPath

            ' Nothing when the definition has no such path; every attribute property then returns
            ' an empty string.
            Me.Define = templateDoc.XPathSelectElement(Me.Path)
        End Sub

        Public ReadOnly Property Output As String
            Get
                Return GetAttributeValue(Define, "Output")
            End Get
        End Property
        Public ReadOnly Property OutputCheck As String
            Get
                Return GetAttributeValue(Define, "OutputCheck")
            End Get
        End Property
        Public ReadOnly Property DataType As String
            Get
                Return GetAttributeValue(Define, "DataType")
            End Get
        End Property

        Public ReadOnly Property MaxByte As String
            Get
                Return GetAttributeValue(Define, "MaxBytes")
            End Get
        End Property
        Public ReadOnly Property LineLength As String
            Get
                Return GetAttributeValue(Define, "LineLength")
            End Get
        End Property
        Public ReadOnly Property RowLength As String
            Get
                Return GetAttributeValue(Define, "RowLength")
            End Get
        End Property
        Public ReadOnly Property FormatAtt As String
            Get
                Return GetAttributeValue(Define, "Format")
            End Get
        End Property
        Public ReadOnly Property Digit As String
            Get
                Return GetAttributeValue(Define, "Digit")
            End Get
        End Property

        Public ReadOnly Property RegexType As String
            Get
                Return GetAttributeValue(Define, "RegexType")
            End Get
        End Property

        Public ReadOnly Property Required As String
            Get
                Return GetAttributeValue(Define, "Required")
            End Get
        End Property
        Public ReadOnly Property RequiredType As String
            Get
                Return GetAttributeValue(Define, "RequiredType")
            End Get
        End Property
        Public ReadOnly Property RequiredItem As String
            Get
                Return GetAttributeValue(Define, "RequiredItem")
            End Get
        End Property
        Public ReadOnly Property RequiredValue As String
            Get
                Return GetAttributeValue(Define, "RequiredValue")
            End Get
        End Property
        Public ReadOnly Property BothValue As String
            Get
                Return GetAttributeValue(Define, "BothValue")
            End Get
        End Property
        Public ReadOnly Property RequiredItemType As String
            Get
                Return GetAttributeValue(Define, "RequiredItemType")
            End Get
        End Property
        Public ReadOnly Property RequiredItemPath As String
            Get
                Return GetAttributeValue(Define, "RequiredItemPath")
            End Get
        End Property
        Public ReadOnly Property RequiredTarget As String
            Get
                Return GetAttributeValue(Define, "RequiredTarget")
            End Get
        End Property

        Public ReadOnly Property InputGroup As String
            Get
                Return GetAttributeValue(Define, "InputGroup")
            End Get
        End Property
        Public ReadOnly Property Check As String
            Get
                Return GetAttributeValue(Define, "Check")
            End Get
        End Property
        Public ReadOnly Property FunctionRequired As String
            Get
                Return GetAttributeValue(Define, "FunctionRequired")
            End Get
        End Property

        Public ReadOnly Property CheckGroup As String
            Get
                Return GetAttributeValue(Define, "CheckGroup")
            End Get
        End Property
        Public ReadOnly Property GroupMaster As String
            Get
                Return GetAttributeValue(Define, "GroupMaster")
            End Get
        End Property
        Public ReadOnly Property ExceptionItem As String
            Get
                Return GetAttributeValue(Define, "ExceptionItem")
            End Get
        End Property
        Public ReadOnly Property ExceptionValue As String
            Get
                Return GetAttributeValue(Define, "ExceptionValue")
            End Get
        End Property
        ''' <summary>
        ''' The value is stored on this wrapper only. Because an empty cache is refilled from the
        ''' definition, setting it to an empty string brings back the attribute value.
        ''' </summary>
        Private _inputTrigger As String = String.Empty
        Public Property InputTrigger As String
            Get
                If String.IsNullOrEmpty(_inputTrigger) Then
                    _inputTrigger = GetAttributeValue(Define, "InputTrigger")
                End If
                Return _inputTrigger
            End Get
            Set(value As String)
                _inputTrigger = value
            End Set
        End Property
        Public ReadOnly Property TriggerKey As String
            Get
                Return GetAttributeValue(Define, "TriggerKey")
            End Get
        End Property
        Public ReadOnly Property TriggerValue As String
            Get
                Return GetAttributeValue(Define, "TriggerValue")
            End Get
        End Property
        Public ReadOnly Property FullCheck As String
            Get
                Return GetAttributeValue(Define, "FullCheck")
            End Get
        End Property

        Public ReadOnly Property LeastOneMatch As String
            Get
                Return GetAttributeValue(Define, "LeastOneMatch")
            End Get
        End Property

        Public ReadOnly Property LeastOneMatchValue As String
            Get
                Return GetAttributeValue(Define, "LeastOneMatchValue")
            End Get
        End Property

        Public Property Element As XElement
        Public Property Path As String
        Public Property Define As XElement
        Public Property Address As String
    End Class

    ''' <summary>
    ''' The event type chooses the dialog caption, whether output pruning runs, and which
    ''' FunctionRequired values apply.
    ''' </summary>
    Public Enum EventType
        Normal
        Print
        CreateDocument
    End Enum

    ''' <summary>
    ''' Decides whether required and group checks apply to the element and its subtree. It runs in
    ''' stages: FullCheck, RequiredItem, LeastOneMatch, floor rules and the CreateDocument Output
    ''' override. Each stage can overwrite the result of the stages before it. It also sets
    ''' checkBothFlag as a side effect.
    ''' </summary>
    Private Function ShouldValidate(ve As ValidateElement) As Boolean
        Dim result As Boolean = True
        If _eventType <> EventType.Print Then
            ' The result is True only when some descendant-or-self counts as entered. To count,
            ' its definition, found by the first definition element with the same name, must not
            ' have FullCheck "False" or a Check value. Its value must also be non-empty and its
            ' DataType must be present, not List, and not Boolean with "0". An empty subtree gives
            ' False.
            If ve.RequiredType = "FullCheck" Then
                Dim check As Boolean = False
                For Each element In ve.Element.DescendantsAndSelf()
                    Dim ignookeFlg = True
                    If GetAttributeValue(ve.Define.DescendantsAndSelf(element.Name).FirstOrDefault(), "FullCheck") <> "False" Then
                        Dim chk = ve.Define.DescendantsAndSelf(element.Name).Attributes("Check").FirstOrDefault()
                        If chk IsNot Nothing Then
                            If Not String.IsNullOrEmpty(chk.Value) Then
                                ignookeFlg = False
                            End If
                        End If

                        If ignookeFlg AndAlso Not String.IsNullOrEmpty(element.Value) Then
                            Dim chk2 = ve.Define.DescendantsAndSelf(element.Name).Attributes("DataType").FirstOrDefault()
                            If chk2 Is Nothing OrElse chk2.Value = "List" OrElse (chk2.Value = "Boolean" AndAlso element.Value = "0") Then
                                check = False
                            Else
                                check = True
                                Exit For
                            End If
                        End If
                    End If
                Next

                result = check
            End If
        End If

        ' Item names and values are split on "^" and paired by position. A name that appears twice
        ' makes Dictionary.Add throw, and fewer values than names makes the index fail. The first
        ' pair that is not satisfied sets False and ends the loop.
        If ve.RequiredItem IsNot String.Empty Then
            Dim reqItem As New Dictionary(Of String, String)
            For index = 0 To ve.RequiredItem.Split("^").Count - 1
                reqItem.Add(ve.RequiredItem.Split("^")(index), ve.RequiredValue.Split("^")(index))
            Next

            For Each dic In reqItem

                Dim elm As XElement = Nothing

                ' Brother searches under the parent and GrandBrother under the grandparent, each
                ' taking the first descendant with that name. Any other value searches the whole
                ' document with "//name".
                Select Case GetAttributeValue(ve.Define, "RequiredItemPath")
                    Case "Brother"
                        elm = ve.Element.Parent.Descendants(dic.Key).FirstOrDefault()

                    Case "GrandBrother"
                        elm = ve.Element.Parent.Parent.Descendants(dic.Key).FirstOrDefault()

                    Case Else
                        elm = ve.Element.Document.Root.XPathSelectElement("//" + dic.Key)

                End Select

                ' A pair is satisfied when the value is in a comma list, differs from "!x", is
                ' non-empty for "Input", or is empty for "Empty". Example: RequiredItem "A^B" with
                ' RequiredValue "1,2^!3" passes for A=2 and fails for B=3.
                Dim arrRequriedValue() As String = dic.Value.Split(",")
                Dim elmValue As String = If(elm Is Nothing, String.Empty, elm.Value)

                If Not String.IsNullOrEmpty(elmValue) AndAlso Array.IndexOf(arrRequriedValue, elmValue) >= 0 Then
                    result = True
                ElseIf dic.Value.StartsWith("!") AndAlso dic.Value.Length >= 2 AndAlso elmValue <> dic.Value.Substring(1) Then
                    result = True
                ElseIf dic.Value = "Input" AndAlso Not String.IsNullOrEmpty(elmValue) Then
                    result = True
                ElseIf dic.Value = "Empty" AndAlso String.IsNullOrEmpty(elmValue) Then
                    result = True
                ElseIf Not String.IsNullOrEmpty(elmValue) AndAlso elmValue = ve.BothValue Then
                    result = True
                    checkBothFlag = True

                ElseIf String.IsNullOrEmpty(dic.Value) AndAlso Not String.IsNullOrEmpty(elmValue) AndAlso String.IsNullOrEmpty(ve.BothValue) Then
                    ' With an empty expected value and RequiredItemType "Check", the item counts
                    ' only if one of its descendants is a Boolean set to "1" or a non-Boolean with
                    ' a value. Any other non-empty RequiredItemType leaves the result as it was.
                    If String.IsNullOrEmpty(ve.RequiredItemType) Then
                        result = True
                    Else
                        If ve.RequiredItemType = "Check" Then
                            result = False
                            For Each check In elm.Descendants()
                                If GetAttributeValue(ve.Define.Parent.Descendants(check.Name.LocalName).FirstOrDefault(), "DataType") = "Boolean" Then
                                    If check.Value = "1" Then
                                        result = True
                                        Exit For
                                    End If
                                Else
                                    If Not String.IsNullOrEmpty(check.Value) Then
                                        result = True
                                        Exit For
                                    End If
                                End If
                            Next
                        End If

                    End If


                Else
                    result = False
                    Exit For
                End If
            Next

        End If


        ' Starts from False, and the lookup rules are the same as for RequiredItem. It becomes
        ' True if any "^"-separated item equals LeastOneMatchValue, and this replaces every
        ' earlier stage's result.
        If Not String.IsNullOrEmpty(ve.LeastOneMatch) Then
            result = False
            Dim val As String = ve.LeastOneMatchValue

            For Each str As String In ve.LeastOneMatch.Split("^")
                Dim elm As XElement = Nothing

                Select Case GetAttributeValue(ve.Define, "RequiredItemPath")
                    Case "Brother"
                        elm = ve.Element.Parent.Descendants(str).FirstOrDefault()

                    Case "GrandBrother"
                        elm = ve.Element.Parent.Parent.Descendants(str).FirstOrDefault()

                    Case Else
                        elm = ve.Element.Document.Root.XPathSelectElement("//" + str)

                End Select

                If elm IsNot Nothing AndAlso elm.Value = val Then
                    result = True
                    Exit For
                End If
            Next


        End If

        ' Floor items find their building in 第四面 and the matching floor record under 床面積/階別/階. A
        ' matching floor whose 統合 is "1" is excluded from required checks.
        If ve.Define.Parent.Name.LocalName = "建築物の階別概要" OrElse ve.Define.Parent.Name.LocalName = "階" Then
            Dim 棟番号 As String = String.Empty
            Dim 階番号 As String = String.Empty
            Dim kaikashu As String = String.Empty

            If ve.Element.Parent.Element("棟番号") IsNot Nothing Then
                棟番号 = ve.Element.Parent.Element("棟番号").Value
            End If

            階番号 = ve.Element.Parent.Element("番号").Value
            kaikashu = ve.Element.Parent.Element("階種別").Value

            Dim parentTou As XElement = ve.Element

            ' The walk stops at 確認申請書_建築物. If it passes through a 建築物別概要 on the way, that
            ' building's 番号 replaces the 棟番号 taken from the parent.
            While parentTou.Name.LocalName <> "確認申請書_建築物"
                If parentTou.Name.LocalName = "建築物別概要" Then
                    棟番号 = parentTou.Element("番号").Value
                End If
                parentTou = parentTou.Parent

            End While

            Dim query = From q In parentTou.Elements("第四面").Elements("建築物別概要") Where q.Elements("番号").Value = 棟番号

            Dim sakuin As XElement = query.Select(Function(db) db).FirstOrDefault()
            Dim qTu = sakuin.Elements("床面積").Elements("階別").Elements("階")
            Dim total = From q In sakuin.Elements("床面積").Elements("階別").Elements("階") Where q.Elements("番号").Value = 階番号 AndAlso q.Elements("階種別").Value = kaikashu

            If (From q In total Select q.Elements("統合").Value).FirstOrDefault() = "1" Then
                result = False
            End If

            ' Marks one floor per building. It is the P floor whose number equals the P count;
            ' with no P floors, the F floor whose number equals the F count; with neither, B1;
            ' with no P, F or B floors, M1. Example: floors F1 to F3 and no P mark F3.
            Dim isOnePai As Boolean = False
            Dim floorPCount = qTu.Where(Function(p) p.Elements("階種別").Value = "P").Count()

            If kaikashu = "P" AndAlso ValInt(階番号) = floorPCount Then
                isOnePai = True
            End If

            Dim floorFCount = qTu.Where(Function(p) p.Elements("階種別").Value = "F").Count()

            If floorPCount = 0 AndAlso kaikashu = "F" AndAlso ValInt(階番号) = floorFCount Then
                isOnePai = True
            End If

            Dim hasFloorB As Boolean = qTu.Any(Function(p) p.Elements("階種別").Value = "B")

            If floorPCount = 0 AndAlso floorFCount = 0 AndAlso kaikashu = "B" AndAlso ValInt(階番号) = 1 Then
                isOnePai = True
            End If

            If floorPCount = 0 AndAlso floorFCount = 0 AndAlso Not hasFloorB AndAlso kaikashu = "M" AndAlso ValInt(階番号) = 1 Then
                isOnePai = True
            End If

            ' 階の高さ is not required on the marked floor, or when the building has a 当該認証型式部材の認証番号
            ' under 確認の特例.
            If ve.Element.Name.LocalName = "階の高さ" Then
                If isOnePai Then
                    result = False
                Else
                    If Not String.IsNullOrEmpty(sakuin.Elements("確認の特例").Elements("当該認証型式部材の認証番号").Value) Then
                        result = False
                    End If

                End If

            End If
        End If

        ' When a file is being created, Output "True" or "False" decides the result, and a
        ' FullCheck item without Output is excluded.
        If _eventType = EventType.CreateDocument Then
            If ve.Output = "True" Then
                result = True
            ElseIf ve.Output = "False" Then
                result = False
            ElseIf ve.RequiredType = "FullCheck" Then
                result = False
            End If

        End If

        Return result
    End Function

    ''' <summary>
    ''' DataType is resolved with Type.GetType, so only names it resolves, such as System.Int32, get
    ''' a check here; names such as List return no message. An empty value fails the Integer,
    ''' Decimal, Date and Boolean checks.
    ''' </summary>
    Private Function ValidateDataType(ve As ValidateElement) As String
        Dim msg As String = String.Empty

        If Type.GetType(ve.DataType) Is GetType(String) Then
            If TypeOf ve.Element.Value Is String Then

            Else
                msg = String.Format("{0}が{1}ではありません。", ve.Address, "String型")
            End If

        ElseIf Type.GetType(ve.DataType) Is GetType(Integer) Then
            Dim intVal As Integer
            If (Integer.TryParse(ve.Element.Value, intVal)) Then
            Else
                msg = String.Format("{0}が{1}ではありません。", ve.Address, "Integer型")
            End If

        ElseIf Type.GetType(ve.DataType) Is GetType(Decimal) Then
            Dim decVal As Decimal
            If Decimal.TryParse(ve.Element.Value, decVal) Then
            Else
                msg = String.Format("{0}が{1}ではありません。", ve.Address, "Decimal型")
            End If

        ElseIf Type.GetType(ve.DataType) Is GetType(Date) Then

            Dim datVal As Date
            ' The definition's Format attribute is used as the pattern when present, otherwise
            ' yyyyMMdd. A mismatch against a custom format adds a second line that names the
            ' format.
            If Not String.IsNullOrEmpty(ve.FormatAtt) Then
                If DateTryParseExact(ve.Element.Value, ve.FormatAtt, datVal) Then
                Else
                    msg = String.Format("{0}が{1}ではありません。", ve.Address, "Date型") + Environment.NewLine + _
                        String.Format("{0}が{1}ではありません。", ve.Address, ve.FormatAtt)
                End If
            Else
                If DateTryParseExact(ve.Element.Value, "yyyyMMdd", datVal) Then
                Else
                    msg = String.Format("{0}が{1}ではありません。", ve.Address, "Date型")
                End If
            End If

        ElseIf Type.GetType(ve.DataType) Is GetType(Boolean) Then
            If ve.Element.Value = "1" OrElse ve.Element.Value = "0" Then
            Else
                msg = String.Format("{0}が{1}ではありません。", ve.Address, "Boolean型")
            End If
        End If
        Return msg
    End Function

    ''' <summary>
    ''' Line breaks are removed before ByteCount so they do not count toward the limit.
    ''' </summary>
    Private Function ValidateMaxBytes(ve As ValidateElement) As String
        Dim msg As String = String.Empty
        If String.IsNullOrEmpty(ve.MaxByte) Then
            Return msg

        End If

        Dim bytes As Integer = ByteCount(ve.Element.Value.Replace(vbCr, String.Empty).Replace(vbLf, String.Empty).Replace(vbCrLf, String.Empty))
        ' For "ConstructionRows" the limit is the configured row count times LineLength; for
        ' example, 10 rows of 40 bytes allow 400 bytes. Otherwise MaxByte is read as a number with
        ' ValInt.
        If ve.MaxByte = "ConstructionRows" AndAlso ve.LineLength IsNot String.Empty Then

            If ve.LineLength IsNot String.Empty Then
                Dim max As Integer = AppSettings.GetConstructionRows() * ValInt(ve.LineLength)
                If bytes > max Then
                    msg = String.Format("{0}が最大{1}バイトに対して{2}バイト入力されています。", ve.Address, max, bytes)
                End If
            End If
        Else
            If bytes > ValInt(ve.MaxByte) Then
                msg = String.Format("{0}が最大{1}バイトに対して{2}バイト入力されています。", ve.Address, ve.MaxByte, bytes)
            End If
        End If

        Return msg
    End Function

    ''' <summary>
    ''' CRLF is first turned into LF so that each line break counts once, and the line count is the
    ''' number of breaks plus one. An empty value counts as one line, and "a", LF, "b", LF, "c"
    ''' counts as three.
    ''' </summary>
    Private Function ValidateRowCount(ve As ValidateElement) As String
        Dim msg As String = String.Empty
        Dim len As Integer = 1
        For Each c As Char In ve.Element.Value.Replace(vbCrLf, vbLf)
            If c = vbCr _
                OrElse c = vbLf _
                OrElse c = vbCrLf _
                OrElse c = System.Environment.NewLine Then
                len += 1
            End If
        Next

        If len > ValInt(ve.RowLength) Then
            msg = String.Format("{0}は{1}行以内で入力してください。", ve.Address, ve.RowLength)
        End If

        Return msg
    End Function

    ''' <summary>
    ''' Digit is "integer" or "integer,fraction". Each part of the value split on "." is measured
    ''' with ByteCount and compared by position. Example: Digit "3,2" with 1234.5 fails on the
    ''' integer part, and Digit "3" with 12.5 fails because it has more parts than limits, giving a
    ''' fractional limit of 0.
    ''' </summary>
    Private Function ValidateDigit(ve As ValidateElement) As String
        Dim digitArr() As String
        digitArr = Split(ve.Digit, ",")
        Dim Sosuten() As String
        Dim bytes As Integer

        Sosuten = Split(ve.Element.Value, ".")

        For tangen As Integer = 0 To Sosuten.Count - 1
            bytes = ByteCount(Sosuten(tangen))
            Sosuten(tangen) = bytes.ToString()
        Next

        For i As Integer = 0 To Sosuten.Count - 1

            If Sosuten.Length > digitArr.Length Then
                Return String.Format("{0}の入力桁数に誤りがあります。正しい桁数は整数部分{1}桁、小数点以下{2}桁です。", ve.Address, digitArr(0), "0")
            End If

            If ValInt(Sosuten(i)) > ValInt(digitArr(i)) Then
                Select Case digitArr.Length
                    Case 1
                        Return String.Format("{0}の入力桁数に誤りがあります。正しい桁数は整数{1}桁です。", ve.Address, digitArr(0))

                    Case 2
                        Return String.Format("{0}の入力桁数に誤りがあります。正しい桁数は整数部分{1}桁、小数点以下{2}桁です。", ve.Address, digitArr(0), digitArr(1))

                End Select

            End If

        Next

        Return String.Empty

    End Function

    ''' <summary>
    ''' The rule is chosen by RegexType; an unknown name passes. TellNumber accepts an empty value,
    ''' or up to 20 digits and hyphens.
    ''' </summary>
    Private Function ValidateRegex(ve As ValidateElement) As String
        If ve.RegexType = "TellNumber" Then
            If String.IsNullOrEmpty(ve.Element.Value) OrElse Regex.IsMatch(ve.Element.Value, "^[0-9-]{0,20}$") Then
            Else
                Return String.Format("{0}はXX-XXXX-XXXXのように入力してください。", ve.Address)
            End If

        ElseIf ve.RegexType = "UseSummary" Then
            ' Any of these substrings is reported, and all found ones are listed in one message.
            Dim noUseStr = New List(Of String)
            noUseStr.Add("類する")
            noUseStr.Add("除く")
            noUseStr.Add("専ら")

            Dim inputErrorStr As String = String.Empty

            For Each str As String In noUseStr
                If ve.Element.Value.IndexOf(str) >= 0 Then
                    inputErrorStr += str & "、"
                End If
            Next

            If Not String.IsNullOrEmpty(inputErrorStr) Then
                ' Removes the trailing "、" separator; a value containing 類する and 専ら is reported as
                ' 「類する、専ら」.
                If inputErrorStr.LastIndexOf("、") = inputErrorStr.Length - 1 Then inputErrorStr = inputErrorStr.Substring(0, inputErrorStr.Length - 1)
                Return String.Format("{0}に「{1}」という文字列が含まれています。", ve.Address, inputErrorStr)
            Else
                ' Only when no banned substring is found, a value that is exactly その他 asks for
                ' more detail.
                Dim neddInputSyousaiStr = New List(Of String)
                neddInputSyousaiStr.Add("その他")

                For Each str As String In neddInputSyousaiStr
                    If ve.Element.Value = str Then
                        Return String.Format("{0}を詳細に入力してください。", ve.Address)
                    End If
                Next
            End If

        ElseIf ve.RegexType = "Value>0" Then
            ' Empty values pass; any other value must be greater than zero when read with
            ' ValDecimal.
            If Not String.IsNullOrEmpty(ve.Element.Value) AndAlso ValDecimal(ve.Element.Value) <= 0 Then
                Return String.Format("{0}には0を超える値を入力してください。", ve.Address)
            End If
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' Decides whether the required check applies, based on the parent's input group. If the parent
    ''' is not an "Input" group and the element has no InputGroup, the check applies. Otherwise it
    ''' applies only when something in the group has been entered. Example: an "Input" parent whose
    ''' children are all empty gives False, so no missing-value messages appear.
    ''' </summary>
    Private Function ShouldRequiredCheck(ve As ValidateElement) As Boolean
        Dim parentvve As New ValidateElement(ve.Element.Parent, _define)


        ' A "ChildInput" parent passes the decision up to the grandparent.
        If parentvve.RequiredType = "ChildInput" Then
            parentvve = New ValidateElement(parentvve.Element.Parent, _define)
        End If


        If parentvve.RequiredType <> "Input" AndAlso String.IsNullOrEmpty(ve.InputGroup) Then
            Return True
        End If

        ' When the parent's ExceptionItem child equals ExceptionValue, the check applies whether
        ' or not anything was entered.
        If Not String.IsNullOrEmpty(parentvve.ExceptionItem) AndAlso parentvve.Element.Element(parentvve.ExceptionItem).Value = parentvve.ExceptionValue Then
            Return True
        End If

        For Each desc In parentvve.Element.Descendants()
            Dim ve2ndParent As New ValidateElement(desc, _define)
            ' When the first document element named by TriggerKey does not equal TriggerValue, the
            ' descendant is set to "Enable" on this wrapper, which overrides a "Disable"
            ' attribute.
            If Not String.IsNullOrEmpty(ve2ndParent.TriggerKey) AndAlso ve.Element.Document.Root.Descendants(ve2ndParent.TriggerKey).FirstOrDefault().Value <> ve2ndParent.TriggerValue Then
                ve2ndParent.InputTrigger = "Enable"
            End If

            ' Descendants marked "Exclude" or trigger-disabled are ignored. When the element has
            ' an InputGroup, only descendants in that same group count.
            If Not ve2ndParent.InputGroup = "Exclude" _
                    AndAlso (String.IsNullOrEmpty(ve.InputGroup) OrElse ve.InputGroup = ve2ndParent.InputGroup) _
                    AndAlso Not ve2ndParent.InputTrigger = "Disable" Then
                If ve2ndParent.RequiredType = "Check" Then
                    Dim query = desc.Elements.Where(Function(e) e.Value = "1")
                    If query.Any() Then
                        Return True
                    End If
                End If

                If Not String.IsNullOrEmpty(desc.Value) AndAlso desc.Value <> "0" AndAlso ve2ndParent.Check <> "False" AndAlso ve2ndParent.RequiredType <> "Check" Then
                    Return True
                End If
            End If
        Next

        Return False

    End Function

    ''' <summary>
    ''' Runs two checks in turn. The plain required check returns as soon as it fails, so the
    ''' RequiredType "Check" test runs only after it passes.
    ''' </summary>
    Private Function ValidateRequire(ve As ValidateElement) As String
        If ve.Required = Boolean.TrueString OrElse Not String.IsNullOrEmpty(ve.FunctionRequired) Then

            ' In normal mode a Boolean fails when it is "0" or empty, and any other type fails
            ' when empty. In both-value mode the message is reversed: it reports a value that is
            ' present, and for a Boolean only "1" counts.
            If Not checkBothFlag Then
                If ve.DataType = "Boolean" Then
                    If ve.Element.Value = "0" OrElse String.IsNullOrEmpty(ve.Element.Value) Then
                        Return String.Format("{0}がチェックされていません。", ve.Address)
                    End If
                End If

                If String.IsNullOrEmpty(ve.Element.Value) Then
                    Return String.Format("{0}が入力されていません。", ve.Address)
                End If
            Else
                If (ve.DataType <> "Boolean" AndAlso Not String.IsNullOrEmpty(ve.Element.Value)) OrElse (ve.DataType = "Boolean" AndAlso ve.Element.Value = "1") Then
                    Return String.Format("{0}が入力されています。", ve.Address)
                End If
            End If

        End If

        ' At least one descendant, or only those named by RequiredTarget when it is set, must be a
        ' Boolean set to "1" or "2", or a non-Boolean with a non-"0" value and Check not "False".
        If ve.RequiredType = "Check" Then
            Dim result As Boolean = True
            Dim checkType As Type = Nothing

            ' The longer address stays on ve, so ValidateGroup, which CheckElementValue calls
            ' next, uses it too.
            If Not String.IsNullOrEmpty(ve.RequiredTarget) Then
                ve.Address += "/" + ve.RequiredTarget
            End If

            For Each desc In ve.Element.Descendants()
                If String.IsNullOrEmpty(ve.RequiredTarget) OrElse desc.Name.LocalName = ve.RequiredTarget Then
                    If GetAttributeValue(ve.Define.Descendants(desc.Name.LocalName).FirstOrDefault(), "DataType") = "Boolean" Then
                        checkType = GetType(Boolean)
                        If desc.Value = "1" OrElse desc.Value = "2" Then
                            result = False
                            Exit For
                        End If
                    ElseIf Not String.IsNullOrEmpty(GetAttributeValue(ve.Define.Descendants(desc.Name.LocalName).FirstOrDefault(), "DataType")) Then
                        checkType = GetType(String)
                        If Not String.IsNullOrEmpty(desc.Value) AndAlso desc.Value <> "0" AndAlso GetAttributeValue(ve.Define.Descendants(desc.Name.LocalName).FirstOrDefault(), "Check") <> "False" Then
                            result = False
                            Exit For
                        End If
                    End If
                End If

            Next

            ' checkType comes from the last descendant that was examined, and it chooses between
            ' the tick-one message and the not-entered message. When no descendant had a DataType
            ' it stays Nothing, which gives the not-entered message.
            If result AndAlso Not checkBothFlag Then
                If checkType Is GetType(Boolean) Then
                    Return String.Format("{0}の項目のうち、どれか一つをチェックしてください。", ve.Address)
                Else
                    Return String.Format("{0}が入力されていません。", ve.Address)
                End If
            ElseIf Not result AndAlso checkBothFlag Then
                Return String.Format("{0}が入力されています。", ve.Address)
            End If

        End If

        Return String.Empty
    End Function


    ''' <summary>
    ''' Items under the same parent whose definitions share the element's CheckGroup form a group,
    ''' and the group passes if any of them has a value. Only the member marked GroupMaster "True"
    ''' reports, so a group gives one message. The listed names include only the members examined
    ''' before the loop stopped.
    ''' </summary>
    Private Function ValidateGroup(ve As ValidateElement) As String
        Dim groupResult As Boolean = False
        Dim groupList As New List(Of String)

        For Each desc In ve.Element.Parent.Descendants()
            If GetAttributeValue(ve.Define.Parent.Descendants(desc.Name.LocalName).FirstOrDefault(), "CheckGroup") = ve.CheckGroup Then
                If desc IsNot ve.Element Then
                    groupList.Add(desc.Name.LocalName)
                End If

                ' A Boolean "0" does not count as entered; the first entered member ends the
                ' search.
                If Not String.IsNullOrEmpty(desc.Value) AndAlso Not (GetAttributeValue(ve.Define.Parent.Descendants(desc.Name.LocalName).FirstOrDefault(), "DataType") = "Boolean" AndAlso desc.Value = "0") Then
                    groupResult = True
                    Exit For
                End If

            End If
        Next


        If Not groupResult AndAlso Not checkBothFlag Then
            Dim allGroupName As String = ve.Address
            For Each group In groupList
                allGroupName += "、" + group
            Next

            If ve.GroupMaster = Boolean.TrueString Then
                Return String.Format("{0}のうち、どちらかを入力してください。", allGroupName)
            End If
        ElseIf checkBothFlag AndAlso Not String.IsNullOrEmpty(ve.Element.Value) Then
            ' In both-value mode only this element's own value is reported, whatever the other
            ' members hold.
            Return String.Format("{0}が入力されています。", ve.Address)
        End If

        Return String.Empty

    End Function

End Class
