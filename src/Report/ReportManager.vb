' Prints postcard and envelope invoices, address sides and cover letters with ActiveReports. Each
' public Print method stores the header row in a field, opens a FrmPrintDialog offering one paper
' type, and subscribes the matching private Output handler to its OutputClick event. Printing
' therefore happens inside that handler while the dialog is open, and the handler reads the row
' from the field, so the field must be set before ShowDialog. Each handler rejects file output,
' forces garbage collection, builds and runs the report with the chosen printer settings through
' SetReportSetting, then prints or previews it and disposes the report's document in a Finally
' block.
Imports DataDynamics.ActiveReports

Namespace Report

    ''' <summary>
    ''' レポート関係のクラス
    ''' </summary>
    Public Class ReportManager

        ''' <summary>請求書ヘッダー</summary>
        Private _SeiHedRow As DsData.SeikyuHedRow

        ''' <summary>
        ''' 葉書 請求書
        ''' </summary>
        Public Sub PrintHgSeikyusho(rowSeiHed As DsData.SeikyuHedRow)
            ' The handler takes only OutputEventArgs, so it reads the row from this field; any
            ' later Print call overwrites it.
            _SeiHedRow = rowSeiHed

            Using frm As New FrmPrintDialog()

                ' Of the four Print methods, only this one puts the dialog into postcard mode.
                frm.Hagaki = True
                frm.AddPaper(ReportPaperType.A5Tate)

                ' The handler is not removed explicitly; it goes away with the dialog, which End
                ' Using disposes.
                AddHandler frm.OutputClick, AddressOf Output_HgSeikyusho
                ' Cancel returns early, but End Using follows either way, so the dialog is
                ' disposed on both paths.
                If frm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
            End Using
        End Sub

        ''' <summary>
        ''' 封筒 あて先
        ''' </summary>
        Public Sub PrintFsAtena(rowSeiHed As DsData.SeikyuHedRow)
            _SeiHedRow = rowSeiHed

            Using frm As New FrmPrintDialog()

                ' Long envelope No. 3 portrait; Output_FsAtena adds this size to the printer as a
                ' custom paper if it is missing.
                frm.AddPaper(ReportPaperType.Futo3Tate)

                AddHandler frm.OutputClick, AddressOf Output_FsAtena
                If frm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
            End Using
        End Sub

        ''' <summary>
        ''' 封筒 請求書
        ''' </summary>
        Public Sub PrintFsSeikyusho(rowSeiHed As DsData.SeikyuHedRow)
            _SeiHedRow = rowSeiHed


            Using frm As New FrmPrintDialog()

                frm.AddPaper(ReportPaperType.A4Tate)

                AddHandler frm.OutputClick, AddressOf Output_FsSeikyusho
                If frm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
            End Using
        End Sub


        ''' <summary>
        ''' 封筒 送り状
        ''' </summary>
        Public Sub PrintFsOkurijo(rowSeiHed As DsData.SeikyuHedRow)
            _SeiHedRow = rowSeiHed


            Using frm As New FrmPrintDialog()

                frm.AddPaper(ReportPaperType.A4Tate)

                AddHandler frm.OutputClick, AddressOf Output_FsOkurijo
                If frm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
            End Using
        End Sub


