Namespace CsControl
''' <summary>
''' Adds no members; its behavior is that of CustomRadioButton.
''' </summary>
Public Class CsRadioButton
    Inherits Nicevision.NvControls.CustomRadioButton

End Class
End Namespace
