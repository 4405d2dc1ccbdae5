' Holds the designer half of a partial user control that lays out up to eighteen body rows, plus
' shared settings for the rest of the class. The constructor calls InitializeComponent, which
' builds the child controls before any other code uses them. Dispose releases the component
' container first, then always hands off to the base class. The constants and underscored fields
' are class-wide state for the rest of the partial class to use.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is only released when called from Dispose(True), and only if the
            ' designer created one; otherwise it is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control still releases its handle and children even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' There are eighteen numbered row labels plus lblRow_m, so the numbered ones match
    ''' BODY_MAXROW.
    ''' </summary>
    Friend WithEvents lblRow_3 As System.Windows.Forms.Label
    Friend WithEvents lblRow_2 As System.Windows.Forms.Label
    Friend WithEvents lblRow_1 As System.Windows.Forms.Label
    Friend WithEvents lblRow_m As System.Windows.Forms.Label
    Friend WithEvents lblRow_18 As System.Windows.Forms.Label
    Friend WithEvents lblRow_17 As System.Windows.Forms.Label
    Friend WithEvents lblRow_16 As System.Windows.Forms.Label
    Friend WithEvents lblRow_15 As System.Windows.Forms.Label
    Friend WithEvents lblRow_14 As System.Windows.Forms.Label
    Friend WithEvents lblRow_13 As System.Windows.Forms.Label
    Friend WithEvents lblRow_12 As System.Windows.Forms.Label
    Friend WithEvents lblRow_11 As System.Windows.Forms.Label
    Friend WithEvents lblRow_10 As System.Windows.Forms.Label
    Friend WithEvents lblRow_9 As System.Windows.Forms.Label
    Friend WithEvents lblRow_8 As System.Windows.Forms.Label
    Friend WithEvents lblRow_7 As System.Windows.Forms.Label
    Friend WithEvents lblRow_6 As System.Windows.Forms.Label
    Friend WithEvents lblRow_5 As System.Windows.Forms.Label
    Friend WithEvents lblRow_4 As System.Windows.Forms.Label


    ''' <summary>
    ''' A .NET custom date pattern with a four-digit year and two-digit month and day, separated by
    ''' slashes.
    ''' </summary>
    Private Const DENDATE_FORMAT = "yyyy/MM/dd"
    Private Const BODY_MAXROW As Integer = 18

    Private _ctrlModifiedCheck As CsControl.ModifiedCheckControls
    ''' <summary>
    ''' The rate is a percentage (8 or 10) held as a Decimal, so amount × rate / 100 stays exact in
    ''' base ten. For example 1000 × 8 / 100 gives exactly 80, with no binary floating-point residue
    ''' before rounding.
    ''' </summary>
    Private _dZeiritu As Decimal                'コントロール呼び出し時ローカル変数(消費税率)
    Private _iZeiKbn As Integer                 'コントロール呼び出し時ローカル変数(消費税計算区分)
    Private _iZeiMarumeKbn As Integer           'コントロール呼び出し時ローカル変数(消費税まるめ区分)
    Private _iKinMarumeKbn As Integer           'コントロール呼び出し時ローカル変数(金額まるめ区分)
End Class
