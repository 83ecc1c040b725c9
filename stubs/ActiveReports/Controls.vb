' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' the report controls (positions in inches from the top left of their band).
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions
Imports GrapeCity.ActiveReports.Document.Section

Namespace GrapeCity.ActiveReports.SectionReportModel

    ''' <summary>Base of every report control.</summary>
    Public MustInherit Class ARControl
        Implements ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        ''' <summary>XPath of the value, relative to the current record (bound on TextBoxes).</summary>
        Public Property DataField As String
        Public ReadOnly Property Border As New Border

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(value As PointF)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        Private Sub BeginInitImpl() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInitImpl() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>Top used to split a band at its page breaks.</summary>
        Friend Overridable ReadOnly Property LayoutTop As Single
            Get
                Return Top
            End Get
        End Property

        ''' <summary>Adds the control's page items; (x, y) is the page position of its band's origin.</summary>
        Friend MustOverride Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)

        Friend Shared Function LineItem(x1 As Single, y1 As Single, x2 As Single, y2 As Single, color As Color,
                                        Optional weight As Single = 1, Optional dash As DashStyle = DashStyle.Solid) As PageItem
            Return New PageItem With {.Kind = ItemKind.Line, .X = x1, .Y = y1, .W = x2, .H = y2, .Color = color, .Weight = weight, .Dash = dash}
        End Function
    End Class

    ''' <summary>Label, TextBox and ReportInfo: text drawn in the control's box, font and alignment from Style.</summary>
    Public MustInherit Class TextControlBase
        Inherits ARControl

        Private _style As String
        Private _font As Font
        Private _foreColor As Color = Color.Empty

        Public Property Text As String
        ''' <summary>
        ''' LineSpacing is stored but is not used when text is drawn in this stub, whereas
        ''' ActiveReports spaces the lines of the text by it.
        ''' </summary>
        Public Property LineSpacing As Single
        Public Property BackColor As Color = Color.Transparent

        ''' <summary>CSS-like style: font-family, font-size, font-weight, text-align, vertical-align, color, white-space.</summary>
        Public Property Style As String
            Get
                Return _style
            End Get
            Set(value As String)
                _style = value
                _font = Nothing
            End Set
        End Property

        Public Property Font As Font
            Get
                If _font Is Nothing Then
                    Dim size = Val(If(StyleValue("font-size"), ""))
                    Dim fs = FontStyle.Regular
                    If (If(StyleValue("font-weight"), "")).Contains("bold") Then fs = fs Or FontStyle.Bold
                    If (If(StyleValue("font-style"), "")).Contains("italic") Then fs = fs Or FontStyle.Italic
                    If (If(StyleValue("text-decoration"), "")).Contains("underline") Then fs = fs Or FontStyle.Underline
                    If (If(StyleValue("text-decoration"), "")).Contains("line-through") Then fs = fs Or FontStyle.Strikeout
                    _font = New Font(If(StyleValue("font-family"), "MS UI Gothic").Trim("'"c, """"c), If(size > 0, CSng(size), 10.0F), fs)
                End If
                Return _font
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                Try
                    Dim c = ColorTranslator.FromHtml(StyleValue("color"))
                    Return If(c.IsEmpty, Color.Black, c)
                Catch
                    Return Color.Black
                End Try
            End Get
            Set(value As Color)
                _foreColor = value
            End Set
        End Property

        ''' <summary>Value of one key of Style, or Nothing (junk entries are skipped).</summary>
        Friend Function StyleValue(key As String) As String
            For Each part In If(_style, "").Split(";"c)
                Dim kv = part.Split(New Char() {":"c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim() = key AndAlso kv(1).Trim() <> "" Then Return kv(1).Trim()
            Next
            Return Nothing
        End Function

        Friend Overridable Function HAlign() As StringAlignment
            Dim a = If(StyleValue("text-align"), "")
            Return If(a.StartsWith("c"), StringAlignment.Center, If(a.StartsWith("r"), StringAlignment.Far, StringAlignment.Near))
        End Function

        Friend Overridable Function RenderText(report As SectionReport) As String
            Return Text
        End Function

        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
            Dim l = x + Left, t = y + Top, r = l + Width, b = t + Height
            Dim v = If(StyleValue("vertical-align"), "")
            items.Add(New PageItem With {.Kind = ItemKind.Text, .X = l, .Y = t, .W = Width, .H = Height,
                      .Text = RenderText(report), .Font = Font, .Color = ForeColor, .Back = BackColor, .Align = HAlign(),
                      .VAlign = If(v.StartsWith("m"), StringAlignment.Center, If(v.StartsWith("b"), StringAlignment.Far, StringAlignment.Near)),
                      .Wrap = Not If(StyleValue("white-space"), "").StartsWith("nowr")})
            ' In this stub every border side whose style is not None is drawn as a thin solid
            ' line, whatever its BorderLineStyle, whereas ActiveReports draws the chosen style,
            ' such as dashed, dotted, double or thick.
            If Border.TopStyle <> BorderLineStyle.None Then items.Add(LineItem(l, t, r, t, Border.TopColor))
            If Border.BottomStyle <> BorderLineStyle.None Then items.Add(LineItem(l, b, r, b, Border.BottomColor))
            If Border.LeftStyle <> BorderLineStyle.None Then items.Add(LineItem(l, t, l, b, Border.LeftColor))
            If Border.RightStyle <> BorderLineStyle.None Then items.Add(LineItem(r, t, r, b, Border.RightColor))
        End Sub
    End Class

    ''' <summary>Four border lines of a control (drawn for Label and TextBox).</summary>
    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property TopColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
        Public Property LeftColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black
    End Class

    Public Class Label
        Inherits TextControlBase
        Public Property HyperLink As String
        Public Property ClassName As String
        ''' <summary>
        ''' CharacterSpacing is kept but ignored when this stub draws text, whereas ActiveReports
        ''' widens the gaps between characters by it.
        ''' </summary>
        Public Property CharacterSpacing As Single
    End Class

    Public Class TextBox
        Inherits TextControlBase
        Public Property OutputFormat As String
        ''' <summary>
        ''' CanGrow is stored but ignored here, so the box always keeps its Height, whereas
        ''' ActiveReports lets a CanGrow TextBox grow taller to fit its text.
        ''' </summary>
        Public Property CanGrow As Boolean
        Public Property MultiLine As Boolean
        Public Property CountNullValues As Boolean
        Public Property Alignment As TextAlignment?
        Public Property Padding As PaddingEx

        ''' <summary>Sets Text from a field value, numbers formatted with OutputFormat.</summary>
        Friend Sub Bind(value As Object)
            Dim s As String = If(value Is Nothing, "", CStr(value))
            Dim d As Double
            If Not String.IsNullOrEmpty(OutputFormat) AndAlso Double.TryParse(s, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, Globalization.CultureInfo.InvariantCulture, d) Then
                s = d.ToString(OutputFormat)
            End If
            Text = s
        End Sub

        Friend Overrides Function HAlign() As StringAlignment
            If Alignment.HasValue Then Return If(Alignment.Value = TextAlignment.Center, StringAlignment.Center, If(Alignment.Value = TextAlignment.Right, StringAlignment.Far, StringAlignment.Near))
            Return MyBase.HAlign()
        End Function
    End Class

    ''' <summary>Run information, e.g. FormatString "{RunDateTime:yyyyMMddHHmm}".</summary>
    Public Class ReportInfo
        Inherits TextControlBase
        Public Property FormatString As String

        Friend Overrides Function RenderText(report As SectionReport) As String
            ' Only {RunDateTime} tokens are replaced in this stub, and with no format they use
            ' "G". Other tokens such as {PageNumber} and {PageCount}, which ActiveReports fills
            ' in, stay as literal text.
            Return Regex.Replace(If(FormatString, ""), "\{RunDateTime(?::([^}]*))?\}", Function(m) report.RunDateTime.ToString(If(m.Groups(1).Success, m.Groups(1).Value, "G")))
        End Function
    End Class

    Public Class Line
        Inherits ARControl
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle
        Public Property LineColor As Color = Color.Black

        Friend Overrides ReadOnly Property LayoutTop As Single
            Get
                Return Math.Min(Y1, Y2)
            End Get
        End Property

        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
            items.Add(LineItem(x + X1, y + Y1, x + X2, y + Y2, LineColor, LineWeight,
                               If(LineStyle = LineStyle.Dash, DashStyle.Dash, If(LineStyle = LineStyle.Dot, DashStyle.Dot, DashStyle.Solid))))
        End Sub
    End Class

    Public Enum LineStyle
        Solid
        Dash
        Dot
    End Enum

    ''' <summary>A rectangle outline.</summary>
    Public Class Shape
        Inherits ARControl
        Public Property RoundingRadius As Controls.CornersRadius

        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
            ' This stub always draws a square-cornered black rectangle of weight 1 and ignores
            ' RoundingRadius, whereas ActiveReports draws the rounded corners it describes.
            items.Add(New PageItem With {.Kind = ItemKind.Rect, .X = x + Left, .Y = y + Top, .W = Width, .H = Height, .Color = Color.Black, .Weight = 1})
        End Sub
    End Class

    Public Class Picture
        Inherits ARControl
        Implements IDisposable

        Public Property Image As Image
        Public Property HyperLink As String
        Public Property PictureAlignment As PictureAlignment
        Public Property SizeMode As SizeModes

        ''' <summary>Image bytes; setting a stream loads Image from it.</summary>
        Public WriteOnly Property ImageData As IO.Stream
            Set(value As IO.Stream)
                Image = If(value Is Nothing, Nothing, Image.FromStream(value))
            End Set
        End Property

        ''' <summary>The page keeps its own copy, so the report may dispose the image after Run.</summary>
        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
            If Image Is Nothing Then Return
            items.Add(New PageItem With {.Kind = ItemKind.Image, .X = x + Left, .Y = y + Top, .W = Width, .H = Height,
                      .Image = New Bitmap(Image), .Wrap = (SizeMode = SizeModes.Zoom)})
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Image IsNot Nothing Then Image.Dispose()
            Image = Nothing
        End Sub
    End Class

    Public Enum SizeModes
        Clip
        Zoom
    End Enum

    Public Enum PictureAlignment
        TopLeft
    End Enum

    ''' <summary>Another report printed inside this band: its rows land at the control's position.</summary>
    Public Class SubReport
        Inherits ARControl
        Public Property Report As SectionReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean

        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
            If Me.Report Is Nothing Then Return
            For Each item In Me.Report.RunAsSubReport()
                items.Add(item.Moved(x + Left, y + Top))
            Next
        End Sub
    End Class

    ''' <summary>The band is cut here: what lies below goes onto the next page.</summary>
    Public Class PageBreak
        Inherits ARControl

        Friend Overrides Sub Render(items As List(Of PageItem), x As Single, y As Single, report As SectionReport)
        End Sub
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Controls
    ''' <summary>Corner radii of a Shape (kept, not drawn).</summary>
    Public Structure CornersRadius
        Public ReadOnly [Default], TopLeft, TopRight, BottomLeft, BottomRight As Single?

        Public Sub New(radius As Single?)
            [Default] = radius
        End Sub

        Public Sub New(topLeft As Single?, topRight As Single?, bottomLeft As Single?, bottomRight As Single?)
            Me.TopLeft = topLeft : Me.TopRight = topRight : Me.BottomLeft = bottomLeft : Me.BottomRight = bottomRight
        End Sub

        Public Sub New(radius As Single?, topLeft As Single?, topRight As Single?, bottomLeft As Single?, bottomRight As Single?)
            Me.New(topLeft, topRight, bottomLeft, bottomRight)
            [Default] = radius
        End Sub
    End Structure
End Namespace

Namespace DDCssLib
    ''' <summary>A named style rule of a report's style sheet.</summary>
    Public Class StyleSheetRule
        Public ReadOnly Property CssText As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property ParentName As String

        Public Sub New(cssText As String, name As String, Optional parentName As String = Nothing)
            Me.CssText = cssText
            Me.Name = name
            Me.ParentName = parentName
        End Sub
    End Class
End Namespace
