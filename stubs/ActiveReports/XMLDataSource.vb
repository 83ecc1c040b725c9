' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the XML data source of a section report.
Imports System.Xml

Namespace GrapeCity.ActiveReports.Data

    ''' <summary>
    ''' Reads an XML file; the records of a report are the nodes that RecordsetPattern selects, and
    ''' Field paths are XPath relative to the current record.
    ''' </summary>
    Public Class XMLDataSource

        Private _document As XmlDocument
        Private _loadedUrl As String
        ' One cursor per running report: a sub-report that shares this object keeps its own record
        ' and hands the parent's back when it ends.
        Private ReadOnly _cursors As New Stack(Of XmlNode)

        Public Sub New()
        End Sub

        Public Sub New(ByVal fileURL As String, ByVal recordsetPattern As String)
            Me.FileURL = fileURL
            Me.RecordsetPattern = recordsetPattern
        End Sub

        ''' <summary>Path of the XML file.</summary>
        Public Property FileURL As String

        ''' <summary>XPath of the records.</summary>
        Public Property RecordsetPattern As String

        ''' <summary>The loaded XML (read from FileURL on first use).</summary>
        Public ReadOnly Property Document As XmlDocument
            Get
                If _document Is Nothing OrElse _loadedUrl <> FileURL Then
                    _document = New XmlDocument()
                    _document.Load(FileURL)
                    _loadedUrl = FileURL
                End If
                Return _document
            End Get
        End Property

        ''' <summary>Text of the node at xpath from the current record, or Nothing.</summary>
        Public Function Field(ByVal xpath As String) As Object
            Return Field(xpath, False)
        End Function

        ''' <summary>nodeList True: the XmlNodeList at xpath; else the text of its first node or Nothing.</summary>
        Public Function Field(ByVal xpath As String, ByVal nodeList As Boolean) As Object
            Dim context As XmlNode = If(_cursors.Count > 0 AndAlso _cursors.Peek() IsNot Nothing, _cursors.Peek(), Document)
            If nodeList Then Return context.SelectNodes(xpath)
            Dim node = context.SelectSingleNode(xpath)
            Return If(node Is Nothing, Nothing, node.InnerText)
        End Function

        ''' <summary>Starts a report run: returns its records and opens a cursor for it.</summary>
        Friend Function BeginRun() As XmlNodeList
            _cursors.Push(Nothing)
            Return Document.SelectNodes(RecordsetPattern)
        End Function

        Friend Sub MoveTo(ByVal record As XmlNode)
            _cursors.Pop()
            _cursors.Push(record)
        End Sub

        Friend Sub EndRun()
            _cursors.Pop()
        End Sub
    End Class
End Namespace
