' Adds no members, so it behaves as its CustomTabControl base.
Namespace CsControl
Public Class CsTabControl
    Inherits Nicevision.NvControls.CustomTabControl


End Class
End Namespace
