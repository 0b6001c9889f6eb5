''' <summary>
''' The constructor merges each part's provincial and district tables into haicap1 and haicap2
''' through cong2cap, which khaithac and donvibc then read.
''' </summary>
Public Class HaiCapTest
    Public Sub New()
        CSDL.Tao()
        CSDL.Chay(CSDL.Data, "insert into tdata1 (dv, d5) values ('50', 2); insert into hdata1 (dv, d5) values ('01', 3);" &
                  "insert into tdata2 (dv, d200) values ('50', 1); insert into hdata2 (dv, d200) values ('02', 9)")
        ' The empty fourth argument means no third table is merged.
        cong2cap("haicap1", "tdata1", "hdata1", "")
        cong2cap("haicap2", "tdata2", "hdata2", "")
    End Sub

    <Fact>
    Public Sub KhaithacListsPartOneAndPartTwoFields()
        Dim f As New khaithac
        f.Show()
        f.Tso.Text = "5"
        f.bxem.PerformClick()
        Assert.Equal(2, f.dluoi.Rows.Count)
        Assert.Equal("VKSND thành phố", f.dluoi.Rows(0).Cells("ten").Value)
        ' Field 5 totals 2 from unit 50 and 3 from unit 01, which gives 5.
        Assert.Equal("Tổng cộng: 5", f.Ltong.Text)
        f.Tso.Text = "200"
        f.bxem.PerformClick()
        Assert.Equal("02", f.dluoi.Rows(0).Cells("dv").Value)
        ' Field 200 totals 1 from unit 50 and 9 from unit 02, which gives 10.
        Assert.Equal("Tổng cộng: 10", f.Ltong.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DonvibcListsUnitsOfEitherPart()
        Dim f As New donvibc
        f.Show()
        ' There are three distinct units across both parts: 50, 01 and 02.
        Assert.Equal(3, f.dluoi.Rows.Count)
        Assert.Equal("02", f.dluoi.Rows(1).Cells("dv").Value)
        Assert.Equal("VKSND huyện Đông", f.dluoi.Rows(1).Cells("ten").Value)
        f.Dispose()
    End Sub
End Class
