Imports DataDynamics.ActiveReports.Document
Imports KantanSeikyusho
Imports KantanSeikyusho.Report

''' <summary>
''' Print and preview as the 印刷 button reaches them: ReportManager opens FrmPrintDialog, whose
''' buttons raise the output handlers. Printing needs the PDF printer of stubs/printer/setup.sh.
''' </summary>
Public Class PrintTests

    ''' <summary>Where cups-pdf puts this user's PDFs.</summary>
    Private Shared ReadOnly PDF_DIR As String = Path.Combine("/var/spool/cups-pdf", Environment.UserName)

    Private ReadOnly _hed As DsData.SeikyuHedRow

    Public Sub New()
        TestEnv.Prepare()
        Setting.Load()
        File.Delete(String.Format(FrmPrintDialog.XMLPATH, "Hagaki"))
        File.Delete(String.Format(FrmPrintDialog.XMLPATH, ""))
        _hed = ReportTests.NewInvoice(2)
    End Sub

    ''' <summary>
    ''' Calls ReportManager's method as the 印刷 button does and, in its dialog, lets setUp choose
    ''' and clicks the button; a preview is read and closed. Returns the previewed pages.
    ''' </summary>
    Private Function Output(method As String, button As String, Optional setUp As Action(Of FrmPrintDialog) = Nothing) As List(Of Page)
        Dim pages As List(Of Page) = Nothing
        Dim thrown As Exception = Nothing
        Dim watch As Timer = Nothing
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmPrintDialog = DirectCast(f, FrmPrintDialog)
                              Try
                                  If setUp IsNot Nothing Then setUp(dlg)
                                  If button = "cmdPreview" Then watch = TestEnv.WhenShown(Of FrmPreview)(Sub(p)
                                                                                        pages = p.Viewer1.Document.Pages.ToList()
                                                                                        p.Close()
                                                                                    End Sub)
                                  DirectCast(dlg.Controls.Find(button, True)(0), Button).PerformClick()
                              Catch ex As Exception
                                  thrown = ex
                              Finally
                                  If watch IsNot Nothing Then watch.Dispose()
                                  If dlg.DialogResult = DialogResult.None Then dlg.cmdExit.PerformClick()
                              End Try
                          End Sub)
        CallByName(New ReportManager(), method, CallType.Method, _hed)
        If thrown IsNot Nothing Then Throw thrown
        Return pages
    End Function

    Private Shared Function PageText(page As Page, name As String) As String
        Return Assert.Single(page.Items, Function(i) i.Name = name).Text
    End Function

    ''' <summary>
    ''' Each output previews its pages (the postcard's default is both sides, address first),
    ''' refuses file output and prints a PDF of as many pages. pages: "control=text" per page.
    ''' </summary>
    <Theory>
    <InlineData("PrintHgSeikyusho", "barBarcode=26300233-30-8-403|txtSeikin=¥10,800-")>
    <InlineData("PrintFsAtena", "txtTokYubinNo=〒263-0023")>
    <InlineData("PrintFsSeikyusho", "txtSeikin=¥10,800-")>
    <InlineData("PrintFsOkurijo", "txtTitle=請求書送付のご案内")>
    Public Sub OutputPreviewsRefusesFileAndPrints(method As String, pages As String)
        Dim expected() As String = pages.Split("|"c)
        Dim previewed As List(Of Page) = Output(method, "cmdPreview")
        Assert.Equal(expected.Length, previewed.Count)
        For i As Integer = 0 To expected.Length - 1
            Dim kv() As String = expected(i).Split("="c)
            Assert.Equal(kv(1), PageText(previewed(i), kv(0)))
        Next

        Dim ex As NotSupportedException = Assert.Throws(Of NotSupportedException)(Function() Output(method, "cmdFile", Sub(dlg) dlg.ShowFileButton = True))
        Assert.Equal("ファイル出力はサポートしていません。", ex.Message)

        If Not Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().Contains("PDF") Then Return
        Dim before() As String = If(Directory.Exists(PDF_DIR), Directory.GetFiles(PDF_DIR), New String() {})
        Output(method, "cmdPrn")
        Dim pdf As String = Nothing
        TestEnv.WaitFor(Function()
                            pdf = If(Directory.Exists(PDF_DIR), Directory.GetFiles(PDF_DIR), before).Except(before).FirstOrDefault()
                            Return pdf IsNot Nothing
                        End Function)
        ' pdftotext ends each page with a form feed; every page carries the customer's name.
        Dim info As New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Dim printed() As String = Nothing
        TestEnv.WaitFor(Function()
                            Using p As Process = Process.Start(info)
                                printed = p.StandardOutput.ReadToEnd().Split(ControlChars.FormFeed)
                                p.WaitForExit()
                                Return p.ExitCode = 0
                            End Using
                        End Function)
        Assert.Equal(expected.Length, printed.Length - 1)
        Assert.All(printed.Take(expected.Length), Sub(text) Assert.Contains("山田商店", text))
    End Sub

    ''' <summary>
    ''' The postcard's side and offsets are saved to PrinterHagaki.xml and come back on the next open;
    ''' the left offset is typed over its selected text, as Ctrl+A and typing do, and left with Tab.
    ''' </summary>
    <Fact>
    Public Sub PostcardChoicesKeptForNextOpen()
        Output("PrintHgSeikyusho", "cmdPreview")
        Dim previewed As List(Of Page) = Output("PrintHgSeikyusho", "cmdPreview", Sub(dlg)
                                                                                       dlg.rdoPrnKind_Naiyo.Checked = True
                                                                                       dlg.nudMarginLeft.Focus()
                                                                                       Dim edit As TextBox = dlg.nudMarginLeft.Controls.OfType(Of TextBox)().Single()
                                                                                       edit.SelectAll()
                                                                                       edit.SelectedText = "3"
                                                                                       dlg.SelectNextControl(dlg.nudMarginLeft, True, True, True, True)
                                                                                       dlg.nudMarginTop.Value = -2
                                                                                   End Sub)
        Assert.Equal("¥10,800-", PageText(Assert.Single(previewed), "txtSeikin"))
        ' Both sides went duplex; one side goes back to simplex.
        Assert.Contains("<Duplex>Simplex</Duplex>", File.ReadAllText(String.Format(FrmPrintDialog.XMLPATH, "Hagaki")))

        Dim restored As String = Nothing
        Output("PrintHgSeikyusho", "cmdExit", Sub(dlg) restored = String.Join(",", dlg.rdoPrnKind_Naiyo.Checked, dlg.nudMarginLeft.Value, dlg.nudMarginTop.Value))
        Assert.Equal("True,3,-2", restored)
    End Sub

End Class
