Namespace Common.Tool

''' <summary>
''' 数値ツールクラス
''' </summary>
Public Class Number

    ''' <summary>四捨五入(0から遠い方へ)</summary>
    Public Shared Function ToRound(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        ' Rounds Decimal values to a number of decimal places in three ways: half away from zero,
        ' toward zero, and away from zero.
        Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>切り捨て(0の方へ)</summary>
    Public Shared Function ToRoundDown(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        ' Example: ToRoundDown(1.239, 2) uses scale 100, truncates 123.9 to 123 and returns 1.23.
        Dim scale As Decimal = CDec(10 ^ digits)
        Return Decimal.Truncate(value * scale) / scale
    End Function

    ''' <summary>切り上げ(0から遠い方へ)</summary>
    Public Shared Function ToRoundUp(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        Dim scale As Decimal = CDec(10 ^ digits)
        ' Negative values use Floor so they move away from zero: -1.231 with 2 digits becomes -124
        ' / 100 = -1.24.
        If value < 0 Then
            Return Decimal.Floor(value * scale) / scale
        End If
        Return Decimal.Ceiling(value * scale) / scale
    End Function

End Class
End Namespace
