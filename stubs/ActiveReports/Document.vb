' Stand-in for GrapeCity ActiveReports, written for this project (not the commercial product).
' The run document: pages of drawn items (inches from the page's top-left corner), and the code that
' lays out and draws them with System.Drawing (shared by printing and the PDF export).
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text

Namespace Global.GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

End Namespace

Namespace Global.GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Private _printer As PrintDocument

        Public Property Name As String = "ActiveReports Document"
        Public ReadOnly Property Pages As New PageCollection()

        ''' <summary>The PrintDocument that PrintExtension.Print prints with (created on first use).</summary>
        Public ReadOnly Property Printer As PrintDocument
            Get
                ' In ActiveReports, SectionDocument.Printer is the product's own Printer type,
                ' while this stub returns a plain PrintDocument instead. It is made on first read,
                ' and its DocumentName is taken from Name at that moment.
                If _printer Is Nothing Then _printer = New PrintDocument() With {.DocumentName = Name}
                Return _printer
            End Get
        End Property
    End Class

    Public Class PageCollection
        Inherits List(Of Page)
    End Class

    Public Class Page
        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub
        ''' <summary>Paper size in inches, as printed (landscape is wider than high).</summary>
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)()
    End Class

    Public Enum PageItemKind
        Text
        Line
    End Enum

    ''' <summary>One drawn control. Left/Top/Width/Height and X1..Y2 are in inches on the page.</summary>
    Public Class PageItem
        Public Property Kind As PageItemKind
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public Property Text As String = ""
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property FontFamily As String = "Arial"
        ''' <summary>Points.</summary>
        Public Property FontSize As Single = 10
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
        Public Property Strikeout As Boolean
        Public Property ForeColor As Color = Color.Black
        ''' <summary>left, center, right (justify draws as left).</summary>
        Public Property TextAlign As String = "left"
        ''' <summary>top, middle, bottom.</summary>
        Public Property VerticalAlign As String = "top"
        Public Property WordWrap As Boolean = True
        Public Property ShrinkToFit As Boolean
        Public Property CharacterSpacing As Single
        ''' <summary>Degrees, counter-clockwise, about the centre of the box.</summary>
        Public Property Angle As Single
    End Class

    ''' <summary>A laid-out line of text: position of its top-left corner and width, in inches.</summary>
    Friend Structure TextRun
        Public Text As String
        Public X As Single
        Public Y As Single
        Public Width As Single
    End Structure

    Friend NotInheritable Class PageRenderer
        Private Const MeasureDpi As Single = 300
        Private Shared ReadOnly Gate As New Object()
        Private Shared _measure As Graphics
        Private Shared _installed As HashSet(Of String)

        Friend Shared ReadOnly Property Format As StringFormat
            Get
                Dim f = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
                f.FormatFlags = f.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
                Return f
            End Get
        End Property

        ''' <summary>An installed family for a style's font-family: the name itself, else an IPA font, else sans serif.</summary>
        Friend Shared Function ResolveFamily(ByVal name As String) As String
            SyncLock Gate
                If _installed Is Nothing Then
                    _installed = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                    Using fc As New InstalledFontCollection()
                        For Each f In fc.Families
                            _installed.Add(f.Name)
                        Next
                    End Using
                End If
            End SyncLock
            If _installed.Contains(name) Then Return name
            Dim serif = name.Contains("明朝") OrElse name.IndexOf("Mincho", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                        name.IndexOf("Times", StringComparison.OrdinalIgnoreCase) >= 0 OrElse name.IndexOf("Serif", StringComparison.OrdinalIgnoreCase) >= 0
            For Each candidate In If(serif, {"IPAMincho", "IPAGothic", "Droid Sans Fallback"}, {"IPAGothic", "IPAMincho", "Droid Sans Fallback"})
                If _installed.Contains(candidate) Then Return candidate
            Next
            Return FontFamily.GenericSansSerif.Name
        End Function

        ''' <summary>The item's font at size points, for a pixel surface of pixelsPerInch (libgdiplus takes points as 1/72 of 96 px whatever the bitmap resolution).</summary>
        Friend Shared Function MakeFont(ByVal item As PageItem, ByVal size As Single, ByVal pixelsPerInch As Single) As Font
            Dim style = FontStyle.Regular
            If item.Bold Then style = style Or FontStyle.Bold
            If item.Italic Then style = style Or FontStyle.Italic
            If item.Underline Then style = style Or FontStyle.Underline
            If item.Strikeout Then style = style Or FontStyle.Strikeout
            Return New Font(ResolveFamily(item.FontFamily), Math.Max(size, 1) * pixelsPerInch / 72.0F, style, GraphicsUnit.Pixel)
        End Function

        ''' <summary>Breaks the text into lines that fit the box (shrinking the font when asked) and places them.</summary>
        Friend Shared Function Layout(ByVal item As PageItem, ByRef fontSize As Single) As List(Of TextRun)
            SyncLock Gate
                If _measure Is Nothing Then
                    Dim bmp As New Bitmap(1, 1)
                    bmp.SetResolution(MeasureDpi, MeasureDpi)
                    _measure = Graphics.FromImage(bmp)
                    _measure.PageUnit = GraphicsUnit.Pixel
                End If
                fontSize = item.FontSize
                Dim fmt = Format
                Do
                    Using font = MakeFont(item, fontSize, MeasureDpi)
                        Dim lineH = fontSize / 72.0F * font.FontFamily.GetLineSpacing(font.Style) / font.FontFamily.GetEmHeight(font.Style)
                        Dim widthOf = Function(s As String) _measure.MeasureString(s, font, PointF.Empty, fmt).Width / MeasureDpi + s.Length * item.CharacterSpacing / 72.0F
                        Dim lines As New List(Of String)
                        For Each para In item.Text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10))
                            If Not item.WordWrap Then lines.Add(para) : Continue For
                            Dim rest = para
                            Do
                                Dim n = 1
                                Do While n < rest.Length AndAlso widthOf(rest.Substring(0, n + 1)) <= item.Width
                                    n += 1
                                Loop
                                ' Prefer to break after a space when the line has one.
                                If n < rest.Length Then
                                    Dim sp = rest.LastIndexOf(" "c, n - 1)
                                    If sp > 0 Then n = sp + 1
                                End If
                                lines.Add(rest.Substring(0, n).TrimEnd(" "c))
                                rest = rest.Substring(n)
                            Loop While rest.Length > 0
                        Next
                        Dim total = lines.Count * lineH
                        If item.ShrinkToFit AndAlso fontSize > 4 AndAlso (total > item.Height + 0.001 OrElse (Not item.WordWrap AndAlso lines.Any(Function(l) widthOf(l) > item.Width))) Then
                            fontSize = Math.Max(4, fontSize - 0.5F)
                            Continue Do
                        End If
                        Dim y = item.Top
                        If item.VerticalAlign = "middle" Then y += (item.Height - total) / 2
                        If item.VerticalAlign = "bottom" Then y += item.Height - total
                        Dim runs As New List(Of TextRun)
                        For Each l In lines
                            Dim w = widthOf(l)
                            Dim x = item.Left
                            If item.TextAlign = "center" Then x += (item.Width - w) / 2
                            If item.TextAlign = "right" Then x += item.Width - w
                            runs.Add(New TextRun With {.Text = l, .X = x, .Y = y, .Width = w})
                            y += lineH
                        Next
                        Return runs
                    End Using
                Loop
            End SyncLock
        End Function

        ''' <summary>The page drawn on a white bitmap of dpi pixels per inch.</summary>
        Friend Shared Function Render(ByVal page As Page, ByVal dpi As Integer) As Bitmap
            Dim bmp As New Bitmap(CInt(Math.Round(page.Width * dpi)), CInt(Math.Round(page.Height * dpi)), Imaging.PixelFormat.Format24bppRgb)
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                Draw(g, page, dpi)
            End Using
            Return bmp
        End Function

        ''' <summary>Draws a page on g, whose units are pixels, unitsPerInch per inch, origin at the paper's corner.</summary>
        Friend Shared Sub Draw(ByVal g As Graphics, ByVal page As Page, ByVal unitsPerInch As Single)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = TextRenderingHint.AntiAlias
            Dim u = unitsPerInch
            For Each it In page.Items.Where(Function(i) i.Visible)
                If it.Kind = PageItemKind.Line Then
                    Using pen As New Pen(it.ForeColor, Math.Max(it.LineWeight / 96.0F * u, 1))
                        g.DrawLine(pen, it.X1 * u, it.Y1 * u, it.X2 * u, it.Y2 * u)
                    End Using
                    Continue For
                End If
                If it.Text = "" Then Continue For
                Dim size As Single
                Dim runs = Layout(it, size)
                Dim state = g.Save()
                If it.Angle <> 0 Then
                    Dim cx = (it.Left + it.Width / 2) * u, cy = (it.Top + it.Height / 2) * u
                    g.TranslateTransform(cx, cy)
                    g.RotateTransform(-it.Angle)
                    g.TranslateTransform(-cx, -cy)
                End If
                Using font = MakeFont(it, size, u), brush As New SolidBrush(it.ForeColor), fmt = Format
                    For Each r In runs
                        If it.CharacterSpacing = 0 Then
                            g.DrawString(r.Text, font, brush, r.X * u, r.Y * u, fmt)
                        Else
                            Dim x = r.X
                            For Each ch In r.Text
                                g.DrawString(ch, font, brush, x * u, r.Y * u, fmt)
                                x += g.MeasureString(ch, font, PointF.Empty, fmt).Width / u + it.CharacterSpacing / 72.0F
                            Next
                        End If
                    Next
                End Using
                g.Restore(state)
            Next
        End Sub
    End Class

End Namespace
