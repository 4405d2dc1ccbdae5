' Stand-in for the outside report engine's style sheet rule (DDCssLib), written from its callers.
Namespace DDCssLib

    Public Class StyleSheetRule
        Public Property Text As String
        Public Property Name As String

        Public Sub New(text As String, name As String, Optional baseName As String = Nothing)
            Me.Text = text
            Me.Name = name
        End Sub
    End Class

End Namespace
