' Stand-in for Microsoft.Office.Interop.Excel (Excel is a host program that can't be had here):
' a worksheet, its cells (Range), PageSetup and Shapes, with only the members ExcelLibrary calls.
' Cells are read and written in the NPOI sheet.
Imports System.Globalization
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>ワークシート。</summary>
    Public Class Worksheet
        Private ReadOnly _sheet As ISheet

        Friend Sub New(ByVal sheet As ISheet)
            _sheet = sheet
        End Sub

        ''' <summary>シート名。</summary>
        Public ReadOnly Property Name As String
            Get
                Return _sheet.SheetName
            End Get
        End Property

        ''' <summary>行・列（1から）のセル。</summary>
        Public ReadOnly Property Cells(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                ' Only numbers work as the column here, because CInt fails on a letter such as
                ' "A"; Excel's Cells also accepts a column letter.
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet, CInt(RowIndex) - 1, CInt(ColumnIndex) - 1)
            End Get
        End Property

        ''' <summary>A1 形式のアドレス（"A12" など）のセル。</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object) As Global.Microsoft.Office.Interop.Excel.Range
            Get
                ' This stub reads a single cell reference, while Excel's Range also accepts areas
                ' such as "A1:B2".
                Dim ref As New CellReference(CStr(Cell1))
                Return New Global.Microsoft.Office.Interop.Excel.Range(_sheet, ref.Row, ref.Col)
            End Get
        End Property

        ''' <summary>印刷の設定。</summary>
        Public ReadOnly Property PageSetup As New PageSetup(_sheet)

        ''' <summary>シート上の図形（左上のセルで位置が分かるもの）。</summary>
        Public ReadOnly Property Shapes As IEnumerable
            Get
                Dim result As New List(Of Shape)
                Dim drawing = TryCast(_sheet.DrawingPatriarch, IEnumerable)
                If drawing IsNot Nothing Then
                    For Each s As IShape In drawing
                        Dim anchor = TryCast(s.Anchor, IClientAnchor)
                        If anchor IsNot Nothing Then result.Add(New Shape(New Global.Microsoft.Office.Interop.Excel.Range(_sheet, anchor.Row1, anchor.Col1), s))
                    Next
                End If
                Return result
            End Get
        End Property
    End Class

    ''' <summary>
    ''' セル1つ。Value に文字列を入れると、Excel に打ち込んだときと同じく、数値や TRUE/FALSE と読めるものは
    ''' 数値・論理値になります（書式が文字列 "@" のセルは文字列のまま）。
    ''' </summary>
    Public Class Range
        Private ReadOnly _sheet As ISheet
        Private ReadOnly _row As Integer
        Private ReadOnly _column As Integer

        Friend Sub New(ByVal sheet As ISheet, ByVal row As Integer, ByVal column As Integer)
            _sheet = sheet
            _row = row
            _column = column
        End Sub

        ''' <summary>値（空のセルは Nothing、数値は Double、日付書式は Date、文字列、論理値）。</summary>
        Public Property Value As Object
            Get
                Dim cell = _sheet.GetRow(_row)?.GetCell(_column)
                If cell Is Nothing Then Return Nothing
                Dim type = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Select Case type
                    Case CellType.Numeric
                        If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                        Return cell.NumericCellValue
                    Case CellType.String
                        Return cell.StringCellValue
                    Case CellType.Boolean
                        Return cell.BooleanCellValue
                    Case CellType.Error
                        ' An error cell gives NPOI's one-byte error code as an Integer, unlike
                        ' Excel, whose Value gives a large negative Int32 error value for such
                        ' cells.
                        Return CInt(cell.ErrorCellValue)
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(ByVal value As Object)
                Dim row = If(_sheet.GetRow(_row), _sheet.CreateRow(_row))
                Dim cell = If(row.GetCell(_column), row.CreateCell(_column))
                Dim text = If(value Is Nothing, String.Empty, Convert.ToString(value, CultureInfo.InvariantCulture))
                Dim number As Double
                Dim bool As Boolean
                If text = String.Empty Then
                    cell.SetBlank()
                ElseIf TypeOf value Is String AndAlso cell.CellStyle.GetDataFormatString() = "@" Then
                    cell.SetCellValue(text)
                ElseIf Boolean.TryParse(text, bool) Then
                    cell.SetCellValue(bool)
                ElseIf Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                    cell.SetCellValue(number)
                Else
                    cell.SetCellValue(text)
                End If
            End Set
        End Property

        ''' <summary>絶対参照のアドレス（"$A$1"）。</summary>
        Public Function Address() As String
            Return New CellReference(_row, _column, True, True).FormatAsString()
        End Function
    End Class

    ''' <summary>印刷の設定。</summary>
    Public Class PageSetup
        Private ReadOnly _sheet As ISheet

        Friend Sub New(ByVal sheet As ISheet)
            _sheet = sheet
        End Sub

        ''' <summary>右側のヘッダー。</summary>
        Public Property RightHeader As String
            Get
                Return _sheet.Header.Right
            End Get
            Set(ByVal value As String)
                _sheet.Header.Right = value
            End Set
        End Property
    End Class

    ''' <summary>シート上の図形。</summary>
    Public Class Shape
        Public ReadOnly Property TopLeftCell As Range
        Public ReadOnly Property OLEFormat As OLEFormat

        Friend Sub New(ByVal topLeftCell As Range, ByVal shape As IShape)
            Me.TopLeftCell = topLeftCell
            OLEFormat = New OLEFormat(shape)
        End Sub
    End Class

    ''' <summary>
    ''' 図形の中身。NPOI はフォームのチェックボックスを図形として見せないので、Object は NPOI の図形で、
    ''' CheckBox になることはありません。
    ''' </summary>
    Public Class OLEFormat
        Public ReadOnly Property [Object] As Object

        Friend Sub New(ByVal shape As Object)
            [Object] = shape
        End Sub
    End Class

    ''' <summary>フォームのチェックボックス（1=オン、0=オフ）。</summary>
    Public Class CheckBox
        Public Property Value As Object
    End Class

End Namespace
