' Stand-in for the outside library Nicevision.NvControls: the input modes of CustomTextBox.
Public Enum InputModeType
    None
    HalfAlpha
    Numeric
    Int
    DEC_NUM
    RightAligned
End Enum
