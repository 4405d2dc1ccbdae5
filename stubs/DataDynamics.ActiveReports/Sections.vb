' Stand-in for the outside report engine's report sections, written from its callers.
Namespace DataDynamics.ActiveReports

    Public Enum GroupKeepTogether
        None
        FirstDetail
    End Enum

    Public Enum RepeatStyle
        None
        OnPageIncludeNoDetail
    End Enum

    ''' <summary>A band of the report: its controls are placed below the previous band.</summary>
    Public MustInherit Class Section
        Public Property Name As String
        ''' <summary>Inches.</summary>
        Public Property Height As Single
        Public Property CanGrow As Boolean = True
        Public Property KeepTogether As Boolean
        Public ReadOnly Property Controls As New List(Of ARControl)

        ''' <summary>Raised after the fields are bound to the controls and before they are drawn.</summary>
        Public Event Format As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section

        Public Property ColumnSpacing As Single
        Public Property RepeatToFill As Boolean
    End Class

    Public Class GroupHeader
        Inherits Section

        Public Property GroupKeepTogether As GroupKeepTogether
        ''' <summary>Anything but None prints the header again on each new page.</summary>
        Public Property RepeatStyle As RepeatStyle
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

End Namespace
