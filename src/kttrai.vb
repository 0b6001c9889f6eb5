''' <summary>
''' Lists each unit's value of one prison field from traigiam, with names from dstrai, and shows the
''' total. Only the two prison ranges are accepted.
''' </summary>
Public Class kttrai

    Private Sub bxem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bxem.Click
        Dim so As Integer = Val(Tso.Text)
        ' Only the prison fields of ftrai are in traigiam.
        If Not ((so >= _trai1 And so <= _trai2) Or (so >= _trai3 And so <= _trai4)) Then
            MsgBox("Chỉ tiêu phải từ " & _trai1 & " đến " & _trai2 & " hoặc từ " & _trai3 & " đến " & _trai4 & "!")
            Exit Sub
        End If
        Dim dt As DataTable = dsdonvi("select dv, '' as ten, d" & so & " as sl from traigiam order by dv", "dstrai")
        dluoi.DataSource = dt
        Ltong.Text = "Tổng cộng: " & dt.Compute("sum(sl)", "").ToString
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
