' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the section report and its Run(), which lays the bands out on pages.
Imports System.Xml
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    ''' <summary>
    ''' A banded report. Run() reads the records of its XMLDataSource and puts PageHeader, GroupHeader,
    ''' one Detail per record, GroupFooter and PageFooter onto the pages of Document.
    ''' </summary>
    Public Class SectionReport
        Implements ComponentModel.ISupportInitialize, IDisposable

        Private _document As New SectionDocument()
        Private _pageNumber As Integer
        ' Layout state of the running report (inches from the top of the current page).
        Private _page As Page
        Private _y, _bodyTop, _bodyBottom, _rowTop As Single
        Private _asSub, _groupStarted As Boolean

        Public Property MasterReport As Boolean
        Public ReadOnly Property PageSettings As New PageSettings
        Public Property PrintWidth As Single
        Public ReadOnly Property Sections As New List(Of SectionReportModel.Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        ''' <summary>An XMLDataSource; Nothing prints the Detail once.</summary>
        Public Property DataSource As Object
        ''' <summary>Set in Detail.Format; leaving out NextRecord uses the record up without a row.</summary>
        Public Property LayoutAction As LayoutAction

        Public Event ReportStart As EventHandler
        Public Event ReportEnd As EventHandler

        Friend Property RunDateTime As Date

        ''' <summary>The pages of the last Run().</summary>
        Public ReadOnly Property Document As SectionDocument
            Get
                Return _document
            End Get
        End Property

        ''' <summary>1-based number of the page being laid out.</summary>
        Public ReadOnly Property PageNumber As Integer
            Get
                Return _pageNumber
            End Get
        End Property

        Public Sub Run()
            _document = New SectionDocument()
            RunCore(False)
        End Sub

        ''' <summary>Runs as a sub-report: one unpaged list of items, origin at the SubReport control.</summary>
        Friend Function RunAsSubReport() As List(Of PageItem)
            RunCore(True)
            Return _page.Items
        End Function

        Private Sub RunCore(asSub As Boolean)
            Dim ds = TryCast(DataSource, XMLDataSource)
            Dim records As XmlNodeList = If(ds Is Nothing, Nothing, ds.BeginRun())
            Try
                _asSub = asSub
                _groupStarted = False
                _pageNumber = 0
                RunDateTime = Now
                RaiseEvent ReportStart(Me, EventArgs.Empty)
                Dim count = If(records Is Nothing, 1, records.Count)
                Dim gh = Find(Of GroupHeader)(), dt = Find(Of Detail)(), gf = Find(Of GroupFooter)()
                If count > 0 AndAlso ds IsNot Nothing Then ds.MoveTo(records(0))
                StartPage()
                If count > 0 AndAlso gh IsNot Nothing Then
                    Bind(gh)
                    gh.OnFormat()
                    Place(gh, 0, False)
                    _groupStarted = True
                End If
                Dim placed = 0
                For i = 0 To count - 1
                    If ds IsNot Nothing Then ds.MoveTo(records(i))
                    If dt Is Nothing Then Continue For
                    Bind(dt)
                    LayoutAction = LayoutAction.PrintSection Or LayoutAction.MoveLayout Or LayoutAction.NextRecord
                    dt.OnFormat()
                    If (LayoutAction And LayoutAction.NextRecord) = 0 Then Continue For
                    dt.OnBeforePrint()
                    ' ColumnCount > 1: records go across the columns, then down.
                    Dim cols = Math.Max(1, dt.ColumnCount), col = placed Mod cols
                    If col > 0 Then _y = _rowTop
                    Dim top = Place(dt, col * (PrintWidth + dt.ColumnSpacing) / cols, False)
                    If col = 0 Then _rowTop = top
                    placed += 1
                Next
                If count > 0 AndAlso gf IsNot Nothing Then
                    Bind(gf)
                    gf.OnFormat()
                    gf.OnBeforePrint()
                    Place(gf, 0, False)
                End If
                EndPage()
                RaiseEvent ReportEnd(Me, EventArgs.Empty)
            Finally
                If ds IsNot Nothing Then ds.EndRun()
            End Try
        End Sub

        Private Function Find(Of T As SectionReportModel.Section)() As T
            Return Sections.OfType(Of T)().FirstOrDefault()
        End Function

        ''' <summary>Sets each TextBox with a DataField from the current record.</summary>
        Private Sub Bind(sec As SectionReportModel.Section)
            Dim ds = TryCast(DataSource, XMLDataSource)
            If ds Is Nothing Then Return
            For Each tb In sec.Controls.OfType(Of SectionReportModel.TextBox)()
                If Not String.IsNullOrEmpty(tb.DataField) Then tb.Bind(ds.Field(tb.DataField))
            Next
        End Sub

        Private Sub StartPage()
            _page = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
            If Not _asSub Then _document.Pages.Add(_page)
            _pageNumber += 1
            _y = If(_asSub, 0, PageSettings.Margins.Top)
            Dim pf = Find(Of PageFooter)()
            _bodyBottom = If(_asSub, Single.MaxValue, PageSettings.PaperHeight - PageSettings.Margins.Bottom - If(pf IsNot Nothing AndAlso pf.Visible, pf.Height, 0))
            Dim ph = Find(Of PageHeader)()
            If ph IsNot Nothing Then
                Bind(ph)
                ph.OnFormat()
                Place(ph, 0, True)
            End If
            Dim gh = Find(Of GroupHeader)()
            If _groupStarted AndAlso gh IsNot Nothing AndAlso gh.RepeatStyle <> RepeatStyle.None Then Place(gh, 0, True)
            _bodyTop = _y
        End Sub

        Private Sub EndPage()
            Dim pf = Find(Of PageFooter)()
            If pf Is Nothing OrElse _asSub Then Return
            Bind(pf)
            pf.OnFormat()
            _y = PageSettings.PaperHeight - PageSettings.Margins.Bottom - pf.Height
            Place(pf, 0, True)
        End Sub

        Private Sub NewPage()
            EndPage()
            StartPage()
        End Sub

        ''' <summary>
        ''' Puts a band at the current position, cut at its PageBreak controls and at the page bottom
        ''' (the rest continues on the next page). Returns the top where the band started.
        ''' </summary>
        Private Function Place(sec As SectionReportModel.Section, dx As Single, fixedPos As Boolean) As Single
            If Not sec.Visible OrElse sec.Height <= 0 Then Return _y
            Dim cuts = sec.Controls.OfType(Of PageBreak)().Where(Function(c) c.Visible AndAlso c.Top > 0 AndAlso c.Top < sec.Height).
                Select(Function(c) c.Top).Distinct().OrderBy(Function(t) t).ToList()
            cuts.Add(sec.Height)
            Dim start As Single = 0, top As Single = -1
            For Each cut In cuts
                Do
                    Dim part = Math.Min(cut, start + _bodyBottom - _y)
                    If fixedPos OrElse _asSub OrElse part >= cut - 0.001F Then
                        part = cut
                    ElseIf _y > _bodyTop + 0.001F Then
                        NewPage()
                        Continue Do
                    ElseIf part <= start Then
                        part = cut
                    End If
                    Emit(sec, start, part, dx)
                    If top < 0 Then top = _y
                    _y += part - start
                    start = part
                    If start >= cut Then Exit Do
                    NewPage()
                Loop
                If cut < sec.Height AndAlso Not _asSub Then NewPage()
            Next
            Return top
        End Function

        ''' <summary>Renders the visible controls whose top lies in [from, to) of the band at the current position.</summary>
        Private Sub Emit(sec As SectionReportModel.Section, from As Single, [to] As Single, dx As Single)
            For Each c In sec.Controls.ToList()
                Dim t = c.LayoutTop
                If c.Visible AndAlso t >= from AndAlso (t < [to] OrElse [to] >= sec.Height) Then
                    c.Render(_page.Items, If(_asSub, 0, PageSettings.Margins.Left) + dx, _y - from, Me)
                End If
            Next
        End Sub

        Private Sub BeginInitImpl() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitImpl() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub

        Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        End Sub
    End Class

    <Flags>
    Public Enum LayoutAction
        NoLayout = 0
        MoveLayout = 1
        NextRecord = 2
        PrintSection = 4
    End Enum

    Public Enum BorderLineStyle
        None
        Solid
        [Single]
    End Enum

    ''' <summary>Paper of a report, in inches.</summary>
    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public ReadOnly Property Margins As New Margins
        Public Property Orientation As PageOrientation
        Public Property PaperKind As Drawing.Printing.PaperKind = Drawing.Printing.PaperKind.A4
        Public Property PaperHeight As Single = 11.69291F
        Public Property PaperWidth As Single = 8.267716F
    End Class

    Public Class Margins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    ''' <summary>Padding of a TextBox (kept, not drawn).</summary>
    Public Structure PaddingEx
        Public ReadOnly Left, Top, Right, Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Structure
End Namespace
