' Stand-in for the outside library Resco.Controls.CommonControls: its tab control.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

''' <summary>
''' Tab control with its tabs in a strip of ToolbarSize.Height along the top. Pages whose Visible
''' is False have no tab; clicking a tab shows its page.
''' </summary>
Public Class TabControl
    Inherits Control
    Implements ISupportInitialize

    ''' <summary>The pages; adding one puts it into the control.</summary>
    Public Class TabPageCollection
        Inherits Collection(Of TabPage)

        Private ReadOnly _Owner As TabControl

        Friend Sub New(ByVal owner As TabControl)
            _Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabPage)
            MyBase.InsertItem(index, item)
            _Owner.Controls.Add(item)
            _Owner.ShowSelected()
        End Sub
    End Class

    Private ReadOnly _TabPages As TabPageCollection
    Private _SelectedIndex As Integer = -1
    Private _ToolbarSize As Size = New Size(100, 30)

    Public Sub New()
        _TabPages = New TabPageCollection(Me)
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' These four are only stored. The stub always lays the tabs out from the left with no touch
    ''' scrolling, while the library's control acts on these settings.
    ''' </summary>
    Public Property EnableTouchScrolling() As Boolean
    Public Property ItemsAlignment() As Alignment
    Public Property SelectBeforeScrolling() As Boolean
    Public Property TouchSensitivity() As Short

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property TabPages() As TabPageCollection
        Get
            Return _TabPages
        End Get
    End Property

    ''' <summary>Size of the tab strip; its height is taken from the top of the control.</summary>
    Public Property ToolbarSize() As Size
        Get
            Return _ToolbarSize
        End Get
        Set(ByVal value As Size)
            _ToolbarSize = value
            PerformLayout()
            Invalidate()
        End Set
    End Property

    Public Property SelectedIndex() As Integer
        Get
            Return _SelectedIndex
        End Get
        Set(ByVal value As Integer)
            _SelectedIndex = value
            ShowSelected()
        End Set
    End Property

    Public Property SelectedTab() As TabPage
        Get
            If _SelectedIndex < 0 OrElse _SelectedIndex >= _TabPages.Count Then Return Nothing
            Return _TabPages(_SelectedIndex)
        End Get
        Set(ByVal value As TabPage)
            SelectedIndex = _TabPages.IndexOf(value)
        End Set
    End Property

    ''' <summary>The pages are laid out below the tab strip.</summary>
    Public Overrides ReadOnly Property DisplayRectangle() As Rectangle
        Get
            Dim r As Rectangle = ClientRectangle
            Return New Rectangle(r.X, r.Y + _ToolbarSize.Height, r.Width, Math.Max(0, r.Height - _ToolbarSize.Height))
        End Get
    End Property

    ''' <summary>
    ''' Shows the selected page and hides the others. A selected page without a tab gives way to
    ''' the first page that has one.
    ''' </summary>
    Friend Sub ShowSelected()
        If _SelectedIndex >= _TabPages.Count Then Return
        If _SelectedIndex < 0 OrElse Not _TabPages(_SelectedIndex).Visible Then
            _SelectedIndex = -1
            For i As Integer = 0 To _TabPages.Count - 1
                If _TabPages(i).Visible Then
                    _SelectedIndex = i
                    Exit For
                End If
            Next
        End If
        For i As Integer = 0 To _TabPages.Count - 1
            _TabPages(i).ShowPage(i = _SelectedIndex)
        Next
        Invalidate()
    End Sub

    ''' <summary>Tab rectangles of the pages that have a tab, left to right.</summary>
    Private Function TabBounds() As List(Of KeyValuePair(Of TabPage, Rectangle))
        Dim list As New List(Of KeyValuePair(Of TabPage, Rectangle))
        Dim x As Integer = 0
        For Each page As TabPage In _TabPages
            If page.Visible AndAlso page.TabItem.Visible Then
                Dim w As Integer = page.TabItem.CustomSize.Width
                list.Add(New KeyValuePair(Of TabPage, Rectangle)(page, New Rectangle(x, 0, w, _ToolbarSize.Height)))
                x += w
            End If
        Next
        Return list
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each tab As KeyValuePair(Of TabPage, Rectangle) In TabBounds()
            Dim item As TabItem = tab.Key.TabItem
            Dim selected As Boolean = tab.Key Is SelectedTab
            Dim img As Image = If(selected, item.ImagePressed, item.ImageDefault)
            If img IsNot Nothing Then
                If item.StretchImage Then
                    e.Graphics.DrawImage(img, tab.Value)
                Else
                    e.Graphics.DrawImage(img, tab.Value.Location)
                End If
            Else
                e.Graphics.FillRectangle(If(selected, SystemBrushes.Window, SystemBrushes.Control), tab.Value)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, tab.Value.X, tab.Value.Y, tab.Value.Width - 1, tab.Value.Height - 1)
            End If
            Dim fnt As Font = If(If(selected, item.FocusedFont, item.Font), Font)
            TextRenderer.DrawText(e.Graphics, item.Text, fnt, tab.Value, If(item.Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Next
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        For Each tab As KeyValuePair(Of TabPage, Rectangle) In TabBounds()
            If tab.Key.TabItem.Enabled AndAlso tab.Value.Contains(e.Location) Then SelectedTab = tab.Key
        Next
        MyBase.OnMouseDown(e)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ShowSelected()
    End Sub

End Class
