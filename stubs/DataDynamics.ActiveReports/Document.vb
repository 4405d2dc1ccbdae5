' Stand-in for the outside report engine's document and pages, written from its callers.
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum

    Public Enum PageItemKind
        Text
        Line
        Rectangle
    End Enum

    ''' <summary>
    ''' One drawn thing on a page, in inches from the paper's top left corner. A line runs from
    ''' (Left, Top) to (Left + Width, Top + Height).
    ''' </summary>
    Public Class PageItem
        Public Property Kind As PageItemKind
        ''' <summary>Name of the report control that drew it.</summary>
        Public Property Name As String
        Public Property Text As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        ''' <summary>The report's Normal style followed by the control's own (the later entry wins).</summary>
        Public Property Style As String
        Public Property BackColor As Color = Color.Transparent
        Public Property LineColor As Color = Color.Black
        Public Property LineWeight As Single
        Public Property LineStyle As LineStyle

        ''' <summary>scale: graphics units per inch (fonts are sized in those units too).</summary>
        Friend Sub Draw(g As Graphics, scale As Single)
            Dim r As New RectangleF(Left * scale, Top * scale, Width * scale, Height * scale)
            Select Case Kind
                Case PageItemKind.Line
                    If LineStyle <> LineStyle.Transparent Then
                        Using p = MakePen(scale)
                            g.DrawLine(p, r.Left, r.Top, r.Right, r.Bottom)
                        End Using
                    End If
                Case PageItemKind.Rectangle
                    If BackColor.A > 0 Then
                        Using b As New SolidBrush(BackColor)
                            g.FillRectangle(b, r)
                        End Using
                    End If
                    If LineStyle <> LineStyle.Transparent Then
                        Using p = MakePen(scale)
                            g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
                        End Using
                    End If
                Case Else
                    DrawText(g, r, scale)
            End Select
        End Sub

        Private Function MakePen(scale As Single) As Pen
            Dim p As New Pen(LineColor, LineWeight * scale / 96)
            If LineStyle = LineStyle.Dot Then p.DashStyle = DashStyle.Dot
            If LineStyle = LineStyle.DashDotDot Then p.DashStyle = DashStyle.DashDotDot
            Return p
        End Function

        Private Sub DrawText(g As Graphics, r As RectangleF, scale As Single)
            Dim css As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each entry In If(Style, "").Split(";"c)
                Dim kv = entry.Split(New Char() {":"c}, 2)
                If kv.Length = 2 Then css(kv(0).Trim()) = kv(1).Trim()
            Next
            Dim value As String = Nothing
            If css.TryGetValue("background-color", value) Then
                Using b As New SolidBrush(ColorTranslator.FromHtml(value))
                    g.FillRectangle(b, r)
                End Using
            End If
            If String.IsNullOrEmpty(Text) Then Return
            Dim size = 10.0F
            If css.TryGetValue("font-size", value) Then Single.TryParse(value.Replace("pt", ""), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size)
            Dim family = If(css.TryGetValue("font-family", value), value, "MS UI Gothic")
            Dim fontStyle = If(css.TryGetValue("font-weight", value) AndAlso value = "bold", Drawing.FontStyle.Bold, Drawing.FontStyle.Regular)
            Using f As New Font(family, size / 72 * scale, fontStyle, GraphicsUnit.World),
                  b As New SolidBrush(If(css.TryGetValue("color", value), ColorTranslator.FromHtml(value), Color.Black)),
                  sf As New StringFormat()
                sf.Alignment = If(css.TryGetValue("text-align", value), If(value = "center", StringAlignment.Center, If(value = "right", StringAlignment.Far, StringAlignment.Near)), StringAlignment.Near)
                sf.LineAlignment = If(css.TryGetValue("vertical-align", value), If(value = "middle", StringAlignment.Center, If(value = "bottom", StringAlignment.Far, StringAlignment.Near)), StringAlignment.Near)
                If css.TryGetValue("white-space", value) AndAlso value = "nowrap" Then sf.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(Text, f, b, r, sf)
            End Using
        End Sub
    End Class

    ''' <summary>A page: its size in inches and what is drawn on it.</summary>
    Public Class Page
        Implements ICloneable

        Public Property Width As Single
        Public Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim copy As New Page With {.Width = Width, .Height = Height}
            copy.Items.AddRange(Items)
            Return copy
        End Function

        Friend Sub Draw(g As Graphics, scale As Single)
            For Each item In Items
                item.Draw(g, scale)
            Next
        End Sub
    End Class

    Public Class PagesCollection
        Inherits Collection(Of Page)
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            Clear()
        End Sub
    End Class

    ''' <summary>The printer the document prints on.</summary>
    Public Class Printer
        Public Property PrinterSettings As PrinterSettings

        Public Property PrinterName As String
            Get
                Return If(PrinterSettings Is Nothing, "", PrinterSettings.PrinterName)
            End Get
            Set(value As String)
                If PrinterSettings Is Nothing Then PrinterSettings = New PrinterSettings()
                PrinterSettings.PrinterName = value
            End Set
        End Property
    End Class

    Public Class Document
        Implements IDisposable

        Public Property Name As String
        Public ReadOnly Property Pages As New PagesCollection
        Public ReadOnly Property Printer As New Printer

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        ''' <summary>Prints the pages with Printer.PrinterSettings (its printer, paper and copies).</summary>
        Public Function Print(showPrintDialog As Boolean, showStatusDialog As Boolean, usePrintingThread As Boolean) As Boolean
            ' showPrintDialog and usePrintingThread are never read in this stub. No print dialog
            ' is shown, and PrintDocument.Print runs on the calling thread until every page is
            ' out. The report engine's Print shows the dialog when asked and can print on a thread
            ' of its own.
            If Pages.Count = 0 Then Return False
            Using pd As New PrintDocument()
                pd.DocumentName = Name
                If Printer.PrinterSettings IsNot Nothing Then
                    pd.PrinterSettings = Printer.PrinterSettings
                    pd.DefaultPageSettings = Printer.PrinterSettings.DefaultPageSettings
                End If
                If Not showStatusDialog Then pd.PrintController = New StandardPrintController()
                Dim index = 0
                AddHandler pd.PrintPage,
                    Sub(sender, e)
                        ' Points: Mono lays text out right in this unit (not in Display) when fonts are in World units; hard margins are in 1/100 inch.
                        ' Drawn in 1/720 inch, as Mono rounds glyph advances to whole units (snug boxes wrapped); set, not added, as Mono keeps it between pages.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        e.Graphics.Transform = New Matrix(0.1F, 0, 0, 0.1F, -e.PageSettings.HardMarginX * 0.72F, -e.PageSettings.HardMarginY * 0.72F)
                        Pages(index).Draw(e.Graphics, 720)
                        index += 1
                        e.HasMorePages = index < Pages.Count
                    End Sub
                pd.Print()
            End Using
            Return True
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Pages.Clear()
        End Sub
    End Class

End Namespace
