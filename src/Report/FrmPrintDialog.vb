' A print options dialog that restores saved printer settings from XML, lets the user pick
' printer, paper, print side, margins and copies, then saves the settings and hands them to the
' caller through the OutputClick event. Load runs Initialize, which reads the saved file and fills
' the combo boxes, then SetDefaultValue, which copies the restored values into the controls. Each
' output button copies the controls back into the shared _PrinterSettings object, writes it to XML
' and raises the event with that same object. Hagaki and AddPaper must be set before the form
' loads, because Load reads both.
Imports KantanSeikyusho.Report

Namespace Report
Public Class FrmPrintDialog
    ''' <summary>
    ''' The {0} slot gets "Hagaki" in postcard mode and an empty string otherwise, so postcard and
    ''' ordinary settings are saved to two separate files.
    ''' </summary>
    Public Shared XMLPATH As String = IO.Path.Combine(Common.Constant.App.DataDirectory, "Printer{0}.xml")
    Public Shared _IsFirstOpen As Boolean = True
#Region "定数"
#End Region

#Region "フィールド"
    '印刷ボタンクリックイベント
    Public Event OutputClick(e As OutputEventArgs)

    ''' <summary>
    ''' Stays Nothing until AddPaper is called; Initialize binds it as the paper combo's DataSource.
    ''' </summary>
    Private _lstRptPaperInfo As List(Of ReportPaperType)
    ''' <summary>
    ''' Selects which XML file is read and written, and whether the print-side group is enabled.
    ''' </summary>
    Private _isHagaki As Boolean
    ''' <summary>
    ''' Replaced by a new object when a saved file is read successfully; the same instance is handed
    ''' to OutputClick handlers.
    ''' </summary>
    Private _PrinterSettings As New CsPrinterSettings

#End Region

#Region "プロパティ"
    Public Property Hagaki() As Boolean
        Get
            Return _isHagaki
        End Get
        Set(value As Boolean)
            _isHagaki = value
        End Set
    End Property

    Public Property ShowPreviewButton() As Boolean
        Get
            Return cmdPreview.Visible
        End Get
        Set(value As Boolean)
            cmdPreview.Visible = value
        End Set
    End Property

    Public Property ShowFileButton() As Boolean
        Get
            Return cmdFile.Visible
        End Get
        Set(value As Boolean)
            cmdFile.Visible = value
        End Set
    End Property
#End Region


