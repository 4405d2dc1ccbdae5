' Shared Shift_JIS and UTF-8 encodings, with Def referring to the Shift_JIS instance.
Imports System.Text

Namespace Common.Constant

''' <summary>
''' エンコーディング用定数クラス
''' </summary>
''' <remarks></remarks>
Public Class Enc

    Public Shared ReadOnly ShiftJis As Encoding = Encoding.GetEncoding("Shift_Jis")
    Public Shared ReadOnly utf8 As Encoding = Encoding.GetEncoding("UTF-8")
    ''' <summary>
    ''' Stays below ShiftJis: shared initializers run in order.
    ''' </summary>
    Public Shared ReadOnly Def As Encoding = ShiftJis

End Class
End Namespace
