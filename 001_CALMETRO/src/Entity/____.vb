' Loads one XML document at construction and answers fixed lookups against it: every public
' property resolves an element path under the root 検査機関, one or two levels down or, for the 委任状
' text, a child picked by a type attribute. Properties ending in 記載内容 pass their text through
' ReplaceMarker, whose behaviour, like the 確認済証接頭語 and 委任状 lookups, switches on
' AppSettings.GetCapsNetEnabled. Issuer data is reparsed from the 発行者 elements on each request
' into 検査機関_発行者 objects, which the name and date-window methods then filter. When no file was
' found, the shared _doc stays Nothing and public lookups return empty strings or False.
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports System.Xml.XPath
Namespace Entity
''' <summary> 検査機関 </summary>
Public Class 検査機関

    ''' <summary>
    ''' Holds the parsed document for the object's lifetime and is Nothing when the file did not
    ''' exist; the private readers and 発行者名 test for that before selecting elements.
    ''' </summary>
    Private _doc As XDocument

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Takes the path from AppSettings, so the parameterless form reads whatever file that
        ' setting names and shares the missing-file handling of the path constructor.
        Me.New(AppSettings.GetFilePath_検査機関)
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="filePath">XMLファイルのパス</param>
    Public Sub New(filePath As String)
        ' A missing file is not treated as an error: _doc is left Nothing and the object answers
        ' with empty values. A file that exists is parsed in full here, so malformed XML fails at
        ' construction rather than at the first property read.
        If IO.File.Exists(filePath) Then
            _doc = XDocument.Load(filePath)
        End If
    End Sub

    ''' <summary>
    ''' 機関名
    ''' </summary>
    Public ReadOnly Property 機関名 As String
        Get
            ' Reads the 機関名 child of the root; once a document is loaded that element has to be
            ' present, because GetValue reads Value from the selected element directly.
            Return GetValue("機関名")
        End Get
    End Property

    ''' <summary>
    ''' 発行者名
    ''' </summary>
    Public ReadOnly Property 発行者名 As String
        Get
            ' Needed because without a document the issuer list is empty, FirstOrDefault would
            ' then give Nothing, and reading 発行者名 from that would fail.
            If _doc Is Nothing Then
                Return String.Empty
            End If
            ' Takes the first 発行者 element marked Default in document order; with a loaded document
            ' at least one such element is required, for the same reason as the guard above.
            Return Get発行者リスト().FirstOrDefault(Function(p) p.IsDefault).発行者名
        End Get
    End Property

    ''' <summary>
    ''' 住所１
    ''' </summary>
    Public ReadOnly Property 住所1 As String
        Get
            Return GetValue("住所1")
        End Get
    End Property

    ''' <summary>
    ''' 住所２
    ''' </summary>
    Public ReadOnly Property 住所2 As String
        Get
            Return GetValue("住所2")
        End Get
    End Property


    ''' <summary>
    ''' 確認済証接頭語
    ''' </summary>
    Public ReadOnly Property 確認済証接頭語 As String
        Get
            ' In CAPS-NET mode the prefix is always empty, whatever the XML holds; otherwise it is
            ' read from the 確認済証接頭語 element.
            If AppSettings.GetCapsNetEnabled() Then
                Return String.Empty
            Else
                Return GetValue("確認済証接頭語")
            End If
        End Get
    End Property

    ''' <summary>
    ''' 発行者名
    ''' </summary>
    Public Function Get発行者名(targetDate As Date?) As String
        ' Without a date the default issuer is used, the same value the 発行者名 property returns.
        If targetDate Is Nothing Then
            Return 発行者名
        End If
        ' Each bound is inclusive and a missing bound is open; the first 発行者 element in document
        ' order whose window covers the date wins. Dates parsed from the XML carry midnight, so
        ' with 退任日 on day D a target of D at 00:00 matches while D at 10:00 does not.
        Dim entity = Get発行者リスト.FirstOrDefault(Function(p) (p.就任日 Is Nothing OrElse targetDate.Value >= p.就任日.Value) _
                                  AndAlso (p.退任日 Is Nothing OrElse targetDate.Value <= p.退任日.Value))
        ' When no window covers the date, the default issuer is returned, so gaps between terms
        ' also resolve to that issuer.
        Return If(entity Is Nothing, 発行者名, entity.発行者名)
    End Function

    ''' <summary>
    ''' 発行者情報
    ''' </summary>
    Private Function Get発行者リスト() As List(Of 検査機関_発行者)
        ' Built fresh on every call from _doc; nothing is cached between calls.
        Dim results As New List(Of 検査機関_発行者)
        If _doc Is Nothing Then
            Return results
        End If
        ' The path is relative to the document node, so it selects the 発行者 children of the root
        ' element 検査機関.
        For Each elm As XElement In _doc.XPathSelectElements("検査機関/発行者")
            ' The Default attribute counts only when its upper-cased value is TRUE, so true and
            ' True qualify but 1 or yes do not; an element without the attribute is not default.
            Dim isDefault As Boolean = (elm.Attribute("Default") IsNot Nothing AndAlso elm.Attribute("Default").Value.ToUpper = "TRUE")
            Dim dateTmp As Date
            Dim issueDate As Date? = Nothing
            Dim resignDate As Date? = Nothing
            ' The XML axis yields the first matching child's text or Nothing; an absent child and
            ' text that Date.TryParse rejects both leave the bound Nothing, which later code reads
            ' as unbounded. Parsing follows the current culture.
            If Date.TryParse(elm.<就任日>.Value, dateTmp) Then
                issueDate = dateTmp
            End If
            ' Reusing dateTmp is harmless because resignDate is assigned only when this parse
            ' succeeds.
            If Date.TryParse(elm.<退任日>.Value, dateTmp) Then
                resignDate = dateTmp
            End If

            ' 役職, 姓 and 名 stay Nothing when their child elements are absent; String.Format then
            ' prints those parts as empty.
            results.Add(New 検査機関_発行者 With {.IsDefault = isDefault, _
                                           .就任日 = issueDate, _
                                            .退任日 = resignDate, _
                                           .役職 = elm.<役職>.Value, _
                                           .姓 = elm.<姓>.Value, _
                                           .名 = elm.<名>.Value})
        Next
        Return results
    End Function

    ''' <summary>
    ''' 現時点で発行者が交代済みかどうか
    ''' </summary>
    ''' <param name="issueDate"></param>
    ''' <param name="checkName"></param>
    ''' <returns></returns>
    Public Function IsAlternated(issueDate As Date?, checkName As String) As Boolean
        ' Without a date or a name no check is made, so the result is False rather than an error.
        If issueDate Is Nothing OrElse String.IsNullOrEmpty(checkName) Then
            Return False
        End If
        For Each entity As 検査機関_発行者 In Get発行者リスト()
            If checkName.Contains(If(entity.姓, String.Empty)) AndAlso checkName.Contains(If(entity.名, String.Empty)) Then
                ' An issue date before the appointment date means the matched person was not yet
                ' in office.
                If entity.就任日 IsNot Nothing AndAlso issueDate < entity.就任日 Then
                    Return True
                End If
                ' An issue date after the retirement date means the person had already left; both
                ' comparisons are strict, so the boundary days themselves count as in office.
                If entity.退任日 IsNot Nothing AndAlso issueDate > entity.退任日 Then
                    Return True
                End If
            End If
        Next
        ' A matching entry whose window covers the date does not end the loop, so later matching
        ' entries are still tested and any one outside its window yields True.
        Return False
    End Function


    ''' <summary>
    ''' XElement.Value joins all descendant text, so any nested markup inside the element comes back
    ''' flattened into one string.
    ''' </summary>
    Private Function GetValue(elementName As String) As String
        If _doc IsNot Nothing Then
            Return _doc.XPathSelectElement(String.Format("検査機関/{0}", elementName)).Value
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Same as the one-level form but reads 検査機関/group/item; the properties below pass the group
    ''' name first and the item name second.
    ''' </summary>
    Private Function GetValue(elementName1 As String, elementName2 As String) As String
        If _doc IsNot Nothing Then
            Return _doc.XPathSelectElement(String.Format("検査機関/{0}/{1}", elementName1, elementName2)).Value
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Selects the first item under the group whose attribute equals the given value; the value is
    ''' placed between single quotes in the XPath text as is, so it must not itself contain a single
    ''' quote.
    ''' </summary>
    Private Function GetValueByAttribute(elementName1 As String, elementName2 As String, atttributeName As String, atttributeValue As String) As String
        If _doc IsNot Nothing Then
            Return _doc.XPathSelectElement(String.Format("検査機関/{0}/{1}[@{2}='{3}']", elementName1, elementName2, atttributeName, atttributeValue)).Value
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Removes the GlobalConst marker strings in one of two ways, chosen by CAPS-NET mode. The
    ''' constants are used as regex pattern text, which is why the plain branch unescapes them
    ''' before a literal Replace.
    ''' </summary>
    Private Function ReplaceMarker(target As String) As String

        Dim prefix As String = GlobalConst.ReplaceTargetPrefix
        Dim safix As String = GlobalConst.ReplaceTargetSafix
        ' Outside CAPS-NET mode only the markers themselves are removed and the text between them
        ' is kept.
        If Not AppSettings.GetCapsNetEnabled Then
            Return target.Replace(Regex.Unescape(prefix), String.Empty).Replace(Regex.Unescape(safix), String.Empty)
        End If
        ' In CAPS-NET mode the markers and what lies between them are removed. Because . does not
        ' match a newline under default options, the enclosed text must sit on one line, with line
        ' breaks allowed only right after the prefix or before the suffix; greedy .* means two
        ' marked spans on one line are removed together with the text between them.
        Dim pattern As String = prefix & "\n*.*\n*" & safix
        Return Regex.Replace(target, pattern, String.Empty)
    End Function


