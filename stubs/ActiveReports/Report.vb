' Stand-in for GrapeCity ActiveReports, written for this project (not the commercial product).
' The report class: runs the data source, fills Fields, binds the controls, raises the events and
' lays the sections out into pages of Document. Also the OleDb data source, printing and styles.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports ARDoc = GrapeCity.ActiveReports.Document
Imports ARModel = GrapeCity.ActiveReports.SectionReportModel

Namespace Global.GrapeCity.ActiveReports

    ''' <summary>A section report: sections of controls filled once per record of DataSource.</summary>
    Public Class SectionReport
        Inherits Component

        Public Event ReportStart As EventHandler
        Public Event NoData As EventHandler

        ''' <summary>An OleDBDataSource or a DataTable; Nothing prints the sections once.</summary>
        Public Property DataSource As Object
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single = 6.5F
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property Sections As New List(Of ARModel.Section)()
        Public ReadOnly Property StyleSheet As New Global.DDCssLib.StyleSheet()
        Public ReadOnly Property Fields As New FieldCollection()
        Public ReadOnly Property Document As New ARDoc.SectionDocument()

        Public Sub Run(Optional ByVal syncDocument As Boolean = False)
            Document.Pages.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim rows As List(Of KeyValuePair(Of String, Object)()) = ReadRecords()
            If rows.Count = 0 Then
                RaiseEvent NoData(Me, EventArgs.Empty)
                Return
            End If

            ' Group headers print when their DataField value changes, footers before it changes.
            Dim groupFields As New List(Of String)
            For Each s In Sections
                Dim h = TryCast(s, ARModel.GroupHeader)
                If h IsNot Nothing AndAlso Not String.IsNullOrEmpty(h.DataField) Then groupFields.Add(h.DataField)
            Next
            Dim keys As New List(Of String)
            For Each r In rows
                keys.Add(String.Join(ChrW(1), groupFields.Select(Function(f) Convert.ToString(r.FirstOrDefault(Function(kv) String.Equals(kv.Key, f, StringComparison.OrdinalIgnoreCase)).Value))))
            Next

            Dim baseStyle = StyleSheet.Resolve("Normal")
            Dim ps = PageSettings
            Dim landscape = ps.Orientation = Global.GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
            Dim pageW = If(landscape, Math.Max(ps.PaperWidth, ps.PaperHeight), ps.PaperWidth)
            Dim pageH = If(landscape, Math.Min(ps.PaperWidth, ps.PaperHeight), ps.PaperHeight)
            Dim bottom = pageH - ps.Margins.Bottom
            Dim page As ARDoc.Page = Nothing
            Dim y As Single = 0

            For i = 0 To rows.Count - 1
                For Each kv In rows(i)
                    Fields.SetValue(kv.Key, kv.Value)
                Next
                Dim firstOfGroup = (i = 0 OrElse keys(i - 1) <> keys(i))
                Dim lastOfGroup = (i = rows.Count - 1 OrElse keys(i + 1) <> keys(i))
                For Each s In Sections
                    If TypeOf s Is ARModel.GroupHeader AndAlso Not firstOfGroup Then Continue For
                    If TypeOf s Is ARModel.GroupFooter AndAlso Not lastOfGroup Then Continue For
                    For Each c In s.Controls
                        Dim t = TryCast(c, ARModel.TextBox)
                        ' A bound TextBox shows its field's value, or nothing when there is no such field.
                        If t IsNot Nothing AndAlso Not String.IsNullOrEmpty(t.DataField) Then
                            Dim v = If(Fields.Contains(t.DataField), Fields(t.DataField).Value, Nothing)
                            t.Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
                        End If
                    Next
                    s.RaiseFormat()
                    If Not s.Visible Then Continue For
                    ' A section starts a new page when it does not fit below the previous one.
                    If page Is Nothing OrElse (y + s.Height > bottom AndAlso y > ps.Margins.Top) Then
                        page = New ARDoc.Page(pageW, pageH)
                        Document.Pages.Add(page)
                        y = ps.Margins.Top
                    End If
                    For Each c In s.Controls
                        page.Items.Add(c.ToPageItem(ps.Margins.Left, y, baseStyle))
                    Next
                    ' Each section always takes exactly its set Height here, because
                    ' Section.CanGrow is never read, whereas ActiveReports enlarges a CanGrow
                    ' section to fit content that overflows it.
                    y += s.Height
                Next
            Next
        End Sub

        ''' <summary>All records of DataSource, read up front (field name, value).</summary>
        Private Function ReadRecords() As List(Of KeyValuePair(Of String, Object)())
            Dim rows As New List(Of KeyValuePair(Of String, Object)())
            Dim ds = TryCast(DataSource, Global.GrapeCity.ActiveReports.Data.OleDBDataSource)
            Dim table = TryCast(DataSource, DataTable)
            If ds IsNot Nothing Then
                Using cn As New Global.System.Data.OleDb.OleDbConnection(ds.ConnectionString)
                    cn.Open()
                    Using cmd As New Global.System.Data.OleDb.OleDbCommand(ds.SQL, cn)
                        Using rd = cmd.ExecuteReader()
                            While rd.Read()
                                Dim r(rd.FieldCount - 1) As KeyValuePair(Of String, Object)
                                For f = 0 To rd.FieldCount - 1
                                    r(f) = New KeyValuePair(Of String, Object)(rd.GetName(f), rd.GetValue(f))
                                Next
                                rows.Add(r)
                            End While
                        End Using
                    End Using
                End Using
            ElseIf table IsNot Nothing Then
                For Each dr As DataRow In table.Rows
                    rows.Add(table.Columns.Cast(Of DataColumn)().Select(Function(col) New KeyValuePair(Of String, Object)(col.ColumnName, dr(col))).ToArray())
                Next
            ElseIf DataSource Is Nothing Then
                rows.Add(New KeyValuePair(Of String, Object)() {})
            Else
                ' ActiveReports also accepts other data sources, such as a DataSet or a DataView,
                ' but this stub reads only an OleDBDataSource or a DataTable and throws for any
                ' other type.
                Throw New NotSupportedException("DataSource type not supported by the ActiveReports stand-in: " & DataSource.GetType().FullName)
            End If
            Return rows
        End Function
    End Class

    Public Class Field
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>The current record's values by field name (case-insensitive).</summary>
    Public Class FieldCollection
        Private ReadOnly _items As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Dim f As Field = Nothing
                If Not _items.TryGetValue(name, f) Then Throw New ArgumentException("No field named '" & name & "' in the report.")
                Return f
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Function Contains(ByVal name As String) As Boolean
            Return _items.ContainsKey(name)
        End Function

        Public Function Add(ByVal name As String) As Field
            If Not _items.ContainsKey(name) Then _items(name) = New Field(name)
            Return _items(name)
        End Function

        Friend Sub SetValue(ByVal name As String, ByVal value As Object)
            Add(name).Value = value
        End Sub
    End Class

    ''' <summary>Paper and margins, all in inches.</summary>
    Public Class PageSettings
        Private _kind As PaperKind = PaperKind.Letter
        Public ReadOnly Property Margins As New Margins()
        Public Property DefaultPaperSize As Boolean = True
        Public Property Orientation As Global.GrapeCity.ActiveReports.Document.Section.PageOrientation
        Public Property PaperWidth As Single = 8.5F
        Public Property PaperHeight As Single = 11.0F

        ''' <summary>Setting a known kind also sets PaperWidth and PaperHeight (portrait).</summary>
        Public Property PaperKind As PaperKind
            Get
                Return _kind
            End Get
            Set(ByVal value As PaperKind)
                _kind = value
                Dim mm As Single() = Nothing
                Select Case value
                    Case PaperKind.A3 : mm = {297, 420}
                    Case PaperKind.A4 : mm = {210, 297}
                    Case PaperKind.A5 : mm = {148, 210}
                    Case PaperKind.B4 : mm = {257, 364}
                    Case PaperKind.B5 : mm = {182, 257}
                    Case PaperKind.Letter : mm = {215.9F, 279.4F}
                    Case PaperKind.Legal : mm = {215.9F, 355.6F}
                End Select
                If mm IsNot Nothing Then
                    PaperWidth = mm(0) / 25.4F
                    PaperHeight = mm(1) / 25.4F
                End If
            End Set
        End Property
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>Prints a run document through its Printer (a PrintDocument).</summary>
    Public NotInheritable Class PrintExtension
        Private Sub New()
        End Sub

        Public Shared Function Print(ByVal document As Global.GrapeCity.ActiveReports.Document.SectionDocument, Optional ByVal showPrintDialog As Boolean = True,
                                     Optional ByVal showProgress As Boolean = True, Optional ByVal usePrintingThread As Boolean = False) As Boolean
            Dim pd = document.Printer
            If showPrintDialog Then
                Using dlg As New System.Windows.Forms.PrintDialog()
                    dlg.Document = pd
                    If dlg.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return False
                End Using
            End If
            If document.Pages.Count = 0 Then Return False
            If showProgress Then pd.PrintController = New System.Windows.Forms.PrintControllerWithStatusDialog(New StandardPrintController())
            Dim index As Integer = 0
            Dim begin As PrintEventHandler = Sub(s, e) index = 0
            Dim query As QueryPageSettingsEventHandler =
                Sub(s, e)
                    Dim p = document.Pages(index)
                    e.PageSettings.Landscape = p.Width > p.Height
                    e.PageSettings.PaperSize = FindPaper(pd.PrinterSettings, Math.Min(p.Width, p.Height), Math.Max(p.Width, p.Height))
                End Sub
            Dim printPage As PrintPageEventHandler =
                Sub(s, e)
                    ' The page's texts and lines are drawn on the paper as they are, not as an image, so
                    ' that the printer's output keeps the text. In points: on libgdiplus's printer surface
                    ' texts and lines land in the same places only in this unit (in 1/100 inch or in
                    ' pixels the texts are placed 100/72 or dpi/72 times too far).
                    Dim p = document.Pages(index)
                    Dim state = e.Graphics.Save()
                    e.Graphics.PageUnit = GraphicsUnit.Point
                    e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX * 0.72F, -e.PageSettings.HardMarginY * 0.72F)
                    Global.GrapeCity.ActiveReports.Document.PageRenderer.Draw(e.Graphics, p, 72)
                    e.Graphics.Restore(state)
                    index += 1
                    e.HasMorePages = index < document.Pages.Count
                End Sub
            AddHandler pd.BeginPrint, begin
            AddHandler pd.QueryPageSettings, query
            AddHandler pd.PrintPage, printPage
            Try
                pd.Print()
            Finally
                RemoveHandler pd.BeginPrint, begin
                RemoveHandler pd.QueryPageSettings, query
                RemoveHandler pd.PrintPage, printPage
            End Try
            Return True
        End Function

        ''' <summary>The printer's paper of this size (inches, portrait), else a custom size.</summary>
        Private Shared Function FindPaper(ByVal settings As PrinterSettings, ByVal w As Single, ByVal h As Single) As PaperSize
            Try
                For Each ps As PaperSize In settings.PaperSizes
                    If Math.Abs(ps.Width - w * 100) < 5 AndAlso Math.Abs(ps.Height - h * 100) < 5 Then Return ps
                Next
            Catch ex As Exception
            End Try
            Return New PaperSize("Custom", CInt(w * 100), CInt(h * 100))
        End Function
    End Class

