' Stand-in for the outside library Nicevision.NvControls: its text box.
Imports System.Text

''' <summary>
''' Text box limited to MaxByteLength bytes of Shift_JIS, with Enter to the next control and an
''' original value.
''' </summary>
Public Class CustomTextBox
    Inherits TextBox
    Implements CustomInterface.IOriginalValueChanged, CustomInterface.IEnterToNextControl

    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    Private _MaxByteLength As Integer
    Private _OriginalText As String = String.Empty

    Public Property InputMode() As InputModeType
    Public Property IsEnterToNextControl() As Boolean Implements CustomInterface.IEnterToNextControl.IsEnterToNextControl

    ''' <summary>Largest length of the text in Shift_JIS bytes; 0 means no limit.</summary>
    Public Property MaxByteLength() As Integer
        Get
            Return _MaxByteLength
        End Get
        Set(ByVal value As Integer)
            _MaxByteLength = value
            LimitBytes()
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        If LimitBytes() Then Return
        MyBase.OnTextChanged(e)
    End Sub

    ''' <summary>Cuts the text at the last whole character that fits; True when it cut.</summary>
    Private Function LimitBytes() As Boolean
        Dim s As String = Text
        If _MaxByteLength <= 0 OrElse SJIS.GetByteCount(s) <= _MaxByteLength Then Return False
        Dim len As Integer = 0
        Dim bytes As Integer = 0
        Do While len < s.Length
            bytes += SJIS.GetByteCount(s.Substring(len, 1))
            If bytes > _MaxByteLength Then Exit Do
            len += 1
        Loop
        Dim sel As Integer = Math.Min(SelectionStart, len)
        Text = s.Substring(0, len)
        SelectionStart = sel
        Return True
    End Function

    Public Overridable Sub SetOriginalValue() Implements CustomInterface.IOriginalValueChanged.SetOriginalValue
        _OriginalText = Text
    End Sub

    Public Overridable Function IsOriginalValueChanged() As Boolean Implements CustomInterface.IOriginalValueChanged.IsOriginalValueChanged
        Return Text <> _OriginalText
    End Function

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        EnterKey.OnKeyDown(Me, IsEnterToNextControl, e)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        EnterKey.OnKeyPress(IsEnterToNextControl, e)
        MyBase.OnKeyPress(e)
    End Sub

End Class
