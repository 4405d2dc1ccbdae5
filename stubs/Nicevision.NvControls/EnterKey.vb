' Stand-in for the outside library Nicevision.NvControls: the Enter key handling its controls share.
Friend Module EnterKey

    ''' <summary>Enter moves to the next control (Shift+Enter to the previous one).</summary>
    Friend Sub OnKeyDown(ByVal ctrl As Control, ByVal enabled As Boolean, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Enter AndAlso enabled Then
            Dim frm As Form = ctrl.FindForm
            If frm IsNot Nothing Then frm.SelectNextControl(ctrl, e.Modifiers <> Keys.Shift, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>Swallows the Enter character so that it does not beep.</summary>
    Friend Sub OnKeyPress(ByVal enabled As Boolean, ByVal e As KeyPressEventArgs)
        If enabled AndAlso e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
    End Sub

End Module
