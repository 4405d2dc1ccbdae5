Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports KantanSeikyusho
Imports KantanSeikyusho.Report

''' <summary>
''' Each report built from an invoice as ReportManager builds it (its paper in inches) and run.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' The customer block as the reports print it: TokNm1, a line break, then TokNm2 and the
    ''' honorific joined by a space. The postcard, envelope and cover-letter checks all compare
    ''' against it.
    ''' </summary>
    Private Const TOK_NM As String = "山田商店" & vbCrLf & "営業部 御中"
    ''' <summary>
    ''' ANNAI and FURIKOMI are written into the rows by NewInvoice and checked again in
    ''' AssertSeikyushoHeader, so one constant keeps both sides in step.
    ''' </summary>
    Private Const ANNAI As String = "下記のとおりご請求申し上げます。"
    Private Const FURIKOMI As String = "かんたん銀行 本店 普通 1234567"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test points ColorPatternList at the file
    ''' beside the test output and reloads Setting before its reports read colours and decimal
    ''' places.
    ''' </summary>
    Public Sub New()
        TestEnv.Prepare()
        Setting.Load()
    End Sub

    ''' <summary>An invoice of 10,000 before tax and 800 tax with its customer and company.</summary>
    Friend Shared Function NewInvoice(zeiKbn As Integer, Optional tokYubinNo As String = "263-0023",
                                       Optional tokAddr1 As String = "千葉市稲毛区緑町",
                                       Optional tokAddr2 As String = "3丁目30-8　郵便ビル403号") As DsData.SeikyuHedRow
        ' Each call makes its own DsData, so no test sees another's rows. The header reaches its
        ' customer and company only through TokCd 1 and JishaCd 1.
        Dim ds As New DsData
        Dim tok As DsData.TokRow = ds.Tok.NewTokRow()
        tok.TokCd = 1
        tok.TokNm1 = "山田商店"
        tok.TokNm2 = "営業部"
        tok.TokKeisho = "御中"
        tok.TokYubinNo = tokYubinNo
        tok.TokAddr1 = tokAddr1
        tok.TokAddr2 = tokAddr2
        ds.Tok.AddTokRow(tok)
        Dim jisha As DsData.JishaRow = ds.Jisha.NewJishaRow()
        jisha.JishaCd = 1
        jisha.JishaNm1 = "株式会社かんたん"
        jisha.JishaNm2 = "経理課"
        jisha.JishaYubinNo = "100-0013"
        jisha.JishaAddr1 = "東京都千代田区霞が関1-3-2"
        jisha.JishaTel = "03-1234-5678"
        jisha.FurikomiStr = FURIKOMI
        jisha.SeikyuHagakiAnnaiStr = "いつもありがとうございます。"
        ds.Jisha.AddJishaRow(jisha)
        Dim hed As DsData.SeikyuHedRow = ds.SeikyuHed.NewSeikyuHedRow()
        hed.BunshoKbn = 1
        hed.BunshoCd = 1
        ' The document date is what txtSeikyuDate and txtDate are later checked against, in year,
        ' zero-padded month and day form.
        hed.BunshoDate = #3/31/2014#
        hed.TokCd = 1
        hed.JishaCd = 1
        hed.Kenmei = "3月分"
        hed.AnnaiStr = ANNAI
        hed.OkurijoTitleStr = "請求書送付のご案内"
        hed.OkurijoAnnaiStr = "拝啓　時下ますますご清栄のこととお喜び申し上げます。"
        hed.OkurijoMemoStr = "請求書　1通"
        ' With 10,000 before tax and 800 tax, TotalsByTaxKind expects these results. Kind 2 prints
        ' a subtotal of 10,000, tax of 800 and a total of 10,800. Kind 3 prints 10,800 throughout
        ' with a blank tax cell. Kind 1 prints 10,000 with tax 0.
        hed.ZeiKbn = zeiKbn
        hed.ZeiNukiKin = 10000D
        hed.ZeiKin = 800D
        ds.SeikyuHed.AddSeikyuHedRow(hed)
        Return hed
    End Function

    ''' <summary>
    ''' GyoNo is the body table's row count plus one, so lines are numbered 1, 2, … in the order of
    ''' calls. The three amounts are written through the column name so that a Nothing argument can
    ''' be stored as DBNull.
    ''' </summary>
    Private Shared Sub AddLine(hed As DsData.SeikyuHedRow, noStr As String, hinNm As String, suu As Object, tani As String, tanka As Object, kin As Object)
        Dim table As DsData.SeikyuBodyDataTable = DirectCast(hed.Table.DataSet, DsData).SeikyuBody
        Dim row As DsData.SeikyuBodyRow = table.NewSeikyuBodyRow()
        row.BunshoKbn = hed.BunshoKbn
        row.BunshoCd = hed.BunshoCd
        row.GyoNo = table.Rows.Count + 1
        row.NoStr = noStr
        row.HinNm = hinNm
        row("MeiSuu") = If(suu, DBNull.Value)
        row.MeiTani = tani
        row("MeiTanka") = If(tanka, DBNull.Value)
        row("MeiKin") = If(kin, DBNull.Value)
        table.AddSeikyuBodyRow(row)
    End Sub

    ''' <summary>
    ''' The paper sizes are given in inches. Only the first page of the run is returned, and any
    ''' further pages are not checked.
    ''' </summary>
    Private Shared Function RunPage(rpt As ActiveReport, paperWidth As Single, paperHeight As Single) As Page
        rpt.Document.Name = "KantanSeikyusho"
        rpt.PageSettings.PaperWidth = paperWidth
        rpt.PageSettings.PaperHeight = paperHeight
        rpt.Run()
        Return rpt.Document.Pages(0)
    End Function

    ''' <summary>The postcard on A5, the envelope report on A4.</summary>
    Private Shared Function RunSeikyusho(hed As DsData.SeikyuHedRow, hagaki As Boolean) As Page
        ' 5.83 × 8.27 is A5 and 8.27 × 11.69 is A4, both in inches.
        If hagaki Then Return RunPage(New RptHgSeikyusho(hed), 5.83F, 8.27F)
        Return RunPage(New RptFsSeikyusho(hed), 8.27F, 11.69F)
    End Function

    ''' <summary>What the controls of that name print, top to bottom.</summary>
    Private Shared Function Texts(page As Page, name As String) As String()
        ' Returns every item of that name on the page, sorted by Top, so detail rows come back in
        ' printed order. It returns an empty array when there is no such item.
        Return page.Items.Where(Function(i) i.Name = name).OrderBy(Function(i) i.Top).Select(Function(i) i.Text).ToArray()
    End Function

    Private Shared Function Text(page As Page, name As String) As String
        ' Assert.Single fails the test when the control is missing or printed more than once.
        Return Assert.Single(Texts(page, name))
    End Function

    ''' <summary>Customer and company as the envelope and invoice reports print them (company lines padded).</summary>
    Private Shared Sub AssertNames(page As Page)
        Assert.Equal(TOK_NM, Text(page, "txtTokNm"))
        ' Here the department line is padded with full-width spaces, while AssertUsr expects it
        ' unpadded. Fax prints blank because NewInvoice sets no fax.
        Assert.Equal("株式会社かんたん" & vbCrLf & "経理課　　　　　", Text(page, "txtJishaNm"))
        Assert.Equal("〒100-0013", Text(page, "txtJishaYubinNo"))
        Assert.Equal("東京都千代田区霞が関1-3-2", Text(page, "txtsJishaAddr"))
        Assert.Equal("TEL 03-1234-5678", Text(page, "txtJishaTel"))
        Assert.Equal("", Text(page, "txtJishaFax"))
    End Sub

    Private Shared Sub AssertSeikyushoHeader(page As Page)
        AssertNames(page)
        Assert.Equal("2014年03月31日", Text(page, "txtSeikyuDate"))
        Assert.Equal("件名　3月分", Text(page, "txtSeiTitle"))
        Assert.Equal(ANNAI, Text(page, "txtSeikyushoAnnaiStr"))
        Assert.Equal(FURIKOMI, Text(page, "txtFurikomiStr"))
    End Sub

    ''' <summary>The company block of the postcard and the cover letter (no padding).</summary>
    Private Shared Sub AssertUsr(page As Page)
        Assert.Equal("株式会社かんたん" & vbCrLf & "経理課", Text(page, "txtUsrNm"))
        Assert.Equal("〒100-0013", Text(page, "txtUsrYubin"))
        Assert.Equal("東京都千代田区霞が関1-3-2", Text(page, "txtUsrAddr"))
        Assert.Equal("TEL 03-1234-5678", Text(page, "txtUsrTel"))
        Assert.Equal("", Text(page, "txtUsrFax"))
    End Sub

    <Fact>
    Public Sub PostcardHasAddressSideThenInvoiceSide()
        Dim hed As DsData.SeikyuHedRow = NewInvoice(2)
        ' RptBlank is run only to own a document. Its pages are cleared, and then the address side
        ' and the invoice side are appended in that order. Each page is cloned before its source
        ' document is cleared and disposed, so the page outlives that disposal.
        Dim rpt As New RptBlank()
        rpt.Run()
        rpt.Document.Pages.Clear()
        For Each side As ActiveReport In New ActiveReport() {New RptHgAtena(hed), New RptHgSeikyusho(hed)}
            rpt.Document.Pages.Add(DirectCast(RunPage(side, 5.83F, 8.27F).Clone(), Page))
            side.Document.Pages.Clear()
            side.Document.Dispose()
        Next
        Assert.Equal(2, rpt.Document.Pages.Count)
        Dim atena As Page = rpt.Document.Pages(0)
        Assert.Equal(TOK_NM, Text(atena, "TokNm"))
        Assert.Equal("〒263-0023", Text(atena, "txtTokYubin"))
        Assert.Equal("千葉市稲毛区緑町" & vbCrLf & "3丁目30-8　郵便ビル403号", Text(atena, "txtTokAddr"))
        ' The barcode text is the postal code's digits, 2630023, followed by the address numbers
        ' 3-30-8-403. That gives 26300233-30-8-403.
        Assert.Equal("26300233-30-8-403", Text(atena, "barBarcode"))
        Assert.Equal("いつもありがとうございます。", Text(atena, "txtSeikyuHagakiAnnaiStr"))
        AssertUsr(atena)
        AssertSeikyushoHeader(rpt.Document.Pages(1))
    End Sub

    <Fact>
    Public Sub PostcardLeavesOutBarcodeOver20Characters()
        ' 064-0804 南四条西29丁目1524-23 第2郵便ハウス501 gives 23 characters.
        Dim hed As DsData.SeikyuHedRow = NewInvoice(2, "064-0804", "札幌市中央区南四条西", "29丁目1524-23　第2郵便ハウス501")
        ' The barcode item still prints, but its text is empty.
        Assert.Equal("", Text(RunPage(New RptHgAtena(hed), 5.83F, 8.27F), "barBarcode"))
    End Sub

    <Fact>
    Public Sub EnvelopeCarriesCustomerAndCompany()
        ' The envelope paper is 4.72 × 9.25 inches.
        Dim page As Page = RunPage(New RptFsAtena(NewInvoice(2)), 4.72F, 9.25F)
        AssertNames(page)
        Assert.Equal("〒263-0023", Text(page, "txtTokYubinNo"))
        Assert.Equal("千葉市稲毛区緑町" & vbCrLf & "3丁目30-8　郵便ビル403号", Text(page, "txtTokAddr"))
    End Sub

    <Fact>
    Public Sub EnvelopeInvoiceCarriesHeader()
        AssertSeikyushoHeader(RunSeikyusho(NewInvoice(2), False))
    End Sub

    <Fact>
    Public Sub CoverLetterCarriesItsTexts()
        Dim page As Page = RunPage(New RptFsOkurijo(NewInvoice(2)), 8.27F, 11.69F)
        Assert.Equal("2014年03月31日", Text(page, "txtDate"))
        Assert.Equal(TOK_NM, Text(page, "TokNm"))
        AssertUsr(page)
        Assert.Equal("請求書送付のご案内", Text(page, "txtTitle"))
        Assert.Equal("拝啓　時下ますますご清栄のこととお喜び申し上げます。", Text(page, "txtAnnai"))
        Assert.Equal("請求書　1通", Text(page, "txtOkurijoMemoStr"))
    End Sub

    ''' <summary>Tax kinds: 1 none, 2 added, 3 included (the tax cell stays blank).</summary>
    <Theory>
    <InlineData(True, 1, "¥10,000-", "10,000", "0", "10,000")>
    <InlineData(True, 2, "¥10,800-", "10,000", "800", "10,800")>
    <InlineData(True, 3, "¥10,800-", "10,800", "", "10,800")>
    <InlineData(False, 1, "¥10,000-", "10,000", "0", "10,000")>
    <InlineData(False, 2, "¥10,800-", "10,000", "800", "10,800")>
    <InlineData(False, 3, "¥10,800-", "10,800", "", "10,800")>
    Public Sub TotalsByTaxKind(hagaki As Boolean, zeiKbn As Integer, seikin As String, shokei As String, zei As String, gokei As String)
        ' The same header amounts go through the postcard or the envelope invoice, and the four
        ' total cells are checked.
        Dim page As Page = RunSeikyusho(NewInvoice(zeiKbn), hagaki)
        Assert.Equal(seikin, Text(page, "txtSeikin"))
        Assert.Equal(shokei, Text(page, "txtShokei"))
        Assert.Equal(zei, Text(page, "txtZei"))
        Assert.Equal(gokei, Text(page, "txtGokei"))
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub LinesPrintWithTheirFormats(hagaki As Boolean)
        ' These settings change the shared Setting.Instance. With one decimal for quantity, 1234.5
        ' prints as 1,234.5. With two decimals for unit price, 1000.5 prints as 1,000.50. The
        ' amount column shows no decimals.
        Setting.Instance.DecPlacesSuu = 1
        Setting.Instance.DecPlacesTanka = 2
        Dim hed As DsData.SeikyuHedRow = NewInvoice(2)
        AddLine(hed, "A-1", "ボールペン", 1234.5D, "本", 1000.5D, 1235117D)
        ' A discount line: its Nothing quantity and price become DBNull and print as blank cells,
        ' while -500 prints with its sign.
        AddLine(hed, "", "値引き", Nothing, "", Nothing, -500D)
        Dim page As Page = RunSeikyusho(hed, hagaki)
        Assert.Equal({"A-1", ""}, Texts(page, "txtNoStr"))
        Assert.Equal({"ボールペン", "値引き"}, Texts(page, "txtHinNm"))
        Assert.Equal({"1,234.5", ""}, Texts(page, "txtMeiSuu"))
        Assert.Equal({"本", ""}, Texts(page, "txtMeiTani"))
        Assert.Equal({"1,000.50", ""}, Texts(page, "txtMeiTanka"))
        Assert.Equal({"1,235,117", "-500"}, Texts(page, "txtMeiKin"))
        ' Detail rows alternate their background: the first row is transparent and the second uses
        ' the body colour's AlternateBackColor.
        Dim backs = page.Items.Where(Function(i) i.Name = "shpDetailBackColor").OrderBy(Function(i) i.Top).Select(Function(i) i.BackColor.ToArgb())
        Assert.Equal({Color.Transparent.ToArgb(), Setting.Instance.BodyColor.AlternateBackColor.ToArgb()}, backs)
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub InvoiceWithoutLinesPrintsOneBlankLine(hagaki As Boolean)
        ' No body lines are added, yet a single empty detail row still prints. The totals still
        ' come from the header amounts.
        Dim page As Page = RunSeikyusho(NewInvoice(2), hagaki)
        Assert.Equal({""}, Texts(page, "txtHinNm"))
        Assert.Equal({""}, Texts(page, "txtMeiKin"))
        Assert.Equal("10,800", Text(page, "txtGokei"))
    End Sub

    ''' <summary>Japan Post's barcode manual: its examples (100-0013 here in full width, 273-0102, 317-0055, 060-0906) and its kanji numeral rule.</summary>
    <Theory>
    <InlineData("100-0013", "東京都千代田区霞が関１丁目３番２号　郵便プラザ５０３室", "10000131-3-2-503")>
    <InlineData("273-0102", "千葉県鎌ケ谷市右京塚東3丁目-20-5　郵便・A&bコーポB604号", "27301023-20-5B604")>
    <InlineData("317-0055", "茨城県日立市宮田町6丁目7-14　ABCビル2F", "31700556-7-14-2")>
    <InlineData("060-0906", "北海道札幌市東区北六条東4丁目　郵便センター6号館", "06009064-6")>
    <InlineData("198-0036", "東京都青梅市河辺町十一丁目六番地一号　郵便タワー601", "198003611-6-1-601")>
    Public Sub ConvPostAddrNoFollowsJapanPostRules(yubinNo As String, addr As String, expected As String)
        ' The expected code is the postal code's digits followed by the address numbers. For
        ' 198-0036, the kanji numerals 十一丁目六番地一号 become 11-6-1 and the room adds 601, giving
        ' 198003611-6-1-601.
        Assert.Equal(expected, ReportTool.PostBarcode.ConvPostAddrNo(yubinNo, addr))
    End Sub

End Class
