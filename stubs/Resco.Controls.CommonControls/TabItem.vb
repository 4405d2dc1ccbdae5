' Stand-in for the outside library Resco.Controls.CommonControls: the tab (button) of a TabPage.
Public Class TabItem

    ''' <summary>
    ''' This stub's tab drawing never reads AutoTransparent, ImageAlignment or ItemSizeType.
    ''' </summary>
    Public Property AutoTransparent() As Boolean
    Public Property CustomSize() As Size = New Size(100, 30)
    Public Property Enabled() As Boolean = True
    Public Property FocusedFont() As Font
    Public Property Font() As Font
    Public Property ImageAlignment() As Alignment
    Public Property ImageDefault() As Image
    Public Property ImagePressed() As Image
    Public Property ItemSizeType() As ToolbarItemSizeType
    Public Property Name() As String
    Public Property StretchImage() As Boolean
    Public Property Text() As String
    Public Property Visible() As Boolean = True

End Class
