' Numeric text box that can paint over its native rendering. WndProc lets the base handle WM_PAINT
' first; if OwnerDraw is on, it then repaints the background and text while unfocused, and draws a
' one-pixel BorderColor outline. Setting OwnerDraw or BorderColor invalidates the control, so the
' next paint reflects it. ForeColor and BackColor are redeclared to satisfy IBodyColorOwnerDraw.
' Entering the control restores the ImeMode captured at construction and selects all text.
Namespace CsControl
Public Class CsNumericTextBox
    Inherits Nicevision.NvControls.CustomNumericTextBox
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

        ' The initializer of _imeDef runs right after this call and before InitializeComponent. It
        ' therefore records the ImeMode as left by the base constructor.
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' 生成時のImeMode(OnEnterでこれに戻す)
    ''' </summary>
    ''' <remarks></remarks>
    Private _imeDef As System.Windows.Forms.ImeMode = Me.ImeMode

#End Region


#Region "追加プロパティ"

    ''' <summary>
    ''' Off by default, so only native painting happens until it is enabled.
    ''' </summary>
    Private _OwnerDraw As Boolean = False
    ''' <summary>
    ''' 独自の描画を行うかどうか
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.Description("境界線の色です。")> _
    <System.ComponentModel.Category("カスタム")> _
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Property OwnerDraw() As Boolean Implements IBodyColorOwnerDraw.OwnerDraw
        Get
            Return _OwnerDraw
        End Get
        Set(ByVal value As Boolean)
            _OwnerDraw = value
            ' Forces a WM_PAINT so turning owner drawing on or off shows at once.
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The initial value matches the DefaultValue attribute, so the designer treats ControlText as
    ''' the default.
    ''' </summary>
    Private _BorderColor As Color = SystemColors.ControlText
    ''' <summary>
    ''' 独自描画を行う境界線の色
    ''' </summary>
    ''' <remarks></remarks>
    <System.ComponentModel.DefaultValue(GetType(Color), "ControlText")> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    <System.ComponentModel.Browsable(True)> _
   <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    <System.ComponentModel.Category("カスタム")> _
    <System.ComponentModel.Description("境界線の色です。有効にするにはOwnerDrawプロパティをTrueにしてください。")> _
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
            ' Passes straight through to the base, so the interface and the base property share
            ' one value.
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
        ' Each entry resets ImeMode to the construction-time value, discarding changes made since.
        Me.ImeMode = _imeDef
        ' Selecting everything on entry makes typing replace the whole number.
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
                ' While focused the text is left to native painting, so caret and selection stay
                ' visible; the border overlay is still drawn.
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
        ' Only the FixedSingle style gets the custom border; other styles keep their native edge.
        If BorderStyle <> BorderStyle.FixedSingle Then Exit Sub
        Dim rect As Rectangle = ClientRectangle
        Using g As Graphics = CreateGraphics(), p As Pen = New Pen(BorderColor)
            ' Width and height are reduced by one because DrawRectangle covers one extra pixel. A
            ' 100-pixel-wide client draws x from 0 to 99.
            g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
        End Using
    End Sub

    ''' <summary>
    ''' 独自描画（文字、背景）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub CustomDraw()
        Dim sFormat As StringFormat = New StringFormat
        ' Maps TextAlign onto the StringFormat alignment.
        Select Case TextAlign
            Case HorizontalAlignment.Left : sFormat.Alignment = StringAlignment.Near
            Case HorizontalAlignment.Center : sFormat.Alignment = StringAlignment.Center
            Case HorizontalAlignment.Right : sFormat.Alignment = StringAlignment.Far
        End Select
        Dim rect As Rectangle = ClientRectangle
        Using g As Graphics = CreateGraphics(), fore As SolidBrush = New SolidBrush(ForeColor), back As SolidBrush = New SolidBrush(BackColor), p As Pen = New Pen(BorderColor)
            g.FillRectangle(back, rect)
            ' Text is drawn from y = 2 rather than the client top, with the full client height.
            g.DrawString(Text, Font, fore, New RectangleF(rect.X, 2, rect.Width, rect.Height), sFormat)
            ' This draws the outline whatever the BorderStyle. When unfocused, every style gets a
            ' border, unlike CustomDrawRectangle.
            g.DrawRectangle(p, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
        End Using
        sFormat.Dispose()
    End Sub

#End Region

End Class
End Namespace
