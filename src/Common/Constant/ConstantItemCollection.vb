' A list of constant items with linear search by code or by name, and a copy that is a separate
' list holding the same item objects.
Namespace Common.Constant
Public Class ConstantItemCollection(Of TValue As KantanSeikyusho.Common.Constant.ConstantItem)
    Inherits System.Collections.Generic.List(Of TValue)
    Implements ICloneable

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Returns the first item in list order whose Cd matches, or Nothing when none does.
    ''' </summary>
    Public Function GetItem(ByVal cd As Integer) As TValue
        Dim i As Integer
        For i = 0 To MyBase.Count - 1
            If cd = MyBase.Item(i).Cd Then Return MyBase.Item(i)
        Next
        Return Nothing
    End Function

    Public Function GetItem(ByVal name As String) As TValue
        Dim i As Integer
        For i = 0 To MyBase.Count - 1
            If name = MyBase.Item(i).Name Then Return MyBase.Item(i)
        Next
        Return Nothing
    End Function

    ''' <summary>複製</summary>
    Public Function Copy() As ConstantItemCollection(Of TValue)
        ' Items are not duplicated: the copy and this list refer to the same objects.
        Return DirectCast(DirectCast(Me, ICloneable).Clone, ConstantItemCollection(Of TValue))
    End Function

#Region "IClone関連"
    Private Function Clone() As Object Implements System.ICloneable.Clone
        ' A list of its own: a member-wise clone would share the item array with this one.
        Dim copy As New ConstantItemCollection(Of TValue)
        copy.AddRange(Me)
        Return copy
    End Function
#End Region

End Class
End Namespace
