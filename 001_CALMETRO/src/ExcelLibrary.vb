' Wraps one Excel instance and one open workbook so callers can read cells, write cell text, set
' form check boxes, set a page header, and then save or close. ExcelOpen must run first, because
' it fills the two fields that every other member reads. ExcelCloseAs saves and ExcelClose only
' closes; both then quit Excel and clear the fields. Each member releases the COM range, sheet,
' shape or page-setup wrappers it obtains, so that Quit can end the Excel process.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Public Class ExcelLibrary
    Private xlApp As Microsoft.Office.Interop.Excel.Application
    Private xlBook As Microsoft.Office.Interop.Excel.Workbook

    ''' <summary>
    ''' Only checks that Excel is registered under its ProgID and does not start it. Without COM
    ''' (Mono) the ProgID lookup is not implemented; there the Excel class that carries the ProgID is used.
    ''' </summary>
    Public Shared Function CanUseExcel() As Boolean
        ' 呼び出し元はExcelが使用可能かどうかを調べます
        Try
            ' GetTypeFromProgID returns Nothing, rather than throwing, when the ProgID is not
            ' registered, and that gives False here.
            Return Type.GetTypeFromProgID("Excel.Application") IsNot Nothing
        Catch ex As NotImplementedException
            Return GetType(Excel.Application).IsDefined(GetType(ProgIdAttribute), False)
        End Try
    End Function

    Public Sub ExcelOpen(FilePath As String)
        xlApp = New Excel.Application()
        Try
            ' If opening fails, the hidden Excel just started is quit and released, xlApp is
            ' cleared, and the original exception is rethrown, so no stray instance is left
            ' behind.
            xlBook = xlApp.Workbooks.Open(FilePath)
        Catch
            xlApp.Quit()
            If Marshal.IsComObject(xlApp) Then Marshal.ReleaseComObject(xlApp)
            xlApp = Nothing
            Throw
        End Try
        xlApp.Visible = False
    End Sub

    ''' <summary>
    ''' Row and column are 1-based, as Excel's Cells expects. The result is Nothing when no workbook
    ''' is open and String.Empty for an empty cell; otherwise it is the value's ToString text, so a
    ''' cell holding the number 3 gives "3".
    ''' </summary>
    Public Function CellRead(ByVal sheet As String, ByVal row As Integer, ByVal column As Integer) As String
        Dim r As Excel.Range
        Dim ret As String = String.Empty
        If xlBook Is Nothing Then Return Nothing
        ' A sheet name that does not exist makes this Worksheets lookup throw, and SheetSerch can
        ' test the name first.
        Dim xlSheet As Excel.Worksheet = xlBook.Worksheets(sheet)
        r = xlSheet.Cells(row, column)
        If Not r.Value Is Nothing Then
            ret = r.Value.ToString()
        End If
        If Marshal.IsComObject(r) Then Marshal.ReleaseComObject(r)
        r = Nothing
        If Marshal.IsComObject(xlSheet) Then Marshal.ReleaseComObject(xlSheet)
        Return ret
    End Function

    ''' <summary>
    ''' Address is an A1-style reference such as "B3". If it names several cells, each of them
    ''' receives the same value.
    ''' </summary>
    Public Sub CellWrite(ByVal sheet As String, ByVal address As String, ByVal cellValue As String)
        If xlBook Is Nothing Then Return
        Dim xlSheet As Excel.Worksheet = xlBook.Worksheets(sheet)
        Dim r As Excel.Range = xlSheet.Range(address)
        r.Value = cellValue
        If Marshal.IsComObject(r) Then Marshal.ReleaseComObject(r)
        If Marshal.IsComObject(xlSheet) Then Marshal.ReleaseComObject(xlSheet)
    End Sub

    Public Sub CellCheck(ByVal sheet As String, ByVal address As String, ByVal checked As Boolean)
        If xlBook Is Nothing Then Return
        Dim xlSheet As Excel.Worksheet = xlBook.Worksheets(sheet)
        Dim r As Excel.Range = xlSheet.Range(address)
        ' Shapes are matched by the cell under their top-left corner. Both sides come from
        ' Address() in the same absolute form, so "B3" matches a shape anchored at $B$3, but a
        ' multi-cell address never matches.
        For Each chk As Excel.Shape In xlSheet.Shapes
            If chk.TopLeftCell.Address() <> r.Address() Then Continue For
            ' Only the first matching shape that is a form check box is changed, to 1 for checked
            ' or 0 for unchecked. Any shape at that cell that is not a check box is released and
            ' skipped.
            If TypeOf chk.OLEFormat.Object Is Excel.CheckBox Then
                Dim c As Excel.CheckBox = chk.OLEFormat.Object
                c.Value = If(checked, 1, 0)
                If Marshal.IsComObject(c) Then Marshal.ReleaseComObject(c)
                If Marshal.IsComObject(chk) Then Marshal.ReleaseComObject(chk)
                chk = Nothing
                Exit For
            End If
            If Marshal.IsComObject(chk) Then Marshal.ReleaseComObject(chk)
            chk = Nothing
        Next
        If Marshal.IsComObject(r) Then Marshal.ReleaseComObject(r)
        r = Nothing
        If Marshal.IsComObject(xlSheet) Then Marshal.ReleaseComObject(xlSheet)
        xlSheet = Nothing
    End Sub

    'ver1.0.1.6
    Public Sub PageRightHeaderWrite(ByVal sheet As String, ByVal writeValue As String)
        If xlBook Is Nothing Then Return
        Dim xlSheet As Excel.Worksheet = xlBook.Worksheets(sheet)
        Dim ps As Excel.PageSetup = xlSheet.PageSetup
        ' RightHeader passes through Excel's header formatting, so &-codes inside writeValue are
        ' interpreted rather than printed literally.
        ps.RightHeader = writeValue
        If Marshal.IsComObject(ps) Then Marshal.ReleaseComObject(ps)
        If Marshal.IsComObject(xlSheet) Then Marshal.ReleaseComObject(xlSheet)
    End Sub

    Public Sub ExcelCloseAs(fileName As String, Optional macroEnabled As Boolean = False)
        ' Alerts are turned off so that SaveAs overwrites an existing fileName without prompting.
        xlApp.DisplayAlerts = False
        If macroEnabled Then
            ' Only the macro case passes a file format; the other branch lets SaveAs use its
            ' default format.
            xlBook.SaveAs(fileName, XlFileFormat.xlOpenXMLWorkbookMacroEnabled)
        Else
            xlBook.SaveAs(fileName)
        End If
        xlBook.Close()
        If Marshal.IsComObject(xlBook) Then Marshal.ReleaseComObject(xlBook)
        ' After this both fields are Nothing, so any further call needs a new ExcelOpen first.
        xlBook = Nothing
        xlApp.Quit()
        If Marshal.IsComObject(xlApp) Then Marshal.ReleaseComObject(xlApp)
        xlApp = Nothing
    End Sub

    ''ver1.08.01
    Public Sub ExcelClose()
        ' Closes without saving. With alerts off, a modified workbook produces no save prompt.
        xlApp.DisplayAlerts = False
        xlBook.Close()
        If Marshal.IsComObject(xlBook) Then Marshal.ReleaseComObject(xlBook)
        xlBook = Nothing
        xlApp.Quit()
        If Marshal.IsComObject(xlApp) Then Marshal.ReleaseComObject(xlApp)
        xlApp = Nothing
    End Sub

    ''ver1.08.01　追加
    ''' <summary>　
    ''' ワークシート検索　あればTrue
    ''' </summary>
    ''' <param name="sheet">シート名</param>
    Public Function SheetSerch(ByVal sheet As String) As Boolean
        Dim retVal As Boolean = False
        ' Needs an open workbook, because unlike the cell members it has no Nothing check. It
        ' returns True when at least one worksheet's Name equals sheet.
        If xlBook.Worksheets.Cast(Of Object).Where(Function(db) CType(db, Excel.Worksheet).Name = sheet).Count >= 1 Then
            retVal = True
        End If
        Return retVal
    End Function

End Class
