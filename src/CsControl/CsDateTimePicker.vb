Namespace CsControl
''' <summary>
''' 前回値を覚え、Enterで次の項目へ移動できる日付入力
''' </summary>
Public Class CsDateTimePicker
    Inherits System.Windows.Forms.DateTimePicker
    Implements Nicevision.NvControls.CustomInterface.IOriginalValueChanged
    Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl

    ''' <summary>
    ''' Date picker that keeps a snapshot of its value so a form can tell whether the user changed
    ''' it, and that can move focus on Enter in the same way as CsComboBox. SetOriginalValue copies
    ''' Value into _OriginalValue, and IsOriginalValueChanged compares the two. Until
    ''' SetOriginalValue is first called, the snapshot holds the Date default, which lies below the
    ''' picker's minimum, so the value counts as changed.
    ''' </summary>
    Private _OriginalValue As Date

    ''' <summary>
    ''' 次のコントロールへ移動するかどうか
    ''' </summary>
    Public Property IsEnterToNextControl() As Boolean Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl.IsEnterToNextControl

    ''' <summary>
    ''' 前回値を、現在の値に書き換えます。
    ''' </summary>
    Public Sub SetOriginalValue() Implements Nicevision.NvControls.CustomInterface.IOriginalValueChanged.SetOriginalValue
        _OriginalValue = Value
    End Sub

    ''' <summary>
    ''' 前回値と現在の値が一致していない場合はTrue
    ''' </summary>
    Public Function IsOriginalValueChanged() As Boolean Implements Nicevision.NvControls.CustomInterface.IOriginalValueChanged.IsOriginalValueChanged
        ' The comparison covers the full Date including the time of day, so a change in time alone
        ' also counts as a change.
        Return Value <> _OriginalValue
    End Function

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
