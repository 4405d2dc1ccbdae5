' Carries one output request from the print dialog to a handler: destination (print, preview or
' file), the printer settings to use, and a dialog instance.
Namespace Report

    Public Class OutputEventArgs
        Inherits EventArgs

        Enum OutputType
            Print
            Preview
            File
        End Enum

        ''' <summary>出力先</summary>
        Public Property OutputKbn As OutputType

        ''' <summary>プリンター設定</summary>
        Public Property PrinterSettings As New CsPrinterSettings()

        ''' <summary>印刷ダイアログ</summary>
        Public Property PrintDialog As New FrmPrintDialog()

    End Class

End Namespace
