' Holds one display color pattern (an integer code, a name and four colors) and converts it to and
' from XML through IXmlSerializable. WriteXml emits six child elements in a fixed order and stores
' each color as an HTML color string. ReadXml reads the children back by position rather than by
' name, so both methods must list the fields in the same order. Instances are built either from
' Color values or from HTML color strings parsed with ColorTranslator.FromHtml.
Imports System.Drawing
Imports System.Xml

Namespace Common.ColorPattern

<Serializable()> _
Public Class ColorPatternItem
    Implements System.Xml.Serialization.IXmlSerializable

#Region "プロパティ"
    Private _PtnCd As Integer
    Public Property PtnCd() As Integer
        Get
            Return _PtnCd
        End Get
        Set(ByVal Value As Integer)
            _PtnCd = Value
        End Set
    End Property

    Private _PtnNm As String
    Public Property PtnNm() As String
        Get
            Return _PtnNm
        End Get
        Set(ByVal Value As String)
            _PtnNm = Value
        End Set
    End Property

    Private _HeaderForeColor As Color
    Public Property HeaderForeColor() As Color
        Get
            Return _HeaderForeColor
        End Get
        Set(ByVal Value As Color)
            _HeaderForeColor = Value
        End Set
    End Property

    Private _HeaderBackColor As Color
    Public Property HeaderBackColor() As Color
        Get
            Return _HeaderBackColor
        End Get
        Set(ByVal Value As Color)
            _HeaderBackColor = Value
        End Set
    End Property

    Private _AlternateBackColor As Color
    Public Property AlternateBackColor() As Color
        Get
            Return _AlternateBackColor
        End Get
        Set(ByVal Value As Color)
            _AlternateBackColor = Value
        End Set
    End Property

    Private _LineColor As Color
    Public Property LineColor() As Color
        Get
            Return _LineColor
        End Get
        Set(ByVal Value As Color)
            _LineColor = Value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    Private Sub New()
    End Sub

    Public Sub New(ByVal ptnCd As Integer, _
                   ByVal ptnNm As String, _
                   ByVal headerForeColor As Color, _
                   ByVal headerBackColor As Color, _
                   ByVal alternateBackColor As Color, _
                   ByVal lineColor As Color)
        _PtnCd = ptnCd
        _PtnNm = ptnNm
        _HeaderForeColor = headerForeColor
        _HeaderBackColor = headerBackColor
        _AlternateBackColor = alternateBackColor
        _LineColor = lineColor
    End Sub

    ''' <summary>
    ''' Each color string goes through ColorTranslator.FromHtml, which accepts a #RRGGBB value or a
    ''' color name; for example "#FF0000" yields red 255, green 0, blue 0, and text it cannot parse
    ''' raises an exception before the item is built.
    ''' </summary>
    Public Sub New(ByVal ptnCd As Integer, _
                   ByVal ptnNm As String, _
                   ByVal headerForeColorStr As String, _
                   ByVal headerBackColorStr As String, _
                   ByVal alternateBackColorStr As String, _
                   ByVal lineColorStr As String)
        _PtnCd = ptnCd
        _PtnNm = ptnNm
        _HeaderForeColor = ColorTranslator.FromHtml(headerForeColorStr)
        _HeaderBackColor = ColorTranslator.FromHtml(headerBackColorStr)
        _AlternateBackColor = ColorTranslator.FromHtml(alternateBackColorStr)
        _LineColor = ColorTranslator.FromHtml(lineColorStr)
    End Sub
#End Region

#Region "IXmlSerializableインターフェース"
    ''' <summary>
    ''' No schema is supplied; the element layout exists only in ReadXml and WriteXml.
    ''' </summary>
    Public Function GetSchema() As Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
        Return Nothing
    End Function

    Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
        ' The reader arrives on this item's wrapper start tag; this Read steps past it so the
        ' following ReadStartElement lands on the first child.
        reader.Read()

        'PtnCd
        reader.ReadStartElement()
        ' ReadStartElement takes whatever element comes next without checking its name. When the
        ' child holds text, the value is read and the child's end tag consumed; when it holds
        ' none, the field keeps its current value and no ReadEndElement is issued for that child.
        If reader.HasValue Then
            ' Integer.Parse raises an exception for text that is not a whole number.
            _PtnCd = Integer.Parse(reader.ReadString())
            reader.ReadEndElement()
        End If
        'PtnNm
        reader.ReadStartElement()
        If reader.HasValue Then
            _PtnNm = reader.ReadString()
            reader.ReadEndElement()
        End If
        'HeaderForeColor
        reader.ReadStartElement()
        If reader.HasValue Then
            _HeaderForeColor = ColorTranslator.FromHtml(reader.ReadString())
            reader.ReadEndElement()
        End If
        'HeaderBackColor
        reader.ReadStartElement()
        If reader.HasValue Then
            _HeaderBackColor = ColorTranslator.FromHtml(reader.ReadString())
            reader.ReadEndElement()
        End If
        'AlternateBackColor
        reader.ReadStartElement()
        If reader.HasValue Then
            _AlternateBackColor = ColorTranslator.FromHtml(reader.ReadString())
            reader.ReadEndElement()
        End If
        'LineColor
        reader.ReadStartElement()
        If reader.HasValue Then
            _LineColor = ColorTranslator.FromHtml(reader.ReadString())
            reader.ReadEndElement()
        End If

        ' Consumes the wrapper end tag so the reader is left after this item, where the next list
        ' entry starts.
        reader.ReadEndElement()
    End Sub

    ''' <summary>
    ''' The serializer writes the wrapper element itself; only the children are written here, in the
    ''' order ReadXml expects.
    ''' </summary>
    Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
        'PtnCd
        writer.WriteStartElement("PtnCd")
        writer.WriteValue(_PtnCd)
        writer.WriteEndElement()
        'PtnNm
        writer.WriteStartElement("PtnNm")
        writer.WriteValue(_PtnNm)       '文字のまま出力する(排他文字は考慮しない)
        writer.WriteEndElement()
        'HeaderForeColor
        writer.WriteStartElement("HeaderForeColor")
        ' ToHtml writes a color name for named colors and #RRGGBB otherwise, without alpha, so a
        ' translucent color reads back opaque.
        writer.WriteValue(ColorTranslator.ToHtml(_HeaderForeColor))
        writer.WriteEndElement()
        'HeaderBackColor
        writer.WriteStartElement("HeaderBackColor")
        writer.WriteValue(ColorTranslator.ToHtml(_HeaderBackColor))
        writer.WriteEndElement()
        'AlternateBackColor
        writer.WriteStartElement("AlternateBackColor")
        writer.WriteValue(ColorTranslator.ToHtml(_AlternateBackColor))
        writer.WriteEndElement()
        'LineColor
        writer.WriteStartElement("LineColor")
        writer.WriteValue(ColorTranslator.ToHtml(_LineColor))
        writer.WriteEndElement()
    End Sub
#End Region

End Class
End Namespace
