Imports System.Reflection

Public Class BatdauTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub DongyStoresTheFieldsAndSetsTheGlobals()
        ' Load reads the databases beside the program, so the fields are typed here and Đồng ý is
        ' clicked through the button's own Click event.
        Dim f As New batdau
        f.Tcoquan.Text = "VKSND"
        f.Ttendonvi.Text = "tỉnh Bắc"
        f.Ttgthongke.Text = "Năm 2020"
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.bdongy, {EventArgs.Empty})
        Assert.Equal("tỉnh Bắc", CSDL.Doc(CSDL.Chung, "select tendonvi from thongtin").Rows(0)(0))
        Assert.Equal("Năm 2020", _tgthongke)
        Assert.Equal("VKSND tỉnh Bắc", Global.b7.My.MyProject.Forms.Chinh.Lcoquan.Text)
        f.Dispose()
    End Sub
End Class
