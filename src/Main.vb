' Entry point that stops a second running copy through a named mutex, loads settings, then runs
' the main form until it closes. Unhandled UI-thread exceptions go to a message box showing type,
' message and stack trace.
Option Strict On
Option Explicit On

Imports System.Threading

Public Class Main

    <STAThread()>
    Public Shared Sub Main(args() As String)
        '多重起動禁止
        Dim singleInstanceMutex As System.Threading.Mutex
        Dim blnIsCreated As Boolean
        ' The mutex starts owned by this thread. blnIsCreated is False when another process
        ' already created it, so this copy stops.
        singleInstanceMutex = New Mutex(True, "SimpleSeikyusho", blnIsCreated)
        If blnIsCreated = False Then
            Common.MsgBox.ShowErr("多重起動はできません。")
            Return
        End If

        'グローバルエラーハンドラ
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException

        Setting.Load()
        ' Only an exact first argument "-manu" turns manual mode on. Any further arguments are
        ' ignored.
        Dim manual As Boolean = (args.Length > 0 AndAlso args(0) = "-manu")
        System.Windows.Forms.Application.Run(New FrmMain(manual))

        singleInstanceMutex.ReleaseMutex()
    End Sub

    Public Shared Sub Application_ThreadException(sender As Object, e As System.Threading.ThreadExceptionEventArgs)
        With e.Exception
            Common.MsgBox.ShowErr("予期しないエラーが発生しました。開発元にお知らせください。" + vbCrLf + vbCrLf + _
                                    "【エラー内容】" + vbCrLf + _
                    .GetType.Name + vbCrLf + _
                    .Message + vbCrLf + _
                    "【スタックトレース】" + vbCrLf + _
                    .StackTrace)
        End With
    End Sub
End Class
