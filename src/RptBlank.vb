''' <summary>
''' Adds no members, fields or event handlers of its own.
''' </summary>
Public Class RptBlank

End Class
