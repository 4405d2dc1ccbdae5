Imports KantanSeikyusho
Imports KantanSeikyusho.Common.Constant

''' <summary>The jobs of the main window, through FrmMain as Main creates it.</summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' The window under test is kept here so Dispose can get rid of it even when an assertion fails
    ''' midway.
    ''' </summary>
    Private _frm As FrmMain

    ''' <summary>
    ''' xUnit makes a new instance for each test, so Prepare runs before each one.
    ''' </summary>
    Public Sub New()
        TestEnv.Prepare()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test. The form is disposed only if the test has not already
    ''' closed it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TestEnv.StopAnswers()
        If _frm IsNot Nothing AndAlso Not _frm.IsDisposed Then
            _frm.Dispose()
        End If
    End Sub

    ''' <summary>Data.xml with two companies, two customers and their invoices, as a later start finds it.</summary>
    Private Shared Sub Seed()
        ' The settings are written before Data.xml, so Start's Setting.Load reads these values.
        TestEnv.FreshData(True)
        ' Invoices dated before the change date use 8 percent, and those on or after it use 10
        ' percent. TotalsByTaxKindAndRateByDate checks this with 2019/09/30.
        Setting.Instance.ZeiChangeDate = #10/1/2019#
        Setting.Instance.OldZeiritsu = 8D
        Setting.Instance.NewZeiritsu = 10D
        Setting.Instance.DecPlacesSuu = 1
        Setting.Instance.DecPlacesTanka = 2
        Setting.Save()
        Dim ds As New DsData
        For cd As Integer = 1 To 2
            Dim j As DsData.JishaRow = ds.Jisha.NewJishaRow()
            j.JishaCd = cd
            ' Company 1 is the default that new invoices take.
            j.DefaultFlg = (cd = 1)
            j.JishaNm1 = If(cd = 1, "本社", "支店")
            ds.Jisha.AddJishaRow(j)
        Next
        AddTok(ds, 1, "アオバ", "あおば商事", PrnTypeKbn.Fusho)
        AddTok(ds, 2, "サクラ", "さくら工業", PrnTypeKbn.Hagaki)
        ' Invoice 1 is ten days old, so it falls within the tree's starting date range. The 2020
        ' invoice shows only after dtpFrom is moved to 2020/01/01.
        AddInvoice(ds, 1, 1, Today.AddDays(-10), "保守", 3D, 1000D)
        AddInvoice(ds, 2, 2, #1/10/2020#, "古い請求", 1D, 500D)
        ' On a fresh start the folder may be missing, and WriteXml needs it.
        Directory.CreateDirectory(Path.GetDirectoryName(FrmMain.DATA_PATH))
        ds.WriteXml(FrmMain.DATA_PATH)
    End Sub

    Private Shared Sub AddTok(ds As DsData, cd As Integer, kana As String, name As String, prn As PrnTypeKbn)
        Dim t As DsData.TokRow = ds.Tok.NewTokRow()
        t.TokCd = cd
        t.TokKana = kana
        t.TokNm1 = name
        ' Both customers use the Soto tax kind and Kirisute for tax and amounts. The rounding test
        ' later changes the amount rule through the customer dialog.
        t.ZeiKbn = ZeiKbn.Soto.Cd
        t.ZeiMarumeKbn = MarumeKbn.Kirisute.Cd
        t.KinMarumeKbn = MarumeKbn.Kirisute.Cd
        t.PrnTypeKbn = prn.Cd
        ds.Tok.AddTokRow(t)
    End Sub

    Private Shared Sub AddInvoice(ds As DsData, cd As Integer, tokCd As Integer, day As Date, kenmei As String, suu As Decimal, tanka As Decimal)
        Dim h As DsData.SeikyuHedRow = ds.SeikyuHed.NewSeikyuHedRow()
        h.BunshoKbn = 1
        h.BunshoCd = cd
        h.TokCd = tokCd
        h.JishaCd = 1
        h.BunshoDate = day
        h.Kenmei = kenmei
        h.AnnaiStr = "案内"
        h.ZeiKbn = ZeiKbn.Soto.Cd
        h.ZeiMarumeKbn = MarumeKbn.Kirisute.Cd
        h.KinMarumeKbn = MarumeKbn.Kirisute.Cd
        ' Totals follow the single line: 3 × 1000 gives 3000 before tax and 300 tax, and 1 × 500
        ' gives 500 and 50.
        h.ZeiNukiKin = suu * tanka
        h.ZeiKin = suu * tanka / 10
        ds.SeikyuHed.AddSeikyuHedRow(h)
        Dim b As DsData.SeikyuBodyRow = ds.SeikyuBody.NewSeikyuBodyRow()
        b.BunshoKbn = 1
        b.BunshoCd = cd
        b.GyoNo = 1
        b.HinNm = kenmei
        b.MeiSuu = suu
        b.MeiTanka = tanka
        b.MeiKin = suu * tanka
        ds.SeikyuBody.AddSeikyuBodyRow(b)
    End Sub

    ''' <summary>Starts the window as Main does (settings loaded first, then FrmMain shown).</summary>
    Private Function Start() As FrmMain
        Setting.Load()
        _frm = New FrmMain(False)
        ' DoEvents handles the messages that Show queued, so the window has finished starting
        ' before the test reads it.
        _frm.Show()
        Application.DoEvents()
        Return _frm
    End Function

    Private Shared Function NodeTexts(frm As FrmMain) As String
        ' Each top node's text is followed by its children's texts in brackets, and top nodes are
        ' joined by ";". For example: "さくら工業[新規]".
        Return String.Join(";", frm.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & "[" & String.Join(",", n.Nodes.Cast(Of TreeNode).Select(Function(c) c.Text)) & "]"))
    End Function

    ''' <summary>
    ''' Top nodes must match exactly, but child nodes only at the end, because an invoice node's
    ''' text begins with its date and a full-width space. Nothing means not found, which the tests
    ''' use to check removal.
    ''' </summary>
    Private Shared Function FindNode(frm As FrmMain, text As String) As TreeNode
        For Each n As TreeNode In frm.TreeView1.Nodes
            If n.Text = text Then Return n
            For Each c As TreeNode In n.Nodes
                If c.Text.EndsWith(text) Then Return c
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>Types into a line cell and leaves it, as a user moving on with the mouse does.</summary>
    Private Shared Sub Type(box As Control, text As String, Optional nextBox As Control = Nothing)
        box.Focus()
        ' Setting Text from code clears Modified, so it is set again to make the box's leave
        ' handling see an edit. Moving focus away then runs the line calculation.
        box.Text = text
        DirectCast(box, TextBoxBase).Modified = True
        ' By default focus goes to txtNo_1 in the same container, a control other than the boxes
        ' being typed into.
        If nextBox Is Nothing Then nextBox = box.Parent.Controls.Find("txtNo_1", False)(0)
        nextBox.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Closes the window as its close box does; the unsaved-input question may come: it is
    ''' answered Yes.
    ''' </summary>
    Private Shared Sub CloseMain(frm As FrmMain)
        ' The Using block limits the Yes answer to this close.
        Using TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
            frm.Close()
            Application.DoEvents()
        End Using
    End Sub

    <Fact>
    Public Sub FirstStartAsksForSettingsAndKeepsThem()
        ' With no settings file, starting shows the settings dialog. The handler fills the notice
        ' and presses OK, and the test waits until the settings file exists before checking it.
        TestEnv.FreshData(False)
        Dim asked As Boolean
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmKankyoSetteiDialog = DirectCast(f, FrmKankyoSetteiDialog)
                              asked = True
                              dlg.txtSeikyuAnnaiStr.Text = "毎度ありがとうございます。" & vbCrLf & "下記の通り"
                              dlg.cmdOk.PerformClick()
                          End Sub)
        Dim frm As FrmMain = Start()
        TestEnv.WaitFor(Function() Setting.IsExistFile())
        Assert.True(asked)
        Assert.Equal("毎度ありがとうございます。" & vbCrLf & "下記の通り", frm.ucSeikyu.lblAnnai.Text)
        Setting.Load()
        Assert.Equal("毎度ありがとうございます。" & vbCrLf & "下記の通り", Setting.Instance.SeikyuAnnaiStr)

        ' The first company and customer, entered from the invoice, and the first number.
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmJishaListDialog = DirectCast(f, FrmJishaListDialog)
                              dlg.txtJishaNm1.Text = "本店"
                              dlg.cmdEntry.PerformClick()
                              dlg.cmdClose.PerformClick()
                          End Sub)
        ' The company list opens with no companies. The entry made there becomes the company of
        ' the invoice, as the assertion on JishaRow below shows.
        frm.cmdJisha.PerformClick()
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmTokDialog = DirectCast(f, FrmTokDialog)
                              dlg.txtTokNm1.Text = "初めての客"
                              dlg.cmdOk.PerformClick()
                          End Sub)
        ' Clicking the customer label opens the customer dialog. OK adds the customer, sets it on
        ' the invoice and adds its node to the tree.
        TestEnv.Click(frm.ucSeikyu.lblTokNm1)
        Assert.Equal("初めての客", frm.TokRow.TokNm1)
        Assert.Equal("本店", frm.JishaRow.JishaNm1)
        Assert.NotNull(FindNode(frm, "初めての客"))
        frm.ucSeikyu.txtHinNm_1.Text = "作業"
        frm.cmdSave.PerformClick()
        ' With no invoice saved before, the first number given is 1.
        Assert.Equal(1, frm.SeikyuHedRow.BunshoCd)
    End Sub

    <Fact>
    Public Sub DataKeptBetweenRunsAndBrokenFilesAnswered()
        Seed()
        Dim frm As FrmMain = Start()
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmTokDialog = DirectCast(f, FrmTokDialog)
                              dlg.txtTokKana.Text = "ナカノ"
                              dlg.txtTokNm1.Text = "中野商店"
                              dlg.cmdOk.PerformClick()
                          End Sub)
        ' The customer added here must still be in Data.xml after the window is closed and started
        ' again, giving three customers.
        frm.cmdTokAdd.PerformClick()
        Assert.NotNull(FindNode(frm, "中野商店"))
        CloseMain(frm)
        frm = Start()
        Assert.Equal(3, frm.Data.Tok.Rows.Count)
        Assert.NotNull(FindNode(frm, "中野商店"))
        CloseMain(frm)

        ' A truncated settings file makes Load show a message starting with ErrSettingReadXml and
        ' fall back to defaults, where the tax kind is Soto. Save then writes a readable file for
        ' what follows.
        File.WriteAllText(Setting.XMLPATH, "<Setting>")
        Dim message As String = Nothing
        TestEnv.WhenModal(Sub(f)
                              message = TestEnv.MessageText(f)
                              f.DialogResult = DialogResult.OK
                          End Sub)
        Setting.Load()
        Assert.StartsWith(KantanSeikyusho.Common.MsgText.Default.ErrSettingReadXml, message)
        Assert.True(Setting.Instance.ZeiKbn = ZeiKbn.Soto)
        Setting.Save()

        ' A broken Data.xml: the program itself is started, and its message box answered.
        File.WriteAllText(FrmMain.DATA_PATH, "<DsData><Tok>")
        ' These are the windows with the program's title that exist before the start, so the
        ' message box is the new id not in this list.
        Dim before() As String = TestEnv.Xdotool("search --name ^KantanSeikyusho$").Split(ControlChars.Lf)
        ' The program runs in its own mono process, so its message box is found with xdotool and
        ' answered by sending Return.
        Dim info As New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KantanSeikyusho.exe")) With {.UseShellExecute = False}
        Using program As Process = Process.Start(info)
            Dim box As String = Nothing
            TestEnv.WaitFor(Function()
                                box = TestEnv.Xdotool("search --name ^KantanSeikyusho$").Split(ControlChars.Lf).Except(before).FirstOrDefault(Function(id) id <> "")
                                Return box IsNot Nothing
                            End Function)
            TestEnv.Xdotool("key --window " & box & " Return")
            ' Answering the box ends the program within ten seconds, and the broken Data.xml is
            ' left exactly as it was written.
            Assert.True(program.WaitForExit(10000))
        End Using
        Assert.Equal("<DsData><Tok>", File.ReadAllText(FrmMain.DATA_PATH))
    End Sub

    <Fact>
    Public Sub TreeFiltersByKanaAndDateAndLoadsInvoice()
        Seed()
        Dim frm As FrmMain = Start()
        ' At the start only invoice 1 shows. Each customer also has a 新規 node for a new invoice,
        ' and invoice nodes read as date yyyy/MM/dd, a full-width space, then the subject.
        Assert.Equal("あおば商事[新規," & Today.AddDays(-10).ToString("yyyy/MM/dd") & "　保守];さくら工業[新規]", NodeTexts(frm))
        frm.dtpFrom.Value = #1/1/2020#
        Assert.Equal("さくら工業[新規,2020/01/10　古い請求]", NodeTexts(frm).Split(";"c)(1))
        ' Choosing the サ kana row leaves only さくら工業 in the tree.
        frm.rdoTokKana_Sa.Checked = True
        Assert.Equal("さくら工業[新規,2020/01/10　古い請求]", NodeTexts(frm))

        ' Selecting an invoice node loads its header, lines and paper type. Customer 2 prints on
        ' Hagaki, so that option is checked.
        frm.TreeView1.SelectedNode = FindNode(frm, "古い請求")
        Assert.Equal(2, frm.SeikyuHedRow.BunshoCd)
        Assert.Equal("古い請求", frm.ucSeikyu.txtSeiKenmei.Text)
        Assert.Equal("古い請求", frm.ucSeikyu.txtHinNm_1.Text)
        Assert.Equal(500D, frm.ucSeikyu.txtKin_1.Value)
        Assert.True(frm.rdoPaper_Hagaki.Checked)

        frm.ucSeikyu.txtSeiKenmei.Text = "書きかけ"
        Dim message As String = Nothing
        ' Leaving an edited invoice asks InputDestQuest. Answering No keeps invoice 2 loaded with
        ' the typed subject.
        TestEnv.WhenModal(Sub(f)
                              message = TestEnv.MessageText(f)
                              f.DialogResult = DialogResult.No
                          End Sub)
        frm.TreeView1.SelectedNode = FindNode(frm, "さくら工業").Nodes(0)
        Assert.Equal(KantanSeikyusho.Common.MsgText.Default.InputDestQuest, message)
        Assert.Equal(2, frm.SeikyuHedRow.BunshoCd)
        Assert.Equal("書きかけ", frm.ucSeikyu.txtSeiKenmei.Text)
    End Sub

    <Fact>
    Public Sub SaveNumbersCopyAndDelete()
        Seed()
        Dim frm As FrmMain = Start()
        Dim message As String = Nothing
        ' With no customer chosen, saving shows InpErr_NoSelect and leaves the invoice unsaved at
        ' -1.
        TestEnv.WhenModal(Sub(f)
                              message = TestEnv.MessageText(f)
                              f.DialogResult = DialogResult.OK
                          End Sub)
        frm.cmdSave.PerformClick()
        Assert.Equal(String.Format(KantanSeikyusho.Common.MsgText.Default.InpErr_NoSelect, "得意先情報"), message)
        Assert.Equal(-1, frm.SeikyuHedRow.BunshoCd)

        ' This starts a new invoice for customer 1. Numbers continue after the highest, 2, so
        ' saving gives 3, and the line amount is 10 × 25 = 250.
        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事").Nodes(0)
        Dim uc As UcSeikyu = frm.ucSeikyu
        uc.txtSeiKenmei.Text = "部品"
        uc.txtHinNm_1.Text = "ねじ"
        Type(uc.txtSuu_1, "10")
        Type(uc.txtTanka_1, "25")
        frm.cmdSave.PerformClick()
        Assert.Equal(3, frm.SeikyuHedRow.BunshoCd)
        Assert.Equal(1, frm.SeikyuHedRow.BunshoKbn)
        Assert.Equal(250D, frm.Data.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 3, 1).MeiKin)
        Assert.NotNull(FindNode(frm, "部品"))
        Assert.True(frm.cmdCopy.Enabled)

        ' Copy keeps the content but resets the number to -1. The next save takes a new number, 4,
        ' with the same subject, line and total.
        frm.cmdCopy.PerformClick()
        Assert.Equal(-1, frm.SeikyuHedRow.BunshoCd)
        frm.cmdSave.PerformClick()
        Assert.Equal(4, frm.SeikyuHedRow.BunshoCd)
        Assert.Equal("部品", frm.SeikyuHedRow.Kenmei)
        Assert.Equal("ねじ", frm.Data.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 4, 1).HinNm)
        Assert.Equal(250D, frm.SeikyuHedRow.ZeiNukiKin)

        ' Yes confirms the deletion. Only invoice 4's header and line go, and invoice 3 stays.
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.cmdDelete.PerformClick()
        Assert.Null(frm.Data.SeikyuHed.FindByBunshoKbnBunshoCd(1, 4))
        Assert.Null(frm.Data.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 4, 1))
        Assert.NotNull(frm.Data.SeikyuHed.FindByBunshoKbnBunshoCd(1, 3))
    End Sub

    <Fact>
    Public Sub DeletingCustomerRemovesItsInvoices()
        Seed()
        Dim frm As FrmMain = Start()
        ' The customer node's second menu item deletes the customer. After Yes, the customer, its
        ' invoice 1, that invoice's lines and its node are all gone.
        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事")
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.TreeView1.SelectedNode.ContextMenuStrip.Items(1).PerformClick()
        Application.DoEvents()
        Assert.Null(frm.Data.Tok.FindByTokCd(1))
        Assert.Null(frm.Data.SeikyuHed.FindByBunshoKbnBunshoCd(1, 1))
        ' Body rows are selected by number alone, so every line of invoice 1 is covered.
        Assert.Equal(0, frm.Data.SeikyuBody.Select("BunshoCd = 1").Length)
        Assert.Null(FindNode(frm, "あおば商事"))
    End Sub

    <Fact>
    Public Sub DeletingOnlyInvoiceOfCustomerSelectsItsNewNode()
        Seed()
        Dim frm As FrmMain = Start()
        ' Invoice 2 is the only invoice shown for customer 2. Deleting it selects that customer's
        ' 新規 node, with a blank new invoice numbered -1 for customer 2.
        frm.dtpFrom.Value = #1/1/2020#
        frm.TreeView1.SelectedNode = FindNode(frm, "古い請求")
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.cmdDelete.PerformClick()
        Assert.Null(frm.Data.SeikyuHed.FindByBunshoKbnBunshoCd(1, 2))
        Assert.Null(frm.Data.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 2, 1))
        Assert.Null(FindNode(frm, "古い請求"))
        Assert.Same(FindNode(frm, "さくら工業").Nodes(0), frm.TreeView1.SelectedNode)
        Assert.Equal(-1, frm.SeikyuHedRow.BunshoCd)
        Assert.Equal(2, frm.SeikyuHedRow.TokCd)
        Assert.Equal("", frm.ucSeikyu.txtSeiKenmei.Text)

        ' An invoice that the kana filter hides: deleted, and a new invoice for no customer shown.
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        ' The kana filter hides customer 1 after its invoice is loaded. Deleting then has no node
        ' of that customer to select, so the new invoice has customer -1.
        frm.rdoTokKana_Sa.Checked = True
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.cmdDelete.PerformClick()
        Assert.Null(frm.Data.SeikyuHed.FindByBunshoKbnBunshoCd(1, 1))
        Assert.Equal(-1, frm.SeikyuHedRow.TokCd)
    End Sub

    ''' <summary>
    ''' Fills quantity and price of the given line, leaving each box as a user would, so the line
    ''' amount is worked out.
    ''' </summary>
    Private Shared Sub TypeLine(uc As UcSeikyu, row As Integer, suu As String, tanka As String)
        Type(uc.pnlBody.Controls("txtSuu_" & row), suu)
        Type(uc.pnlBody.Controls("txtTanka_" & row), tanka)
    End Sub

    <Fact>
    Public Sub TotalsByTaxKindAndRateByDate()
        Seed()
        Dim frm As FrmMain = Start()
        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事").Nodes(0)
        Dim uc As UcSeikyu = frm.ucSeikyu
        ' Passing through the empty tax box keeps the customer's added tax.
        uc.txtZei.Focus()
        ' 3 × 333 = 999, and 1.5 × 333.33 = 499.995, cut by Kirisute to 499. The subtotal is 1498,
        ' 10 percent tax is 149.8 cut to 149, and the total 1647 shows as "\1,647-".
        TypeLine(uc, 1, "3", "333")
        TypeLine(uc, 2, "1.5", "333.33")
        Assert.Equal(499D, uc.txtKin_2.Value)
        Assert.Equal(1498D, uc.txtShokei.Value)
        Assert.Equal(149D, uc.txtZei.Value)
        Assert.Equal("\1,647-", uc.lblGokei.Text)
        frm.cmdSave.PerformClick()
        Assert.Equal(1498D, frm.SeikyuHedRow.ZeiNukiKin)
        Assert.Equal(149D, frm.SeikyuHedRow.ZeiKin)

        ' A date before the change date switches to 8 percent: 1498 × 0.08 = 119.84, cut to 119,
        ' making the total 1617.
        uc.dtpSeikyuDate.Value = #9/30/2019#
        Assert.Equal("消費税（8%）", uc.txtZei_m.Text)
        Assert.Equal(119D, uc.txtZei.Value)
        Assert.Equal(1617D, uc.txtGokei.Value)

        ' Emptying the tax box switches to the Uchi kind. The total stays 1498 and the tax is
        ' taken out of it: 1498 × 8 / 108 = 110.96, cut to 110, leaving 1388 before tax.
        Type(uc.txtZei, "")
        Assert.Equal("消費税（内）", uc.txtZei_m.Text)
        Assert.Equal(1498D, uc.txtGokei.Value)
        frm.cmdSave.PerformClick()
        Assert.Equal(ZeiKbn.Uchi.Cd, frm.SeikyuHedRow.ZeiKbn)
        Assert.Equal(1388D, frm.SeikyuHedRow.ZeiNukiKin)
        Assert.Equal(110D, frm.SeikyuHedRow.ZeiKin)

        ' Typing 0 switches to the Nashi kind: no tax, a total of 1498, and 0 stored as tax.
        Type(uc.txtZei, "0")
        Assert.Equal("消費税（非）", uc.txtZei_m.Text)
        Assert.Equal(1498D, uc.txtGokei.Value)
        frm.cmdSave.PerformClick()
        Assert.Equal(ZeiKbn.Nashi.Cd, frm.SeikyuHedRow.ZeiKbn)
        Assert.Equal(0D, frm.SeikyuHedRow.ZeiKin)
    End Sub

    <Fact>
    Public Sub LineAmountsFollowCustomerRounding()
        Seed()
        Dim frm As FrmMain = Start()
        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事").Nodes(0)
        Dim uc As UcSeikyu = frm.ucSeikyu
        ' With Kirisute, 1.1 × 100.01 = 110.011 gives 110 and 1.5 × 333.33 = 499.995 gives 499.
        ' After Shishagonyu is set, the amounts become 110 and 500.
        TypeLine(uc, 1, "1.1", "100.01")
        TypeLine(uc, 2, "1.5", "333.33")
        Assert.Equal("110,499", uc.txtKin_1.Text.Replace(",", "") & "," & uc.txtKin_2.Text)
        For Each kind As MarumeKbn In {MarumeKbn.Kiriage, MarumeKbn.Shishagonyu}
            ' Each pass answers one customer dialog, opened by clicking the label, and the line
            ' amounts are worked out again with the chosen rule.
            TestEnv.WhenModal(Sub(f)
                                  Dim dlg As FrmTokDialog = DirectCast(f, FrmTokDialog)
                                  dlg.cboKinMarumeKbn.SelectedItem = kind
                                  dlg.cmdOk.PerformClick()
                              End Sub)
            TestEnv.Click(uc.lblTokNm1)
        Next
        Assert.Equal(MarumeKbn.Shishagonyu.Cd, frm.TokRow.KinMarumeKbn)
        Assert.Equal(110D, uc.txtKin_1.Value)
        Assert.Equal(500D, uc.txtKin_2.Value)
    End Sub

    <Fact>
    Public Sub RowMenuArrowKeysAndNoticeDialog()
        Seed()
        Dim frm As FrmMain = Start()
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        Dim uc As UcSeikyu = frm.ucSeikyu
        Dim menu As ContextMenuStrip = uc.lblRow_1.ContextMenuStrip
        TestEnv.RightClick(uc.lblRow_1)
        menu.Items(1).PerformClick()
        Assert.Equal("", uc.txtHinNm_1.Text)
        Assert.Equal("保守", uc.pnlBody.Controls("txtHinNm_2").Text)
        Assert.Equal("3,000", uc.pnlBody.Controls("txtKin_2").Text)

        uc.txtHinNm_1.Focus()
        TestEnv.Press(uc.txtHinNm_1, Keys.Down)
        Assert.Equal("txtHinNm_2", uc.ActiveControl.Name)
        TestEnv.Press(uc.ActiveControl, Keys.Up)
        TestEnv.Press(uc.ActiveControl, Keys.Up)
        Assert.Equal("txtHinNm_18", uc.ActiveControl.Name)

        TestEnv.RightClick(uc.pnlBody.Controls("lblRow_2"))
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        menu.Items(2).PerformClick()
        Application.DoEvents()
        Assert.Equal("", uc.pnlBody.Controls("txtHinNm_2").Text)
        Assert.True(CType(uc.pnlBody.Controls("txtKin_2"), KantanSeikyusho.CsControl.CsNumericTextBox).ValueIsNull)

        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmSeikyuAnnaiDialog = DirectCast(f, FrmSeikyuAnnaiDialog)
                              dlg.txtAnnai.Text = "今月もよろしくお願いします。"
                              dlg.cmdOk.PerformClick()
                          End Sub)
        ' Clicking the notice label opens its dialog. After saving with every line empty, no body
        ' rows are stored.
        TestEnv.Click(uc.lblAnnai)
        Assert.Equal("今月もよろしくお願いします。", uc.lblAnnai.Text)
        frm.cmdSave.PerformClick()
        Assert.Equal("今月もよろしくお願いします。", frm.SeikyuHedRow.AnnaiStr)
        Assert.Empty(frm.SeikyuHedRow.GetSeikyuBodyRows())
    End Sub

    ''' <summary>The banner's address goes to xdg-open: a script first on PATH records what it is given.</summary>
    <Fact>
    Public Sub BannerOpensShopAddressThroughXdgOpen()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "KantanSeikyusho.Tests.xdg")
        Directory.CreateDirectory(dir)
        Dim record As String = Path.Combine(dir, "args")
        File.Delete(record)
        ' The script writes to a temporary name and then moves it, so the file appears complete
        ' and the wait below cannot read it half written.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$@"" > " & record & ".tmp && mv " & record & ".tmp " & record & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "xdg-open")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & oldPath)
        Try
            TestEnv.FreshData(True)
            Dim frm As FrmMain = Start()
            Assert.True(frm.picCM.Visible)
            TestEnv.Click(frm.picCM)
            TestEnv.WaitFor(Function() File.Exists(record))
            Assert.Equal("http://shop.example/shop/html/", File.ReadAllText(record).Trim())
            ' No modal window may be left open after the click, which would be a message shown
            ' instead of the address being passed on.
            Assert.Empty(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal))
        Finally
            ' PATH is process-wide, so it is restored even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    <Fact>
    Public Sub PaperTypeSwitchesTabsAndCoverLetterIsSaved()
        Seed()
        Dim frm As FrmMain = Start()
        frm.dtpFrom.Value = #1/1/2020#
        frm.TreeView1.SelectedNode = FindNode(frm, "古い請求")
        Assert.True(frm.rdoPaper_Hagaki.Checked)
        Assert.True(frm.tpgAtenaHagaki.Visible)
        Assert.False(frm.tpgOkurijo.Visible)
        ' Hagaki shows only its address tab. Fusho shows the cover letter tab and its own address
        ' tab instead.
        frm.rdoPaper_Fusho.Checked = True
        Assert.False(frm.tpgAtenaHagaki.Visible)
        Assert.True(frm.tpgOkurijo.Visible)
        Assert.True(frm.tpgAtenaFusho.Visible)

        frm.TabControl1.SelectedTab = frm.tpgOkurijo
        frm.ucOkurijo.txtOkurijoTitleStr.Text = "ご請求書送付の件"
        frm.ucOkurijo.txtOkurijoMemoStr.Text = "二枚目は控えです。"
        frm.cmdSave.PerformClick()
        ' The cover letter texts are saved with invoice 2. Invoice 1 shows an empty memo, and
        ' returning to invoice 2 shows the saved texts again.
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        Assert.Equal("", frm.ucOkurijo.txtOkurijoMemoStr.Text)
        frm.TreeView1.SelectedNode = FindNode(frm, "古い請求")
        Assert.Equal("ご請求書送付の件", frm.ucOkurijo.txtOkurijoTitleStr.Text)
        Assert.Equal("二枚目は控えです。", frm.ucOkurijo.txtOkurijoMemoStr.Text)
        Assert.Equal("ご請求書送付の件", frm.SeikyuHedRow.OkurijoTitleStr)
    End Sub

    <Fact>
    Public Sub CompaniesListedAndChosenForInvoice()
        Seed()
        Dim frm As FrmMain = Start()
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmJishaListDialog = DirectCast(f, FrmJishaListDialog)
                              ' Grid row 1 is company 2. Selecting it makes company 2 the
                              ' invoice's company.
                              dlg.grdList.CurrentCell = dlg.grdList.Rows(1).Cells(1)
                              dlg.cmdSelect.PerformClick()
                          End Sub)
        TestEnv.Click(frm.ucSeikyu.lblJishaNm1)
        Assert.Equal(2, frm.SeikyuHedRow.JishaCd)
        Assert.Equal("支店", frm.ucSeikyu.lblJishaNm1.Text)

        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmJishaListDialog = DirectCast(f, FrmJishaListDialog)
                              ' Opened from cmdJisha, the list has no select button. Entering a
                              ' new default company clears DefaultFlg on company 1.
                              Assert.False(dlg.cmdSelect.Visible)
                              dlg.cmdNew.PerformClick()
                              dlg.txtJishaNm1.Text = "新会社"
                              dlg.chkDefaultFlg.Checked = True
                              dlg.cmdEntry.PerformClick()
                              dlg.cmdClose.PerformClick()
                          End Sub)
        frm.cmdJisha.PerformClick()
        Assert.Equal(3, frm.Data.Jisha.FindDefaultJishaCd())
        Assert.False(frm.Data.Jisha.FindByJishaCd(1).DefaultFlg)
        ' Yes answers the question cmdAdd raises, and the new invoice takes the default company 3.
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.cmdAdd.PerformClick()
        Assert.Equal(3, frm.SeikyuHedRow.JishaCd)
        Assert.Equal("新会社", frm.ucSeikyu.lblJishaNm1.Text)
    End Sub

    <Fact>
    Public Sub PrintedThenSavedInvoiceLeavesNoLinesBehind()
        Seed()
        Dim frm As FrmMain = Start()
        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事").Nodes(0)
        frm.ucSeikyu.txtHinNm_1.Text = "印刷してから保存"
        ' Cancel closes the print dialog. After saving and starting a new invoice, no body rows
        ' numbered -1 may be left from printing.
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Cancel)
        frm.cmdPrint.PerformClick()
        frm.cmdSave.PerformClick()
        Assert.Equal("印刷してから保存", frm.Data.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 3, 1).HinNm)
        frm.cmdAdd.PerformClick()
        Assert.Equal("", frm.ucSeikyu.txtHinNm_1.Text)
        Assert.Empty(frm.Data.SeikyuBody.Select("BunshoCd = -1"))

        ' Printed, then left unsaved for another invoice.
        frm.ucSeikyu.txtHinNm_1.Text = "印刷だけ"
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Cancel)
        frm.cmdPrint.PerformClick()
        ' Yes discards the printed, unsaved input when another invoice is selected.
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Yes)
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        Assert.Equal("保守", frm.ucSeikyu.txtHinNm_1.Text)
        frm.cmdAdd.PerformClick()
        Assert.Equal("", frm.ucSeikyu.txtHinNm_1.Text)
        Assert.Empty(frm.Data.SeikyuBody.Select("BunshoCd = -1"))

        ' A saved invoice edited, printed, and its changes discarded on closing.
        frm.TreeView1.SelectedNode = FindNode(frm, "保守")
        frm.ucSeikyu.txtSeiKenmei.Text = "捨てる件名"
        frm.ucSeikyu.txtHinNm_1.Text = "捨てる行"
        TestEnv.WhenModal(Sub(f) f.DialogResult = DialogResult.Cancel)
        frm.cmdPrint.PerformClick()
        ' Closing discards the edits made after printing, so Data.xml still holds the saved
        ' subject and line of invoice 1.
        CloseMain(frm)
        Dim saved As New DsData
        saved.ReadXml(FrmMain.DATA_PATH)
        Assert.Equal("保守", saved.SeikyuHed.FindByBunshoKbnBunshoCd(1, 1).Kenmei)
        Assert.Equal("保守", saved.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 1, 1).HinNm)
    End Sub

    <Fact>
    Public Sub CustomerPickedFromListAndEdited()
        Seed()
        Dim frm As FrmMain = Start()
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmTokDialog = DirectCast(f, FrmTokDialog)
                              ' The inner handler is set while the customer dialog is open, so it
                              ' answers the customer list opened from that dialog. The サ row
                              ' leaves one row, customer 2, which becomes the invoice's customer.
                              TestEnv.WhenModal(Sub(l)
                                                    Dim list As FrmTokListDialog = DirectCast(l, FrmTokListDialog)
                                                    list.rdoTokKana_Sa.Checked = True
                                                    Assert.Equal(1, list.grdList.Rows.Count)
                                                    list.grdList.CurrentCell = list.grdList.Rows(0).Cells(0)
                                                    list.cmdSelect.PerformClick()
                                                End Sub)
                              dlg.cmdTokList.PerformClick()
                          End Sub)
        TestEnv.Click(frm.ucSeikyu.lblTokNm1)
        Assert.Equal(2, frm.SeikyuHedRow.TokCd)
        Assert.Equal("さくら工業", frm.ucSeikyu.lblTokNm1.Text)

        frm.TreeView1.SelectedNode = FindNode(frm, "あおば商事")
        TestEnv.WhenModal(Sub(f)
                              Dim dlg As FrmTokDialog = DirectCast(f, FrmTokDialog)
                              Assert.Equal("あおば商事", dlg.txtTokNm1.Text)
                              dlg.txtTokNm2.Text = "経理部"
                              dlg.cmdOk.PerformClick()
                          End Sub)
        ' The customer node's first menu item edits the customer. Adding a second name line makes
        ' the node text both names joined by a space.
        frm.TreeView1.SelectedNode.ContextMenuStrip.Items(0).PerformClick()
        Application.DoEvents()
        Assert.Equal("経理部", frm.Data.Tok.FindByTokCd(1).TokNm2)
        Assert.NotNull(FindNode(frm, "あおば商事 経理部"))
    End Sub

End Class
