Public Class donvibc

    Private Sub donvibc_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' A unit is listed once, whether it reported part I, part II or both.
        dluoi.DataSource = dsdonvi("select dv, '' as ten from haicap1 union select dv, '' from haicap2 order by dv", "dv")
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
