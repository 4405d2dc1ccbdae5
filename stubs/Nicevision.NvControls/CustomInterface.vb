' Stand-in for the outside library Nicevision.NvControls: the interfaces of its controls.
Namespace CustomInterface

    ''' <summary>A control that remembers a value and tells whether it has changed since.</summary>
    Public Interface IOriginalValueChanged
        Sub SetOriginalValue()
        Function IsOriginalValueChanged() As Boolean
    End Interface

    ''' <summary>A control that moves the focus on with the Enter key.</summary>
    Public Interface IEnterToNextControl
        Property IsEnterToNextControl() As Boolean
    End Interface

End Namespace
