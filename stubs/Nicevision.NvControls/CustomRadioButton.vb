' Stand-in for the outside library Nicevision.NvControls: its radio button.
Public Class CustomRadioButton
    Inherits RadioButton
    Implements CustomInterface.IEnterToNextControl

    Public Property IsEnterToNextControl() As Boolean Implements CustomInterface.IEnterToNextControl.IsEnterToNextControl

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        EnterKey.OnKeyDown(Me, IsEnterToNextControl, e)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        EnterKey.OnKeyPress(IsEnterToNextControl, e)
        MyBase.OnKeyPress(e)
    End Sub

End Class