#Region "根拠法令"

#Region "建築物関連"

#Region "確認申請書様式（第1面）"

    ''' <summary>
    ''' Format items in each group are returned exactly as stored; only the 記載内容 items go through
    ''' ReplaceMarker.
    ''' </summary>
    Public ReadOnly Property 確認申請書_建築物_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_建築物", "確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_建築計画概要書様式 As String
        Get
            Return GetValue("確認申請書_建築物", "建築計画概要書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_建築工事届様式 As String
        Get
            Return GetValue("確認申請書_建築物", "建築工事届様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_別紙建築主様式 As String
        Get
            Return GetValue("確認申請書_建築物", "別紙建築主様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画変更_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_建築物", "計画変更_確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_建築物", "計画通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_建築物", "計画通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画変更通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_建築物", "計画変更通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画変更通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_建築物", "計画変更通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_記載内容 As String
        Get
            ' Because body text passes through ReplaceMarker, callers get different text in
            ' CAPS-NET and normal mode from the same XML.
            Return ReplaceMarker(GetValue("確認申請書_建築物", "記載内容"))
        End Get
    End Property


    Public ReadOnly Property 確認申請書_建築物_計画変更_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_建築物", "計画変更_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_建築物", "計画通知_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_建築物_計画変更通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_建築物", "計画変更通知_記載内容"))
        End Get
    End Property

#End Region

#End Region

#Region "昇降機関連"

#Region "確認申請書様式（第1面）"

    ''' <summary>
    ''' Same item pattern read from 確認申請書_昇降機, with 別紙設置者様式 in place of the building annex and no
    ''' outline or work-notice formats.
    ''' </summary>
    Public ReadOnly Property 確認申請書_昇降機_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_昇降機", "確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_別紙設置者様式 As String
        Get
            Return GetValue("確認申請書_昇降機", "別紙設置者様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画変更_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_昇降機", "計画変更_確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_昇降機", "計画通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_昇降機", "計画通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画変更通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_昇降機", "計画変更通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画変更通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_昇降機", "計画変更通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画変更_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機", "計画変更_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機", "計画通知_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機_計画変更通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機", "計画変更通知_記載内容"))
        End Get
    End Property

#End Region

#End Region

#Region "工作物関連"


#Region "確認申請書様式（第1面）"

    ''' <summary>
    ''' This group and 確認申請書_工作物2 expose identical item names, each read from its own XML group.
    ''' </summary>
    Public ReadOnly Property 確認申請書_工作物_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_工作物", "確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_築造計画概要書様式 As String
        Get
            Return GetValue("確認申請書_工作物", "築造計画概要書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_別紙築造主様式 As String
        Get
            Return GetValue("確認申請書_工作物", "別紙築造主様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画変更_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_工作物", "計画変更_確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_工作物", "計画通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_工作物", "計画通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画変更通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_工作物", "計画変更通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画変更通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_工作物", "計画変更通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画変更_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物", "計画変更_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物", "計画通知_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物_計画変更通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物", "計画変更通知_記載内容"))
        End Get
    End Property


#End Region

#End Region

#Region "工作物関連（第二面）"


#Region "確認申請書様式（第1面）"

    Public ReadOnly Property 確認申請書_工作物2_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_工作物2", "確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_築造計画概要書様式 As String
        Get
            Return GetValue("確認申請書_工作物2", "築造計画概要書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_別紙築造主様式 As String
        Get
            Return GetValue("確認申請書_工作物2", "別紙築造主様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画変更_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_工作物2", "計画変更_確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_工作物2", "計画通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_工作物2", "計画通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画変更通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_工作物2", "計画変更通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画変更通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_工作物2", "計画変更通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物2", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画変更_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物2", "計画変更_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物2", "計画通知_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_工作物2_計画変更通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_工作物2", "計画変更通知_記載内容"))
        End Get
    End Property


#End Region

#End Region

#Region "昇降機以外の建築設備関連"

#Region "確認申請書様式（第1面）"

    ''' <summary>
    ''' Same item set as the elevator group, read from 確認申請書_昇降機以外の建築設備.
    ''' </summary>
    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_別紙設置者様式 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "別紙設置者様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画変更_確認申請書様式 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "計画変更_確認申請書様式")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "計画通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "計画通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画変更通知_確認申請書様式1 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "計画変更通知_確認申請書様式1")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画変更通知_確認申請書様式2 As String
        Get
            Return GetValue("確認申請書_昇降機以外の建築設備", "計画変更通知_確認申請書様式2")
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機以外の建築設備", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画変更_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機以外の建築設備", "計画変更_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機以外の建築設備", "計画通知_記載内容"))
        End Get
    End Property

    Public ReadOnly Property 確認申請書_昇降機以外の建築設備_計画変更通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("確認申請書_昇降機以外の建築設備", "計画変更通知_記載内容"))
        End Get
    End Property

