' Text box that can paint over its native rendering in the same way as CsNumericTextBox. After the
' base handles WM_PAINT, an enabled OwnerDraw repaints the background and vertically centred text
' while unfocused. It then draws a BorderColor outline for the FixedSingle style. Unlike the
' numeric box, the ImeMode restored on entry is captured on the first entry rather than at
' construction, and CustomDraw here draws no outline of its own.
Namespace CsControl
Public Class CsTextBox
    Inherits Nicevision.NvControls.CustomTextBox
    Implements IBodyColorOwnerDraw


#Region "コード"

    ''' <summary>
    ''' Shadows hides any WM_PAINT member inherited from the base class.
    ''' </summary>
    Private Shadows Const WM_PAINT As Integer = &HF

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region


#Region "追加プロパティ"

    ''' <summary>
    ''' Off by default; native painting only until it is enabled.
    ''' </summary>
    Private _OwnerDraw As Boolean = False
    ''' <summary>
    ''' 独自の描画を行うかどうか
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.DefaultValue(False)> _
    <System.ComponentModel.Description("独自の描画を行うかどうか。")> _
    <System.ComponentModel.Category("カスタム")> _
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Property OwnerDraw() As Boolean Implements IBodyColorOwnerDraw.OwnerDraw
        Get
            Return _OwnerDraw
        End Get
        Set(ByVal value As Boolean)
            _OwnerDraw = value
            ' Triggers a repaint so the change is visible immediately.
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The initial value matches the DefaultValue attribute, so the designer does not serialize
    ''' ControlText.
    ''' </summary>
    Private _BorderColor As Color = SystemColors.ControlText
    ''' <summary>
    ''' 独自描画を行う境界線の色
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("境界線の色です。有効にするにはOwnerDrawプロパティをTrueにしてください。")> _
    <System.ComponentModel.Category("カスタム")> <System.ComponentModel.DefaultValue(GetType(Color), "ControlText")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Property BorderColor() As Color Implements IBodyColorOwnerDraw.BorderColor
        Get
            Return _BorderColor
        End Get
        Set(ByVal value As Color)
            _BorderColor = value
            Invalidate()
        End Set
    End Property

#End Region


#Region "ForeColor、BackColorをブラウザブル化"

    ''' <summary>
    ''' 色を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Shadows Property ForeColor() As Color Implements IBodyColorOwnerDraw.ForeColor
        Get
            ' Passes straight through to the base, so the interface and the base share one value.
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As Color)
            MyBase.ForeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' 色を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Shadows Property BackColor() As Color Implements IBodyColorOwnerDraw.BackColor
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            MyBase.BackColor = Value
        End Set
    End Property

#End Region


#Region "事後定義"

    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        ' A Static local in an instance method is kept per instance. It is initialised once, on
        ' the first entry, and later entries restore that first value.
        Static imeDef As System.Windows.Forms.ImeMode = Me.ImeMode
        Me.ImeMode = imeDef
        ' Selecting all on entry makes new input replace the existing text.
        SelectAll()
        MyBase.OnEnter(e)
    End Sub

#End Region

#Region "ウィンドウプロシージャのオーバーライド"
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_PAINT
                '通常の描画を実行
                MyBase.WndProc(m)
                ' Focused text is left to native painting so the caret and selection stay visible;
                ' the border overlay is still applied.
                If _OwnerDraw Then
                    '文字
                    If Not Focused Then CustomDraw()
                    '境界線等、その他
                    CustomDrawRectangle()
                End If
            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub


#End Region

#Region "独自描画"

    ''' <summary>
    ''' 独自描画（境界線）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub CustomDrawRectangle()
        ' Only FixedSingle gets the custom outline.
        If BorderStyle <> BorderStyle.FixedSingle Then Exit Sub
        Dim rect As Rectangle = ClientRectangle
        Using g As Graphics = CreateGraphics(), p As Pen = New Pen(BorderColor)
            ' One is subtracted so the one-pixel pen stays inside the client area.
            g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
        End Using
    End Sub

    ''' <summary>
    ''' 独自描画（文字、背景）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub CustomDraw()
        ' VerticalCenter is always set; the horizontal flag follows TextAlign.
        Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter
        Select Case TextAlign
            Case HorizontalAlignment.Left : flags = flags Or TextFormatFlags.Left
            Case HorizontalAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
            Case HorizontalAlignment.Right : flags = flags Or TextFormatFlags.Right
        End Select
        ' Disposed explicitly at the end, because it is not in a Using block.
        Dim g As Graphics = CreateGraphics()
        Dim rect As Rectangle = ClientRectangle
        Using back As SolidBrush = New SolidBrush(BackColor)
            g.FillRectangle(back, rect)
        End Using
        ' Passing BackColor as the text background keeps the glyph cells the same color as the
        ' fill just painted.
        TextRenderer.DrawText(g, CType(Me, TextBox).Text, Font, rect, ForeColor, BackColor, flags)
        g.Dispose()
    End Sub

#End Region

End Class
End Namespace
