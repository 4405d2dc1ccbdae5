' A list of color patterns filled from ColorPatternList.xml in the application's startup folder,
' deserialized by XmlSerializer with this same list type as the root.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Namespace Common.ColorPattern

<Serializable()> _
Public Class ColorPatternList
    Inherits System.Collections.Generic.List(Of ColorPatternItem)

    '明細の色パターンXMLファイル
    Private Shared ReadOnly PATH As String = System.IO.Path.Combine( _
        System.Windows.Forms.Application.StartupPath, "ColorPatternList.xml")

#Region "XML入出力"

    ''' <summary>
    ''' Appends to the entries already present rather than replacing them, so a second call
    ''' duplicates them; a missing file fails at the FileStream open.
    ''' </summary>
    Public Sub Load()
        Dim xs As XmlSerializer = New XmlSerializer(GetType(ColorPatternList))
        Using stream As FileStream = New FileStream(PATH, FileMode.Open, FileAccess.Read)
            Dim itemList As ColorPatternList = DirectCast(xs.Deserialize(stream), ColorPatternList)
            Me.AddRange(itemList.ToArray())
            stream.Close()
        End Using
    End Sub

#End Region
End Class
End Namespace
