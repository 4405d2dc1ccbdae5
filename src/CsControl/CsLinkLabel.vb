Namespace CsControl
''' <summary>
''' お知らせのリンクラベル
''' </summary>
Public Class CsLinkLabel
    Inherits System.Windows.Forms.LinkLabel

End Class
End Namespace
