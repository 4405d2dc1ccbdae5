Namespace CsControl
''' <summary>
''' Adds no members; its behavior is that of CustomButton.
''' </summary>
Public Class CsButton
    Inherits Nicevision.NvControls.CustomButton

End Class
End Namespace
