' Plain stand-in for GrapeCity ActiveReports, written from CALMETRO's callers:
' PDF export of a document's pages (text, lines, boxes and pictures).
Imports System.IO
Imports System.Text
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    ''' <summary>
    ''' This stub's PdfVersion holds only Pdf17, while the ActiveReports enum offers other PDF
    ''' versions as well.
    ''' </summary>
    Public Enum PdfVersion
        Pdf17
    End Enum

    ''' <summary>
    ''' Writes a plain PDF. Text uses the standard Japanese font HeiseiMin-W3 (not embedded; the reader
    ''' supplies it) with the UniJIS-UCS2-H encoding and a ToUnicode map, so the text can be copied out.
    ''' </summary>
    Public Class PdfExport
        Implements IDisposable

        ''' <summary>
        ''' Version is never read here, and the file header is always %PDF-1.7, whereas in
        ''' ActiveReports this property sets the version of the PDF written.
        ''' </summary>
        Public Property Version As PdfVersion

        Public Sub Export(ByVal document As SectionDocument, ByVal filePath As String)
            Dim objs As New List(Of Byte())
            Dim addBytes = Function(b As Byte()) As Integer
                               objs.Add(b)
                               Return objs.Count
                           End Function
            Dim add = Function(s As String) addBytes(Encoding.ASCII.GetBytes(s))
            add("<< /Type /Catalog /Pages 2 0 R >>")
            add("")   ' page tree, written when the kids are known
            ' Every text run in this stub is set in HeiseiMin-W3 whatever font the item names,
            ' unlike ActiveReports, which exports text in the control's own font.
            add("<< /Type /Font /Subtype /Type0 /BaseFont /HeiseiMin-W3-UniJIS-UCS2-H /Encoding /UniJIS-UCS2-H /DescendantFonts [4 0 R] /ToUnicode 6 0 R >>")
            add("<< /Type /Font /Subtype /CIDFontType0 /BaseFont /HeiseiMin-W3 /CIDSystemInfo << /Registry (Adobe) /Ordering (Japan1) /Supplement 2 >> /FontDescriptor 5 0 R /DW 1000 /W [1 95 500 231 632 500] >>")
            add("<< /Type /FontDescriptor /FontName /HeiseiMin-W3 /Flags 6 /FontBBox [-123 -257 1001 910] /ItalicAngle 0 /Ascent 880 /Descent -120 /CapHeight 709 /StemV 69 >>")
            Dim cmap As New StringBuilder("/CIDInit /ProcSet findresource begin 12 dict begin begincmap /CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def /CMapName /Adobe-Identity-UCS def /CMapType 2 def" & vbLf & "1 begincodespacerange <0000> <FFFF> endcodespacerange" & vbLf)
            For hi = 0 To 255
                If hi Mod 64 = 0 Then cmap.Append("64 beginbfrange" & vbLf)
                cmap.AppendFormat("<{0:X2}00> <{0:X2}FF> <{0:X2}00>" & vbLf, hi)
                If hi Mod 64 = 63 Then cmap.Append("endbfrange" & vbLf)
            Next
            cmap.Append("endcmap CMapName currentdict /CMap defineresource pop end end")
            addBytes(StreamObj("", Encoding.ASCII.GetBytes(cmap.ToString())))
            Dim kids As New List(Of String)
            For Each page In document.Pages
                Dim ph = page.Height * 72
                Dim sb As New StringBuilder()
                Dim images As New StringBuilder()
                For Each it In page.Items
                    Dim x = it.X * 72, y = ph - it.Y * 72, w = it.W * 72, h = it.H * 72
                    Select Case it.Kind
                        Case ItemKind.Text
                            If it.Back.A > 0 Then sb.AppendFormat("{0} rg {1} {2} {3} {4} re f" & vbLf, Rgb(it.Back), N(x), N(y - h), N(w), N(h))
                            If String.IsNullOrEmpty(it.Text) Then Continue For
                            Dim fs = it.Font.SizeInPoints, lh = fs * 1.15F
                            Dim lines = WrapLines(it.Text, If(it.Wrap, w / fs, Single.MaxValue))
                            Dim top = If(it.VAlign = StringAlignment.Center, (h - lines.Count * lh) / 2, If(it.VAlign = StringAlignment.Far, h - lines.Count * lh, 0))
                            sb.AppendFormat("{0} rg" & vbLf, Rgb(it.Color))
                            For k = 0 To lines.Count - 1
                                Dim lw = Ems(lines(k)) * fs
                                Dim lx = If(it.Align = StringAlignment.Center, x + (w - lw) / 2, If(it.Align = StringAlignment.Far, x + w - lw, x))
                                Dim hex = String.Concat(lines(k).Select(Function(c) AscW(c).ToString("X4")))
                                Dim by = y - top - k * lh - fs * 0.88F
                                sb.AppendFormat("BT /F1 {0} Tf {1} {2} Td <{3}> Tj ET" & vbLf, N(fs), N(lx), N(by), hex)
                                ' strike-through / underline, as GDI+ draws them from the font style on the printed page
                                For Each dy In {If(it.Font.Strikeout, 0.3F, 0), If(it.Font.Underline, -0.1F, 0)}.Where(Function(v) v <> 0)
                                    sb.AppendFormat("{0} RG {1} w [] 0 d {2} {3} m {4} {3} l S" & vbLf, Rgb(it.Color), N(fs / 16), N(lx), N(by + dy * fs), N(lx + lw))
                                Next
                            Next
                        Case ItemKind.Line, ItemKind.Rect
                            sb.AppendFormat("{0} RG {1} w [{2}] 0 d ", Rgb(it.Color), N(Math.Max(it.Weight, 0.5F)),
                                            If(it.Dash = Drawing2D.DashStyle.Dash, "3 2", If(it.Dash = Drawing2D.DashStyle.Dot, "1 1", "")))
                            If it.Kind = ItemKind.Line Then
                                sb.AppendFormat("{0} {1} m {2} {3} l S" & vbLf, N(x), N(y), N(it.W * 72), N(ph - it.H * 72))
                            Else
                                sb.AppendFormat("{0} {1} {2} {3} re S" & vbLf, N(x), N(y - h), N(w), N(h))
                            End If
                        Case ItemKind.Image
                            Dim jpg As New MemoryStream()
                            it.Image.Save(jpg, Imaging.ImageFormat.Jpeg)
                            Dim img = addBytes(StreamObj(String.Format("/Type /XObject /Subtype /Image /Width {0} /Height {1} /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode ", it.Image.Width, it.Image.Height), jpg.ToArray()))
                            Dim k = If(it.Wrap, Math.Min(w / it.Image.Width, h / it.Image.Height), 72 / it.Image.HorizontalResolution)
                            images.AppendFormat("/Im{0} {0} 0 R ", img)
                            sb.AppendFormat("q {0} {1} {2} {3} re W n {4} 0 0 {5} {0} {6} cm /Im{7} Do Q" & vbLf, N(x), N(y - h), N(w), N(h),
                                            N(it.Image.Width * k), N(it.Image.Height * k), N(y - it.Image.Height * k), img)
                    End Select
                Next
                Dim content = addBytes(StreamObj("", Encoding.ASCII.GetBytes(sb.ToString())))
                kids.Add(add(String.Format("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 3 0 R >> /XObject << {2}>> >> /Contents {3} 0 R >>",
                                           N(page.Width * 72), N(ph), images, content)) & " 0 R")
            Next
            objs(1) = Encoding.ASCII.GetBytes(String.Format("<< /Type /Pages /Kids [{0}] /Count {1} >>", String.Join(" ", kids), kids.Count))

            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                Dim write = Sub(s As String)
                                Dim b = Encoding.ASCII.GetBytes(s)
                                fs.Write(b, 0, b.Length)
                            End Sub
                write("%PDF-1.7" & vbLf)
                Dim offsets As New List(Of Long)
                For i = 0 To objs.Count - 1
                    offsets.Add(fs.Position)
                    write(String.Format("{0} 0 obj" & vbLf, i + 1))
                    fs.Write(objs(i), 0, objs(i).Length)
                    write(vbLf & "endobj" & vbLf)
                Next
                Dim xref = fs.Position
                write(String.Format("xref" & vbLf & "0 {0}" & vbLf & "0000000000 65535 f " & vbLf, objs.Count + 1))
                For Each o In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write(String.Format("trailer" & vbLf & "<< /Size {0} /Root 1 0 R >>" & vbLf & "startxref" & vbLf & "{1}" & vbLf & "%%EOF" & vbLf, objs.Count + 1, xref))
            End Using
        End Sub

        Private Shared Function StreamObj(dict As String, data As Byte()) As Byte()
            Dim head = Encoding.ASCII.GetBytes(String.Format("<< {0}/Length {1} >>" & vbLf & "stream" & vbLf, dict, data.Length))
            Return head.Concat(data).Concat(Encoding.ASCII.GetBytes(vbLf & "endstream")).ToArray()
        End Function

        Private Shared Function N(v As Single) As String
            Return v.ToString("0.###", Globalization.CultureInfo.InvariantCulture)
        End Function

        Private Shared Function Rgb(c As Color) As String
            Return String.Format("{0} {1} {2}", N(c.R / 255.0F), N(c.G / 255.0F), N(c.B / 255.0F))
        End Function

        ''' <summary>Width in ems (half width for ASCII and half-width kana).</summary>
        Private Shared Function Ems(s As String) As Single
            Return s.Sum(Function(c) If(AscW(c) < &H80 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F), 0.5F, 1.0F))
        End Function

        ''' <summary>Splits at line breaks, and where a line is wider than maxEms.</summary>
        Private Shared Function WrapLines(text As String, maxEms As Single) As List(Of String)
            Dim result As New List(Of String)
            For Each para In text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                Dim line = ""
                For Each c In para
                    If line <> "" AndAlso Ems(line & c) > maxEms Then
                        result.Add(line)
                        line = ""
                    End If
                    line &= c
                Next
                result.Add(line)
            Next
            Return result
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
