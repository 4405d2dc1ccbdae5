' Stand-in for the outside library Nicevision.NvControls: its numeric text box.
Imports System.Globalization

''' <summary>
''' Text box holding a Decimal Value (or no value when AllowNull) between MinimumValue and
''' MaximumValue. The text shows the value with DecimalPlaces and, if IsThousandsSeparator, commas;
''' typed text is read back into the value, and shown formatted again when the box is validated.
''' </summary>
Public Class CustomNumericTextBox
    Inherits CustomTextBox

    Private _Value As Decimal
    Private _ValueIsNull As Boolean
    Private _MinimumValue As Decimal = Decimal.MinValue
    Private _MaximumValue As Decimal = Decimal.MaxValue
    Private _DecimalPlaces As Integer
    Private _IsThousandsSeparator As Boolean
    Private _TextEdited As Boolean
    Private _Showing As Boolean
    Private _OriginalValue As Decimal?

    Public Property AllowNull() As Boolean

    Public Property MinimumValue() As Decimal
        Get
            Return _MinimumValue
        End Get
        Set(ByVal value As Decimal)
            _MinimumValue = value
        End Set
    End Property

    Public Property MaximumValue() As Decimal
        Get
            Return _MaximumValue
        End Get
        Set(ByVal value As Decimal)
            _MaximumValue = value
        End Set
    End Property

    ''' <summary>The value; 0 while ValueIsNull. Out of range throws ArgumentOutOfRangeException.</summary>
    Public Property Value() As Decimal
        Get
            ReadText()
            Return If(_ValueIsNull, Decimal.Zero, _Value)
        End Get
        Set(ByVal value As Decimal)
            If value < _MinimumValue OrElse value > _MaximumValue Then
                Throw New ArgumentOutOfRangeException("Value", value, String.Format("{0} - {1}", _MinimumValue, _MaximumValue))
            End If
            _Value = value
            _ValueIsNull = False
            ShowValue()
        End Set
    End Property

    ''' <summary>True when the box has no value (only kept when AllowNull; otherwise the value is 0).</summary>
    Public Property ValueIsNull() As Boolean
        Get
            ReadText()
            Return _ValueIsNull
        End Get
        Set(ByVal value As Boolean)
            If value AndAlso Not AllowNull Then
                _Value = Decimal.Zero
                value = False
            End If
            _ValueIsNull = value
            ShowValue()
        End Set
    End Property

    Public Property DecimalPlaces() As Integer
        Get
            Return _DecimalPlaces
        End Get
        Set(ByVal value As Integer)
            ReadText()
            _DecimalPlaces = value
            ShowValue()
        End Set
    End Property

    Public Property IsThousandsSeparator() As Boolean
        Get
            Return _IsThousandsSeparator
        End Get
        Set(ByVal value As Boolean)
            ReadText()
            _IsThousandsSeparator = value
            ShowValue()
        End Set
    End Property

    ''' <summary>The text for the current value, e.g. 1234.5 with 2 places and commas: "1,234.50".</summary>
    Private Sub ShowValue()
        Dim fmt As String = If(_IsThousandsSeparator, "#,##0", "0")
        If _DecimalPlaces > 0 Then fmt &= "." & New String("0"c, _DecimalPlaces)
        _Showing = True
        Try
            Text = If(_ValueIsNull, String.Empty, _Value.ToString(fmt, CultureInfo.InvariantCulture))
        Finally
            _Showing = False
        End Try
        _TextEdited = False
    End Sub

    ''' <summary>
    ''' Takes typed text as the value: empty is no value (0 unless AllowNull); text that is no
    ''' number or is out of range leaves the value as it was.
    ''' </summary>
    Private Sub ReadText()
        If Not _TextEdited Then Return
        _TextEdited = False
        Dim s As String = Text.Replace(",", "").Trim()
        If s.Length = 0 Then
            _ValueIsNull = AllowNull
            If Not AllowNull AndAlso Decimal.Zero >= _MinimumValue AndAlso Decimal.Zero <= _MaximumValue Then _Value = Decimal.Zero
            Return
        End If
        Dim d As Decimal
        If Decimal.TryParse(s, NumberStyles.Number, CultureInfo.InvariantCulture, d) Then
            d = Math.Round(d, _DecimalPlaces, MidpointRounding.AwayFromZero)
            If d >= _MinimumValue AndAlso d <= _MaximumValue Then
                _Value = d
                _ValueIsNull = False
            End If
        End If
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        If Not _Showing Then _TextEdited = True
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        ReadText()
        ShowValue()
        MyBase.OnValidating(e)
    End Sub

    Public Overrides Sub SetOriginalValue()
        _OriginalValue = If(ValueIsNull, New Decimal?(), Value)
    End Sub

    Public Overrides Function IsOriginalValueChanged() As Boolean
        Dim now As Decimal? = If(ValueIsNull, New Decimal?(), Value)
        Return Not Nullable.Equals(now, _OriginalValue)
    End Function

End Class
