' Stand-in for the outside library Nicevision.NvControls: its up-down box.
Public Class CustomNumericUpDown
    Inherits NumericUpDown
    Implements CustomInterface.IEnterToNextControl

    Public Property IsEnterToNextControl() As Boolean Implements CustomInterface.IEnterToNextControl.IsEnterToNextControl

    ''' <summary>Kept only: Mono draws no text in a right-aligned up-down box, so it stays left-aligned.</summary>
    Public Shadows Property TextAlign() As HorizontalAlignment

    ''' <summary>Mono's box can keep typed text out of Value; the text is taken in when the box loses the focus.</summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        ValidateEditText()
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        EnterKey.OnKeyDown(Me, IsEnterToNextControl, e)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        EnterKey.OnKeyPress(IsEnterToNextControl, e)
        MyBase.OnKeyPress(e)
    End Sub

End Class
