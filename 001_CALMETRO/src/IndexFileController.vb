' Holds an XDocument of an index file in which 物件 elements carry 申請書 elements, and answers lookups
' against it by XPath, each matching on an ID child's text. The lock members stamp LockID,
' LockUser and LockTime attributes on a 物件 and write the whole document back; Lock物件 and Unlock物件
' reload the file first, while CheckLocked物件, UnlockAll物件 and the lookups use the copy in memory.
' The "Static Functions" region instead loads the file path from AppSettings.GetFilePath_物件インデックス
' on every call. Search物件 is Shared and loads whatever path it is given.
Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.XPath

''' <summary>
''' 申請書インデックスのデータを提供します。
''' </summary>
Public Class IndexFileController
    Private _filePath As String
    Private _doc As XDocument

    ''' <summary>
    ''' The index file is read here. Only Lock物件 and Unlock物件 read it again, so other lookups do
    ''' not see later changes to the file from another process.
    ''' </summary>
    Public Sub New()
        _filePath = AppSettings.GetIndexFilePath()
        If Not File.Exists(_filePath) Then
            'インデックスファイルが存在しない場合、XMLドキュメントを新規に作成します。
            _doc = New XDocument()
            _doc.Add(New XElement("申請書一覧"))
        Else
            _doc = XDocument.Load(_filePath)
        End If
    End Sub

    Public Function Get物件(物件ID As String) As XElement
        ' Returns the first matching 物件 anywhere in the document, or Nothing when none matches.
        Return _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))
    End Function

    Public Function Get申請書(申請書ID As String) As XElement
        Return _doc.XPathSelectElement(String.Format("//申請書[申請書ID='{0}']", 申請書ID))
    End Function

    Public Function Count申請書(物件ID As String) As Integer
        ' Counts 申請書 at any depth under the matching 物件, which gives 0 when the 物件 is missing.
        Return _doc.XPathSelectElements(String.Format("//物件[物件ID='{0}']//申請書", 物件ID)).Count
    End Function

    ''' <summary>
    ''' 最新の申請書IDを返却します。申請書が存在しない場合は、空文字列を返します。
    ''' </summary>
    Public Function GetLatest申請書ID(物件ID As String) As String
        ' Sorting is on text, so 申請日 and then 作成日 must be fixed-width values that sort in date
        ' order. An element that is missing yields Nothing, which ranks last in a descending sort.
        Dim latest = _doc.XPathSelectElements(String.Format("//物件[物件ID='{0}']//申請書", 物件ID)).OrderByDescending(Function(n) n.Elements("申請日").Value).ThenByDescending(Function(n) n.Elements("作成日").Value).FirstOrDefault

        If latest Is Nothing Then
            Return String.Empty
        Else
            Return latest.Elements("申請書ID").Value
        End If
    End Function

    Public Function Get申請書名(申請書ID As String) As String
        Dim n = _doc.XPathSelectElement(String.Format("//申請書[申請書ID='{0}']", 申請書ID))
        ' The ID must exist, or n is Nothing and the next line throws. Elements(...).Value gives
        ' the first child's text, or Nothing when that child is absent.
        Dim 申請書種別 As Integer = CommonTools.ValInt(n.Elements("申請書種別").Value)
        Dim 申請区分 As Integer = GlobalConst.Get申請区分(n.Elements("申請区分").Value)
        ' Counts siblings under the same parent whose ID text is <= this one and whose 申請書種別 and
        ' 申請区分 both match; when 申請書種別 is 5, any 申請区分 counts. For example, three matching siblings
        ' A001, A002 and A003 give a count of 3 for A003, while A001 counts only itself.
        Dim cntOfKind = n.Parent.Elements("申請書").Count(Function(n2) n2.Elements("申請書ID").Value <= 申請書ID AndAlso CommonTools.ValInt(n2.Elements("申請書種別").Value) = 申請書種別 AndAlso (GlobalConst.Get申請区分(n2.Elements("申請区分").Value) = 申請区分 OrElse 申請書種別 = 5))
        ' A count of 1 adds no suffix, so the first of a kind shows the bare name and the third
        ' shows "name (3)".
        Return String.Concat(GlobalConst.Get申請書種別名(申請区分, 申請書種別), If(cntOfKind > 1, String.Format(" ({0})", cntOfKind), String.Empty))
    End Function

