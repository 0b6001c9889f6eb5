Imports System.ComponentModel

' The record forms fnhap1, fnhap2 and ftrai keep their place and their connection alike; each case
' runs through the named buttons of all three, on the table that the form opens.
Public Class BanGhiTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    Private Shared Function Mo(ByVal bang As String) As Form
        _bang = bang
        Dim f As Form = If(bang = "traigiam", New ftrai, If(bang = "tdata2", CType(New fnhap2, Form), New fnhap1))
        f.Show()
        Return f
    End Function

    Private Shared Sub Bam(ByVal f As Form, ByVal nut As String)
        CType(f.Controls.Find(nut, True)(0), Button).PerformClick()
    End Sub

    ' A new, a found, a grid-picked record (the grid sorted), and the first after a delete each
    ' become the current record, from which the next update or move starts.
    <Theory>
    <InlineData("tdata1")>
    <InlineData("tdata2")>
    <InlineData("traigiam")>
    Public Sub TheShownRecordIsTheCurrentOne(ByVal bang As String)
        CSDL.Chay(CSDL.Data, "insert into " & bang & " (dv) values ('A'), ('B'), ('C')")
        Dim f As Form = Mo(bang)
        Dim dv As Control = f.Controls("dv")
        Bam(f, "Bthem")
        dv.Text = "D"
        Bam(f, "Bghi")
        Bam(f, "Bghi")
        Assert.Equal("D", dv.Text)

        HopThoai.Dong(Sub() Bam(f, "Btim"), "B")
        Bam(f, "Bghi")
        Assert.Equal("B", dv.Text)

        ' Focus leaves dv for the grid, and dv's check of the unit code answers in a message box.
        HopThoai.Dong(Sub() Bam(f, "Bshowdata"))
        Dim luoi As DataGridView = CType(f.Controls.Find("dluoi", True)(0), DataGridView)
        luoi.Sort(luoi.Columns("dv"), ListSortDirection.Descending)
        luoi.CurrentCell = luoi.Rows(0).Cells("dv")
        Bam(f, "bthungt")
        Assert.Equal("D", dv.Text)

        HopThoai.Dong(Sub() Bam(f, "Bxoa"))
        HopThoai.Dong(Sub() Bam(f, "Forward"))
        Assert.Equal("B", dv.Text)
        f.Dispose()
    End Sub

    ' A save that the database refuses leaves the connection closed, so the next save goes through.
    <Theory>
    <InlineData("tdata1")>
    <InlineData("tdata2")>
    <InlineData("traigiam")>
    Public Sub ARefusedSaveClosesTheConnection(ByVal bang As String)
        Dim f As Form = Mo(bang)
        CSDL.Chay(CSDL.Data, "create trigger chan before insert on " & bang & " begin select raise(abort, 'chan'); end")
        f.Controls("dv").Text = "A"
        Assert.ThrowsAny(Of Exception)(Sub() Bam(f, "Bghi"))
        CSDL.Chay(CSDL.Data, "drop trigger chan")
        Bam(f, "Bghi")
        Assert.Equal(1, CSDL.Doc(CSDL.Data, "select * from " & bang).Rows.Count)
        f.Dispose()
    End Sub
End Class
