' Stand-in for GrapeCity ActiveReports, written for this project (not the commercial product).
' PDF export: each page is drawn into a bitmap (embedded as a Flate-compressed RGB image), and its
' texts are laid over it as invisible text (render mode 3) in a Type0 font with Identity-H encoding
' whose CIDs are UTF-16 code units, with a ToUnicode CMap, so that the text can be searched and
' extracted (pdftotext). Characters outside the BMP are not extractable.
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Text
Imports ARDoc = GrapeCity.ActiveReports.Document

Namespace Global.GrapeCity.ActiveReports.Export.Pdf.Section

    Public Class PdfExport
        ''' <summary>Resolution of the page images.</summary>
        Private Const Dpi As Integer = 200

        Public Sub Export(ByVal document As ARDoc.SectionDocument, ByVal filePath As String)
            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                Export(document, fs)
            End Using
        End Sub

        Public Sub Export(ByVal document As ARDoc.SectionDocument, ByVal stream As Stream)
            Dim pdf As New PdfWriter(stream)
            Dim pages = document.Pages
            pdf.Write("%PDF-1.4" & vbLf & "%" & ChrW(&HE2) & ChrW(&HE3) & ChrW(&HCF) & ChrW(&HD3) & vbLf)
            pdf.Obj(1, "<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids = String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(i) (7 + 3 * i) & " 0 R"))
            pdf.Obj(2, "<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count & " >>")
            ' The text font is a made-up name with no embedded font program, so it only carries
            ' searchable text over the page image; ActiveReports instead writes each text item in
            ' the report's own font.
            pdf.Obj(3, "<< /Type /Font /Subtype /Type0 /BaseFont /StandInText /Encoding /Identity-H /DescendantFonts [4 0 R] /ToUnicode 6 0 R >>")
            pdf.Obj(4, "<< /Type /Font /Subtype /CIDFontType2 /BaseFont /StandInText /CIDSystemInfo << /Registry (Adobe) /Ordering (Identity) /Supplement 0 >> /FontDescriptor 5 0 R /DW 1000 /CIDToGIDMap /Identity >>")
            pdf.Obj(5, "<< /Type /FontDescriptor /FontName /StandInText /Flags 4 /FontBBox [0 -141 1000 859] /ItalicAngle 0 /Ascent 859 /Descent -141 /CapHeight 700 /StemV 80 >>")
            pdf.StreamObj(6, "", Encoding.ASCII.GetBytes(ToUnicodeCMap()))

            For i = 0 To pages.Count - 1
                Dim page = pages(i)
                Dim wPt = page.Width * 72, hPt = page.Height * 72
                Dim n = 7 + 3 * i
                pdf.Obj(n, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & Num(wPt) & " " & Num(hPt) & "] /Resources << /Font << /F1 3 0 R >> /XObject << /Im1 " & (n + 2) & " 0 R >> >> /Contents " & (n + 1) & " 0 R >>")
                pdf.StreamObj(n + 1, "", Encoding.ASCII.GetBytes(PageContent(page)))
                Dim pxW As Integer, pxH As Integer
                Dim rgb = RenderPage(page, pxW, pxH)
                pdf.StreamObj(n + 2, "/Type /XObject /Subtype /Image /Width " & pxW & " /Height " & pxH & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /FlateDecode", Zlib(rgb))
            Next
            pdf.Finish(1)
        End Sub

        ''' <summary>The page image, then each visible text line as invisible text over it.</summary>
        Private Shared Function PageContent(ByVal page As ARDoc.Page) As String
            Dim sb As New StringBuilder()
            Dim hPt = page.Height * 72
            sb.Append("q " & Num(page.Width * 72) & " 0 0 " & Num(hPt) & " 0 0 cm /Im1 Do Q" & vbLf)
            sb.Append("BT 3 Tr" & vbLf)
            For Each it In page.Items.Where(Function(x) x.Visible AndAlso x.Kind = ARDoc.PageItemKind.Text AndAlso x.Text <> "")
                Dim size As Single
                Dim runs = ARDoc.PageRenderer.Layout(it, size)
                Dim ascent As Single
                Using font = ARDoc.PageRenderer.MakeFont(it, size, 72)
                    Dim st = font.Style
                    ascent = size / 72.0F * font.FontFamily.GetCellAscent(st) / font.FontFamily.GetEmHeight(st)
                End Using
                Dim a = it.Angle * Math.PI / 180, cos = Math.Cos(a), sin = Math.Sin(a)
                Dim cx = it.Left + it.Width / 2, cy = it.Top + it.Height / 2
                For Each r In runs
                    If r.Text.Trim() = "" Then Continue For
                    ' Baseline start in inches (y down), turned about the box centre, then in points (y up).
                    Dim dx = r.X - cx, dy = r.Y + ascent - cy
                    Dim px = cx + dx * cos + dy * sin, py = cy - dx * sin + dy * cos
                    Dim scale = 100.0 * r.Width * 72 / (r.Text.Length * size)
                    sb.Append("/F1 " & Num(size) & " Tf " & Num(scale) & " Tz " & Num(cos) & " " & Num(sin) & " " & Num(-sin) & " " & Num(cos) & " " &
                              Num(px * 72) & " " & Num(hPt - py * 72) & " Tm <")
                    For Each ch In r.Text
                        sb.Append(AscW(ch).ToString("X4"))
                    Next
                    sb.Append("> Tj" & vbLf)
                Next
            Next
            sb.Append("ET" & vbLf)
            Return sb.ToString()
        End Function

        ''' <summary>The page drawn at Dpi, as top-down rows of RGB bytes.</summary>
        Private Shared Function RenderPage(ByVal page As ARDoc.Page, ByRef w As Integer, ByRef h As Integer) As Byte()
            Using bmp = ARDoc.PageRenderer.Render(page, Dpi)
                w = bmp.Width
                h = bmp.Height
                Dim data = bmp.LockBits(New Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
                Try
                    Dim row(Math.Abs(data.Stride) - 1) As Byte
                    Dim rgb(w * h * 3 - 1) As Byte
                    For y = 0 To h - 1
                        Marshal.Copy(data.Scan0 + y * data.Stride, row, 0, row.Length)
                        Dim o = y * w * 3
                        For x = 0 To w - 1
                            rgb(o + x * 3) = row(x * 3 + 2)
                            rgb(o + x * 3 + 1) = row(x * 3 + 1)
                            rgb(o + x * 3 + 2) = row(x * 3)
                        Next
                    Next
                    Return rgb
                Finally
                    bmp.UnlockBits(data)
                End Try
            End Using
        End Function

        ''' <summary>zlib format (as FlateDecode wants): header, raw deflate, Adler-32.</summary>
        Private Shared Function Zlib(ByVal data As Byte()) As Byte()
            Using ms As New MemoryStream()
                ms.WriteByte(&H78) : ms.WriteByte(&H9C)
                Using ds As New DeflateStream(ms, CompressionMode.Compress, True)
                    ds.Write(data, 0, data.Length)
                End Using
                Dim a As UInteger = 1, b As UInteger = 0
                For Each x In data
                    a = (a + x) Mod 65521UI
                    b = (b + a) Mod 65521UI
                Next
                Dim adler = (b << 16) Or a
                For shift = 24 To 0 Step -8
                    ms.WriteByte(CByte((adler >> shift) And &HFFUI))
                Next
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>Maps every 2-byte code to the same UTF-16 unit (surrogates excluded).</summary>
        Private Shared Function ToUnicodeCMap() As String
            Dim sb As New StringBuilder()
            sb.Append("/CIDInit /ProcSet findresource begin" & vbLf & "12 dict begin" & vbLf & "begincmap" & vbLf &
                      "/CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def" & vbLf &
                      "/CMapName /Adobe-Identity-UCS def" & vbLf & "/CMapType 2 def" & vbLf &
                      "1 begincodespacerange" & vbLf & "<0000> <FFFF>" & vbLf & "endcodespacerange" & vbLf)
            Dim highs = Enumerable.Range(0, 256).Where(Function(hb) hb < &HD8 OrElse hb > &HDF).ToList()
            For start = 0 To highs.Count - 1 Step 100
                Dim block = highs.Skip(start).Take(100).ToList()
                sb.Append(block.Count & " beginbfrange" & vbLf)
                For Each hb In block
                    sb.Append("<" & hb.ToString("X2") & "00> <" & hb.ToString("X2") & "FF> <" & hb.ToString("X2") & "00>" & vbLf)
                Next
                sb.Append("endbfrange" & vbLf)
            Next
            sb.Append("endcmap" & vbLf & "CMapName currentdict /CMap defineresource pop" & vbLf & "end" & vbLf & "end" & vbLf)
            Return sb.ToString()
        End Function

        Private Shared Function Num(ByVal v As Double) As String
            Return Math.Round(v, 4).ToString("0.####", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Writes numbered objects and remembers their offsets for the cross-reference table.</summary>
        Private Class PdfWriter
            Private ReadOnly _out As Stream
            Private ReadOnly _offsets As New SortedDictionary(Of Integer, Long)()
            Private _pos As Long

            Public Sub New(ByVal out As Stream)
                _out = out
            End Sub

            Public Sub Write(ByVal text As String)
                WriteBytes(Encoding.GetEncoding(28591).GetBytes(text))
            End Sub

            Private Sub WriteBytes(ByVal b As Byte())
                _out.Write(b, 0, b.Length)
                _pos += b.Length
            End Sub

            Public Sub Obj(ByVal n As Integer, ByVal body As String)
                _offsets(n) = _pos
                Write(n & " 0 obj" & vbLf & body & vbLf & "endobj" & vbLf)
            End Sub

            Public Sub StreamObj(ByVal n As Integer, ByVal dict As String, ByVal data As Byte())
                _offsets(n) = _pos
                Write(n & " 0 obj" & vbLf & "<< " & dict & " /Length " & data.Length & " >>" & vbLf & "stream" & vbLf)
                WriteBytes(data)
                Write(vbLf & "endstream" & vbLf & "endobj" & vbLf)
            End Sub

            Public Sub Finish(ByVal root As Integer)
                Dim xref = _pos
                Dim count = _offsets.Keys.Max() + 1
                Dim sb As New StringBuilder()
                sb.Append("xref" & vbLf & "0 " & count & vbLf & "0000000000 65535 f " & vbLf)
                For i = 1 To count - 1
                    Dim off As Long = 0
                    If _offsets.TryGetValue(i, off) Then sb.Append(off.ToString("D10") & " 00000 n " & vbLf) Else sb.Append("0000000000 65535 f " & vbLf)
                Next
                sb.Append("trailer" & vbLf & "<< /Size " & count & " /Root " & root & " 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Write(sb.ToString())
                _out.Flush()
            End Sub
        End Class
    End Class

End Namespace
