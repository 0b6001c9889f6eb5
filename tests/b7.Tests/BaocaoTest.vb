Public Class BaocaoTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub ShowsTheSumsAndTheLevel()
        CSDL.Chay(CSDL.Data, "insert into tdata1 (dv, d1) values ('50', 3), ('51', 4)")
        ' The d1 values 3 and 4 from units 50 and 51 add up to 7 in row 1, which the viewer prints
        ' as "1", tab, "7".
        tbaocao("tdata1", 1, _struongp1)
        _bang = "tdata1"
        Dim f As New baocao
        f.Show()
        Dim dong As String() = f.ReportViewer1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal("bcchuan.rdlc", dong(0))
        Assert.Contains("capbaocao: cấp tỉnh", dong)
        Assert.Contains("1" & vbTab & "7", dong)
        f.Dispose()
    End Sub
End Class
