' Three fixed constants with codes 1 to 3; each private constructor call adds the new instance to
' Items, the same list GetItems hands to ConstantItem.ReadXml.
Namespace Common.Constant
Public NotInheritable Class MarumeKbn
    Inherits ConstantItem
#Region "プロパティ"
    ''' <summary>
    ''' Declared first: shared fields initialize in order, so Items must exist before the constants
    ''' call Add.
    ''' </summary>
    Public Shared ReadOnly Items As New ConstantItemCollection(Of MarumeKbn)()
    Public Shared ReadOnly Kirisute As New MarumeKbn(1, "切り捨て")
    Public Shared ReadOnly Kiriage As New MarumeKbn(2, "切り上げ")
    Public Shared ReadOnly Shishagonyu As New MarumeKbn(3, "四捨五入")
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
    Protected Overrides Function GetItems() As System.Collections.IList
        Return Items
    End Function
#End Region
End Class
End Namespace
