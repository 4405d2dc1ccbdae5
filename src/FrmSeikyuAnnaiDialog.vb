''' <summary>
''' Modal editor for an invoice notice text: the constructor shows the given text, OK copies the
''' edited text into AnnnaiStr and closes, and Close leaves AnnnaiStr at the given text, so callers
''' can read it after either result.
''' </summary>
Public Class FrmSeikyuAnnaiDialog

    Private _AnnnaiStr As String

    ''' <summary>
    ''' 請求書案内文ダイアログ
    ''' </summary>
    ''' <param name="text">編集する案内文</param>
    Public Sub New(ByVal text As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _AnnnaiStr = text
        Me.txtAnnai.Text = text
    End Sub

    ''' <summary>編集後の案内文(OKで確定)</summary>
    Public ReadOnly Property AnnnaiStr() As String
        Get
            Return _AnnnaiStr
        End Get
    End Property

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        _AnnnaiStr = Me.txtAnnai.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