#Region "出力処理"

        ''' <summary>
        ''' Builds a host document from a blank report and fills it with cloned pages. Depending on
        ''' PrintKind, it adds the address side, the invoice side, or both. With Both, the result
        ''' has two pages in order: address, then invoice. With Atena or Naiyo, it has one page.
        ''' </summary>
        Private Sub Output_HgSeikyusho(e As OutputEventArgs)
            ' File output is rejected before any report exists, so nothing needs cleanup on this
            ' path.
            If e.OutputKbn = OutputEventArgs.OutputType.File Then
                Throw New NotSupportedException("ファイル出力はサポートしていません。")

            End If

            ' ガーベジコレクション
            GC.Collect()
            ' The second Collect reclaims objects whose finalizers ran during the wait, freeing
            ' memory before the new reports are created.
            GC.WaitForPendingFinalizers()
            GC.Collect()

            Dim rpt As New RptBlank()
            ' The host report gets the same printer and page settings as the child reports whose
            ' pages it will hold.
            SetReportSetting(rpt, e.PrinterSettings)
            rpt.Document.Name = My.Application.Info.Title
            rpt.Run()
            ' Running and then clearing leaves an empty document with the host's settings, ready
            ' to receive cloned pages.
            rpt.Document.Pages.Clear()

            'ヘッダーは１ページのみ
            Try
                'あて名面
                If e.PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Both OrElse
                    e.PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Atena Then
                    Dim rptAtena As New RptHgAtena(_SeiHedRow)
                    Try
                        SetReportSetting(rptAtena, e.PrinterSettings)
                        rptAtena.Run()
                        ' Only page 0 is taken, so any further pages are dropped. The clone is
                        ' required because this report's document is disposed in the Finally
                        ' below.
                        rpt.Document.Pages.Add(DirectCast(rptAtena.Document.Pages(0).Clone(), DataDynamics.ActiveReports.Document.Page))
                    Finally
                        ' Runs even if Run or the clone throws; the exception then reaches the
                        ' outer Finally, which disposes the host.
                        rptAtena.Document.Pages.Clear()
                        rptAtena.Document.Pages.Dispose()
                        rptAtena.Document.Dispose()
                        rptAtena.Dispose()
                        rptAtena = Nothing
                    End Try
                End If


                '請求書面
                If e.PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Both OrElse
                    e.PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Naiyo Then
                    Dim rptNaiyo As New RptHgSeikyusho(_SeiHedRow)
                    Try
                        SetReportSetting(rptNaiyo, e.PrinterSettings)
                        rptNaiyo.Run()
                        rpt.Document.Pages.Add(DirectCast(rptNaiyo.Document.Pages(0).Clone(), DataDynamics.ActiveReports.Document.Page))
                    Finally
                        rptNaiyo.Document.Pages.Clear()
                        rptNaiyo.Document.Pages.Dispose()
                        rptNaiyo.Document.Dispose()
                        rptNaiyo.Dispose()
                        rptNaiyo = Nothing
                    End Try
                End If


                ' Values other than Print and Preview do nothing here; File was rejected at the
                ' top.
                Select Case e.OutputKbn
                    Case OutputEventArgs.OutputType.Print
                        rpt.Document.Print(False, True, False)
                    Case OutputEventArgs.OutputType.Preview
                        ' The preview is modal, so the Finally below disposes the document only
                        ' after the preview window closes.
                        Using frmPrev As New FrmPreview(rpt)
                            frmPrev.ShowDialog()
                        End Using
                End Select

            Finally
                rpt.Document.Pages.Clear()
                rpt.Document.Pages.Dispose()
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing

            End Try
        End Sub

        ''' <summary>
        ''' Outputs the envelope address side on long envelope No. 3 portrait, first making sure the
        ''' selected printer has that paper size.
        ''' </summary>
        Private Sub Output_FsAtena(e As OutputEventArgs)
            If e.OutputKbn = OutputEventArgs.OutputType.File Then
                Throw New NotSupportedException("ファイル出力はサポートしていません。")

            End If

            ' ガーベジコレクション
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()

            Dim rpPaper = ReportPaperType.Futo3Tate

            ' The existence check compares sizes in hundredths of an inch (472×925 for 120×235
            ' mm). If the size is missing, the paper is registered in millimetres under the paper
            ' name.
            If Not CustumPaper.IsExistPaper(e.PrinterSettings, rpPaper.PaperSize_inch100) Then

                ' 封筒を追加
                CustumPaper.MakeCustomPaper(e.PrinterSettings.PrinterName, rpPaper.PaperName,
                                            rpPaper.PaperSize_mm)

            End If

            ' Construction and Run sit outside the Try, so the Finally cleanup covers only the
            ' print or preview step.
            Dim rpt As New RptFsAtena(_SeiHedRow)
            SetReportSetting(rpt, e.PrinterSettings)
            rpt.Document.Name = My.Application.Info.Title
            rpt.Run()

            Try
                Select Case e.OutputKbn
                    Case OutputEventArgs.OutputType.Print
                        rpt.Document.Print(False, True, False)
                    Case OutputEventArgs.OutputType.Preview
                        Using frmPrev As New FrmPreview(rpt)
                            frmPrev.ShowDialog()
                        End Using
                End Select

            Finally
                rpt.Document.Pages.Clear()
                rpt.Document.Pages.Dispose()
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing

            End Try

            ' Set after output completes. On a form shown with ShowDialog, setting DialogResult
            ' closes it with OK.
            e.PrintDialog.DialogResult = DialogResult.OK

        End Sub

        ''' <summary>
        ''' Same flow as Output_FsAtena for the A4 invoice report, without the custom paper step.
        ''' </summary>
        Private Sub Output_FsSeikyusho(e As OutputEventArgs)
            If e.OutputKbn = OutputEventArgs.OutputType.File Then
                Throw New NotSupportedException("ファイル出力はサポートしていません。")

            End If

            ' ガーベジコレクション
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()

            Dim rpt As New RptFsSeikyusho(_SeiHedRow)
            SetReportSetting(rpt, e.PrinterSettings)
            rpt.Document.Name = My.Application.Info.Title
            rpt.Run()

            Try
                Select Case e.OutputKbn
                    Case OutputEventArgs.OutputType.Print
                        rpt.Document.Print(False, True, False)
                    Case OutputEventArgs.OutputType.Preview
                        Using frmPrev As New FrmPreview(rpt)
                            frmPrev.ShowDialog()
                        End Using
                End Select

            Finally
                rpt.Document.Pages.Clear()
                rpt.Document.Pages.Dispose()
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing

            End Try

            e.PrintDialog.DialogResult = DialogResult.OK

        End Sub


        ''' <summary>
        ''' Same flow as Output_FsSeikyusho, using RptFsOkurijo.
        ''' </summary>
        Private Sub Output_FsOkurijo(e As OutputEventArgs)
            If e.OutputKbn = OutputEventArgs.OutputType.File Then
                Throw New NotSupportedException("ファイル出力はサポートしていません。")

            End If

            ' ガーベジコレクション
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()

            Dim rpt As New RptFsOkurijo(_SeiHedRow)
            SetReportSetting(rpt, e.PrinterSettings)
            rpt.Document.Name = My.Application.Info.Title
            rpt.Run()

            Try
                Select Case e.OutputKbn
                    Case OutputEventArgs.OutputType.Print
                        rpt.Document.Print(False, True, False)
                    Case OutputEventArgs.OutputType.Preview
                        Using frmPrev As New FrmPreview(rpt)
                            frmPrev.ShowDialog()
                        End Using
                End Select

            Finally
                rpt.Document.Pages.Clear()
                rpt.Document.Pages.Dispose()
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing

            End Try
            e.PrintDialog.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>
        ''' レポートの設定をプリンタ設定と合わせる
        ''' </summary>
        Private Sub SetReportSetting(rpt As ActiveReport, printerSetting As CsPrinterSettings)
            ' Copies the printer and its paper onto the report. System.Drawing paper sizes are in
            ' hundredths of an inch, and dividing by 100 gives the inches the report uses; A4 at
            ' 827×1169 becomes 8.27×11.69.
            rpt.Document.Printer.PrinterName = printerSetting.PrinterName
            rpt.Document.Printer.PrinterSettings = printerSetting

            rpt.PageSettings.PaperName = printerSetting.DefaultPageSettings.PaperSize.PaperName
            rpt.PageSettings.PaperKind = printerSetting.DefaultPageSettings.PaperSize.Kind
            rpt.PageSettings.PaperWidth = CSng(printerSetting.DefaultPageSettings.PaperSize.Width / 100)
            rpt.PageSettings.PaperHeight = CSng(printerSetting.DefaultPageSettings.PaperSize.Height / 100)

            ' Orientation follows the printer settings rather than the ReportPaperType passed to
            ' the dialog.
            If printerSetting.DefaultPageSettings.Landscape Then
                rpt.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
            Else
                rpt.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
            End If

            '' オフセットは　ミリ設定をインチ設定する必要がある。
            Dim offSetX = ActiveReport.CmToInch(CSng(printerSetting.OffsetMargin.X / 10))
            Dim offSetY = ActiveReport.CmToInch(CSng(printerSetting.OffsetMargin.Y / 10))

            ' Adding to the top and subtracting the same amount from the bottom moves content down
            ' without changing its height; left and right work the same way horizontally. Negative
            ' offsets move content up or left. The shift adds to the current margins, so applying
            ' it twice to one report doubles it.
            rpt.PageSettings.Margins.Top += offSetY
            rpt.PageSettings.Margins.Bottom -= offSetY
            rpt.PageSettings.Margins.Left += offSetX
            rpt.PageSettings.Margins.Right -= offSetX

        End Sub

#End Region


    End Class

End Namespace
