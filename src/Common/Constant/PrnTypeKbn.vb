' Two fixed constants with codes 1 and 2, registered in Items by the private constructor; ReadXml
' resolves a stored code through this list.
Namespace Common.Constant
Public NotInheritable Class PrnTypeKbn
    Inherits ConstantItem
#Region "プロパティ"
    Public Shared ReadOnly Items As New ConstantItemCollection(Of PrnTypeKbn)()
    Public Shared ReadOnly Hagaki As New PrnTypeKbn(1, "ハガキ")
    Public Shared ReadOnly Fusho As PrnTypeKbn = New PrnTypeKbn(2, "封書")

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Another instance reusing a code would be added too, and GetItem(cd) returns whichever was
    ''' added first.
    ''' </summary>
    Private Sub New(ByVal cd As Integer, ByVal name As String)
        MyBase.New(cd, name)
        Items.Add(Me)
    End Sub

    ''' <summary>
    ''' シバランコンストラクタ
    ''' </summary>
    ''' <remarks>※必要な場合はCd及びNameの設定は必ず行うこと</remarks>
    Private Sub New()
    End Sub
#End Region

#Region "提供関数"
    Protected Overrides Function GetItems() As System.Collections.IList
        Return Items
    End Function
#End Region
End Class
End Namespace
