' Defines a fixed list of paper choices as shared instances, each with a code, display name,
' printer paper name, paper kind, size in millimetres and orientation. Every instance is appended
' to Items by the private constructor, so Items holds the six choices in declaration order. Find
' looks them up by code, and PaperSize_inch100 converts the millimetre size into printer units.
Imports System.Drawing.Printing

Namespace Report

    Public NotInheritable Class ReportPaperType

        ''' <summary>
        ''' Must stay above the instances. Shared fields initialize in textual order and each
        ''' constructor adds to Items, so declaring it later would leave it Nothing during those
        ''' calls.
        ''' </summary>
        Public Shared ReadOnly Items As New List(Of ReportPaperType)

        Public Shared ReadOnly A4Yoko As New ReportPaperType(1, "A4 横", Nothing, PaperKind.A4, Nothing, True)
        Public Shared ReadOnly A4Tate As New ReportPaperType(2, "A4 縦", Nothing, PaperKind.A4, Nothing, False)
        Public Shared ReadOnly A5Yoko As New ReportPaperType(3, "A5 横", Nothing, PaperKind.A5, Nothing, True)
        Public Shared ReadOnly A5Tate As New ReportPaperType(4, "A5 縦", Nothing, PaperKind.A5, Nothing, False)
        ''' <summary>
        ''' Only the envelope entries carry a paper name and millimetre size; the A4 and A5 entries
        ''' pass Nothing, which gives a 0×0 Size.
        ''' </summary>
        Public Shared ReadOnly Futo3Yoko As New ReportPaperType(5, "封筒 長形 3号 横", "封筒 長形 3号", PaperKind.JapaneseEnvelopeChouNumber3, New Size(120, 235), True)
        Public Shared ReadOnly Futo3Tate As New ReportPaperType(6, "封筒 長形 3号 縦", "封筒 長形 3号", PaperKind.JapaneseEnvelopeChouNumber3, New Size(120, 235), False)

        Private _cd As Integer
        Private _paperDispName As String
        Private _paperName As String
        Private _paperKind As PaperKind
        Private _paperSize_mm As Size
        Private _landscape As Boolean

        Public ReadOnly Property Cd As Integer
            Get
                Return _cd
            End Get
        End Property

        Public ReadOnly Property PaperDispName() As String
            Get
                Return _paperDispName
            End Get
        End Property

        Public ReadOnly Property PaperName() As String
            Get
                Return _paperName
            End Get
        End Property

        Public ReadOnly Property PaperKind() As PaperKind
            Get
                Return _paperKind
            End Get
        End Property

        ''' <summary>
        ''' 単位：ミリ
        ''' </summary>
        Public ReadOnly Property PaperSize_mm() As Size
            Get
                Return _paperSize_mm
            End Get
        End Property

        ''' <summary>
        ''' 単位：１／１００インチ
        ''' </summary>
        Public ReadOnly Property PaperSize_inch100() As Size
            Get
                ' Multiplies by 0.03937 inches per millimetre and by 100, then rounds with CInt.
                ' For 120×235 mm: 472.44 and 925.195 become 472×925. Entries without a size give
                ' 0×0.
                Return New Size With
                    {
                        .Width = CInt(_paperSize_mm.Width * 0.03937 * 100),
                        .Height = CInt(_paperSize_mm.Height * 0.03937 * 100)
                    }
            End Get
        End Property

        Public ReadOnly Property Landscape() As Boolean
            Get
                Return _landscape
            End Get
        End Property

        ''' <summary>
        ''' Private, so the six shared fields are the only instances.
        ''' </summary>
        Private Sub New(cd As Integer, paperDispName As String, paperName As String, paperKind As PaperKind, paperSize_mm As Size, landscape As Boolean)
            _cd = cd
            _paperDispName = paperDispName
            _paperName = paperName
            _paperKind = paperKind
            _paperSize_mm = paperSize_mm
            _landscape = landscape

            Items.Add(Me)

        End Sub

        ''' <summary>
        ''' Linear search over Items that returns the first entry with a matching code, or Nothing
        ''' when no code matches.
        ''' </summary>
        Public Shared Function Find(cd As Integer) As ReportPaperType

            For i = 0 To Items.Count - 1
                If Items(i).Cd = cd Then Return Items(i)
            Next

            Return Nothing

        End Function


    End Class
End Namespace
