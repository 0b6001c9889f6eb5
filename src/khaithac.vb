''' <summary>
''' Lists each unit's value of one field number typed in Tso, with the unit's name, and shows the
''' total. The number picks haicap1 or haicap2 from the part boundaries, and dsdonvi fills in the
''' names.
''' </summary>
Public Class khaithac

    Private Sub bxem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bxem.Click
        Dim so As Integer = Val(Tso.Text)
        Dim bang As String
        ' Part I fields are in haicap1, part II fields in haicap2.
        If so >= 1 And so <= _struongp1 Then
            bang = "haicap1"
        ElseIf so > _struongp1 And so <= _struongp2 Then
            bang = "haicap2"
        Else
            MsgBox("Chỉ tiêu phải từ 1 đến " & _struongp2 & "!")
            Exit Sub
        End If
        ' For example, 200 lies in part II, so d200 of haicap2 is read as sl.
        Dim dt As DataTable = dsdonvi("select dv, '' as ten, d" & so & " as sl from " & bang & " order by dv", "dv")
        dluoi.DataSource = dt
        Ltong.Text = "Tổng cộng: " & dt.Compute("sum(sl)", "").ToString
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
