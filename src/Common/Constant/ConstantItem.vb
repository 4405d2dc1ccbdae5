' Base for fixed code-and-name constants whose identity is the integer Cd: Equals, GetHashCode and
' the = and <> operators compare codes only. In XML an item is stored as its code alone. ReadXml
' restores Name and AliasName by finding that code in the list each subclass returns from
' GetItems, so that list must hold every code that can appear in a file.
Imports System.Xml
Namespace Common.Constant

<Serializable()> _
Public MustInherit Class ConstantItem
    Implements System.Xml.Serialization.IXmlSerializable

#Region "プロパティ"
    Protected _iCd As Integer
    Protected _sName As String = String.Empty
    Protected _sAliasName As String = String.Empty

    Public Property Cd() As Integer
        Get
            Return Me._iCd
        End Get
        Set(ByVal Value As Integer)
            Me._iCd = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _sName
        End Get
        Set(ByVal Value As String)
            _sName = Value
        End Set
    End Property

    Public Property AliasName() As String
        Get
            Return _sAliasName
        End Get
        Set(ByVal Value As String)
            _sAliasName = Value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
    ''' <summary>シバラン(※)コンストラクタ</summary>
    ''' <remarks>※必要な場合はCd及びNameの設定は必ず行うこと
    ''' <br />※XMLシリアル化をする場合、明示的に引数なしのコンストラクタを
    ''' 定義しなくてはエラーになるので* __/\____/\____/\____/\____/\__ *
    ''' </remarks>
    Protected Sub New()
    End Sub

    Public Sub New(ByVal cd As Integer, ByVal name As String)
        _iCd = cd
        _sName = name
    End Sub

    Public Sub New(ByVal cd As Integer, ByVal name As String, ByVal aliasname As String)
        Me.New(cd, name)
        _sAliasName = aliasname
    End Sub
#End Region

#Region "オーバーライド"
    Public Overrides Function ToString() As String
        Return String.Format("Cd={0},Nmae={1},AliasName={2}", _iCd, _sName, _sAliasName)
    End Function

    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Equals also demands the same runtime type, while the operators below do not:
        ' MarumeKbn.Kirisute and ZeiKbn.Nashi both have Cd 1, so Equals gives False but = gives
        ' True.
        If (obj Is Nothing) OrElse _
           (Not [GetType]() Is obj.GetType()) Then
            Return False
        Else
            Return Cd = CType(obj, ConstantItem).Cd
        End If
    End Function

    ''' <summary>
    ''' The code itself serves as the hash, matching Equals, which compares codes only.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Return Cd
    End Function

    Public Shared Operator =(ByVal left As ConstantItem, ByVal right As ConstantItem) As Boolean
        ' Two Nothing operands compare equal, and exactly one Nothing compares unequal.
        If (left Is Nothing) OrElse (right Is Nothing) Then
            Return (left Is Nothing) And (right Is Nothing)
        End If
        Return left.Cd = right.Cd
    End Operator

    Public Shared Operator <>(ByVal left As ConstantItem, ByVal right As ConstantItem) As Boolean
        If (left Is Nothing) OrElse (right Is Nothing) Then
            Return Not ((left Is Nothing) And (right Is Nothing))
        End If
        Return left.Cd <> right.Cd
    End Operator
#End Region

#Region "提供関数"
    ''' <summary>
    ''' Each subclass returns its full list of instances; ReadXml searches it to turn a stored code
    ''' back into a name.
    ''' </summary>
    Protected MustOverride Function GetItems() As IList

#Region "IXmlSerializableインターフェース"
    Public Function GetSchema() As Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
        Return Nothing
    End Function

    Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
        reader.Read()
        '_iCdのみ保管する
        If reader.HasValue Then
            Dim cd As Integer = Integer.Parse(reader.ReadString())
            For Each item As ConstantItem In GetItems()
                If item.Cd = cd Then
                    _iCd = item.Cd
                    _sName = item.Name
                    _sAliasName = item.AliasName
                    Exit For
                End If
            Next
        End If

        ' Consumes the element's end tag so the reader is left after this item.
        reader.ReadEndElement()
    End Sub

    ''' <summary>
    ''' Only the code is written as the element's text; Name and AliasName come back from GetItems
    ''' on reading.
    ''' </summary>
    Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
        writer.WriteValue(_iCd)
    End Sub
#End Region

#End Region

End Class
End Namespace