#End Region

#End Region

#Region "中間検査申請書関連"
    ''' <summary>
    ''' The inspection and temporary-use groups each have an ordinary format, a 計画通知 format and an
    ''' annex format; their 記載内容 items are marker-processed like the rest.
    ''' </summary>
    Public ReadOnly Property 中間検査申請書_中間検査申請書様式 As String
        Get
            Return GetValue("中間検査申請書", "中間検査申請書様式")
        End Get
    End Property

    Public ReadOnly Property 中間検査申請書_別紙建築主様式 As String
        Get
            Return GetValue("中間検査申請書", "別紙建築主様式")
        End Get
    End Property

    Public ReadOnly Property 中間検査申請書_計画通知_中間検査申請書様式 As String
        Get
            Return GetValue("中間検査申請書", "計画通知_中間検査申請書様式")
        End Get
    End Property

    Public ReadOnly Property 中間検査申請書_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("中間検査申請書", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 中間検査申請書_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("中間検査申請書", "計画通知_記載内容"))
        End Get
    End Property
#End Region

#Region "完了検査申請書関連"
    Public ReadOnly Property 完了検査申請書_完了検査申請書様式 As String
        Get
            Return GetValue("完了検査申請書", "完了検査申請書様式")
        End Get
    End Property

    Public ReadOnly Property 完了検査申請書_別紙建築主様式 As String
        Get
            Return GetValue("完了検査申請書", "別紙建築主様式")
        End Get
    End Property

    Public ReadOnly Property 完了検査申請書_計画通知_完了検査申請書様式 As String
        Get
            Return GetValue("完了検査申請書", "計画通知_完了検査申請書様式")
        End Get
    End Property

    Public ReadOnly Property 完了検査申請書_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("完了検査申請書", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 完了検査申請書_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("完了検査申請書", "計画通知_記載内容"))
        End Get
    End Property

