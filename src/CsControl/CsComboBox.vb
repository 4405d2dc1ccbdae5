Namespace CsControl
''' <summary>
''' Enterで次の項目へ移動できるコンボボックス
''' </summary>
Public Class CsComboBox
    Inherits System.Windows.Forms.ComboBox
    Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl

    ''' <summary>
    ''' 次のコントロールへ移動するかどうか
    ''' </summary>
    Public Property IsEnterToNextControl() As Boolean Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl.IsEnterToNextControl

    ''' <summary>
    ''' ComboBox that, with IsEnterToNextControl set, turns Enter into focus movement: OnKeyDown
    ''' selects the next control in tab order on the form, or the previous one when only Shift is
    ''' held, and OnKeyPress marks the Enter character handled so no beep sounds. Both overrides
    ''' still call the base class afterwards.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        '■Enterで次の項目へ移動する（Shift+Enterの時は、逆順）
        If e.KeyCode = Keys.Enter AndAlso IsEnterToNextControl Then
            Me.FindForm.SelectNextControl(Me, e.Modifiers <> Keys.Shift, True, True, True)
            e.Handled = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '■Enterキーを無視する（こうしないと音が鳴る）
        If IsEnterToNextControl AndAlso e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

End Class
End Namespace
