' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the Windows Forms viewer that shows a document's pages and prints them.
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Viewer.Win

    ''' <summary>Shows one page of Document at a time, with a toolbar (print, page moves, zoom).</summary>
    Public Class Viewer
        Inherits UserControl

        Private _document As SectionDocument
        Private ReadOnly _pageView As New PageView()

        Public ReadOnly Property ReportViewer As New ReportViewer(Me)
        ''' <summary>
        ''' TableOfContents is an empty panel in this stub, so its toolbar button shows nothing,
        ''' whereas in ActiveReports it lists the document's table of contents.
        ''' </summary>
        Public ReadOnly Property TableOfContents As New SidebarPanel With {.Dock = DockStyle.Left, .Visible = False}
        Public ReadOnly Property Toolbar As New Toolbar

        Public Sub New()
            _pageView.Dock = DockStyle.Fill
            Dim items = Toolbar.ToolStrip.Items
            items.Add("目次", Nothing, Sub() TableOfContents.Visible = Not TableOfContents.Visible)
            items.Add(New ToolStripSeparator())
            items.Add("印刷", Nothing, Sub() If _document IsNot Nothing Then _document.Print(True, False))
            items.Add(New ToolStripSeparator())
            items.Add("先頭ページ", Nothing, Sub() ReportViewer.CurrentPage = 0)
            items.Add("前ページ", Nothing, Sub() ReportViewer.CurrentPage -= 1)
            items.Add("次ページ", Nothing, Sub() ReportViewer.CurrentPage += 1)
            items.Add("最終ページ", Nothing, Sub() ReportViewer.CurrentPage = Integer.MaxValue)
            items.Add(New ToolStripSeparator())
            items.Add("縮小", Nothing, Sub() _pageView.Zoom(1 / 1.25F))
            items.Add("拡大", Nothing, Sub() _pageView.Zoom(1.25F))
            ' Callers remove toolbar items by index (0, 1 and 24 to 35): the remaining places hold
            ' hidden items so those indices stay where callers expect them.
            While items.Count < 36
                items.Add(New ToolStripSeparator() With {.Visible = False})
            End While
            Controls.Add(_pageView)
            Controls.Add(TableOfContents)
            Controls.Add(Toolbar.ToolStrip)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return _document
            End Get
            Set(value As SectionDocument)
                _document = value
                ReportViewer.CurrentPage = 0
            End Set
        End Property

        Friend ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.Pages.Count)
            End Get
        End Property

        Friend Sub ShowPage()
            _pageView.ShowPage(If(PageCount = 0, Nothing, _document.Pages(ReportViewer.CurrentPage)))
        End Sub
    End Class

    ''' <summary>Page shown and layout of the page view.</summary>
    Public Class ReportViewer
        Private ReadOnly _owner As Viewer
        Private _currentPage As Integer

        Friend Sub New(owner As Viewer)
            _owner = owner
        End Sub

        ''' <summary>0-based page shown (kept within the document's pages).</summary>
        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(value As Integer)
                _currentPage = Math.Max(0, Math.Min(value, _owner.PageCount - 1))
                _owner.ShowPage()
            End Set
        End Property

        ''' <summary>
        ''' These three are stored and never read here, so the view always shows one page, unlike
        ''' ActiveReports, which lays out several pages according to them.
        ''' </summary>
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As GrapeCity.Viewer.Common.Model.ViewType
    End Class

    Public Class Toolbar
        Public ReadOnly Property ToolStrip As New ToolStrip With {.Dock = DockStyle.Top}

        Public Property Font As Font
            Get
                Return ToolStrip.Font
            End Get
            Set(value As Font)
                ToolStrip.Font = value
            End Set
        End Property
    End Class

    ''' <summary>Side panel of the viewer (hidden until its toolbar button is pressed).</summary>
    Public Class SidebarPanel
        Inherits Panel
    End Class

    ''' <summary>Scrollable view that draws one page with GDI+.</summary>
    Friend Class PageView
        Inherits Panel

        Private _page As Document.Section.Page
        Private _zoom As Single = 1

        Friend Sub New()
            DoubleBuffered = True
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
        End Sub

        Friend Sub ShowPage(page As Document.Section.Page)
            _page = page
            Zoom(1)
        End Sub

        Friend Sub Zoom(factor As Single)
            _zoom *= factor
            If _page IsNot Nothing Then AutoScrollMinSize = New Size(CInt(_page.Width * 96 * _zoom) + 20, CInt(_page.Height * 96 * _zoom) + 20)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _page Is Nothing Then Return
            Dim g = e.Graphics
            Dim scale = 96 * _zoom
            g.TranslateTransform(AutoScrollPosition.X + 10, AutoScrollPosition.Y + 10)
            g.FillRectangle(Brushes.White, 0, 0, _page.Width * scale, _page.Height * scale)
            _page.Draw(g, scale)
        End Sub
    End Class
End Namespace

Namespace GrapeCity.Viewer.Common.Model
    Public Enum ViewType
        Normal
    End Enum
End Namespace