#Region "物件ロック"
    Public Enum LockResult As Integer
        Success = 1
        Locked = 2
        NotLocked = 3
        NotFound = 4
    End Enum

    Public Function CheckLocked物件(物件ID As String) As LockResult
        Dim xe = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))
        If xe Is Nothing Then
            Return LockResult.NotFound
        End If
        Dim xae = xe.Attribute("LockID")
        ' A lock held by this same process is reported as NotLocked, because only another
        ' process's LockID counts as Locked.
        If xae IsNot Nothing AndAlso xae.Value <> AppSettings.ProcessID Then
            Return LockResult.Locked
        End If
        Return LockResult.NotLocked
    End Function

    Public Function Lock物件(物件ID As String) As LockResult
        ' Reloading picks up locks written by other processes since this instance loaded the file.
        ' If the file does not exist, the copy in memory is used.
        If File.Exists(_filePath) Then _doc = XDocument.Load(_filePath)
        Dim xe = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))
        If xe Is Nothing Then
            Return LockResult.NotFound
        End If
        Dim xae = xe.Attribute("LockID")
        If xae IsNot Nothing AndAlso xae.Value <> AppSettings.ProcessID Then
            Return LockResult.Locked
        End If
        ' Re-locking a 物件 this process already holds refreshes LockUser and LockTime and still
        ' returns Success. LockTime is written as yyyyMMddHHmmss text.
        xe.SetAttributeValue("LockID", AppSettings.ProcessID)
        xe.SetAttributeValue("LockUser", Environment.UserName)
        xe.SetAttributeValue("LockTime", Date.Now().ToString("yyyyMMddHHmmss"))
        _doc.Save(_filePath)
        Return LockResult.Success
    End Function

    Public Function Unlock物件(物件ID As String, Optional forced As Boolean = False) As LockResult
        If File.Exists(_filePath) Then _doc = XDocument.Load(_filePath)
        Dim xe = _doc.XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID))
        If xe Is Nothing Then
            Return LockResult.NotFound
        End If
        Dim xae = xe.Attribute("LockID")
        If xae Is Nothing Then
            Return LockResult.NotLocked
        End If
        ' With forced set, a lock owned by another process is removed as well.
        If forced = False AndAlso xae.Value <> AppSettings.ProcessID Then
            Return LockResult.Locked
        End If
        ' Removing an attribute sequence that is empty does nothing, so a missing LockUser or
        ' LockTime does not fail.
        xe.Attributes("LockID").Remove()
        xe.Attributes("LockUser").Remove()
        xe.Attributes("LockTime").Remove()
        _doc.Save(_filePath)
        Return LockResult.Success
    End Function

    ''' <summary>
    ''' すべての物件ロックを解除します。この関数で解除した場合、復元できないので注意が必要です。
    ''' </summary>
    Public Function UnlockAll物件() As LockResult
        ' Works on the document as last loaded or reloaded, and the Save below writes that whole
        ' document back to the file.
        Dim xe = _doc.XPathSelectElements("//物件[@LockID]")
        If xe.Count = 0 Then
            Return LockResult.NotFound
        End If
        For Each n In xe
            n.Attributes("LockID").Remove()
            n.Attributes("LockUser").Remove()
            n.Attributes("LockTime").Remove()
        Next
        _doc.Save(_filePath)
        Return LockResult.Success
    End Function

    Public Function GetLock物件() As IEnumerable(Of XElement)
        ' Returns every 物件 that has a LockID attribute, whichever process owns it, taken from the
        ' copy in memory.
        Return _doc.XPathSelectElements("//物件[@LockID]")
    End Function

    Public Sub Save()
        _doc.Save(_filePath)
    End Sub
#End Region

#Region "Static Functions"

    Public Function Get物件名(物件ID As String) As String
        ' Loads the file on each call. The 物件ID must exist there, or XPathSelectElement returns
        ' Nothing and this line throws.
        Return XElement.Load(AppSettings.GetFilePath_物件インデックス()).XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID)).Elements("物件名").Value
    End Function

    Public Function Get申請区分(物件ID As String) As Integer
        Dim wbuf = XElement.Load(AppSettings.GetFilePath_物件インデックス()).XPathSelectElement(String.Format("//物件[物件ID='{0}']", 物件ID)).Elements("申請区分")
        Return GlobalConst.Get申請区分(If(wbuf Is Nothing, Nothing, wbuf.Value))
    End Function

    Public Function Check物件名(物件名 As String, Optional 物件ID As String = "") As Boolean
        ' Returns True when some 物件 has this name and an ID other than the one given. Passing a
        ' 物件's own ID therefore ignores that 物件, and the default "" matches any 物件 whose ID is not
        ' empty.
        Return XElement.Load(AppSettings.GetFilePath_物件インデックス()).DescendantsAndSelf("物件").Where(Function(n) n.Elements("物件名").Any(Function(e) e.Value = 物件名) AndAlso n.Elements("物件ID").Any(Function(e) e.Value <> 物件ID)).Count > 0
    End Function

    Public Function Check申請書(物件ID As String, 申請区分 As Integer, 区分 As Integer, 申請書種別 As Integer) As Boolean
        ' 区分 and 申請書種別 are compared as text against their integer form. A missing 申請区分 passes
        ' Nothing to GlobalConst.Get申請区分, and the method returns True if any match remains.
        Return XElement.Load(AppSettings.GetFilePath_物件インデックス()).XPathSelectElements(String.Format("//物件[物件ID='{0}'][区分='{1}'][申請書種別='{2}']", 物件ID, 区分, 申請書種別)).Where(Function(x) GlobalConst.Get申請区分(x.Element("申請区分")?.Value) = 申請区分).Count > 0
    End Function

    Public Shared Function Search物件(filePath As String, 物件名 As String, 建築主名 As String, 代理者名 As String, 設計者名 As String, 住所_都道府県 As String, 住所_市区郡 As String, Optional exclude物件ID As String = Nothing) As IEnumerable(Of XElement)
        Dim nodes = XDocument.Load(filePath).XPathSelectElements("//物件")
        ' Each non-blank criterion adds another Where, so criteria combine with AND. None of the
        ' name or address arguments may be Nothing, because .Trim is called on them. The filters
        ' run lazily when the result is enumerated, on the document loaded above.
        If Not String.IsNullOrEmpty(物件名.Trim) Then
            nodes = nodes.Where(Function(n) n.Elements("物件名").Value Like GetSearchString(物件名))
        End If
        If Not String.IsNullOrEmpty(建築主名.Trim) Then
            ' The 建築主名 argument is matched against the 代表者名 element.
            nodes = nodes.Where(Function(n) n.Elements("代表者名").Value Like GetSearchString(建築主名))
        End If
        If Not String.IsNullOrEmpty(代理者名.Trim) Then
            nodes = nodes.Where(Function(n) n.Elements("代理者名").Value Like GetSearchString(代理者名))
        End If
        If Not String.IsNullOrEmpty(設計者名.Trim) Then
            nodes = nodes.Where(Function(n) n.Elements("設計者名").Value Like GetSearchString(設計者名))
        End If
        If Not String.IsNullOrEmpty(住所_都道府県.Trim) Then
            nodes = nodes.Where(Function(n) n.Elements("住所_都道府県").Value Like GetSearchString(住所_都道府県))
        End If
        If Not String.IsNullOrEmpty(住所_市区郡.Trim) Then
            nodes = nodes.Where(Function(n) n.Elements("住所_市区郡").Value Like GetSearchString(住所_市区郡))
        End If
        If Not String.IsNullOrEmpty(exclude物件ID) Then
            nodes = nodes.Where(Function(n) n.Elements("物件ID").Value <> exclude物件ID)
        End If
        Return nodes
    End Function

    Private Shared Function GetSearchString(searchString As String) As String
        If Not String.IsNullOrEmpty(searchString) Then
            ' The term becomes *term* for the Like operator, giving a contains-match. Characters
            ' such as ?, # and [ in the term act as Like pattern characters. A null or empty term
            ' gives "*", which matches anything.
            Return "*" & searchString.Trim & "*"
        Else
            Return "*"
        End If
    End Function
#End Region

End Class
