''' <summary>
''' kiemtra lists each unit of _bang whose row breaks a rule in _bquitac, together with the rule's
''' stt. Each rule is an expression over the d fields.
''' </summary>
Public Class KiemtraTest
    Public Sub New()
        CSDL.Tao()
        CSDL.Chay(CSDL.Chung, "insert into quitac07p1 (stt, bieuthuc, thongbao) values (1, 'd1>=d2+d3', 'd1 nhỏ hơn d2+d3'), (2, 'd4<=d1', 'd4 lớn hơn d1')")
        ' Unit 01 passes, since 5>=2+3 and 1<=5. Unit 02 breaks rule 2, since 6<=4 is false. Unit
        ' 03, all zeros, passes both rules.
        CSDL.Chay(CSDL.Data, "insert into hdata1 (dv, d1, d2, d3, d4) values ('01', 5, 2, 3, 1), ('02', 4, 1, 1, 6), ('03', 0, 0, 0, 0)")
        _bang = "hdata1"
        _bquitac = "quitac07p1"
    End Sub

    <Fact>
    Public Sub ListsTheUnitThatBreaksARule()
        Dim f As New kiemtra
        f.Show()
        Assert.Equal(1, f.dluoi.Rows.Count)
        Assert.Equal("02", f.dluoi.Rows(0).Cells("dv").Value)
        Assert.Equal("VKSND huyện Đông", f.dluoi.Rows(0).Cells("ten").Value)
        Assert.Equal("2", f.dluoi.Rows(0).Cells("stt").Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ListsNoneWhenEveryRowMeetsTheRules()
        ' With d4 at 0, unit 02 meets rule 2 as well, so no unit is listed.
        CSDL.Chay(CSDL.Data, "update hdata1 set d4=0")
        Dim f As New kiemtra
        f.Show()
        Assert.Equal(0, f.dluoi.Rows.Count)
        Assert.Equal("Không có đơn vị nào sai quy tắc kiểm tra.", f.Lketqua.Text)
        f.Dispose()
    End Sub
End Class