#Region "初期処理"
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region "公開処理"
    ''' <summary>
    ''' Creates the list on first use, so papers can be added in any number of calls before Load.
    ''' </summary>
    Public Sub AddPaper(rptPaper As ReportPaperType)
        If _lstRptPaperInfo Is Nothing Then
            _lstRptPaperInfo = New List(Of ReportPaperType)
        End If
        _lstRptPaperInfo.Add(rptPaper)
    End Sub

    Public Sub AddPaper(rptPapers As ReportPaperType())
        If _lstRptPaperInfo Is Nothing Then
            _lstRptPaperInfo = New List(Of ReportPaperType)
        End If
        _lstRptPaperInfo.AddRange(rptPapers)
    End Sub
#End Region

#Region "イベント処理"
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Initialize must run first: SetDefaultValue selects items in combo boxes that Initialize
        ' fills.
        Initialize()
        SetDefaultValue()
    End Sub

    '印刷・プレビュー・ファイル押下
    Private Sub cmdOutput_Click(sender As Object, e As EventArgs) Handles cmdPrn.Click, cmdPreview.Click, cmdFile.Click
        ' Futo3Tate skips the support check. Any other paper with no matching size on the selected
        ' printer stops here with a warning, and focus moves to the printer list so another
        ' printer can be chosen.
        Dim ReportPaper As ReportPaperType = cboReportPaper.SelectedItem
        If ReportPaper.Cd <> ReportPaperType.Futo3Tate.Cd AndAlso GetPaperSize(ReportPaper) Is Nothing Then
            Common.MsgBox.ShowExclamation(Common.MsgText.Default.ErrNotSupportedPaperSize)
            cboPrinterNm.Focus()
            Exit Sub
        End If

        ' Controls are copied into the settings before saving, so the XML holds exactly what is
        ' sent to the handler.
        SetControlToPrinterSetting()
        SerializaPrinterSetting()

        Dim args As New OutputEventArgs()
        ' The clicked button sets OutputKbn, so one handler serves all three buttons.
        If sender.Equals(cmdPrn) = True Then
            args.OutputKbn = OutputEventArgs.OutputType.Print
        ElseIf sender.Equals(cmdPreview) = True Then
            args.OutputKbn = OutputEventArgs.OutputType.Preview
        ElseIf sender.Equals(cmdFile) = True Then
            args.OutputKbn = OutputEventArgs.OutputType.File
        End If
        args.PrinterSettings = _PrinterSettings
        args.PrintDialog = Me

        RaiseEvent OutputClick(args)
    End Sub

    'Exit 押下
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        ' In a dialog opened with ShowDialog, setting DialogResult closes the form.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    '詳細設定 クリック
    Private Sub cmdPrinterSettei_Click(sender As Object, e As System.EventArgs) Handles cmdPrinterSettei.Click
        ' Pushes the current control values first, so the properties dialog works from the printer
        ' and paper now selected.
        SetControlToPrinterSetting()
        Common.Tool.Printer.ShowPrinterProperty(Me.Handle, _PrinterSettings)
    End Sub
    Private Sub cboPrinterNm_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cboPrinterNm.SelectedValueChanged
        ' Syncing on each printer change keeps the settings' printer name current, so later
        ' paper-size lookups search that printer's sizes.
        SetControlToPrinterSetting()
    End Sub
#End Region

#Region "内部処理"
    Private Sub Initialize()
        'Sizeの微妙な誤差を返す用紙に対応する為、詳細設定を保存するようにする
        DeserializaPrinterSetting()

        cboPrinterNm.Items.AddRange(GetPrinterNmList())

        With cboReportPaper
            .DropDownStyle = ComboBoxStyle.DropDownList
            .ValueMember = "Cd"
            .DisplayMember = "PaperDispName"
            .DataSource = _lstRptPaperInfo
            ' Binding a DataSource selects the first item, so the selection is cleared here and
            ' chosen later in SetDefaultValue.
            .SelectedIndex = -1
        End With
        If _isHagaki = False Then
            ' With the group disabled, SetControlToPrinterSetting records PrintKind as None and
            ' leaves Duplex as restored.
            grpPrnKind.Enabled = False
        End If
    End Sub

    Private Sub SetDefaultValue()
        ' Detached so that selecting the saved printer does not run SetControlToPrinterSetting,
        ' which would overwrite the restored paper, print side, copies and margins with the
        ' controls' blank values before they are applied.
        RemoveHandler cboPrinterNm.SelectedValueChanged, AddressOf cboPrinterNm_SelectedValueChanged
        cboPrinterNm.SelectedItem = _PrinterSettings.PrinterName
        AddHandler cboPrinterNm.SelectedValueChanged, AddressOf cboPrinterNm_SelectedValueChanged
        ' In postcard mode a saved None, or a saved Both when the both-sides option is disabled,
        ' falls back to both sides if possible and otherwise to the address side.
        Select Case _PrinterSettings.PrintKind
            Case CsPrinterSettings.PrintKindType.None
                If _isHagaki = True Then
                    If rdoPrnKind_Both.Enabled = True Then
                        rdoPrnKind_Both.Checked = True
                    Else
                        rdoPrnKind_Atena.Checked = True
                    End If
                End If
            Case CsPrinterSettings.PrintKindType.Atena
                rdoPrnKind_Atena.Checked = True
            Case CsPrinterSettings.PrintKindType.Naiyo
                rdoPrnKind_Naiyo.Checked = True
            Case CsPrinterSettings.PrintKindType.Both
                If rdoPrnKind_Both.Enabled = True Then
                    rdoPrnKind_Both.Checked = True
                Else
                    rdoPrnKind_Atena.Checked = True
                End If
        End Select

        cboReportPaper.SelectedValue = _PrinterSettings.ReportPaperCd
        ' If the saved paper code is not among the added papers, the first paper is used; for
        ' example, a code that is not in the list gives index 0.
        If cboReportPaper.SelectedIndex = -1 Then cboReportPaper.SelectedIndex = 0

        nudMarginLeft.Value = _PrinterSettings.OffsetMargin.X
        nudMarginTop.Value = _PrinterSettings.OffsetMargin.Y
        ' Margins are restored, but copies always start at 1.
        nudCopy.Value = 1
    End Sub

    Private Sub SetControlToPrinterSetting()
        ' The name is assigned only when it differs, so an unchanged printer is not written again.
        If _PrinterSettings.PrinterName <> CStr(cboPrinterNm.SelectedItem) Then
            _PrinterSettings.PrinterName = CStr(cboPrinterNm.SelectedItem)
        End If
        _PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        _PrinterSettings.Copies = nudCopy.Value
        Dim rptPaper As ReportPaperType = cboReportPaper.SelectedItem
        If rptPaper IsNot Nothing Then
            _PrinterSettings.ReportPaperCd = rptPaper.Cd
            ' Can be Nothing when the printer lacks the size; cmdOutput_Click checks this before
            ' any output.
            _PrinterSettings.DefaultPageSettings.PaperSize = GetPaperSize(rptPaper)
            _PrinterSettings.DefaultPageSettings.Landscape = rptPaper.Landscape
        End If


        ' Both sides means horizontal duplex; with the group disabled and Both not checked, Duplex
        ' keeps its restored value.
        If rdoPrnKind_Both.Checked Then
            _PrinterSettings.Duplex = Printing.Duplex.Horizontal
        ElseIf grpPrnKind.Enabled Then
            ' One side of a postcard prints simplex, whatever an earlier both-sides choice saved.
            _PrinterSettings.Duplex = Printing.Duplex.Simplex
        End If

        '印刷面の設定
        _PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.None
        If grpPrnKind.Enabled = True Then
            If rdoPrnKind_Atena.Checked = True Then
                _PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Atena
            ElseIf rdoPrnKind_Naiyo.Checked = True Then
                _PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Naiyo
            ElseIf rdoPrnKind_Both.Checked = True Then
                _PrinterSettings.PrintKind = CsPrinterSettings.PrintKindType.Both
            End If
        End If

        '====印刷マージン=====
        _PrinterSettings.OffsetMargin = New Point(nudMarginLeft.Value, nudMarginTop.Value)
    End Sub

    Private Sub SetPrinterSettingToControl()
        cboPrinterNm.SelectedItem = _PrinterSettings.PrinterName
        nudCopy.Value = _PrinterSettings.Copies
    End Sub

    Private Function GetPrinterNmList() As String()
        Dim lst As New List(Of String)()
        ' Names come from the installed printers in the order the system reports them.
        For Each strNm As String In Printing.PrinterSettings.InstalledPrinters
            lst.Add(strNm)
        Next
        Return lst.ToArray()
    End Function

    ''' <summary>
    ''' Matches Custom papers by exact width and height in hundredths of an inch, and other papers
    ''' by PaperKind, keeping the first match in each case. A Custom paper sized 400 by 600 matches
    ''' only a printer size of exactly 400 by 600, not 401 by 600. When nothing is found and the
    ''' paper has a name, sizes are searched again by dimensions.
    ''' </summary>
    Private Function GetPaperSize(reportPaper As ReportPaperType) As Printing.PaperSize
        If reportPaper Is Nothing Then Return Nothing

        Dim paperSize As Printing.PaperSize = Nothing
        If reportPaper.PaperKind = Printing.PaperKind.Custom Then
            '=====　旧プリンタで　カスタムサイズを処理出来なかったため、旧方式で処理　====
            For Each ps As Printing.PaperSize In _PrinterSettings.PaperSizes
                If ps.Width = reportPaper.PaperSize_inch100.Width AndAlso _
                   ps.Height = reportPaper.PaperSize_inch100.Height Then
                    paperSize = ps
                    Exit For
                End If
            Next
        Else
            For Each ps As Printing.PaperSize In _PrinterSettings.PaperSizes
                If ps.Kind = reportPaper.PaperKind Then
                    paperSize = ps
                    Exit For
                End If
            Next
        End If
        '用紙種別で見つからない場合(Mono は長形3号を種別で返さない)はサイズで探す
        If paperSize Is Nothing AndAlso reportPaper.PaperName IsNot Nothing Then
            paperSize = (From ps As Printing.PaperSize In _PrinterSettings.PaperSizes Where ps.Width = reportPaper.PaperSize_inch100.Width AndAlso ps.Height = reportPaper.PaperSize_inch100.Height).FirstOrDefault()
        End If
        Return paperSize
    End Function

    'XMLのプリンタ設定を保存
    Private Sub SerializaPrinterSetting()
        ' FileMode.Create replaces any earlier file, and the folder is created first when it is
        ' missing.
        Dim filePath As String
        If _isHagaki = True Then
            filePath = String.Format(XMLPATH, "Hagaki")
        Else
            filePath = String.Format(XMLPATH, String.Empty)
        End If
        If IO.Directory.Exists(IO.Path.GetDirectoryName(filePath)) = False Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(filePath))
        End If

        Using fs As New IO.FileStream(filePath, IO.FileMode.Create, IO.FileAccess.Write)
            Dim serializer As System.Xml.Serialization.XmlSerializer = _
            CsPrinterSettings.Serializer()

            serializer.Serialize(fs, _PrinterSettings)
            fs.Close()
        End Using
    End Sub

    'XMLのプリンタ設定を表示
    Private Sub DeserializaPrinterSetting()
        Dim filePath As String
        If _isHagaki = True Then
            filePath = String.Format(XMLPATH, "Hagaki")
        Else
            filePath = String.Format(XMLPATH, String.Empty)
        End If

        ' With no saved file, the settings object created at construction is kept.
        If IO.File.Exists(filePath) = False Then Exit Sub

        Using fs As New IO.FileStream(filePath, IO.FileMode.Open, IO.FileAccess.Read)
            Try
                Dim serializer As System.Xml.Serialization.XmlSerializer = _
                CsPrinterSettings.Serializer()

                'シリアル化されたオブジェクトを逆シリアル化する
                _PrinterSettings = CType(serializer.Deserialize(fs), CsPrinterSettings)
            Catch ex As InvalidOperationException
                ' XmlSerializer reports unreadable XML as InvalidOperationException; the error is
                ' shown and the previous settings object stays in use.
                MessageBox.Show(ex.ToString())
            Finally
                fs.Close()
            End Try
        End Using
    End Sub

#End Region

End Class
End Namespace
