''' <summary>
''' Drives fnhap1 on tdata1: Ghi inserts a row and then updates the same row, and Xóa deletes it. A
''' second case checks that tracuu filters units by the caller's table.
''' </summary>
Public Class Fnhap1Test
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub SavesUpdatesAndDeletesARecord()
        _bang = "tdata1"
        Dim f As New fnhap1
        f.Show()
        f.dv.Text = "50"
        ' Typing the unit code fills the name label at once, from the dv table of the common
        ' database.
        Assert.Equal("Phòng 1 - VKSND tỉnh", f.Ltendv.Text)
        f.TextBox1.Text = "7"
        f.TextBox167.Text = "9"
        f.Bghi.PerformClick()
        Dim dt As DataTable = CSDL.Doc(CSDL.Data, "select * from tdata1")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("50", dt.Rows(0)("dv"))
        Assert.Equal(7D, CDec(dt.Rows(0)("d1")))
        ' Boxes left empty are stored as 0. TextBox1 maps to d1 and TextBox167 to d167.
        Assert.Equal(0D, CDec(dt.Rows(0)("d2")))
        Assert.Equal(9D, CDec(dt.Rows(0)("d167")))
        ' After the insert, Tid shows the new row's id, so the next Ghi updates this row instead
        ' of adding another; the count stays at 1.
        Assert.Equal(dt.Rows(0)("id").ToString, f.Tid.Text)

        f.TextBox120.Text = "5"
        f.TextBox121.Text = "6"
        f.TextBox1.Text = ""
        f.Bghi.PerformClick()
        dt = CSDL.Doc(CSDL.Data, "select * from tdata1")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(5D, CDec(dt.Rows(0)("d120")))
        Assert.Equal(6D, CDec(dt.Rows(0)("d121")))
        ' Clearing TextBox1 writes 0 to d1, while d167 keeps its 9.
        Assert.Equal(0D, CDec(dt.Rows(0)("d1")))
        Assert.Equal(9D, CDec(dt.Rows(0)("d167")))

        HopThoai.Dong(Sub() f.Bxoa.PerformClick())
        Assert.Equal(0, CSDL.Doc(CSDL.Data, "select * from tdata1").Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TracuuListsTheCallersUnitsAndReturnsTheChosenOne()
        ' "hdata1" does not start with "t", so tracuu lists only codes below 50.
        _bang = "hdata1"
        Dim f As New tracuu
        f.Show()
        Assert.Equal(2, f.dluoi.Rows.Count)
        f.dluoi.CurrentCell = f.dluoi.Rows(1).Cells(0)
        f.bchon.PerformClick()
        Assert.Equal("02", _xgiatri)
        Assert.Equal("VKSND huyện Đông", _xten)
    End Sub
End Class