End Namespace

Namespace Global.GrapeCity.ActiveReports.Data

    ''' <summary>An OLE DB query: ConnectionString and SQL, read by SectionReport.Run.</summary>
    Public Class OleDBDataSource
        Public Property ConnectionString As String = ""
        Public Property SQL As String = ""
    End Class

End Namespace

Namespace Global.DDCssLib

    ''' <summary>A named style ("font-size: 10pt; ..."), optionally based on a parent rule.</summary>
    Public Class StyleSheetRule
        Public Sub New(ByVal style As String, ByVal name As String, Optional ByVal parent As String = Nothing)
            Me.Style = style
            Me.Name = name
            Me.ParentName = parent
        End Sub
        Public Property Style As String
        Public Property Name As String
        Public Property ParentName As String

        ''' <summary>"a: b; c: d" as a dictionary with lower-case keys.</summary>
        Public Shared Function Parse(ByVal style As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each part In If(style, "").Split(";"c)
                Dim k = part.IndexOf(":"c)
                If k > 0 Then d(part.Substring(0, k).Trim().ToLowerInvariant()) = part.Substring(k + 1).Trim()
            Next
            Return d
        End Function
    End Class

    Public Class StyleSheet
        Inherits List(Of StyleSheetRule)

        ''' <summary>The declarations of a rule merged over those of its parents.</summary>
        Public Function Resolve(ByVal name As String) As Dictionary(Of String, String)
            Dim rule = Me.LastOrDefault(Function(r) String.Equals(r.Name, name, StringComparison.OrdinalIgnoreCase))
            If rule Is Nothing Then Return New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim d = If(String.IsNullOrEmpty(rule.ParentName) OrElse String.Equals(rule.ParentName, name, StringComparison.OrdinalIgnoreCase),
                       New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase), Resolve(rule.ParentName))
            For Each kv In StyleSheetRule.Parse(rule.Style)
                d(kv.Key) = kv.Value
            Next
            Return d
        End Function
    End Class

End Namespace
