''' <summary>
''' Checks that ftrai inserts a traigiam row and then updates it, and that kttrai lists one field
''' per prison with names and a total.
''' </summary>
Public Class TraiTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub FtraiSavesAndUpdatesAPrison()
        _bang = "traigiam"
        Dim f As New ftrai
        f.Show()
        f.dv.Text = "T1"
        ' Typing the prison code fills the name label at once.
        Assert.Equal("Trại giam số 1", f.Ltendv.Text)
        f.TextBox1.Text = "6"
        f.TextBox39.Text = "2"
        f.Bghi.PerformClick()
        Dim dt As DataTable = CSDL.Doc(CSDL.Data, "select * from traigiam")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(6D, CDec(dt.Rows(0)("d289")))
        Assert.Equal(2D, CDec(dt.Rows(0)("d371")))
        ' On this form, TextBox1 stores to d289 and TextBox39 to d371. Fields left empty, such as
        ' d408, are stored as 0.
        Assert.Equal(0D, CDec(dt.Rows(0)("d408")))
        f.TextBox39.Text = "5"
        f.Bghi.PerformClick()
        dt = CSDL.Doc(CSDL.Data, "select * from traigiam")
        ' The second save updates the single row instead of inserting another.
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(5D, CDec(dt.Rows(0)("d371")))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub KttraiListsOneFieldWithNamesAndTotal()
        CSDL.Chay(CSDL.Data, "insert into traigiam (dv, d300) values ('T1', 4), ('T2', 7)")
        Dim f As New kttrai
        f.Show()
        f.Tso.Text = "300"
        f.bxem.PerformClick()
        Assert.Equal(2, f.dluoi.Rows.Count)
        Assert.Equal("Trại giam số 2", f.dluoi.Rows(1).Cells("ten").Value)
        Assert.Equal(7D, CDec(f.dluoi.Rows(1).Cells("sl").Value))
        ' Field 300 totals 4 from T1 and 7 from T2, which gives 11. Row 1 is T2, shown with its
        ' name and its own 7.
        Assert.Equal("Tổng cộng: 11", f.Ltong.Text)
        f.Dispose()
    End Sub
End Class
