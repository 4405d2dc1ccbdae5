' Adds no members, so it behaves as its CustomNumericUpDown base.
Namespace CsControl
Public Class CsNumericUpDown
    Inherits Nicevision.NvControls.CustomNumericUpDown

End Class
End Namespace
