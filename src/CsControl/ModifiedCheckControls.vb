' Collects controls that can compare their current value with a remembered original.
' SetOriginalValue makes every item record its present value. Afterwards, IsOriginalValueChanged
' reports whether any item now differs. Callers add controls through Items before using either
' method.
Imports Nicevision.NvControls.CustomInterface

Namespace CsControl
''' <summary>
''' 値が変わっているかチェック可能なコントロールのコントロールクラス
''' </summary>
''' <remarks></remarks>
Public Class ModifiedCheckControls

    Private _Items As New List(Of IOriginalValueChanged)

    ''' <summary>
    ''' コントロール集合
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Items() As List(Of IOriginalValueChanged)
        Get
            Return _Items
        End Get
        Set(ByVal value As List(Of IOriginalValueChanged))
            ' The whole list can be replaced; both methods then work on the new list.
            _Items = value
        End Set
    End Property

    ''' <summary>
    ''' 前回値を、現在の値に書き換えます。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetOriginalValue()
        ' Visits the items in list order, so every control takes its current value as the new
        ' original.
        For i As Integer = 0 To _Items.Count - 1
            _Items(i).SetOriginalValue()
        Next i
    End Sub

    ''' <summary>
    ''' 前回値と現在の値が一致しているかどうか
    ''' </summary>
    ''' <returns>１つでも一致していないものがある場合はTrue</returns>
    ''' <remarks></remarks>
    Public Function IsOriginalValueChanged() As Boolean
        For i As Integer = 0 To _Items.Count - 1
            ' Returns as soon as one item reports a change. With no changed items, or an empty
            ' list, the loop ends and the function returns the Boolean default, False.
            If _Items(i).IsOriginalValueChanged Then Return True
        Next i
    End Function

End Class
End Namespace
