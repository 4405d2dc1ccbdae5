Namespace Common.Tool

''' <summary>
''' プリンタツールクラス
''' </summary>
Public Class Printer

    ''' <summary>プリンタの詳細設定を開く(変更は渡された設定にそのまま入る)</summary>
    Public Shared Sub ShowPrinterProperty(ByVal handle As IntPtr, ByVal settings As Drawing.Printing.PrinterSettings)
        ' Shows a page setup dialog bound to the given printer settings and their default page
        ' settings, so the user's changes land in those passed objects.
        Using dlg As New PageSetupDialog()
            dlg.PrinterSettings = settings
            dlg.PageSettings = settings.DefaultPageSettings
            dlg.ShowDialog(Control.FromHandle(handle))
        End Using
    End Sub

End Class

End Namespace
