' Stand-in for the outside library Nicevision.NvControls: its tab control.
Public Class CustomTabControl
    Inherits TabControl

End Class
