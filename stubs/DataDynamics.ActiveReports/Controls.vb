' Stand-in for the outside report engine's report controls, written from its callers.
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public Enum LineStyle
        Solid
        Dot
        DashDotDot
        Transparent
    End Enum

    Public Enum BarCodeStyle
        None
        JapanesePostal
    End Enum

    Public Structure PaddingEx
        Public Left, Top, Right, Bottom As Integer
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Structure

    ''' <summary>A control placed in a section; sizes and places are in inches.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        ''' <summary>Name of the report field whose value the control shows.</summary>
        Public Property DataField As String
        Public Property Text As String

        ''' <summary>What the control draws at its place in a section that starts at (x, y).</summary>
        Friend MustOverride Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem

        Protected Function NewItem(kind As PageItemKind, x As Single, y As Single) As PageItem
            Return New PageItem With {.Kind = kind, .Name = Name, .Left = x + Left, .Top = y + Top, .Width = Width, .Height = Height}
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl

        Public Property Style As String
        ''' <summary>Format string applied to number and date values of the bound field.</summary>
        Public Property OutputFormat As String
        ''' <summary>
        ''' CanGrow, MultiLine, LineSpacing and Padding are only stored here: ToItem never reads
        ''' them, so a text box keeps the height it was given. In the report engine, a CanGrow text
        ''' box grows taller to fit its text.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        Public Property LineSpacing As Single
        Public Property MultiLine As Boolean = True
        Public Property Padding As PaddingEx

        Friend Overrides Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem
            Dim item = NewItem(PageItemKind.Text, x, y)
            item.Text = Text
            item.Style = baseStyle & ";" & Style
            Return item
        End Function
    End Class

    Public Class Label
        Inherits ARControl

        Public Property Style As String
        ''' <summary>
        ''' HyperLink is stored but never copied onto the page item, so the label draws as plain
        ''' text with no link. The report engine attaches the link to the label.
        ''' </summary>
        Public Property HyperLink As String

        Friend Overrides Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem
            Dim item = NewItem(PageItemKind.Text, x, y)
            item.Text = Text
            item.Style = baseStyle & ";" & Style
            Return item
        End Function
    End Class

    ''' <summary>Shows its data as text (the bars themselves are not drawn).</summary>
    Public Class Barcode
        Inherits ARControl

        Public Property Style As BarCodeStyle
        Public Property Font As Font

        ''' <summary>
        ''' Style is never read here, so any barcode style comes out as the same line of text. The
        ''' report engine draws the bar pattern of the symbology that Style names.
        ''' </summary>
        Friend Overrides Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem
            Dim item = NewItem(PageItemKind.Text, x, y)
            item.Text = Text
            item.Style = baseStyle
            If Font IsNot Nothing Then item.Style &= String.Format(";font-family: {0}; font-size: {1}pt", Font.Name, Font.SizeInPoints)
            Return item
        End Function
    End Class

    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle
        Public Property LineColor As Color = Color.Black
        Public Property AnchorBottom As Boolean

        Friend Overrides Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem
            Return New PageItem With {.Kind = PageItemKind.Line, .Name = Name, .Left = x + X1, .Top = y + Y1, .Width = X2 - X1, .Height = Y2 - Y1,
                                      .LineWeight = LineWeight, .LineStyle = LineStyle, .LineColor = LineColor}
        End Function
    End Class

    Public Class Shape
        Inherits ARControl

        Public Property BackColor As Color = Color.Transparent
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle
        Public Property LineColor As Color = Color.Black
        Public Property RoundingRadius As Single

        Friend Overrides Function ToItem(x As Single, y As Single, baseStyle As String) As PageItem
            Dim item = NewItem(PageItemKind.Rectangle, x, y)
            item.BackColor = BackColor
            item.LineWeight = LineWeight
            item.LineStyle = LineStyle
            item.LineColor = LineColor
            Return item
        End Function
    End Class

End Namespace
