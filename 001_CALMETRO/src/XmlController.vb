' Fills the shared construction-permit document from an Excel workbook and looks up postal-code
' records in XML files. XmlExcelImport loads a mapping XML, opens the workbook and walks the
' mapping tree recursively. Each leaf element names a sheet, row and column, and that cell's value
' is written into the XmlConstructionPermit singleton at the element's own path. The ExcelFile
' field is shared by the walk, so it must be open before the walk starts, and it is closed
' afterwards. The lookup functions build XPath queries from quoted key literals.
Imports Ionic.Zip

Public Class XmlController

    Dim ExcelFile As ExcelLibrary


    Private Function XmlReadDocument(ByVal xmlPath As String) As Xml.XmlNode
        Dim objXml As New Xml.XmlDocument()
        objXml.XmlResolver = Nothing
        objXml.Load(xmlPath)
        Return objXml.DocumentElement
    End Function

    Private Function XmlReadNavigator(ByVal xmlPath As String) As Xml.XPath.XPathNavigator
        Dim settings As New Xml.XmlReaderSettings()
        settings.DtdProcessing = Xml.DtdProcessing.Parse
        settings.XmlResolver = Nothing
        Dim objXml As Xml.XPath.XPathDocument
        Using reader As Xml.XmlReader = Xml.XmlReader.Create(xmlPath, settings)
            objXml = New Xml.XPath.XPathDocument(reader)
        End Using
        'XPathNodeIteratorオブジェクト取得
        Return objXml.CreateNavigator()
    End Function


    Private Function TextReadDocument(ByVal textPath As String) As Xml.XmlDocument

        Dim objXml As New System.Xml.XmlDocument()
        objXml.XmlResolver = Nothing
        Dim fileBody As String = String.Empty

        'テキストファイル読み込み
        '文字コードを指定する
        Dim objReader As New System.IO.StreamReader(textPath, GlobalConst.ApplicationDefalutEncoding)

        fileBody = objReader.ReadToEnd()
        objReader.Close()

        ' The text is decoded with the application's default encoding before parsing, so an
        ' encoding declared inside the file does not decide how its bytes are read.
        objXml.LoadXml(fileBody)
        Return objXml


    End Function

    Public Function XmlExcelImport(ByVal xmlPath As String) As Boolean

        Dim xmlController As New XmlController

        Dim xmlNode As Xml.XmlNode = xmlController.XmlReadDocument(xmlPath)

        ExcelFile = New ExcelLibrary()
        ' The workbook is opened by a fixed file name in the application's base directory.
        ExcelFile.ExcelOpen(System.AppDomain.CurrentDomain.BaseDirectory.ToString() & "確認申請書(建築物).xls")
        Try
            ExcelReadXmlChange(xmlNode)
        Finally
            ' Closing in Finally releases the workbook even when the walk throws, and True is
            ' returned only when no exception escapes.
            ExcelFile.ExcelClose()
        End Try

        Return True

    End Function

    Public Sub ExcelReadXmlChange(ByVal node As Xml.XmlNode)

        'Xml要素ノードの場合
        If node.NodeType = Xml.XmlNodeType.Element Then

            If IsNothing(node) = False Then
                ExcelDataImport(node)
            End If

            '子要素がある場合（再帰処理）
            '属性が多い場合はここに処理が入るので注意。。
            If node.HasChildNodes Then
                ' Children are visited in document order; text and other non-element children are
                ' passed in but ignored by the NodeType check.
                node = node.FirstChild
                Do Until IsNothing(node) = True
                    ExcelReadXmlChange(node)
                    node = node.NextSibling
                Loop

            End If
        End If


    End Sub

    Private Sub ExcelDataImport(ByVal node As Xml.XmlNode)

        Dim sheet As String
        Dim row As String
        Dim column As String
        Dim ReadValue As String = String.Empty
        Dim pathString As String

        '子要素がない場合（属性に値が入っている場合はここを）
        If node.HasChildNodes = False Then

            ' A leaf is an element with no child nodes at all, so an element holding text is never
            ' read, and every leaf must carry sheet, row and column attributes.
            sheet = node.Attributes("sheet").Value
            row = node.Attributes("row").Value
            column = node.Attributes("column").Value

            ' An empty attribute skips the cell; row and column are converted to integers before
            ' the read.
            If sheet <> String.Empty AndAlso row <> String.Empty AndAlso column <> String.Empty Then
                ReadValue = ExcelFile.CellRead(sheet, CommonTools.ValInt(row), CommonTools.ValInt(column))

                Dim implet As XmlConstructionPermit = XmlConstructionPermit.GetInstance
                ' For a leaf C under Root/A the path becomes /Root/A/C, which is absolute, so
                ' SetNode finds it whatever node it starts from.
                pathString = ParentNodePathString(node) & "/" & node.Name
                implet.SetNode(pathString, ReadValue)


            End If

        End If


    End Sub

    Public Function ConstructionPermtInfo(ByVal xmlPath As String) As System.Xml.XmlDocument

        Return TextReadDocument(xmlPath)

    End Function

    Private Function ParentNodePathString(ByVal node As Xml.XmlNode) As String

        Dim strncodString As String = String.Empty

        ' Recursion stops at the document node, which is not an element, so the root element
        ' contributes /Root and nothing comes before it.
        If node.ParentNode IsNot Nothing Then
            If node.ParentNode.NodeType = Xml.XmlNodeType.Element Then
                strncodString = ParentNodePathString(node.ParentNode) & "/" & node.ParentNode.Name
            End If
        End If

        Return strncodString

    End Function

    'XPath式に埋め込む文字列リテラルを作成する
    Private Shared Function XPathLiteral(ByVal value As String) As String
        If value Is Nothing Then value = String.Empty
        ' Single quotes are used when possible, and double quotes when the value has a single
        ' quote but no double quote. With both, the value is split, so a'b"c becomes concat('a',
        ' "'", 'b"c').
        If Not value.Contains("'") Then Return "'" & value & "'"
        If Not value.Contains("""") Then Return """" & value & """"
        Return "concat('" & value.Replace("'", "', ""'"", '") & "')"
    End Function

    Public Function XmlSearchDocument_SelectNodes(ByVal xmlPath As String, ByVal key As String) As Xml.XmlNodeList
        'XML読み込み

        Dim objXml As New Xml.XmlDocument()
        objXml.XmlResolver = Nothing
        objXml.Load(xmlPath)
        'XmlNodeListオブジェクト取得（keyに完全一致する郵便番号属性を持つノードにマッチ）
        Return objXml.SelectNodes("Root/Post[@郵便番号=" & XPathLiteral(key) & "]")

    End Function

    Public Function XmlSearchDocument_XPath(ByVal xmlPath As String, ByVal key As String) As Xml.XPath.XPathNodeIterator

        'XPathNodeIteratorオブジェクト取得（keyに完全一致する郵便番号属性を持つノードにマッチ）
        Return XmlReadNavigator(xmlPath).Select("Root/Post[@郵便番号=" & XPathLiteral(key) & "]")

    End Function


    '都道府県名、市区町村名、町域名を指定して郵便番号を返す
    Public Function XmlSearchDocument_SelectNodes(ByVal xmlPath As String, ByVal key1 As String, ByVal key2 As String, ByVal key3 As String) As Xml.XmlNodeList

        'XML読み込み
        Dim objXml As New Xml.XmlDocument()
        objXml.XmlResolver = Nothing
        objXml.Load(xmlPath)

        'XmlNodeListオブジェクト取得（検索キーに完全一致する郵便番号属性を持つノードにマッチ）
        Return objXml.SelectNodes("Root/Post[都道府県名=" & XPathLiteral(key1) & "][市区町村名=" & XPathLiteral(key2) & "][町域名=" & XPathLiteral(key3) & "]/@郵便番号")

    End Function

    ''' <summary>
    ''' This runs the same query as the XmlDocument overload over a read-only XPathDocument, and the
    ''' chained predicates require all three child values to match.
    ''' </summary>
    Public Function XmlSearchDocument_XPath(ByVal xmlPath As String, ByVal key1 As String, ByVal key2 As String, ByVal key3 As String) As Xml.XPath.XPathNodeIterator


        'XPathNodeIteratorオブジェクト取得（検索キーに完全一致する郵便番号属性を持つノードにマッチ）
        Return XmlReadNavigator(xmlPath).Select("Root/Post[都道府県名=" & XPathLiteral(key1) & "][市区町村名=" & XPathLiteral(key2) & "][町域名=" & XPathLiteral(key3) & "]/@郵便番号")

    End Function

End Class
