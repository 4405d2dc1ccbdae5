' Stand-in for the outside library Resco.Controls.CommonControls: a page of its TabControl.
Imports System.ComponentModel

''' <summary>
''' A page. Its Visible says whether the page has a tab at all; the TabControl shows only the
''' selected page.
''' </summary>
Public Class TabPage
    Inherits Panel

    Private _HasTab As Boolean = True

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property TabItem() As New TabItem

    Public Shadows Property Visible() As Boolean
        Get
            Return _HasTab
        End Get
        Set(ByVal value As Boolean)
            _HasTab = value
            Dim owner As TabControl = TryCast(Parent, TabControl)
            If owner IsNot Nothing Then owner.ShowSelected()
        End Set
    End Property

    ''' <summary>Shows or hides the page itself (not its tab).</summary>
    Friend Sub ShowPage(ByVal show As Boolean)
        MyBase.Visible = show
    End Sub

End Class
