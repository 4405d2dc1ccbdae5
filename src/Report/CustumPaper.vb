' Checks, adds and deletes custom paper forms on a named printer through the Windows spooler API.
' Add and delete each open the printer with administer and use rights and make one spooler call.
' Each closes the handle in a Finally block, even when returning early. Sizes arrive in different
' units: hundredths of an inch for the lookup, whole millimetres for creation.
Imports System.Runtime.InteropServices

Namespace Report
Public Class CustumPaper

  ''' <summary>
  ''' Needs an exact width and height match against the driver's list, so a size given with width
  ''' and height swapped is not found.
  ''' </summary>
  Public Shared Function IsExistPaper(ByVal printerSettings As Drawing.Printing.PrinterSettings, ByVal paperSize_inch100 As Size) As Boolean
    '用紙の検索
    Dim ps As Drawing.Printing.PaperSize
    For Each ps In printerSettings.PaperSizes
      If ps.Width = paperSize_inch100.Width AndAlso ps.Height = paperSize_inch100.Height Then
        Return True
      End If
    Next
    Return False
  End Function


  ''' <summary>ユーザー用紙の削除</summary>
  ''' <returns>True:削除完了  False:削除Error</returns>
  Public Shared Function DeleteCustomPaper(ByVal sPrinterNm As String, ByVal sPaperName As String) As Boolean
    'オープン・クローズ情報
    Dim defs As New PRINTER_DEFAULTS()
    defs.pDatatype = Nothing
    defs.pDevMode = IntPtr.Zero
    defs.DesiredAccess = PRINTER_ACCESS_ADMINISTER Or PRINTER_ACCESS_USE
    Dim hPrinter As IntPtr = IntPtr.Zero
    ' When OpenPrinter fails, the function ends without a Return, so Visual Basic returns the
    ' default False.
    If 0 <> OpenPrinter(sPrinterNm, hPrinter, defs) Then
      Try
        'ユーザー用紙を削除
        If 0 = DeleteForm(hPrinter, sPaperName) Then
          Return False
        End If
        Return True
      Finally
        ClosePrinter(hPrinter)
      End Try
    End If
  End Function

  ''' <summary>ユーザー用紙を作成する</summary>
  ''' <returns>True:作成完了  False:作成Error</returns>
  Public Shared Function MakeCustomPaper(ByVal sPrinterNm As String, ByVal sPaperName As String, ByVal paperSize_mm As Size) As Boolean
    'winspool の無い環境(Mono)では作成できない
    If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return False

    Dim defs As New PRINTER_DEFAULTS()
    defs.pDatatype = Nothing
    defs.pDevMode = IntPtr.Zero
    defs.DesiredAccess = PRINTER_ACCESS_ADMINISTER Or PRINTER_ACCESS_USE
    Dim hPrinter As IntPtr = IntPtr.Zero
    ' As in DeleteCustomPaper, a failed open falls through to the default False return.
    If 0 <> OpenPrinter(sPrinterNm, hPrinter, defs) Then
      Try
        '用紙情報の設定
        Dim form As New FORM_INFO_1()
        form.Flags = 0
        form.pName = sPaperName
        ' FORM_INFO_1 sizes are in thousandths of a millimetre, so a width of 210 mm becomes
        ' 210000.
        form.Size.width = paperSize_mm.Width * 1000
        form.Size.height = paperSize_mm.Height * 1000
        form.ImageableArea.left = 0
        ' With left and top at 0, the printable area spans the whole sheet: for 210 x 297 mm,
        ' right = 210000 and bottom = 297000.
        form.ImageableArea.right = form.Size.width - form.ImageableArea.left
        form.ImageableArea.top = 0
        form.ImageableArea.bottom = form.Size.height - form.ImageableArea.top

        'ユーザー用紙を追加
        If 0 = AddForm(hPrinter, 1, form) Then
          Return False
        End If
        Return True
      Finally
        ClosePrinter(hPrinter)
      End Try
    End If
  End Function

  ''' <summary>
  ''' Access-right bits combined with Or. Administer access is what AddForm and DeleteForm require.
  ''' </summary>
  Private Const PRINTER_ACCESS_ADMINISTER As Integer = (4)
  Private Const PRINTER_ACCESS_USE As Integer = (8)

 

  <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
   Private Structure FORM_INFO_1
    ''' <summary>
    ''' Field order follows the native FORM_INFO_1: flags, name pointer, size, then imageable area.
    ''' </summary>
    <FieldOffset(0)> <MarshalAs(UnmanagedType.I4)> Public Flags As Integer
    <FieldOffset(4)> <MarshalAs(UnmanagedType.LPTStr)> Public pName As String
    <FieldOffset(8)> Public Size As SIZEL
    <FieldOffset(16)> Public ImageableArea As RECTL
  End Structure

  <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
  Private Structure PRINTER_DEFAULTS
    <MarshalAs(UnmanagedType.LPTStr)> Public pDatatype As String
    Public pDevMode As IntPtr
    <MarshalAs(UnmanagedType.I4)> Public DesiredAccess As Integer
  End Structure

  <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
  Private Structure SIZEL
    Public width As Integer
    Public height As Integer
  End Structure

  <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)> _
  Private Structure RECTL
    Public left As Integer
    Public top As Integer
    Public right As Integer
    Public bottom As Integer
  End Structure

  ''' <summary>
  ''' Returns nonzero on success and writes the handle into phPrinter, which ClosePrinter must later
  ''' release.
  ''' </summary>
  <DllImport("winspool.drv", EntryPoint:="OpenPrinter", SetLastError:=True, CharSet:=CharSet.Auto)> _
  Private Shared Function OpenPrinter(<MarshalAs(UnmanagedType.LPTStr)> ByVal pPrinterName As String, ByRef phPrinter As IntPtr, ByRef pDefault As PRINTER_DEFAULTS) As Integer
  End Function

  <DllImport("winspool.drv", EntryPoint:="ClosePrinter", SetLastError:=True, CharSet:=CharSet.Auto)> _
  Private Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Integer
  End Function

  <DllImport("winspool.drv", EntryPoint:="SetForm", SetLastError:=True, CharSet:=CharSet.Auto)> _
  Private Shared Function SetForm(ByVal hPrinter As IntPtr, <MarshalAs(UnmanagedType.LPStr)> ByVal pFormName As String, ByVal Level As Integer, ByRef pForm As Byte) As Integer
  End Function

  <DllImport("winspool.drv", EntryPoint:="AddFormW", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)> _
  Private Shared Function AddForm(ByVal hPrinter As IntPtr, ByVal level As Integer, ByRef pForm As FORM_INFO_1) As Integer
  End Function

  <DllImport("winspool.drv", EntryPoint:="DeleteForm", SetLastError:=True, CharSet:=CharSet.Auto)> _
  Private Shared Function DeleteForm(ByVal hPrinter As IntPtr, <MarshalAs(UnmanagedType.LPTStr)> ByVal pFormName As String) As Integer
  End Function
End Class
End Namespace
