' Stand-in for the outside report engine's report class, written from its callers.
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public Class Field
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>Report fields by name; names match without regard to case.</summary>
    Public Class FieldCollection
        Private ReadOnly _fields As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Public Sub Add(name As String)
            _fields(name) = New Field With {.Name = name}
        End Sub

        Default Public ReadOnly Property Item(name As String) As Field
            Get
                Return _fields(name)
            End Get
        End Property

        Friend Function ValueOf(name As String) As Object
            Dim f As Field = Nothing
            Return If(_fields.TryGetValue(name, f), f.Value, Nothing)
        End Function
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    ''' <summary>Paper of the report; sizes are in inches.</summary>
    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public Property Orientation As PageOrientation
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperName As String
        Public Property PaperWidth As Single
        Public Property PaperHeight As Single
        Public ReadOnly Property Margins As New Margins
    End Class

    ''' <summary>
    ''' Run raises DataInitialize, ReportStart, then FetchData once per record (the first call starts with
    ''' EOF False, later ones with EOF True; a call that leaves EOF True ends the data). Each record binds
    ''' the fields into the controls by DataField and stacks the sections onto the pages of Document.
    ''' </summary>
    Public Class ActiveReport
        Inherits Component
        Implements ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean
        End Class

        Public Event DataInitialize As EventHandler
        Public Event ReportStart As EventHandler
        Public Event FetchData(sender As Object, eArgs As FetchEventArgs)

        Public ReadOnly Property Fields As New FieldCollection
        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("")
        Public Property MasterReport As Boolean
        ''' <summary>Width of the printed area in inches.</summary>
        Public Property PrintWidth As Single

        Private _page As Page
        Private _y As Single
        Private _inGroup As Boolean

        Public Shared Function CmToInch(cm As Single) As Single
            Return cm / 2.54F
        End Function

        Public Sub Run()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim first = True
            Do
                Dim e As New FetchEventArgs With {.EOF = Not first}
                RaiseEvent FetchData(Me, e)
                If e.EOF Then Exit Do
                If first Then
                    NewPage()
                    PlaceAll(Of GroupHeader)()
                    _inGroup = True
                End If
                PlaceAll(Of Detail)()
                first = False
            Loop
            If first Then
                NewPage()
            Else
                _inGroup = False
                PlaceAll(Of GroupFooter)()
            End If
            EndPage()
        End Sub

        Private Sub PlaceAll(Of T As Section)()
            For Each sec In Sections.OfType(Of T)()
                If _page.Height > 0 AndAlso _y + sec.Height > BodyBottom() AndAlso _page.Items.Count > 0 Then
                    EndPage()
                    NewPage()
                End If
                Draw(sec)
            Next
        End Sub

        Private Function BodyBottom() As Single
            Return _page.Height - PageSettings.Margins.Bottom - Sections.OfType(Of PageFooter)().Sum(Function(s) s.Height)
        End Function

        Private Sub NewPage()
            Dim w = PageSettings.PaperWidth, h = PageSettings.PaperHeight
            If PageSettings.Orientation = PageOrientation.Landscape Then
                w = PageSettings.PaperHeight
                h = PageSettings.PaperWidth
            End If
            If w <= 0 Then w = PageSettings.Margins.Left + PrintWidth + PageSettings.Margins.Right
            _page = New Page With {.Width = w, .Height = h}
            Document.Pages.Add(_page)
            _y = PageSettings.Margins.Top
            For Each sec In Sections.OfType(Of PageHeader)()
                Draw(sec)
            Next
            If _inGroup Then
                For Each sec In Sections.OfType(Of GroupHeader)().Where(Function(g) g.RepeatStyle <> RepeatStyle.None)
                    Draw(sec)
                Next
            End If
        End Sub

        Private Sub EndPage()
            If _page.Height > 0 Then _y = BodyBottom()
            For Each sec In Sections.OfType(Of PageFooter)()
                Draw(sec)
            Next
            If _page.Height <= 0 Then _page.Height = _y + PageSettings.Margins.Bottom
        End Sub

        ''' <summary>Binds the fields, raises Format and adds what the visible controls draw at the current place.</summary>
        Private Sub Draw(sec As Section)
            For Each c In sec.Controls.Where(Function(x) Not String.IsNullOrEmpty(x.DataField))
                Dim box = TryCast(c, TextBox)
                c.Text = FormatValue(Fields.ValueOf(c.DataField), If(box Is Nothing, Nothing, box.OutputFormat))
            Next
            sec.OnFormat()
            Dim normal = StyleSheet.FirstOrDefault(Function(r) r.Name = "Normal")
            For Each c In sec.Controls.Where(Function(x) x.Visible)
                _page.Items.Add(c.ToItem(PageSettings.Margins.Left, _y, If(normal Is Nothing, "", normal.Text)))
            Next
            ' This stub always moves down by the section's fixed Height and never measures the
            ' controls, so a section with CanGrow set never grows here. In ActiveReports, a
            ' CanGrow section grows to fit its content.
            _y += sec.Height
        End Sub

        Private Shared Function FormatValue(value As Object, outputFormat As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
            If Not String.IsNullOrEmpty(outputFormat) AndAlso TypeOf value Is IFormattable AndAlso
                (IsNumeric(value) OrElse TypeOf value Is Date) Then
                Return DirectCast(value, IFormattable).ToString(outputFormat, Nothing)
            End If
            Return value.ToString()
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
