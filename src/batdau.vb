Imports System.Data.OleDb

''' <summary>
''' Sets up the program's paths and shows the heading details from the thongtin table of chung.mdb
''' for editing. Load builds the program folder and both connection strings that every other
''' database call uses, then fills the boxes from thongtin. Agree writes the eight values back,
''' copies them into the shared strings used by the report and the main form, and closes. Exit ends
''' the whole program.
''' </summary>
Public Class batdau

    Private Sub batdau_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim con As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        ' These three values must be set before any other form reads a database; data.mdb is taken
        ' from the b subfolder for _bieu, for example b07.
        _thumuc = Application.StartupPath
        _fchung = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\chung.mdb"
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\b" & _bieu & "\data.mdb"
        con.ConnectionString = _fchung
        da = New OleDbDataAdapter("select * from thongtin", con)
        da.Fill(dt)
        da.Dispose()
        ' Only the first row of thongtin is read, so the table must hold at least one row.
        Tcoquan.Text = dt.Rows(0).Item("coquan").ToString
        Ttendonvi.Text = dt.Rows(0).Item("tendonvi").ToString
        Tdiadanh.Text = dt.Rows(0).Item("diadanh").ToString
        Ttgthongke.Text = dt.Rows(0).Item("tgthongke").ToString
        Tlapbieu.Text = dt.Rows(0).Item("lapbieu").ToString
        Tlanhdao.Text = dt.Rows(0).Item("lanhdao").ToString
        Ttlapbieu.Text = dt.Rows(0).Item("tlapbieu").ToString
        Ttlanhdao.Text = dt.Rows(0).Item("tlanhdao").ToString
    End Sub

    Private Sub bdongy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bdongy.Click
        Dim con As New OleDbConnection
        Dim cm As OleDbCommand
        con.ConnectionString = _fchung
        con.Open()
        ' With no where clause, every row of thongtin gets these values. The ? placeholders are
        ' bound by position, so the parameters follow the column order here.
        cm = New OleDbCommand("update thongtin set coquan=?, tendonvi=?, diadanh=?, tgthongke=?, lapbieu=?, lanhdao=?, tlapbieu=?, tlanhdao=?", con)
        cm.Parameters.AddWithValue("@coquan", Tcoquan.Text)
        cm.Parameters.AddWithValue("@tendonvi", Ttendonvi.Text)
        cm.Parameters.AddWithValue("@diadanh", Tdiadanh.Text)
        cm.Parameters.AddWithValue("@tgthongke", Ttgthongke.Text)
        cm.Parameters.AddWithValue("@lapbieu", Tlapbieu.Text)
        cm.Parameters.AddWithValue("@lanhdao", Tlanhdao.Text)
        cm.Parameters.AddWithValue("@tlapbieu", Ttlapbieu.Text)
        cm.Parameters.AddWithValue("@tlanhdao", Ttlanhdao.Text)
        cm.ExecuteNonQuery()
        cm.Dispose()
        con.Close()
        ' The shared strings change only after the save has run, so the report shows what was
        ' stored.
        _xcoquan = Tcoquan.Text
        _xtendonvi = Ttendonvi.Text
        _xdiadanh = Tdiadanh.Text
        _tgthongke = Ttgthongke.Text
        _lapbieu2 = Tlapbieu.Text
        _lanhdao2 = Tlanhdao.Text
        _tlapbieu2 = Ttlapbieu.Text
        _tlanhdao2 = Ttlanhdao.Text
        ' The main form's heading labels are set directly so they show the new values at once.
        Chinh.Lcoquan.Text = _xcoquan & " " & _xtendonvi
        Chinh.Lky.Text = _tgthongke
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        End
    End Sub
End Class
