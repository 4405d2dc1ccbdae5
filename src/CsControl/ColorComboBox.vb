' Draws a combo box whose items each show two color swatches followed by text. The constructor
' switches to fixed owner drawing, so Windows Forms calls OnDrawItem for every visible item. When
' a DataSource is bound, the text is read through DisplayMember and the two colors through the
' properties named by ColorMember1 and ColorMember2. Without a DataSource, the item itself
' supplies the text and both colors. When IsEnterToNextControl is set, OnKeyDown moves focus on
' Enter and OnKeyPress swallows the Enter character.
Imports System.ComponentModel

Namespace CsControl
''' <summary>
''' 色を使用したコンボボックス
''' </summary>
''' <remarks></remarks>
Public Class ColorComboBox
    Inherits System.Windows.Forms.ComboBox
    Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl

#Region "基本コード"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' この呼び出しの後で、初期化処理を追加してください。
        DrawMode = DrawMode.OwnerDrawFixed
    End Sub

#End Region

#Region "EnterToNextControlインターフェース"

    ''' <summary>
    ''' Defaults to False, so Enter is passed on normally until a caller turns this on.
    ''' </summary>
    Private _IsEnterToNextControl As Boolean

    ''' <summary>
    ''' 次のコントロールへ移動するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsEnterToNextControl() As Boolean Implements Nicevision.NvControls.CustomInterface.IEnterToNextControl.IsEnterToNextControl
        Get
            Return _IsEnterToNextControl
        End Get
        Set(ByVal Value As Boolean)
            _IsEnterToNextControl = Value
        End Set
    End Property

#End Region

#Region "追加プロパティ"

    ''' <summary>
    ''' Name of a property on each bound item that holds a Color; it is only read when DataSource is
    ''' set.
    ''' </summary>
    Private _ColorMember1 As String
    ''' <summary>
    ''' 色項目名1 
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ColorMember1() As String
        Get
            Return _ColorMember1
        End Get
        Set(ByVal value As String)
            _ColorMember1 = value
        End Set
    End Property

    Private _ColorMember2 As String
    ''' <summary>
    ''' 色項目名2
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ColorMember2() As String
        Get
            Return _ColorMember2
        End Get
        Set(ByVal value As String)
            _ColorMember2 = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Splits the item bounds into two swatches, each 15% of the width, then a 10% gap and the
    ''' text. For bounds 200 wide at left 0: swatch 1 covers 0–30, swatch 2 covers 30–60, the
    ''' background is filled from 60 and the text starts at 80.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(ByVal e As System.Windows.Forms.DrawItemEventArgs)
        '描画領域
        Dim bx As Single = e.Bounds.Left
        Dim by As Single = e.Bounds.Top
        '色１
        Dim recSwatch1 As RectangleF = New RectangleF(bx, _
          by, _
          e.Bounds.Width * 0.15, _
          e.Bounds.Height)
        '色２
        Dim recSwatch2 As RectangleF = New RectangleF(recSwatch1.Right, _
          e.Bounds.Top, _
          e.Bounds.Width * 0.15, _
          e.Bounds.Height)
        'テキスト
        Dim recText As RectangleF = New RectangleF(recSwatch2.Right + e.Bounds.Width * 0.1, _
          e.Bounds.Top, _
          e.Bounds.Width, _
          e.Bounds.Height)
        '背景
        Dim recBack As RectangleF = New RectangleF(recSwatch2.Right, _
          e.Bounds.Top, _
          e.Bounds.Width, _
          e.Bounds.Height)

        Dim c1 As Color = Drawing.Color.Empty
        ' Index is -1 when there is no item to draw; then only the focus rectangle is drawn.
        If e.Index <> -1 Then

            Dim item As Object = Items(e.Index)
            If DataSource IsNot Nothing Then
                Dim pdc As PropertyDescriptorCollection = Me.BindingContext(DataSource).GetItemProperties()
                ' If DisplayMember is empty or unknown the descriptor is Nothing, and the whole
                ' item is converted to text by its TypeConverter.
                Dim pd As PropertyDescriptor = pdc(DisplayMember)
                If pd IsNot Nothing Then
                    item = pd.GetValue(Items(e.Index))
                End If
            End If

            'テキストの描画

            Dim text As String = ComponentModel.TypeDescriptor.GetConverter(item).ConvertToString(item)
            ' A separate instance is used so its alignment can be changed and it can be disposed
            ' after drawing.
            Dim sf As StringFormat = CType(StringFormat.GenericDefault.Clone(), StringFormat)
            sf.Alignment = StringAlignment.Near
            sf.LineAlignment = StringAlignment.Center
            Dim bc As Color
            Dim fc As Color
            ' The masked value is converted to Boolean, so any nonzero result counts. Disabled
            ' takes priority over selection.
            If (e.State And DrawItemState.Disabled) Then
                bc = SystemColors.Window
                fc = SystemColors.GrayText
            ElseIf (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
                ' The edit portion of a closed combo box keeps window colors even when its item is
                ' selected; only the dropdown list shows the highlight.
                If (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit Then
                    bc = SystemColors.Window
                    fc = Me.ForeColor
                Else
                    bc = SystemColors.Highlight
                    fc = SystemColors.HighlightText
                End If
            Else
                bc = SystemColors.Window
                fc = Me.ForeColor
            End If
            ' The background starts at swatch 2's right edge, so the swatches are painted
            ' afterwards over untouched space.
            Using backBrush As SolidBrush = New SolidBrush(bc)
                e.Graphics.FillRectangle(backBrush, recBack)
            End Using
            Using foreBrush As SolidBrush = New SolidBrush(fc)
                e.Graphics.DrawString(text, e.Font, foreBrush, recText, sf)
            End Using
            sf.Dispose()


            '--- 色見本

            '色１
            Dim colorValue As Object = Items(e.Index)
            If DataSource IsNot Nothing Then
                Dim pdc As PropertyDescriptorCollection = Me.BindingContext(DataSource).GetItemProperties()
                ' If ColorMember1 is not a property of the bound items, colorValue stays the whole
                ' item. The cast below then requires the item itself to be a Color.
                Dim pd As PropertyDescriptor = pdc(Me.ColorMember1)
                If pd IsNot Nothing Then
                    colorValue = pd.GetValue(Items(e.Index))
                End If
            End If
            ' Nothing maps to Color.Empty, whose alpha is zero. The swatch fill is then fully
            ' transparent.
            c1 = If(colorValue Is Nothing, Drawing.Color.Empty, CType(colorValue, Color))

            Using backBrush As SolidBrush = New SolidBrush(c1)
                e.Graphics.FillRectangle(backBrush, recSwatch1)
            End Using

            '色２
            colorValue = Items(e.Index)
            If DataSource IsNot Nothing Then
                Dim pdc As PropertyDescriptorCollection = Me.BindingContext(DataSource).GetItemProperties()
                ' Same lookup as swatch 1 but for ColorMember2, again falling back to the whole
                ' item.
                Dim pd As PropertyDescriptor = pdc(Me.ColorMember2)
                If pd IsNot Nothing Then
                    colorValue = pd.GetValue(Items(e.Index))
                End If
            End If
            Dim c2 As Color = If(colorValue Is Nothing, Drawing.Color.Empty, CType(colorValue, Color))
            Using backBrush As SolidBrush = New SolidBrush(c2)
                e.Graphics.FillRectangle(backBrush, recSwatch2)
            End Using
        End If

        'フォーカスがあるときには、フォーカス枠を描画する
        If (e.State And DrawItemState.Focus) <> 0 Then
            e.DrawFocusRectangle()
        End If

    End Sub


    ''' <summary>
    ''' The forward flag is False only when Shift is the sole modifier. Shift+Enter moves backwards,
    ''' while Ctrl+Enter still moves forwards. Tab-stop-only, nested and wrap-around are all True.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        '■Enterで次の項目へ移動する 
        If e.KeyCode = Keys.Enter AndAlso _IsEnterToNextControl Then
            'Shift+Enterの時は、逆順

            'SelectNextControlメソッドを呼び出す
            Me.FindForm.SelectNextControl(Me, e.Modifiers <> Keys.Shift, True, True, True)

            e.Handled = True
        End If
        ' The base handler still runs after Handled is set, so KeyDown subscribers see the event.
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '■Enterキーを無視する（こうしないと音が鳴る）
        If _IsEnterToNextControl AndAlso e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If

        MyBase.OnKeyPress(e)
    End Sub

End Class
End Namespace
