Namespace CsControl
''' <summary>
''' 明細の色を独自描画するコントロール
''' </summary>
Public Interface IBodyColorOwnerDraw
    ''' <summary>
    ''' Colors and an owner-draw switch that a control exposes for drawing its body.
    ''' </summary>
    Property OwnerDraw() As Boolean
    Property BorderColor() As Color
    Property ForeColor() As Color
    Property BackColor() As Color
End Interface
End Namespace
