''' <summary>
''' Shows a report's document in a viewer form and disposes that document when the form closes.
''' </summary>
Public Class FrmPreview

#Region "イベント"
  Private Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Closing this form disposes whatever object Viewer1.Document holds at that time.
  ''' </summary>
  Public Sub New(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
    Me.New()
    Viewer1.Document = rpt.Document
  End Sub

  '閉じられるとき
  Private Sub FrmPreview_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    'CoreQueryInterfaceFailed対応
    'PrintDocumentをDispose
    Viewer1.Document.Dispose()
    '上のままだと画面は閉じられるが中のオブジェクトがDispose済みなので
    Viewer1.Document = Nothing
  End Sub

#End Region
End Class
