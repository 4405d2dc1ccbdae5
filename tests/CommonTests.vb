Imports KantanSeikyusho
Imports KantanSeikyusho.Common
Imports KantanSeikyusho.Common.Constant
Imports KantanSeikyusho.Common.Tool

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test changes the shared settings file and Setting.Instance, so the assembly attribute above
''' makes xUnit run the tests one at a time.
''' </summary>
Public Class CommonTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so TestEnv.Prepare runs before every test method.
    ''' </summary>
    Public Sub New()
        TestEnv.Prepare()
    End Sub

    <Fact>
    Public Sub SettingSavedAndLoadedAgain()
        ' The first Load creates Setting.Instance before its fields are set. The second Load must
        ' replace it (NotSame), so the checks below read what came back from the file and not what
        ' is in memory.
        Setting.Load()
        Dim s As Setting = Setting.Instance
        s.SeikyuAnnaiStr = "一行目" & vbCrLf & "二行目"
        s.SeikyuOkurijoMemoStr = "備考" & vbCrLf
        s.ZeiKbn = ZeiKbn.Uchi
        s.ZeiMarumeKbn = MarumeKbn.Kiriage
        s.KinMarumeKbn = MarumeKbn.Kirisute
        ' Two places for the unit price must come back as the format "#,##0.00" read through
        ' FormatStrTanka.
        s.DecPlacesTanka = 2
        s.ZeiChangeDate = #4/1/2014#
        s.NewZeiritsu = 8D
        ' ColorPatternList is filled only by Load. Index 1 is used so that a pattern other than
        ' the first is round-tripped.
        Dim colors As New ColorPattern.ColorPatternList
        colors.Load()
        s.BodyColor = colors(1)
        Setting.Save()

        Setting.Load()
        Dim r As Setting = Setting.Instance
        Assert.NotSame(s, r)
        Assert.Equal("一行目" & vbCrLf & "二行目", r.SeikyuAnnaiStr)
        Assert.Equal("備考" & vbCrLf, r.SeikyuOkurijoMemoStr)
        Assert.True(r.ZeiKbn = ZeiKbn.Uchi)
        Assert.Equal("内税", r.ZeiKbn.Name)
        Assert.True(r.ZeiMarumeKbn = MarumeKbn.Kiriage)
        Assert.True(r.KinMarumeKbn = MarumeKbn.Kirisute)
        Assert.Equal("#,##0.00", r.FormatStrTanka)
        Assert.Equal(#4/1/2014#, r.ZeiChangeDate)
        Assert.Equal(8D, r.NewZeiritsu)
        Assert.Equal(colors(1).PtnCd, r.BodyColor.PtnCd)
        ' Colors are compared through ToArgb, because Color equality also compares how the color
        ' was made, not only its value.
        Assert.Equal(colors(1).HeaderBackColor.ToArgb, r.BodyColor.HeaderBackColor.ToArgb)
        File.Delete(Setting.XMLPATH)
    End Sub

    <Fact>
    Public Sub FirstStartHasDefaults()
        ' With no file, Load must still give non-null texts, tax kind and body color, and Save
        ' must then create the file.
        File.Delete(Setting.XMLPATH)
        Setting.Load()
        Dim s As Setting = Setting.Instance
        Assert.NotNull(s.SeikyuAnnaiStr)
        Assert.NotNull(s.SeikyuOkurijoAnnaiStr)
        Assert.NotNull(s.SeikyuOkurijoMemoStr)
        Assert.NotNull(s.ZeiKbn)
        Assert.NotNull(s.BodyColor)
        Setting.Save()
        Assert.True(Setting.IsExistFile())
        File.Delete(Setting.XMLPATH)
    End Sub

    <Fact>
    Public Sub ColorPatternListLoads()
        Dim colors As New ColorPattern.ColorPatternList
        colors.Load()
        ' At least two patterns are needed, since the settings test uses index 1. The first has
        ' code 1, a name, and distinct header and alternate colors.
        Assert.True(colors.Count >= 2)
        Assert.Equal(1, colors(0).PtnCd)
        Assert.False(String.IsNullOrEmpty(colors(0).PtnNm))
        Assert.NotEqual(colors(0).HeaderBackColor, colors(0).AlternateBackColor)
    End Sub

    <Fact>
    Public Sub RoundingRulesWithNegativeAmounts()
        ' Rounding is symmetric about zero. ToRound takes a half away from zero (-123.5 gives
        ' -124), ToRoundDown goes toward zero (-123.9 gives -123), and ToRoundUp goes away from
        ' zero (-123.1 gives -124). The second argument is the number of decimals kept: 1.231
        ' rounds up to 1.24.
        Assert.Equal(124D, Number.ToRound(123.5D, 0))
        Assert.Equal(-124D, Number.ToRound(-123.5D, 0))
        Assert.Equal(-123D, Number.ToRound(-123.4D, 0))
        Assert.Equal(123D, Number.ToRoundDown(123.9D, 0))
        Assert.Equal(-123D, Number.ToRoundDown(-123.9D, 0))
        Assert.Equal(124D, Number.ToRoundUp(123.1D, 0))
        Assert.Equal(-124D, Number.ToRoundUp(-123.1D, 0))
        Assert.Equal(1.24D, Number.ToRoundUp(1.231D, 2))
        Assert.Equal(-1.23D, Number.ToRoundDown(-1.239D, 2))
        Assert.Equal(5D, Number.ToRoundUp(5D, 0))
    End Sub

    <Fact>
    Public Sub KanaFilterPicksCustomersOfTheRow()
        Dim table As New DataTable
        table.Columns.Add("TokKana", GetType(String))
        For Each kana As String In New String() {"あおやま", "サクラ", "がっこう", "カメラ", "ｶﾀﾞﾔ", "わかば", "ヲ", "ABC", "", Nothing}
            ' Nothing is stored as DBNull.Value, so the last row holds a database null.
            table.Rows.Add(If(kana, CObj(DBNull.Value)))
        Next
        ' pick runs the filter for one kana row and joins the matched values in table order.
        Dim pick = Function(t As Character.KanaSearchType) String.Join(",", table.Select(Character.KanaSearchFilterString("TokKana", t, Character.KanaSearchDataType.DataTable)).Select(Function(r) r("TokKana").ToString()))
        ' A Nothing search type gives an empty filter, and Select with it returns all ten rows,
        ' nulls included.
        Assert.Equal("", Character.KanaSearchFilterString("TokKana", Nothing, Character.KanaSearchDataType.DataTable))
        Assert.Equal(10, table.Select(Character.KanaSearchFilterString("TokKana", Nothing, Character.KanaSearchDataType.DataTable)).Length)
        Assert.Equal("あおやま", pick(Character.KanaSearchType.A))
        Assert.Equal("サクラ", pick(Character.KanaSearchType.Sa))
        ' The Ka row matches hiragana, katakana and half-width katakana, and voiced forms too.
        Assert.Equal("がっこう,カメラ,ｶﾀﾞﾔ", pick(Character.KanaSearchType.Ka))
        Assert.Equal("わかば,ヲ", pick(Character.KanaSearchType.Wa))
        ' Other collects rows that match no kana row: the Latin word, the empty string and the
        ' null, which ToString shows as empty.
        Assert.Equal("ABC,,", pick(Character.KanaSearchType.Other))
    End Sub

    <Fact>
    Public Sub ConstantItemXmlAndEquality()
        ' The item serializes as its code, 3. Deserializing makes a new object that = and Equals
        ' still treat as Shishagonyu.
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(MarumeKbn))
        Dim sw As New StringWriter
        serializer.Serialize(sw, MarumeKbn.Shishagonyu)
        Assert.Contains(">3<", sw.ToString())
        Dim back As MarumeKbn = DirectCast(serializer.Deserialize(New StringReader(sw.ToString())), MarumeKbn)
        Assert.NotSame(MarumeKbn.Shishagonyu, back)
        Assert.Equal("四捨五入", back.Name)
        Assert.True(back = MarumeKbn.Shishagonyu)
        Assert.Equal(MarumeKbn.Shishagonyu, back)
        ' = holds between a ZeiKbn and a MarumeKbn item here, while Equals does not, so Equals is
        ' the check to use where the kind matters.
        Assert.True(ZeiKbn.Nashi = MarumeKbn.Kirisute)
        Assert.False(ZeiKbn.Nashi.Equals(MarumeKbn.Kirisute))
        ' GetItem returns the shared instance by code or by name, and Nothing for an unknown code
        ' such as 9.
        Assert.Same(ZeiKbn.Soto, ZeiKbn.Items.GetItem(2))
        Assert.Same(ZeiKbn.Uchi, ZeiKbn.Items.GetItem("内税"))
        Assert.Null(ZeiKbn.Items.GetItem(9))
        ' Writing into the copy leaves ZeiKbn.Items unchanged.
        Dim copy As ConstantItemCollection(Of ZeiKbn) = ZeiKbn.Items.Copy()
        copy(0) = ZeiKbn.Soto
        Assert.Same(ZeiKbn.Nashi, ZeiKbn.Items(0))
    End Sub

End Class
