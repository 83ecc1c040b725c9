''' <summary>
''' Holds one shared XML document and a working node; the constructor is private, so GetInstance is
''' the only way in and every caller edits the same document. SetNode writes text into the elements
''' an XPath matches, so doc must be assigned first.
''' </summary>
Public Class XmlConstructionPermit

    Private Shared _XmlConstructionPermit As New XmlConstructionPermit

    Private _doc As System.Xml.XmlDocument
    Private _node As System.Xml.XmlNode


    Private Sub New()


    End Sub

    Public Shared Function GetInstance() As XmlConstructionPermit
        Return _XmlConstructionPermit
    End Function

    Public Property doc() As System.Xml.XmlDocument
        Get
            Return _doc
        End Get
        Set(ByVal value As System.Xml.XmlDocument)
            _doc = value
        End Set
    End Property

    Public Property node() As System.Xml.XmlNode

        Get
            Return _node
        End Get
        Set(ByVal value As System.Xml.XmlNode)
            _node = value
        End Set
    End Property

    Public Sub SetNode(ByVal xPathString As String, ByVal xText As String)


        ' Matching starts from the root element, and an XPath that matches nothing leaves the
        ' document unchanged.
        _node = _doc.DocumentElement

        Dim nodeList As Xml.XmlNodeList = _node.SelectNodes(xPathString)

        For Each nodeValue As Xml.XmlNode In nodeList
            nodeValue.InnerText = xText

        Next

        Me.node.InnerXml = _node.InnerXml


    End Sub

End Class
