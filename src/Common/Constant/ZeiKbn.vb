' Three fixed constants with codes 1 to 3, each added to Items as it is constructed.
Namespace Common.Constant
Public NotInheritable Class ZeiKbn
    Inherits ConstantItem
#Region "プロパティ"
    Public Shared ReadOnly Items As New ConstantItemCollection(Of ZeiKbn)()
    Public Shared ReadOnly Nashi As New ZeiKbn(1, "課税しない")
    Public Shared ReadOnly Soto As New ZeiKbn(2, "外税")
    Public Shared ReadOnly Uchi As New ZeiKbn(3, "内税")
#End Region

#Region "コンストラクタ"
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
    ''' <summary>
    ''' ReadXml looks codes up here, so a stored code other than 1, 2 or 3 leaves the read item's
    ''' fields unchanged.
    ''' </summary>
    Protected Overrides Function GetItems() As System.Collections.IList
        Return Items
    End Function
#End Region
End Class
End Namespace
