''' <summary>
''' Calls the shared routines directly against the temp databases: tbaocao sums unit rows into
''' nen07, tbctrai fills nen07trai for one prison or all, cong2cap merges levels into a two-level
''' table, and htracuu looks up a filtered name.
''' </summary>
Public Class Module1Test
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub TbaocaoSumsUnitsAndKeepsOtherRows()
        CSDL.Chay(CSDL.Data, "insert into tdata1 (dv, d1, d2, d167) values ('50', 3, 4, 1), ('51', 5, 0, 2);" &
                  "insert into tdata2 (dv, d168) values ('50', 9)")
        CSDL.Chay(CSDL.Chung, "insert into nen07 (stt, sl) values (1, 99), (400, 7)")
        ' Rows stt 1 to _struongp1 are rewritten with sums over tdata1: stt 1 goes from 99 to
        ' 3+5=8, stt 2 to 4+0=4, and stt 167 to 1+2=3. Row 400 lies outside that range and keeps
        ' its 7, and tdata2 does not enter these sums.
        tbaocao("tdata1", 1, _struongp1)
        Dim dt As DataTable = CSDL.Doc(CSDL.Chung, "select stt, sl from nen07 order by stt")
        ' The row count is one per field plus the kept stt 400; ordered by stt, Rows(166) is field
        ' 167.
        Assert.Equal(_struongp1 + 1, dt.Rows.Count)
        Assert.Equal(8D, CDec(dt.Rows(0)("sl")))
        Assert.Equal(4D, CDec(dt.Rows(1)("sl")))
        Assert.Equal(0D, CDec(dt.Rows(2)("sl")))
        Assert.Equal(3D, CDec(dt.Rows(166)("sl")))
        Assert.Equal(400L, CLng(dt.Rows(167)("stt")))
        Assert.Equal(7D, CDec(dt.Rows(167)("sl")))
    End Sub

    <Fact>
    Public Sub TbctraiTakesOnePrisonOrAll()
        CSDL.Chay(CSDL.Data, "insert into traigiam (dv, d289, d408) values ('T1', 2, 5), ('T2', 3, 1)")
        tbctrai("traigiam", _trai1, _trai2, "T2")
        ' The two calls fill both field ranges for prison T2 alone, which gives d289 = 3 and d408
        ' = 1.
        tbctrai("traigiam", _trai3, _trai4, "T2")
        Assert.Equal(3D, CDec(CSDL.Doc(CSDL.Chung, "select sl from nen07trai where stt=289").Rows(0)(0)))
        Assert.Equal(1D, CDec(CSDL.Doc(CSDL.Chung, "select sl from nen07trai where stt=408").Rows(0)(0)))
        ' An empty prison code sums every prison: 2+3 gives 5 for field 289.
        tbctrai("traigiam", _trai1, _trai2, "")
        Assert.Equal(5D, CDec(CSDL.Doc(CSDL.Chung, "select sl from nen07trai where stt=289").Rows(0)(0)))
        ' nen07trai ends with exactly one row per field across the two ranges, with none left
        ' over.
        Assert.Equal(_trai2 - _trai1 + 1 + _trai4 - _trai3 + 1, CSDL.Doc(CSDL.Chung, "select * from nen07trai").Rows.Count)
    End Sub

    <Fact>
    Public Sub Cong2capCopiesWithAndWithoutThirdTableWithoutDoubling()
        CSDL.Chay(CSDL.Data, "insert into tdata2 (dv, d168) values ('50', 1); insert into hdata2 (dv, d168) values ('01', 2);" &
                  "insert into traigiam (dv, d168, d408) values ('T1', 4, 6)")
        cong2cap("haicap2", "tdata2", "hdata2", "traigiam")
        ' A second call leaves 3 rows, not 6, so cong2cap rebuilds haicap2 instead of appending.
        ' T1 comes in as a third unit row.
        cong2cap("haicap2", "tdata2", "hdata2", "traigiam")
        Dim dt As DataTable = CSDL.Doc(CSDL.Data, "select dv, d168, d408 from haicap2 order by dv")
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal("T1", dt.Rows(2)("dv"))
        Assert.Equal(6D, CDec(dt.Rows(2)("d408")))
        cong2cap("haicap2", "tdata2", "hdata2", "")
        ' Without the third table, the T1 row is gone and d168 sums to 1+2=3.
        Assert.Equal(3D, CDec(CSDL.Doc(CSDL.Data, "select count(*), sum(d168) from haicap2").Rows(0)(1)))
    End Sub

    <Fact>
    Public Sub HtracuuFiltersProvincialUnits()
        ' The filter admits codes of 50 or more, so "50" finds its name and "01" returns an empty
        ' string.
        Assert.Equal("Phòng 1 - VKSND tỉnh", htracuu("50", _fchung, "dv", "val(dv.ma)>=50"))
        Assert.Equal("", htracuu("01", _fchung, "dv", "val(dv.ma)>=50"))
    End Sub
End Class
