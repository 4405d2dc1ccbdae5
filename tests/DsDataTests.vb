Imports KantanSeikyusho

''' <summary>
''' Tests of the typed DsData dataset: its XML round trip, relations, default company lookup and
''' header key.
''' </summary>
Public Class DsDataTests

    ''' <summary>
    ''' The header key is the pair of kind and number, so adding a second header with the same
    ''' number throws ConstraintException.
    ''' </summary>
    Private Shared Function NewHed(ds As DsData, cd As Integer, tokCd As Integer, jishaCd As Integer) As DsData.SeikyuHedRow
        Dim hed As DsData.SeikyuHedRow = ds.SeikyuHed.NewSeikyuHedRow()
        hed.BunshoKbn = 1
        hed.BunshoCd = cd
        hed.TokCd = tokCd
        hed.JishaCd = jishaCd
        ds.SeikyuHed.AddSeikyuHedRow(hed)
        Return hed
    End Function

    <Fact>
    Public Sub DataXmlWrittenAndReadBack()
        Dim ds As New DsData
        Dim tok As DsData.TokRow = ds.Tok.NewTokRow()
        tok.TokCd = 1
        tok.TokNm1 = "山田商店"
        ds.Tok.AddTokRow(tok)
        ' Header 5 points at customer 1, which exists, and at company 2, which has no row;
        ' GetJishaRow below therefore returns Nothing.
        Dim hed As DsData.SeikyuHedRow = NewHed(ds, 5, 1, 2)
        hed.BunshoDate = #3/31/2014#
        hed.AnnaiStr = "一行目" & vbLf & "二行目"
        hed.ZeiKin = 80.5D
        For gyo As Integer = 1 To 2
            Dim body As DsData.SeikyuBodyRow = ds.SeikyuBody.NewSeikyuBodyRow()
            body.BunshoKbn = 1
            body.BunshoCd = 5
            body.GyoNo = gyo
            body.HinNm = "品" & gyo
            If gyo = 1 Then
                body.MeiSuu = 1.5D
                body.MeiTanka = 1000.25D
                body.MeiKin = 1500D
            End If
            ds.SeikyuBody.AddSeikyuBodyRow(body)
        Next
        Dim file As String = Path.GetTempFileName()
        ds.WriteXml(file)

        Dim back As New DsData
        ' Constraints are off while reading so rows can be loaded in any order. Turning them back
        ' on checks the loaded rows as a whole.
        back.EnforceConstraints = False
        back.ReadXml(file)
        back.EnforceConstraints = True
        IO.File.Delete(file)
        Dim h As DsData.SeikyuHedRow = back.SeikyuHed.FindByBunshoKbnBunshoCd(1, 5)
        Assert.Equal(#3/31/2014#, h.BunshoDate)
        Assert.Equal(80.5D, h.ZeiKin)
        Assert.Equal("一行目" & vbLf & "二行目", h.AnnaiStr)
        Assert.Equal("山田商店", h.GetTokRow().TokNm1)
        Assert.Null(h.GetJishaRow())
        Dim lines As DsData.SeikyuBodyRow() = h.GetSeikyuBodyRows()
        Assert.Equal(2, lines.Length)
        Dim first As DsData.SeikyuBodyRow = back.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 5, 1)
        Assert.Equal(1000.25D, first.MeiTanka)
        Assert.Equal(1.5D, first.MeiSuu)
        Dim second As DsData.SeikyuBodyRow = back.SeikyuBody.FindByBunshoKbnBunshoCdGyoNo(1, 5, 2)
        ' The second line never had an amount or quantity set, so both read back as null. MeiTani
        ' was never set either, yet it reads as an empty string rather than null.
        Assert.True(second.IsMeiKinNull())
        Assert.True(second.IsMeiSuuNull())
        Assert.Equal("", second.MeiTani)
        ' The relation also works from the customer's side: customer 1 reaches exactly its one
        ' header.
        Assert.Single(back.Tok.FindByTokCd(1).GetSeikyuHedRows())
    End Sub

    <Fact>
    Public Sub FindDefaultJishaCdWithAndWithoutDefault()
        Dim ds As New DsData
        ' The result is -1 both for an empty table and when no row has DefaultFlg set. Otherwise
        ' it is the code of the flagged row, here 2.
        Assert.Equal(-1, ds.Jisha.FindDefaultJishaCd())
        For cd As Integer = 1 To 2
            Dim j As DsData.JishaRow = ds.Jisha.NewJishaRow()
            j.JishaCd = cd
            j.DefaultFlg = False
            ds.Jisha.AddJishaRow(j)
        Next
        Assert.Equal(-1, ds.Jisha.FindDefaultJishaCd())
        ds.Jisha.FindByJishaCd(2).DefaultFlg = True
        Assert.Equal(2, ds.Jisha.FindDefaultJishaCd())
    End Sub

    <Fact>
    Public Sub UnsavedRowAndKeys()
        Dim ds As New DsData
        Dim temp As DsData.SeikyuHedRow = ds.SeikyuHed.NewSeikyuHedRow()
        ' All -1 is how the main form holds an invoice not yet saved. That row still counts in
        ' Max(BunshoCd): alone it gives -1, and once invoice 7 is added the result is 7.
        temp.BunshoKbn = -1
        temp.BunshoCd = -1
        temp.TokCd = -1
        temp.JishaCd = -1
        ds.SeikyuHed.AddSeikyuHedRow(temp)
        Assert.Equal(-1, CInt(ds.SeikyuHed.Compute("Max(BunshoCd)", Nothing)))
        NewHed(ds, 7, 1, 1)
        Assert.Equal(7, CInt(ds.SeikyuHed.Compute("Max(BunshoCd)", Nothing)))
        ' Number 7 is refused even with other customer and company codes, since only kind and
        ' number form the key.
        Assert.Throws(Of ConstraintException)(Sub() NewHed(ds, 7, 2, 2))
    End Sub

End Class
