' Stand-in for Microsoft.Office.Interop.Excel (Excel is a host program that can't be had here):
' a workbook, its Worksheets collection and XlFileFormat, with only the members ExcelLibrary calls.
' The workbook is an NPOI workbook held in memory; SaveAs writes it with NPOI.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>SaveAs のファイル形式（呼び出し元が使う値のみ）。</summary>
    Public Enum XlFileFormat
        xlOpenXMLWorkbookMacroEnabled = 52
    End Enum

    ''' <summary>ブック。</summary>
    Public Class Workbook
        Private ReadOnly _book As IWorkbook
        Private ReadOnly _opened As List(Of Workbook)

        Friend Sub New(ByVal book As IWorkbook, ByVal opened As List(Of Workbook))
            _book = book
            _opened = opened
        End Sub

        ''' <summary>ワークシートの一覧（シート名で引けます）。</summary>
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(_book)
            End Get
        End Property

        ''' <summary>
        ''' 名前を付けて保存します。FileFormat がないときは名前の拡張子の形式（.xlsm はマクロ有効、
        ''' ほかは .xlsx）で、テンプレート(.xltx)から開いたブックもブックとして保存します。既存のファイルは上書きします。
        ''' </summary>
        Public Sub SaveAs(ByVal Filename As String, Optional ByVal FileFormat As Object = Nothing)
            Dim xssf = TryCast(_book, XSSFWorkbook)
            If xssf IsNot Nothing Then
                Dim macro = (FileFormat IsNot Nothing AndAlso CInt(FileFormat) = XlFileFormat.xlOpenXMLWorkbookMacroEnabled) _
                            OrElse String.Compare(Path.GetExtension(Filename), ".xlsm", True) = 0
                xssf.WorkbookType = If(macro, XSSFWorkbookType.XLSM, XSSFWorkbookType.XLSX)
            End If
            Using stream As New FileStream(Filename, FileMode.Create, FileAccess.Write)
                _book.Write(stream, True)
            End Using
        End Sub

        ''' <summary>保存せずに閉じます。</summary>
        Public Sub Close()
            _book.Close()
            _opened.Remove(Me)
        End Sub
    End Class

    ''' <summary>ワークシートの一覧。</summary>
    Public Class Sheets
        Implements IEnumerable

        Private ReadOnly _book As IWorkbook

        Friend Sub New(ByVal book As IWorkbook)
            _book = book
        End Sub

        ''' <summary>シート名（または1から始まる番号）のワークシート。ないときは Excel と同じく COMException。</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Dim sheet = If(TypeOf Index Is String, _book.GetSheet(Index), _book.GetSheetAt(CInt(Index) - 1))
                If sheet Is Nothing Then Throw New COMException("インデックスが有効範囲にありません。", &H8002000B)
                Return New Worksheet(sheet)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Enumerable.Range(0, _book.NumberOfSheets).Select(Function(i) New Worksheet(_book.GetSheetAt(i))).GetEnumerator()
        End Function
    End Class

End Namespace
