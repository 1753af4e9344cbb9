' Stand-in for GrapeCity ActiveReports, written for this project (not the commercial product).
' Sections (Detail, GroupHeader, GroupFooter) and their controls (TextBox, Label, Line).
' Positions and sizes are in inches, relative to the section.
Imports System.ComponentModel
Imports ARDoc = GrapeCity.ActiveReports.Document

Namespace Global.GrapeCity.ActiveReports.SectionReportModel

    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Overridable Property Left As Single
        Public Overridable Property Top As Single
        Public Overridable Property Width As Single
        Public Overridable Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>This control as drawn now, placed at (x0, y0) on the page.</summary>
        Friend MustOverride Function ToPageItem(ByVal x0 As Single, ByVal y0 As Single, ByVal baseStyle As Dictionary(Of String, String)) As ARDoc.PageItem
    End Class

    ''' <summary>Common part of TextBox and Label: text drawn with a CSS-like Style.</summary>
    Public MustInherit Class TextControlBase
        Inherits ARControl

        Public Property Text As String = ""
        Public Property Style As String = ""
        Public Property HyperLink As String
        Public Property MultiLine As Boolean = True
        Public Property ShrinkToFit As Boolean
        Public Property CharacterSpacing As Single
        ''' <summary>Rotation in tenths of a degree, counter-clockwise.</summary>
        Public Property Angle As Single

        Friend Overrides Function ToPageItem(ByVal x0 As Single, ByVal y0 As Single, ByVal baseStyle As Dictionary(Of String, String)) As ARDoc.PageItem
            Dim st As New Dictionary(Of String, String)(baseStyle, StringComparer.OrdinalIgnoreCase)
            For Each kv In Global.DDCssLib.StyleSheetRule.Parse(Style)
                st(kv.Key) = kv.Value
            Next
            Dim gs = Function(key As String, dflt As String) If(st.ContainsKey(key), st(key), dflt)
            Dim weight = gs("font-weight", "normal").ToLowerInvariant()
            Dim deco = gs("text-decoration", "").ToLowerInvariant()
            Dim color = System.Drawing.Color.Black
            Try
                color = System.Drawing.ColorTranslator.FromHtml(gs("color", "Black"))
            Catch ex As Exception
            End Try
            Return New ARDoc.PageItem With {
                .Kind = ARDoc.PageItemKind.Text, .Name = Name, .Visible = Visible, .Text = If(Text, ""),
                .Left = x0 + Left, .Top = y0 + Top, .Width = Width, .Height = Height,
                .FontFamily = gs("font-family", "Arial").Split(","c)(0).Trim(" "c, """"c, "'"c),
                .FontSize = CSng(Val(gs("font-size", "10pt"))),
                .Bold = (weight = "bold" OrElse weight = "bolder" OrElse Val(weight) >= 600),
                .Italic = gs("font-style", "").ToLowerInvariant() = "italic",
                .Underline = deco.Contains("underline"), .Strikeout = deco.Contains("line-through"),
                .ForeColor = color,
                .TextAlign = gs("text-align", "left").ToLowerInvariant(),
                .VerticalAlign = gs("vertical-align", "top").ToLowerInvariant(),
                .WordWrap = gs("white-space", "").ToLowerInvariant() <> "nowrap",
                .ShrinkToFit = ShrinkToFit OrElse gs("ddo-shrink-to-fit", "").ToLowerInvariant() = "true",
                .CharacterSpacing = CharacterSpacing, .Angle = Angle / 10.0F}
        End Function
    End Class

    Public Class TextBox
        Inherits TextControlBase

        ''' <summary>Field whose value becomes Text for each record (before Format is raised).</summary>
        Public Property DataField As String = ""
        ''' <summary>
        ''' CanGrow and CanShrink are only stored here: no layout code reads them, so a TextBox
        ''' always keeps its set Height, whereas ActiveReports grows or shrinks the box to fit its
        ''' text.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
    End Class

    Public Class Label
        Inherits TextControlBase
    End Class

    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineColor As System.Drawing.Color = System.Drawing.Color.Black

        Friend Overrides Function ToPageItem(ByVal x0 As Single, ByVal y0 As Single, ByVal baseStyle As Dictionary(Of String, String)) As ARDoc.PageItem
            Return New ARDoc.PageItem With {
                .Kind = ARDoc.PageItemKind.Line, .Name = Name, .Visible = Visible,
                .Left = x0 + Left, .Top = y0 + Top, .Width = Width, .Height = Height,
                .X1 = x0 + X1, .Y1 = y0 + Y1, .X2 = x0 + X2, .Y2 = y0 + Y2,
                .LineWeight = LineWeight, .ForeColor = LineColor}
        End Function
    End Class

    Public Class ControlCollection
        Inherits List(Of ARControl)
    End Class

    Public MustInherit Class Section
        Public Event Format As EventHandler

        Public Property Name As String = ""
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public ReadOnly Property Controls As New ControlCollection()

        Friend Sub RaiseFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section

        ''' <summary>A new group (header and the previous footer) starts when this field changes.</summary>
        Public Property DataField As String = ""
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

End Namespace
