' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the document of a run report, its pages, and drawing and printing them with GDI+.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports.Document.Section

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CALMETRO.Tests")>

Namespace GrapeCity.ActiveReports.Document

    ''' <summary>Pages of one or more report runs; Pages.AddRange appends another document's pages.</summary>
    Public Class SectionDocument
        Public Property Name As String
        ''' <summary>
        ''' In this stub Pages is a plain List(Of Page), unlike ActiveReports, where it is a
        ''' PagesCollection.
        ''' </summary>
        Public ReadOnly Property Pages As New List(Of Page)
        Public ReadOnly Property Printer As New Printer

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        ''' <summary>Prints the pages through a PrintDocument (after the print dialog when asked); False if cancelled.</summary>
        Public Function Print(showPrintDialog As Boolean, showStatusDialog As Boolean) As Boolean
            Using pd As New PrintDocument()
                pd.DocumentName = Name
                Dim size = pd.PrinterSettings.PaperSizes.Cast(Of PaperSize)().FirstOrDefault(Function(p) p.Kind = Printer.PaperKind)
                If size IsNot Nothing Then pd.DefaultPageSettings.PaperSize = size
                pd.DefaultPageSettings.Landscape = Printer.Landscape
                pd.PrinterSettings.MinimumPage = 1
                pd.PrinterSettings.MaximumPage = Pages.Count
                pd.PrinterSettings.FromPage = 1
                pd.PrinterSettings.ToPage = Pages.Count
                If Not showStatusDialog Then pd.PrintController = New StandardPrintController()
                If showPrintDialog Then
                    Using dlg As New PrintDialog With {.Document = pd, .UseEXDialog = True, .AllowSomePages = True}
                        If dlg.ShowDialog() <> DialogResult.OK Then Return False
                    End Using
                End If
                Dim index = 0, last = Pages.Count - 1
                AddHandler pd.BeginPrint, Sub(s, e)
                                              Dim some = pd.PrinterSettings.PrintRange = PrintRange.SomePages
                                              index = If(some, pd.PrinterSettings.FromPage - 1, 0)
                                              last = If(some, Math.Min(pd.PrinterSettings.ToPage, Pages.Count) - 1, Pages.Count - 1)
                                          End Sub
                AddHandler pd.PrintPage, Sub(s, e)
                                             ' in points: Mono's GDI+ misplaces text drawn in any other unit
                                             e.Graphics.PageUnit = GraphicsUnit.Point
                                             e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX * 72 / 100, -e.PageSettings.HardMarginY * 72 / 100)
                                             If index <= last Then Pages(index).Draw(e.Graphics, 72)
                                             index += 1
                                             e.HasMorePages = index <= last
                                         End Sub
                pd.Print()
                Return True
            End Using
        End Function
    End Class

    ''' <summary>Printer choices of a document.</summary>
    Public Class Printer
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Landscape As Boolean
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    ''' <summary>One page: its size in inches and what is drawn on it.</summary>
    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Friend ReadOnly Items As New List(Of PageItem)

        Friend Sub New(width As Single, height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>Draws the page; scale = units of g per inch (pixels on screen, points on a printer).</summary>
        Friend Sub Draw(g As Graphics, scale As Single)
            For Each it In Items
                Dim r As New RectangleF(it.X * scale, it.Y * scale, it.W * scale, it.H * scale)
                Select Case it.Kind
                    Case ItemKind.Text
                        If it.Back.A > 0 Then
                            Using b As New SolidBrush(it.Back)
                                g.FillRectangle(b, r)
                            End Using
                        End If
                        If String.IsNullOrEmpty(it.Text) Then Continue For
                        Using f As New Font(it.Font.FontFamily, it.Font.SizeInPoints * scale / 72, it.Font.Style, GraphicsUnit.Pixel),
                              b As New SolidBrush(it.Color),
                              sf As New StringFormat With {.Alignment = it.Align, .LineAlignment = it.VAlign}
                            If Not it.Wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                            g.DrawString(it.Text, f, b, r, sf)
                        End Using
                    Case ItemKind.Line, ItemKind.Rect
                        Using p As New Pen(it.Color, Math.Max(it.Weight, 0.5F) * scale / 72) With {.DashStyle = it.Dash}
                            If it.Kind = ItemKind.Line Then g.DrawLine(p, r.X, r.Y, r.Width, r.Height) Else g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                        End Using
                    Case ItemKind.Image
                        Dim img = it.Image
                        If it.Wrap Then
                            Dim k = Math.Min(r.Width / img.Width, r.Height / img.Height)
                            g.DrawImage(img, r.X, r.Y, img.Width * k, img.Height * k)
                        Else
                            Dim state = g.Save()
                            g.SetClip(r)
                            g.DrawImage(img, r.X, r.Y, img.Width / img.HorizontalResolution * scale, img.Height / img.VerticalResolution * scale)
                            g.Restore(state)
                        End If
                End Select
            Next
        End Sub
    End Class

    Friend Enum ItemKind
        Text
        Line
        Rect
        Image
    End Enum

    ''' <summary>
    ''' One thing drawn on a page, in inches from the page's top left. Line: (X, Y) to (W, H).
    ''' Image: Wrap = zoom to fit, else clip.
    ''' </summary>
    Friend Class PageItem
        Public Kind As ItemKind
        Public X, Y, W, H As Single
        Public Text As String
        Public Font As Font
        Public Color As Color
        Public Back As Color
        Public Align, VAlign As StringAlignment
        Public Wrap As Boolean
        Public Weight As Single
        Public Dash As DashStyle
        Public Image As Image

        Public Function Moved(dx As Single, dy As Single) As PageItem
            Dim c = DirectCast(MemberwiseClone(), PageItem)
            c.X += dx : c.Y += dy
            If Kind = ItemKind.Line Then c.W += dx : c.H += dy
            Return c
        End Function
    End Class

    ''' <summary>
    ''' This stub defines only Portrait, unlike ActiveReports, whose PageOrientation also has
    ''' Default and Landscape.
    ''' </summary>
    Public Enum PageOrientation
        Portrait
    End Enum

    Public Enum TextAlignment
        Left
        Center
        Right
    End Enum
End Namespace
