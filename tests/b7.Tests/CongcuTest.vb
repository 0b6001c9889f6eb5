''' <summary>
''' Checks the import form nhandulieu and the backup form saoluu against the fresh temp databases.
''' </summary>
Public Class CongcuTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub NhandulieuReplacesAndAddsUnits()
        CSDL.Chay(CSDL.Data, "insert into tdata1 (dv, d1) values ('50', 1), ('51', 2)")
        Dim nhan As String = _thumuc & "/nhan.mdb"
        File.Copy(CSDL.Data, nhan)
        ' The file to import holds unit 51 with d1 8 and prison T1 with d300 5, while unit 50
        ' exists only in the target.
        CSDL.Chay(nhan, "delete from tdata1; insert into tdata1 (dv, d1) values ('51', 8); insert into traigiam (dv, d300) values ('T1', 5)")
        Dim f As New nhandulieu
        f.Show()
        f.Ttep.Text = nhan
        f.bnhan.PerformClick()
        ' Two records arrive, the 51 row and the T1 row. Unit 51 is replaced rather than doubled,
        ' so the count stays at 2, and unit 50 keeps its 1.
        Assert.Equal("Đã nhận 2 bản ghi.", f.Lketqua.Text)
        Dim dt As DataTable = CSDL.Doc(CSDL.Data, "select dv, d1 from tdata1 order by dv")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(1D, CDec(dt.Rows(0)("d1")))
        Assert.Equal(8D, CDec(dt.Rows(1)("d1")))
        Assert.Equal(5D, CDec(CSDL.Doc(CSDL.Data, "select d300 from traigiam where dv='T1'").Rows(0)(0)))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SaoluuCopiesBothDatabases()
        Dim dich As String = _thumuc & "/saoluu"
        ' The expected backup names end in today's date, in yyyyMMdd form.
        Dim ngay As String = Date.Now.ToString("yyyyMMdd")
        Dim f As New saoluu
        f.Show()
        f.Tthumuc.Text = dich
        f.bsaoluu.PerformClick()
        ' Comparing whole byte arrays proves the backups are exact copies of both databases.
        Assert.Equal(File.ReadAllBytes(CSDL.Data), File.ReadAllBytes(dich & "/data" & ngay & ".mdb"))
        Assert.Equal(File.ReadAllBytes(CSDL.Chung), File.ReadAllBytes(dich & "/chung" & ngay & ".mdb"))
        f.Dispose()
    End Sub
End Class
