''' <summary>
''' Checks fnhap2, the entry form for tdata2, whose boxes map to fields d168 through d408.
''' </summary>
Public Class Fnhap2Test
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub SavesAndUpdatesPartTwo()
        _bang = "tdata2"
        Dim f As New fnhap2
        f.Show()
        ' Box n stands for field d(167+n): Label1 is d168 and Label241 is d408.
        Assert.Equal("D168", f.Label1.Text)
        Assert.Equal("D408", f.Label241.Text)
        f.dv.Text = "51"
        f.TextBox1.Text = "4"
        f.TextBox241.Text = "8"
        f.Bghi.PerformClick()
        Dim dt As DataTable = CSDL.Doc(CSDL.Data, "select * from tdata2")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("51", dt.Rows(0)("dv"))
        Assert.Equal(4D, CDec(dt.Rows(0)("d168")))
        Assert.Equal(0D, CDec(dt.Rows(0)("d200")))
        Assert.Equal(8D, CDec(dt.Rows(0)("d408")))

        f.TextBox241.Text = "3"
        ' The second save updates the single row: d408 becomes 3 and d168 keeps its 4.
        f.Bghi.PerformClick()
        dt = CSDL.Doc(CSDL.Data, "select * from tdata2")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(3D, CDec(dt.Rows(0)("d408")))
        Assert.Equal(4D, CDec(dt.Rows(0)("d168")))
        f.Dispose()
    End Sub
End Class
