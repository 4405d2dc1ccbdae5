' Stand-in for the outside library Nicevision.NvControls: its button.
Public Class CustomButton
    Inherits Button

End Class
