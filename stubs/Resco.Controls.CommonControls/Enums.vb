' Stand-in for the outside library Resco.Controls.CommonControls: the enumerations FrmMain sets.
Public Enum Alignment
    TopLeft
    MiddleRight
End Enum

Public Enum ToolbarItemSizeType
    [Default]
End Enum
