' Stand-in for Microsoft.Office.Interop.Excel (Excel is a host program that can't be had here):
' the Excel application object and its Workbooks, with only the members ExcelLibrary calls.
' Workbooks are read and written by NPOI; no Excel process is started.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.SS.UserModel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Excel のアプリケーション。CreateObject("Excel.Application") にもこのクラスが応えます。
    ''' </summary>
    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        ''' <summary>画面はないので、値を持つだけです。</summary>
        Public Property Visible As Boolean
        ''' <summary>確認を出さないので、値を持つだけです（SaveAs は常に上書き）。</summary>
        Public Property DisplayAlerts As Boolean = True

        ''' <summary>開いたままのブックを閉じます。</summary>
        Public Sub Quit()
            For Each book In Workbooks.Opened.ToArray()
                book.Close()
            Next
        End Sub
    End Class

    ''' <summary>開いたブックの一覧。</summary>
    Public Class Workbooks
        Friend ReadOnly Opened As New List(Of Workbook)

        ''' <summary>
        ''' ファイルを読み込んでブックを開きます（.xls/.xlsx/.xlsm/.xltx）。ファイルはロックしません。
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As IWorkbook
            Using stream As New FileStream(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                book = WorkbookFactory.Create(stream)
            End Using
            Dim result As New Workbook(book, Opened)
            Opened.Add(result)
            Return result
        End Function
    End Class

End Namespace