#End Region

#Region "仮使用認定申請書関連"
    Public ReadOnly Property 仮使用認定申請書_仮使用認定申請書様式 As String
        Get
            Return GetValue("仮使用認定申請書", "仮使用認定申請書様式")
        End Get
    End Property

    Public ReadOnly Property 仮使用認定申請書_別紙建築主様式 As String
        Get
            Return GetValue("仮使用認定申請書", "別紙建築主様式")
        End Get
    End Property

    Public ReadOnly Property 仮使用認定申請書_計画通知_仮使用認定申請書様式 As String
        Get
            Return GetValue("仮使用認定申請書", "計画通知_仮使用認定申請書様式")
        End Get
    End Property

    Public ReadOnly Property 仮使用認定申請書_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("仮使用認定申請書", "記載内容"))
        End Get
    End Property

    Public ReadOnly Property 仮使用認定申請書_計画通知_記載内容 As String
        Get
            Return ReplaceMarker(GetValue("仮使用認定申請書", "計画通知_記載内容"))
        End Get
    End Property


#End Region

#Region "委任状関連"

    Public ReadOnly Property 委任状_記載内容 As String
        Get
            ' The mode picks which 記載内容 variant is read through its type attribute, CAPS-NET or
            ' Release; unlike the other body texts it is not passed through ReplaceMarker, and the
            ' chosen variant must exist in the XML.
            Dim type = If(AppSettings.GetCapsNetEnabled, "CAPS-NET", "Release")
            Return GetValueByAttribute("委任状", "記載内容", "type", type)
        End Get
    End Property
#End Region
#End Region

End Class

''' <summary> 検査機関_発行者 </summary>
Public Class 検査機関_発行者

    ''' <summary> デフォルトフラグ </summary>
    Public Property IsDefault As Boolean

    ''' <summary> 就任日 </summary>
    Public Property 就任日 As Date?

    ''' <summary> 退任日 </summary>
    Public Property 退任日 As Date?

    ''' <summary> 役職 </summary>
    Public Property 役職 As String

    ''' <summary> 姓 </summary>
    Public Property 姓 As String

    ''' <summary> 名 </summary>
    Public Property 名 As String

    ''' <summary> 発行者名 </summary>
    Public ReadOnly Property 発行者名 As String
        Get
            Return (String.Format("{0}　　{1}　{2}", 役職, 姓, 名))
        End Get
    End Property

End Class
End Namespace
